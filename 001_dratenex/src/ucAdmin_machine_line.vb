''' <summary>
''' Lets the user list, create, edit and delete machine lines through a grid and two text boxes. The
''' constructor translates captions, attaches a layout handler to the grid and starts a background
''' load. The worker fills dsLines, and the completion handler binds its object_machine_lines table
''' to the grid. Edit copies the focused row into the text boxes and keeps its record_no in
''' intSelected_record_no; Update saves against that number, while Create passes -1. After a
''' successful save or delete, the form is cleared and the load runs again unless it is already
''' running.
''' </summary>
Public Class ucAdmin_machine_line
    ' Translation service
    Dim ttTranslate As New Translate_Tables
    ' Layout handler
    Private WithEvents lhLayout_handler As Layout_Handler

    ' Data manager
    Dim dmDataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' A value of -1 means no row is loaded for editing; btnEdit_Click sets it, clear_form resets
    ''' it, and save_line checks it before an update.
    ''' </summary>
    Dim intSelected_record_no As Integer = -1
    ''' <summary>
    ''' DoWork writes this on the worker thread and RunWorkerCompleted reads it on the UI thread; if
    ''' a load throws, it keeps the previous result.
    ''' </summary>
    Dim dsLines As DataSet

    Public Sub New()

        ' Translate control
        Call InitializeComponent()

        Call ttTranslate.load_translation()
        Call translate_form()

        lhLayout_handler = New Layout_Handler(gcLines)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_machine_lines"
        lhLayout_handler.custom_overview_menu_name = "admin_machine_lines"

        ' The IsBusy check avoids the exception RunWorkerAsync raises while a run is in progress;
        ' a skipped request is not queued.
        If bgwLoad_lines.IsBusy <> True Then
            bgwLoad_lines.RunWorkerAsync()
        End If
    End Sub
    Private Sub translate_form()
        lblHeader.Text = tlFensavo.Tl(939)
        lblLine_no.Text = tlFensavo.Tl(1950)
        lblLine_description.Text = tlFensavo.Tl(5212)

        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnCreate.Text = tlFensavo.Tl(515)
    End Sub


#Region " Load data "

#Region " Load lines "

    Private Sub bgwLoad_lines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_lines.DoWork
        Try
            ' Exceptions are only logged, so dsLines keeps its last value and the completion
            ' handler rebinds the grid to it.
            dsLines = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.MachineLine, True))
        Catch ex As Exception
            Call logg("Exception in ucAdmin_machine_line - bgwLoad_lines_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    Private Sub bgwLoad_lines_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_lines.RunWorkerCompleted
        Dim objGridColumn As DevExpress.XtraGrid.Columns.GridColumn

        Try
            If Not dsLines Is Nothing Then
                gcLines.DataSource = dsLines.Tables("object_machine_lines")

                ' When no saved layout is applied, every column is hidden except line_id and
                ' line_description.
                If lhLayout_handler.load_settings_to_grid(False) = False Then
                    ' Load standard settings
                    For Each objGridColumn In gvLines.Columns
                        objGridColumn.Visible = False

                        If objGridColumn.FieldName = "line_id" Then
                            objGridColumn.Visible = True
                        ElseIf objGridColumn.FieldName = "line_description" Then
                            objGridColumn.Visible = True
                        End If
                    Next
                End If

                ' Translate columns
                For Each objGridColumn In gvLines.Columns
                    ' This runs after the layout is applied, so any caption from a saved layout is
                    ' replaced by the translation of the field name.
                    objGridColumn.Caption = tlTable.translate(objGridColumn.FieldName)
                Next

            End If
        Catch ex As Exception
            Call logg("Exception in ucAdmin_machine_line - bgwLoad_lines_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub
#End Region

#End Region

#Region " Button events "

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Call save_line(True)
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Call save_line(False)
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            Dim drCurrent As DataRow = gvLines.GetFocusedDataRow()

            If Not drCurrent Is Nothing Then
                ' The record_no stays set until clear_form, even if grid focus moves, so Update
                ' saves to the row last loaded with Edit.
                intSelected_record_no = drCurrent.Item("record_no")

                txtLine_no.Text = drCurrent.Item("line_id")
                txtLine_description.Text = drCurrent.Item("line_description")

            End If
        Catch ex As Exception
            Call logg("Exception in ucAdmin_machine_line - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim drCurrent As DataRow

            drCurrent = gvLines.GetFocusedDataRow()

            If Not drCurrent Is Nothing Then
                ' The delete uses the focused row, not intSelected_record_no; clear_form then
                ' discards any edit in progress.
                Call objwsAdmin.fensavo_delete_machine_line(StrCompany_id, StrCompany_key, drCurrent.Item("record_no"))
                Call clear_form()

                If bgwLoad_lines.IsBusy <> True Then
                    bgwLoad_lines.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            Call logg("Exception in ucAdmin_machine_line - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
#End Region

#Region " Save "
    Private Sub save_line(new_line As Boolean)
        Try
            Dim intSelected_record_number As Integer
            ' Create ignores intSelected_record_no and passes -1, so a row loaded with Edit can be
            ' saved again as a new line.
            If new_line = True Then
                intSelected_record_number = -1
            Else
                If intSelected_record_no <> -1 Then
                    intSelected_record_number = intSelected_record_no
                Else
                    Call MsgBox(tlFensavo.Tl(5354))
                    Exit Sub
                End If
            End If

            Dim strThisLine_no As String
            Dim strThisLine_description As String

            strThisLine_no = txtLine_no.Text
            strThisLine_description = txtLine_description.Text

            ' An empty line number ends the save silently with no message; the description may be
            ' empty.
            If strThisLine_no <> "" Then
                ' Save the data to the database
                Dim blnRes As Boolean
                blnRes = objwsAdmin.fensavo_save_machine_line(StrCompany_id, StrCompany_key, intSelected_record_number, strThisLine_no, strThisLine_description)
                ' On False the text boxes keep their values, so the user can retry.
                If blnRes = True Then
                    Call clear_form()

                    If bgwLoad_lines.IsBusy <> True Then
                        bgwLoad_lines.RunWorkerAsync()
                    End If
                Else
                    Call MsgBox(tlFensavo.Tl(5214))
                End If
            End If
        Catch ex As Exception
            Call logg("Exception in ucAdmin_machine_line - save_line, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

#End Region

#Region " Clear "
    Private Sub clear_form()
        ' Resetting to -1 makes Update refuse to save until Edit is pressed again.
        intSelected_record_no = -1
        txtLine_no.Text = ""
        txtLine_description.Text = ""
    End Sub
#End Region

End Class
