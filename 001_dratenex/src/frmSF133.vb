''' <summary>
''' Shows the SF133 alarms of one machine in a grid and, when a row is clicked, asks the web service
''' to create SF133 records for that alarm, then reloads the grid. The company_id and machine_id
''' properties must be set before the form loads, because the Load handler builds the grid's
''' settings file paths from the machine id and init_grid passes both ids to the service. Each
''' init_grid call replaces dsShown_records with a fresh result and rebinds it to dgSF133, so the
''' grid always shows the state just fetched.
''' </summary>
Public Class frmSF133

    Private strMachine As String
    Private strCompany_id As String
    Public Property machine_id() As String
        Get
            Return strMachine_Id
        End Get
        Set(ByVal value As String)
            strMachine_Id = value
        End Set
    End Property
    Public Property company_id() As String
        Get
            Return strCompany_id
        End Get
        Set(ByVal value As String)
            strCompany_id = value
        End Set
    End Property

    ''' <summary>
    ''' Replaced by a new DataSet on each init_grid call, so the "selected" column added there is
    ''' added to a fresh table each time.
    ''' </summary>
    Private dsShown_records As New DataSet
    ''' <summary>
    ''' RowClicked on this grid drives SF133_row_selected.
    ''' </summary>
    Private WithEvents dgSF133 As New ucOverviewTable(0, "")

    Private Sub btnSF133_cancel_Click(sender As Object, e As EventArgs) Handles btnSF133_cancel.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The settings paths are set before init_grid, which calls restore_xml_settings. For a machine
    ''' id of M1 the specific file is user_files\eTouch_XML\SF133_M1.xml under the current
    ''' directory.
    ''' </summary>
    Private Sub frmSF133_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dgSF133.function_name = "SF133"
            dgSF133.supress_eTouch_warning_logs = True
            dgSF133.owner = strMachine_Id
            dgSF133.functionspecific_settings_file = IO.Directory.GetCurrentDirectory & "\user_files\eTouch_XML\SF133_" & strMachine_Id & ".xml"
            dgSF133.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory & "\user_files\eTouch_XML\SF133_standard.xml"
            dgSF133.forced_admin_rights = True
            init_grid()
            translate_form_SF133()
            ' Clears the "selected" cell only when the grid has at least one row.
            If dgSF133.gvGrid_view.RowCount > 0 Then
                dgSF133.get_selected_row().Item("selected") = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF133Load, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Failures are only logged, so the form still opens with its designer texts.
    ''' </summary>
    Private Sub translate_form_SF133()
        Try
            lblSF133_header.Text = tlFensavo.Tl(2974)
            btnSF133_cancel.Text = tlFensavo.Tl(484)
            Me.Text = tlFensavo.Tl(2974)
        Catch ex As Exception
            logg("Errors occurred in translate_form_SF133, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' An empty strMsg makes the wait dialog show the default text Tl(432); callers pass their own
    ''' text to report a result while reloading.
    ''' </summary>
    Private Sub init_grid(Optional strMsg As String = "")
        ' init the CTB=> it is less time consuming to to clean and fill the grid, instead o creating a new
        Dim initGridWaitDialog As DevExpress.Utils.WaitDialogForm = Nothing

        Try
            initGridWaitDialog = New DevExpress.Utils.WaitDialogForm(IIf(strMsg = "", tlFensavo.Tl(432), strMsg), tlFensavo.Tl(1817), New Size(300, 100), Me)
            Dim col_selected As New DataColumn("selected", Type.GetType("System.String"))

            dsShown_records = objws.fensavo_get_SF133_alarms_by_machine(strCompany_id, StrCompany_key, machine_id)

            'always update the columns
            dsShown_records.Tables(0).Columns.Add(col_selected)

            dgSF133.Parent = gpbSF133_main_grid
            dgSF133.Size = gpbSF133_main_grid.Size
            dgSF133.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
            dgSF133.data_source = Nothing 'first set the data to nothing (updating even - likes to have a different datasource )
            dgSF133.data_source = dsShown_records.Tables(0)

            dgSF133.restore_xml_settings(True)
            ' Hidden after the saved layout is restored, so a restored layout cannot make it
            ' visible.
            dgSF133.gvGrid_view.Columns("selected").Visible = False

        Catch ex As Exception
            logg("Errors occurred in init_grid, message : " & ex.Message)
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Fensavo - eTouch")
        End Try

        ' The dialog is closed after the Try block, so it also closes when loading fails.
        initGridWaitDialog.Close()
        initGridWaitDialog.Dispose()
    End Sub

    ''' <summary>
    ''' Takes alarm_start_hour, alarm_id and machine_id from the clicked row and sends them to the
    ''' service. The grid reloads on both success and failure, and on success the reload's wait
    ''' dialog shows Tl(3024).
    ''' </summary>
    Private Sub SF133_row_selected(sender As Object, e As EventArgs) Handles dgSF133.RowClicked
        Dim ds_selected_empl_info As New DataSet

        Dim selected_row As DataRow
        Dim strstart_hour As String = ""
        Dim strAlarm_id As String = ""
        Dim strMachine_id As String = ""
        Try
            selected_row = dgSF133.get_selected_row
            If Not (IsNothing(selected_row)) Then
                strstart_hour = selected_row.Item("alarm_start_hour")
                strAlarm_id = selected_row.Item("alarm_id")
                strMachine_id = selected_row.Item("machine_id")
                ' UCase makes the check case-insensitive, so "ok" also counts as success.
                If Not UCase(objws.fensavo_create_SF133_records(strCompany_id, StrCompany_key, strstart_hour, strMachine_id, strAlarm_id)) = "OK" Then
                    MsgBox(tlFensavo.Tl(2975), MsgBoxStyle.Critical, "Fensavo - eTouch")
                    init_grid()
                Else
                    init_grid(tlFensavo.Tl(3024))
                End If
            Else
                MsgBox(tlFensavo.Tl(2570), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            End If
        Catch ex As Exception
            logg("Errors occurred in SF133_row_selected, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnSF133_ok_Click(sender As Object, e As EventArgs)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Returns "OK" when ds_is_valid rejects the set or when every row has both
    ''' opc_item_record_link and opc_value. Otherwise it returns the translated message and clears
    ''' "selected" on every row. After an exception it returns whatever strResult held, which may be
    ''' "".
    ''' </summary>
    Private Function verify_sf133_ds(ds As DataSet) As String
        Dim strResult As String = ""
        Dim blnNoneSelected As Boolean = False

        Try
            If ds_is_valid(ds) Then
                'first check if everything is filled in
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' The first row missing either value ends the scan.
                    If IsDBNull(dr.Item("opc_item_record_link")) OrElse IsDBNull(dr.Item("opc_value")) Then
                        strResult = tlFensavo.Tl(2972) & ", " & tlFensavo.Tl(2973) & "."
                        blnNoneSelected = True
                        Exit For
                    End If
                Next
            Else
                Return "OK"
            End If
            If blnNoneSelected Then
                ' == reset to make the default value the selected row
                For Each dr As DataRow In ds.Tables(0).Rows
                    dr.Item("selected") = ""
                Next
            Else
                strResult = "OK"
            End If

        Catch ex As Exception
            logg("Errors occurred in verify_sf133_ds, message : " & ex.Message)
        End Try

        Return strResult
    End Function

End Class
