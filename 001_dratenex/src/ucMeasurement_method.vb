''' <summary>
''' A user control that lists measurement methods in a DevExpress grid and creates, edits and
''' deletes them through the admin web service. Loading runs on a background worker: DoWork fetches
''' a DataSet into a shared field, and RunWorkerCompleted binds its first table to the grid, then
''' applies the saved layout or a default view. Edit copies the focused row into the text boxes and
''' remembers its record number, which Update needs, while Save always creates a new record. After
''' each successful change the form is cleared and the load is started again. Exceptions in each
''' handler are logged rather than shown.
''' </summary>
Public Class ucMeasurement_method
    Dim ttTranslate As New Translate_Tables

    Private WithEvents lhLayout_handler As Layout_Handler

    ''' <summary>
    ''' -1 means no row has been taken up with Edit, and Update refuses to run while it holds -1;
    ''' ClearForm does not reset it.
    ''' </summary>
    Dim intSelected_record_no As Integer = -1
    ''' <summary>
    ''' Written on the worker thread in DoWork and read on the UI thread in RunWorkerCompleted; if
    ''' the fetch throws, it keeps the previous DataSet (or Nothing).
    ''' </summary>
    Dim dsMeasurementMethods As DataSet

    Public Sub New()
        InitializeComponent()
        ttTranslate.load_translation()

        ' The layout handler is tied to the grid control, and the owner and names below decide
        ' which saved layout it loads.
        lhLayout_handler = New Layout_Handler(gcMeasurment_method)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_measurement_method"
        lhLayout_handler.custom_overview_menu_name = "admin_measurement_method"
    End Sub

    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(8112)
        lblName.Text = tlFensavo.Tl(37)
        lblDescription.Text = tlFensavo.Tl(19)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnSave.Text = tlFensavo.Tl(515)
    End Sub

    Private Sub ucMeasurement_method_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only starts the fetch; the grid is bound later, when the worker completes.
        LoadMeasurementMethods()
        translate_form()
    End Sub

    Private Sub LoadMeasurementMethods()
        ' RunWorkerAsync throws on a busy worker, so a second request is skipped while a load is
        ' running.
        If Not bgwLoadData.IsBusy Then
            bgwLoadData.RunWorkerAsync()
        End If
    End Sub

    Private Sub bgwLoadData_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadData.DoWork
        Try
            ' Runs off the UI thread, so it only stores the result; a failed call leaves the grid
            ' showing its last data.
            dsMeasurementMethods = objwsAdmin.fensavo_get_measurement_methods(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception occured in ucMeasurement_method - bgwLoadData_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwLoadData_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadData.RunWorkerCompleted
        Try
            ' Guards against a failed fetch (Nothing) and an empty DataSet; only Tables(0) is
            ' bound.
            If Not dsMeasurementMethods Is Nothing Then
                If dsMeasurementMethods.Tables.Count > 0 Then
                    gcMeasurment_method.DataSource = dsMeasurementMethods.Tables(0)
                End If
            End If

            ' When no saved layout is applied, every column is hidden except "name" and
            ' "description". For example, "record_no" is hidden by default.
            If Not lhLayout_handler.load_settings_to_grid(False) Then
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                    gcColumn.Visible = False
                    If gcColumn.FieldName = "name" Then
                        gcColumn.Visible = True
                    ElseIf gcColumn.FieldName = "description" Then
                        gcColumn.Visible = True
                    End If
                Next
            End If

            ' Captions are translated from field names on every load, whether or not a saved
            ' layout was applied.
            For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In GridView1.Columns
                gcColumn.Caption = tlTable.translate(gcColumn.FieldName)
            Next

        Catch ex As Exception
            logg("Exception occured in ucMeasurement_method - bgwLoadData_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub ClearForm()
        txtName.Text = ""
        txtDescription.Text = ""
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' Returns Nothing when no row is focused, and then the edit state stays as it was.
            Dim m_datarow As DataRow = GridView1.GetFocusedDataRow()
            If Not m_datarow Is Nothing Then
                intSelected_record_no = CInt(m_datarow("record_no"))
                txtName.Text = CStr(m_datarow("name"))
                ' ToString turns a DBNull description into an empty string, whereas CStr on DBNull
                ' throws.
                txtDescription.Text = m_datarow("description").ToString()
            End If
        Catch ex As Exception
            logg("Exception in ucMeasurement_method - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Deletes the focused grid row, which may differ from the row last loaded with Edit.
            If MsgBox(tlFensavo.Tl(2075) + "?", MsgBoxStyle.YesNo, tlFensavo.Tl(5206)) = MsgBoxResult.Yes Then
                Dim m_datarow As DataRow = GridView1.GetFocusedDataRow()
                If Not m_datarow Is Nothing Then
                    objwsAdmin.fensavo_delete_measurement_value(StrCompany_id, StrCompany_key, CInt(m_datarow("record_no")))
                    ClearForm()
                    If Not bgwLoadData.IsBusy Then
                        bgwLoadData.RunWorkerAsync()
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_line - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim intRecord_no As Integer
            ' Update works only on a record first chosen with Edit; otherwise it shows a message
            ' and stops.
            If intSelected_record_no <> -1 Then
                intRecord_no = intSelected_record_no
            Else
                MsgBox(tlFensavo.Tl(1156))
                Exit Sub
            End If

            Dim strName As String = txtName.Text
            Dim strDescription As String = txtDescription.Text

            ' An empty name does nothing, and no message is shown.
            If strName <> "" Then
                ' On False, the text boxes keep their contents so the user can retry.
                If objwsAdmin.fensavo_update_measurement_value(StrCompany_id, StrCompany_key, intRecord_no, strName, strDescription) Then
                    ClearForm()
                    If Not bgwLoadData.IsBusy Then
                        bgwLoadData.RunWorkerAsync()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(6129))
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_line - save_line, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim strName As String = txtName.Text
            Dim strDescription As String = txtDescription.Text

            If strName <> "" Then
                ' Ignores intSelected_record_no and always creates a new record from the text
                ' boxes.
                If objwsAdmin.fensavo_create_measurement_value(StrCompany_id, StrCompany_key, strName, strDescription) Then
                    ClearForm()
                    If Not bgwLoadData.IsBusy Then
                        bgwLoadData.RunWorkerAsync()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5214))
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_machine_line - save_line, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
