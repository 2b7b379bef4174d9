' A user control that lets an administrator list, add, edit and delete pairs of tool id and insert
' id for the current company. load_grid fetches the rows from the admin web service and binds them
' to the grid. restore_xml_settings then reapplies the saved layout and the translated captions,
' and internal columns are hidden. Each write is a SQL string sent through
' objws.dratenex_sysadm_3_0; on success the text boxes are cleared and the grid is reloaded. Edit
' must run before Update, because Edit stores the row's record_no in iRecord_no, which Update's
' WHERE clause uses.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucTool_inserts_possible
    Private tlTranslate As New Translate_Tables
    ''' <summary>
    ''' Holds the record number of the row last loaded by Edit. It is 0 until Edit runs, and -1 when
    ''' that row's record_no is DBNull.
    ''' </summary>
    Private iRecord_no As Integer
    ''' <summary>
    ''' Holds the row handle chosen at the last Edit. It is only set here, so a later change of
    ''' selection in the grid does not move it.
    ''' </summary>
    Private iLast_selected_rowhandle_for_update As Integer
    Private lhLayout_handler As Layout_Handler
    Public Property record_no As Integer
        Get
            Return iRecord_no
        End Get
        Set(value As Integer)
            iRecord_no = value
        End Set
    End Property
    Public Property last_selected_rowhandle_for_update As Integer
        Get
            Return iLast_selected_rowhandle_for_update
        End Get
        Set(value As Integer)
            iLast_selected_rowhandle_for_update = value
        End Set
    End Property
    ''' <summary>
    ''' The order matters: captions are translated first, then the layout handler gets its owner and
    ''' function name. Only after that does load_grid run, because load_grid reaches
    ''' lhLayout_handler.load_settings through restore_xml_settings.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        tlTranslate.load_translation()
        Call translate_component()


        lhLayout_handler = New Layout_Handler(gcTool_inserts_possible)
        ' Add any initialization after the InitializeComponent() call.
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_tool_insert_possible"
        lhLayout_handler.custom_overview_menu_name = "table"
        load_grid()
    End Sub

    Private Sub ucTool_inserts_possible_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Captions come from tlFensavo by numeric key. If one lookup throws, the error is logged and
    ''' the captions after it keep their designer text.
    ''' </summary>
    Private Sub translate_component()
        Try
            lblTool_id_header.Text = tlFensavo.Tl(777)
            lblTool_insert_ID_header.Text = tlFensavo.Tl(784)
            btnSave_new.Text = tlFensavo.Tl(515)
            btnEdit.Text = tlFensavo.Tl(506)
            btnDelete.Text = tlFensavo.Tl(281)
            gpbTool_inserts_possible_header.Text = tlFensavo.Tl(4489)
            btnUpdate.Text = tlFensavo.Tl(169)
        Catch ex As Exception
            logg("Errors occurred in ucTool_insert_possible, message : " & ex.Message)
        End Try
    End Sub

    Public Sub reload_grid()

        load_grid()

    End Sub

    ''' <summary>
    ''' Rebinds the grid from a fresh service call. When the dataset is not valid, the grid is
    ''' emptied, but the layout restore and column hiding still run.
    ''' </summary>
    Private Sub load_grid()
        Dim dsTool_inserts_possible As New DataSet
        Dim dtTool_inserts_possible As DataTable
        Dim col As GridColumn

        Try
            dsTool_inserts_possible = objwsAdmin.fensavo_get_tool_insert_possible(StrCompany_id, StrCompany_key)

            If Not ds_is_valid(dsTool_inserts_possible) Then
                gcTool_inserts_possible.DataSource = Nothing
            Else

                dtTool_inserts_possible = dsTool_inserts_possible.Tables(0)
                ' The table is passed through convertFromLocalToDBTime before binding, so the grid
                ' shows the converted values.
                convertFromLocalToDBTime(dtTool_inserts_possible)


                gcTool_inserts_possible.DataSource = dsTool_inserts_possible.Tables(0)

            End If

            ' The layout is restored after binding so that it applies to the columns the new data
            ' created. The loop after it hides record_no and company_id even if the saved layout
            ' had made them visible.
            restore_xml_settings()

            For Each col In Me.gvTool_inserts_possible.Columns
                If col.Name = "colrecord_no" Then
                    col.Visible = False
                End If
                If col.Name = "colcompany_id" Then
                    col.Visible = False
                End If
            Next

            gvTool_inserts_possible.BestFitColumns(True)
        Catch ex As Exception
            logg("Errors occurred in ucTool_inserts_possible, load_grid, message : " & ex.Message)
        End Try

    End Sub

    Private Sub clear_form_data()
        txtTool_id.Text = ""
        txtTool_insert_ID.Text = ""
    End Sub
    ''' <summary>
    ''' The handler's saved settings are loaded first. If the overview XML file exists, its layout
    ''' is applied next and overrides them. Captions are then set to tlTable.translate of each
    ''' FieldName, and update_flag is hidden.
    ''' </summary>
    Private Sub restore_xml_settings()
        Try
            If Not gcTool_inserts_possible Is Nothing Then
                If Not lhLayout_handler Is Nothing Then
                    lhLayout_handler.load_settings()
                End If
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then

                gcTool_inserts_possible.MainView.RestoreLayoutFromXml((usFensavo.Overview_xml_filename))
            End If

            Dim view = CType(gcTool_inserts_possible.ViewCollection(0), GridView)

            For Each dc As GridColumn In gvTool_inserts_possible.Columns
                dc.Caption = tlTable.translate(dc.FieldName)
                If dc.FieldName = "update_flag" Then
                    dc.Visible = False
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in ucTool_inserts_possible, restore_xml_settings, message : " & ex.Message)
        End Try
    End Sub
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Dim sSql As String
        Dim sReply As String

        Try
            ' Single quotes in both text boxes are doubled, so an entry like O'Brien stays inside
            ' its string literal.
            sSql = "insert into object_tool_insert_possible (company_id, tool_id, insert_id)" _
                    & " select '" & StrCompany_id & "'" _
                    & ", '" & txtTool_id.Text.Replace("'", "''") & "'" _
                    & ", '" & txtTool_insert_ID.Text.Replace("'", "''") & "'"

            ' These checks run after the SQL is built. An empty or blank field exits with no
            ' message, whereas Update shows one through verify_data_before_save.
            If Trim(txtTool_id.Text) = "" Then Exit Sub
            If Trim(txtTool_insert_ID.Text) = "" Then Exit Sub


            sReply = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sSql)

            ' The reply is compared to "OK" without regard to case. Any other reply shows a
            ' message, and the text boxes keep their values.
            If UCase(sReply) <> "OK" Then

                ' A reply that contains "2601" gets its own message. Every other failure gets the
                ' general one.
                If sReply.Contains("2601") Then
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                Else
                    MsgBox(tlFensavo.Tl(4495), MsgBoxStyle.Exclamation, StrApp)
                End If

                Exit Sub
            End If

            clear_form_data()
            load_grid()

        Catch ex As Exception
            logg("Errors occurred in ucTool_inserts_possible, btnSave_new_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Needs exactly one selected row, otherwise it shows a warning. It copies that row into the
    ''' text boxes for Update.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim iSelected_rowhandle As Integer
        Dim sTool_id As String
        Dim sInsert_id As String

        Try
            'Check if a row is selected
            If gvTool_inserts_possible.SelectedRowsCount = 1 Then
                'Find selected row
                iSelected_rowhandle = gvTool_inserts_possible.GetSelectedRows()(0)
                'Keep selected rowhandle for update (If clicked first than edit again in grid, wrong row would have been updated)
                iLast_selected_rowhandle_for_update = iSelected_rowhandle

                ' A DBNull record_no becomes -1, which disables Update. For example, a row with
                ' record_no 42 sets iRecord_no to 42 and enables Update.
                record_no = IIf(IsDBNull(gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "record_no")), -1, gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "record_no"))
                If record_no <> -1 Then
                    btnUpdate.Enabled = True
                Else
                    btnUpdate.Enabled = False
                End If

                ' DBNull tool_id or insert_id values become empty strings, so the text boxes never
                ' receive DBNull.
                sTool_id = IIf(IsDBNull(gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "tool_id")), "", gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "tool_id"))
                sInsert_id = IIf(IsDBNull(gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "insert_id")), "", gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "insert_id"))

                txtTool_id.Text = sTool_id
                txtTool_insert_ID.Text = sInsert_id
            Else
                MsgBox(tlFensavo.Tl(4927), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
            End If
        Catch ex As Exception
            logg("Errors occurred in ucTool_insert_possible, btnEdit_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only when exactly one row is selected and the user answers Yes. Otherwise it returns
    ''' with no message.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim iSelected_rowhandle As Integer
        Dim sSql As String
        Dim sReply As String
        Dim huidige_record_no As Integer

        Try

            If gvTool_inserts_possible.SelectedRowsCount = 1 Then
                If MsgBox(tlFensavo.Tl(2380) & " " & tlFensavo.Tl(2963) & "?", MsgBoxStyle.YesNo, tlFensavo.Tl(1981)) = vbYes Then
                    iSelected_rowhandle = gvTool_inserts_possible.GetSelectedRows()(0)

                    ' A DBNull record_no cannot convert to Integer. The exception is then caught
                    ' and logged, and nothing is deleted.
                    huidige_record_no = gvTool_inserts_possible.GetRowCellValue(iSelected_rowhandle, "record_no")
                    ' The delete is limited to both the current company and the selected record
                    ' number.
                    sSql = "delete from object_tool_insert_possible where company_id = '" & StrCompany_id & "' and record_no = " & huidige_record_no

                    sReply = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sSql)

                    If UCase(sReply) <> "OK" Then

                        MsgBox(tlFensavo.Tl(3687) & vbNewLine & tlFensavo.Tl(3689), MsgBoxStyle.Exclamation, tlFensavo.Tl(3497))
                        Exit Sub
                    End If

                    clear_form_data()
                    load_grid()

                End If
            End If
        Catch ex As Exception
            logg("Exception in ucTool_inserts_possible - btnDelete_Click, Message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Writes the text box values to the record stored by the last Edit, which is not necessarily
    ''' the row selected now.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Dim sSql As String
        Dim sReply As String
        Dim sTool_id As String
        Dim sInsert_id As String

        Try
            sTool_id = IIf(IsDBNull(txtTool_id.Text), "", txtTool_id.Text)
            sInsert_id = IIf(IsDBNull(txtTool_insert_ID.Text), "", txtTool_insert_ID.Text)


            sSql = "update object_tool_insert_possible set tool_id = '" & sTool_id.Replace("'", "''") & "', insert_id = '" & sInsert_id.Replace("'", "''") & "'" _
                            & " where record_no = " & iRecord_no

            ' The SQL is already built, but it is sent only when both fields are filled.
            If verify_data_before_save() = False Then
                Exit Sub
            End If


            sReply = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sSql)
            ' On failure, the form keeps its values so the user can correct them and press Update
            ' again.
            If UCase(sReply) <> "OK" Then
                MsgBox(tlFensavo.Tl(2224), MsgBoxStyle.Exclamation, tlFensavo.Tl(4489))
                Exit Sub
            End If

            clear_form_data()
            load_grid()

        Catch ex As Exception
            logg("Errors occurred in ucTool_inserts_possible, btnUpdate_Click, message : " & ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Returns False at the first blank field, after its message. If an exception is raised, it is
    ''' logged and True is returned.
    ''' </summary>
    Private Function verify_data_before_save() As Boolean
        Try
            If Len(Trim(txtTool_id.Text)) = 0 Then
                MsgBox(tlFensavo.Tl(4492), MsgBoxStyle.Exclamation, StrApp) 'Fill tool id
                Return False
            End If

            If Len(Trim(txtTool_insert_ID.Text)) = 0 Then
                MsgBox(tlFensavo.Tl(4493), MsgBoxStyle.Exclamation, StrApp) 'Fill insert id
                Return False
            End If

        Catch ex As Exception
            logg("Errors occurred in ucTool_inserts_possible, verify_data_before_save, message : " & ex.Message)
        End Try
        Return True
    End Function
End Class
