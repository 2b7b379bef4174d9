''' <summary>
''' Keeps a small in-memory table of replacement texts per work order (cross-link degree text and
''' machine text), keyed by work order number, and lets the user add, edit and delete its rows
''' through a grid and three inputs. The caller sets Work_orders for the drop-down list, may preload
''' rows with addDatasource, shows the form, and afterwards reads the same table back through
''' DataSource. On Shown the form translates its captions, binds the table to the grid and fills the
''' list. Edit copies the selected row into the inputs and remembers its key in strEdit_work_order,
''' which Save then uses to find and overwrite that row. Save new appends a row, and the unique key
''' makes a duplicate work order fail with a message.
''' </summary>
Public Class frmAdd_certificate_replace_value

    Dim dtData_source As DataTable
    Dim strWork_orders() As String
    Dim strEdit_work_order As String
    Dim bolEditable As Boolean = True

    Public Property Editable As Boolean
        Get
            Return bolEditable
        End Get
        Set(value As Boolean)
            bolEditable = value
            ' The setter enables or disables every editing button together, while the close button
            ' stays usable so a read-only form can still be dismissed.
            btnDelete.Enabled = bolEditable
            btnEdit.Enabled = bolEditable
            btnSave.Enabled = bolEditable
            btnSave_new.Enabled = bolEditable
        End Set
    End Property

    ''' <summary>
    ''' The table returned is the one the grid and all buttons change, so the caller sees every edit
    ''' made while the form was open.
    ''' </summary>
    ReadOnly Property DataSource() As DataTable
        Get
            Return dtData_source
        End Get
    End Property

    Public Property Work_orders As String()
        Get
            ' This must be set before the form is shown, because load_work_orders_to_list loops
            ' over it; if it is Nothing the loop throws, the error is logged and the list stays
            ' empty.
            Return strWork_orders
        End Get
        Set(value As String())
            strWork_orders = value
        End Set
    End Property


    ''' <summary>
    ''' The parameter shadows the field of the same name, so the last line goes through the Editable
    ''' property, after InitializeComponent has created the buttons it toggles.
    ''' </summary>
    Sub New(Optional bolEditable As Boolean = True)
        InitializeComponent()

        'create datasource 
        Dim primary_key(1) As DataColumn
        dtData_source = New DataTable
        dtData_source.Columns.Add("work_order_no", Type.GetType("System.String"))
        dtData_source.Columns("work_order_no").Unique = True
        ' Making work_order_no unique and the primary key lets Rows.Find look rows up by that
        ' value and makes Rows.Add throw when a work order number already exists.
        primary_key(0) = dtData_source.Columns("work_order_no")

        dtData_source.Columns.Add("cross_link_degree_text", Type.GetType("System.String"))
        dtData_source.PrimaryKey = primary_key

        dtData_source.Columns.Add("machine_text", Type.GetType("System.String"))

        'editable
        Me.Editable = bolEditable
    End Sub

    Private Sub frmAdd_certificate_replace_value_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmAdd_certificate_replace_value_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            translate_form()
            load_data_source_to_grid()
            load_work_orders_to_list()
            ' An empty key means no row is being edited, so Save refuses to run until Edit has
            ' been pressed.
            strEdit_work_order = ""
        Catch ex As Exception
            logg("Exception in frmAdd_certificate_replace_value - Shown, message: " & ex.Message)
        End Try


    End Sub

    Private Sub load_work_orders_to_list()
        Try
            cbxWork_order_no.Properties.Items.Clear()
            For Each strWork_order As String In strWork_orders
                cbxWork_order_no.Properties.Items.Add(strWork_order)
            Next

        Catch ex As Exception
            logg("Exception in frmAdd_certificate_replace_value - load_work_orders_to_list, message: " & ex.Message)
        End Try

    End Sub

    Private Sub load_data_source_to_grid()

        Try
            '-----------------------------------------------------------------------------------------------------------
            'data source to tabel 
            '-----------------------------------------------------------------------------------------------------------

            gcAdd_certificate_replace_value.DataSource = dtData_source

            '-----------------------------------------------------------------------------------------------------------
            'Translate grid columns
            '-----------------------------------------------------------------------------------------------------------

            gvAdd_certificate_replace_value.Columns("work_order_no").Caption = tlFensavo.Tl(2832)
            gvAdd_certificate_replace_value.Columns("cross_link_degree_text").Caption = tlFensavo.Tl(5638)
            gvAdd_certificate_replace_value.Columns("machine_text").Caption = tlFensavo.Tl(5637)
            ' Columns are fitted after the captions are set so widths allow for the translated
            ' header text.
            gvAdd_certificate_replace_value.BestFitColumns()

        Catch ex As Exception
            logg("Exception in frmAdd_certificate_replace_value - load_data_source_to_grid, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Save only updates an existing row, so it needs the key that Edit stored; without one
            ' the user is told to pick a row first.
            If String.IsNullOrEmpty(strEdit_work_order) Then
                MsgBox(tlFensavo.Tl(5639),
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(506))
                Exit Sub
            End If


            If String.IsNullOrEmpty(cbxWork_order_no.Text.Trim) Then
                MsgBox(tlFensavo.Tl(5640),
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(2832))
                Exit Sub
            End If


            ' At least one of the two texts must be filled; a row with only a machine text or only
            ' a cross-link text is accepted.
            If String.IsNullOrEmpty(txtCross_link_degree_text.Text.Trim) And String.IsNullOrEmpty(teText_for_machine_id.Text.Trim) Then
                MsgBox(tlFensavo.Tl(5641),
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(2832))
                Exit Sub
            End If

            'update rows
            Try
                For Each dRow As DataRow In dtData_source.Rows
                    ' Because the key is unique, at most one row matches the stored key. Changing
                    ' the key to one already used by another row, e.g. editing A100 into A200
                    ' while A200 exists, throws a constraint error that the inner handler shows as
                    ' a message, leaving the inputs as they were.
                    If dRow.Item("work_order_no") = strEdit_work_order Then
                        dRow.Item("work_order_no") = cbxWork_order_no.Text.Trim
                        dRow.Item("cross_link_degree_text") = txtCross_link_degree_text.Text.Trim
                        dRow.Item("machine_text") = teText_for_machine_id.Text.Trim
                    End If
                Next


                load_data_source_to_grid()
                ' Clearing the inputs also clears the stored key, so another Save needs a fresh
                ' Edit.
                clear_input()

            Catch ex As Exception
                MsgBox(tlFensavo.Tl(5642) & " " & cbxWork_order_no.Text.Trim & ".",
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(2832))
            End Try


        Catch ex As Exception
            logg("Exception in frmAdd_certificate_replace_value - btnSave_click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If String.IsNullOrEmpty(cbxWork_order_no.Text.Trim) Then
                MsgBox(tlFensavo.Tl(5640),
                     MsgBoxStyle.Information,
                     tlFensavo.Tl(2832))
                Exit Sub
            End If


            If String.IsNullOrEmpty(txtCross_link_degree_text.Text.Trim) And String.IsNullOrEmpty(teText_for_machine_id.Text.Trim) Then
                MsgBox(tlFensavo.Tl(5641),
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(2832))
                Exit Sub
            End If

            'Add new row
            Dim dNewRow As DataRow
            ' NewRow only creates a detached row; the key check happens at Rows.Add below.
            dNewRow = dtData_source.NewRow()

            dNewRow("work_order_no") = cbxWork_order_no.Text.Trim
            dNewRow("cross_link_degree_text") = txtCross_link_degree_text.Text.Trim
            dNewRow("machine_text") = teText_for_machine_id.Text.Trim

            Try
                ' A duplicate work order number makes Add throw, and the handler shows a warning
                ' naming that number instead of logging it.
                dtData_source.Rows.Add(dNewRow)
                load_data_source_to_grid()
                clear_input()
            Catch ex As Exception
                MsgBox(tlFensavo.Tl(5643) & " " & cbxWork_order_no.Text.Trim & " " & tlFensavo.Tl(5644),
                       MsgBoxStyle.Exclamation,
                       tlFensavo.Tl(2832))
            End Try

        Catch ex As Exception
            logg("Exception in frmAdd_certificate_replace_value - btnSave_new_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub clear_input()
        txtCross_link_degree_text.Text = ""
        cbxWork_order_no.Text = ""
        strEdit_work_order = ""
        teText_for_machine_id.Text = ""
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Only the first selected row is used, even if more are selected.
            If gvAdd_certificate_replace_value.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5645),
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(281))
                Exit Sub
            End If


            Dim strWork_order_no As String = gvAdd_certificate_replace_value.GetRowCellValue(gvAdd_certificate_replace_value.GetSelectedRows(0), "work_order_no")

            ' Find searches the primary key column and returns Nothing when no row has that value.
            Dim dRow As Data.DataRow = dtData_source.Rows.Find(strWork_order_no)

            While Not dRow Is Nothing
                dtData_source.Rows.Remove(dRow)
                dRow = dtData_source.Rows.Find("work_order_no = '" & strWork_order_no & "'")
            End While


            load_data_source_to_grid()

        Catch ex As Exception
            logg("Exception in frmAdd_Certificate_replace_value - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If gvAdd_certificate_replace_value.SelectedRowsCount = 0 Then
            MsgBox(tlFensavo.Tl(5646),
                   MsgBoxStyle.Information,
                   tlFensavo.Tl(506))
            Exit Sub
        End If

        ' The original key is kept separately from the combo box text so Save can still find the
        ' row after the user changes the work order number.
        strEdit_work_order = gvAdd_certificate_replace_value.GetRowCellValue(gvAdd_certificate_replace_value.GetSelectedRows(0), "work_order_no")
        txtCross_link_degree_text.Text = gvAdd_certificate_replace_value.GetRowCellValue(gvAdd_certificate_replace_value.GetSelectedRows(0), "cross_link_degree_text")
        ' Convert.ToString turns DBNull into an empty string, which matters for rows added by
        ' addDatasource since they never set machine_text.
        teText_for_machine_id.Text = Convert.ToString(gvAdd_certificate_replace_value.GetRowCellValue(gvAdd_certificate_replace_value.GetSelectedRows(0), "machine_text"))
        cbxWork_order_no.Text = strEdit_work_order

    End Sub

    ''' <summary>
    ''' Returns False when the table is Nothing or lacks either required column, or when an
    ''' unexpected error is logged; otherwise True, even if some rows were skipped.
    ''' </summary>
    Public Function addDatasource(dtNewDatasource As DataTable) As Boolean
        Try
            If dtNewDatasource Is Nothing Then Return False

            If Not dtNewDatasource.Columns.Contains("work_order_no") Then Return False
            If Not dtNewDatasource.Columns.Contains("cross_link_degree_text") Then Return False

            For Each dRow As DataRow In dtNewDatasource.Rows
                Dim strWork_order_no As String
                Dim strCross_link_degree_text As String

                Try
                    ' DBNull values become empty strings so that the emptiness check below can
                    ' skip them.
                    strWork_order_no = IIf(IsDBNull(dRow("work_order_no")), "", dRow("work_order_no"))
                    strCross_link_degree_text = IIf(IsDBNull(dRow("cross_link_degree_text")), "", dRow("cross_link_degree_text"))

                    ' Only rows with both values filled are copied, and machine_text is never
                    ' copied. For input rows (A1, x), (A1, y) and (empty, z), only the first is
                    ' added: the third fails this check and the second fails on the duplicate key.
                    If Not String.IsNullOrEmpty(strWork_order_no) AndAlso Not String.IsNullOrEmpty(strCross_link_degree_text) Then

                        Dim dRowNew As DataRow
                        dRowNew = dtData_source.NewRow()

                        dRowNew("work_order_no") = strWork_order_no
                        dRowNew("cross_link_degree_text") = strCross_link_degree_text

                        ' A duplicate key throws here, and the empty handler below swallows it, so
                        ' that row is silently skipped and the loop continues with the next one.
                        dtData_source.Rows.Add(dRowNew)

                    End If

                Catch ex As Exception

                End Try

            Next

            Return True

        Catch ex As Exception
            logg("Exception in frmAdd_certificate_replace_value - addDatasource, message: " & ex.Message)
        End Try

        Return False
    End Function

    Private Sub translate_form()
        ' Every caption comes from tlFensavo.Tl by text number; the group caption joins two such
        ' texts and lowercases the second.
        Me.Text = tlFensavo.Tl(5515)

        gcpAdd_certificate_replace_value.Text = tlFensavo.Tl(494) & " " & tlFensavo.Tl(5515).ToLower

        lblAdd_certificate_work_order_no.Text = tlFensavo.Tl(2832)
        lblText_for_cross_link_degree.Text = tlFensavo.Tl(3955)
        lblText_for_machine_id.Text = tlFensavo.Tl(5637)

        btnSave_new.Text = tlFensavo.Tl(515)
        btnDelete.Text = tlFensavo.Tl(281)
        btnSave.Text = tlFensavo.Tl(169)
        btnEdit.Text = tlFensavo.Tl(506)
        btnClose.Text = tlFensavo.Tl(792)

    End Sub
End Class
