' Lets the user pick an Excel file, uploads its bytes through objws, and waits for a matching
' completion event before showing the result. The upload call returns a record number, which is
' kept in recordNo. The dataLoaded handler of the object passed to the constructor scans incoming
' event rows for an "OrderImportFinished" entry whose record_link equals that number. When one is
' found, the wait form is closed and frmImportOrderResult opens modally for the same record. Both
' the upload click and the event handler use the shared waitForm and recordNo fields, so a row can
' only match after a successful upload has set recordNo.
Imports System.IO

Public Class frmImportOrdersFromFileSelection
    Dim directory As String
    Dim WithEvents dm As clsDataManager
    Dim recordNo As Integer

    ''' <summary>
    ''' One wait form field is shared between the upload click and the event handler.
    ''' </summary>
    Dim waitForm As WaitForm1 = New WaitForm1()

    Private Sub TranslateForm()
        btnSelectFile.Text = tlFensavo.Tl(6920)
        btnUploadSelectedFile.Text = tlFensavo.Tl(6921)
        Me.Text = tlFensavo.Tl(6902)
    End Sub

    Public Sub New(ByVal dm As clsDataManager)
        ' This call is required by the designer.
        InitializeComponent()

        TranslateForm()
        ' Add any initialization after the InitializeComponent() call.
        XtraOpenFileDialog1.RestoreDirectory = True

        Me.dm = dm

    End Sub

    Private Sub btnSelectFile_Click(sender As Object, e As EventArgs) Handles btnSelectFile.Click
        Try
            XtraOpenFileDialog1.Filter = "Excel Files|*.xls;*.xlsx;*.xlsm"
            XtraOpenFileDialog1.ShowDialog(Me)
            txtFileName.Text = XtraOpenFileDialog1.FileName
        Catch ex As Exception
            logg("Exception occured in frmImportOrdersFromFileSelection - btnSelectFile_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnUploadSelectedFile_Click(sender As Object, e As EventArgs) Handles btnUploadSelectedFile.Click
        Try
            If Not String.IsNullOrEmpty(txtFileName.Text) Then
                Dim filePath = txtFileName.Text
                ' The extension check ignores case and the file must exist, e.g.
                ' "C:\data\Orders.XLSX" passes but a missing file or "orders.csv" shows a message.
                If (filePath.ToLower.EndsWith(".xls") Or filePath.ToLower.EndsWith(".xlsx") Or filePath.ToLower.EndsWith(".xlsm")) And File.Exists(filePath) Then
                    Dim bytes = My.Computer.FileSystem.ReadAllBytes(filePath)
                    Dim fileNameSplit() = filePath.Split(".")
                    ' The extension is the text after the last dot, without the dot, e.g.
                    ' "Orders.v2.xlsx" gives "xlsx".
                    Dim fileExtension = fileNameSplit(fileNameSplit.Length - 1)
                    Dim i = objws.fensavo_upload_import_order_file(StrCompany_id, StrCompany_key, "excel_orders", bytes, fileExtension)

                    ' A return of -1 is treated as a failed upload; any other value is kept as the
                    ' record number that the completion event will carry in record_link.
                    If i = -1 Then
                        MsgBox(tlFensavo.Tl(6924))
                    Else
                        recordNo = i

                        ' Closing a form shown with Show disposes it, so a new instance is made
                        ' when a later upload follows an earlier one.
                        If waitForm.IsDisposed Then waitForm = New WaitForm1()
                        CenterForm(waitForm, Me)
                        waitForm.ShowInTaskbar = True
                        waitForm.SetCaption(tlFensavo.Tl(432))
                        waitForm.SetDescription(tlFensavo.Tl(6932))

                        ' Show is modeless, so the click handler returns at once and the result
                        ' arrives later through the dataLoaded handler.
                        waitForm.Show()
                    End If

                Else
                    MsgBox(tlFensavo.Tl(6931))
                End If
            Else
                MsgBox(tlFensavo.Tl(2717)) 'no file selected
            End If
        Catch ex As Exception
            logg("Exception occured in frmImportOrdersFromFileSelection - btnUploadSelectedFile_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(929))
        End Try
    End Sub

    Private Sub DataManagerDataLoaded(ByVal data As clsData) Handles dm.dataLoaded
        Try
            ' Only event data is examined; other data types raised by the event are ignored.
            If data.getDataType = clsData.enmDataType.EventData Then
                Dim ds As DataSet
                ds = data.getData

                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        Dim tile_recNo As Integer = row("record_no")
                        ' Null columns are replaced by defaults ("" for text, -1 for record_link)
                        ' so the checks below never compare DBNull values.
                        Dim companyId As String = IIf(IsDBNull(row("company_id")) = True, "", row("company_id"))
                        Dim transTime As Date = IIf(IsDBNull(row("trans_time")) = True, Nothing, row("trans_time"))
                        Dim eventType As String = IIf(IsDBNull(row("event_type")) = True, "", row("event_type"))
                        Dim eventStatus As String = IIf(IsDBNull(row("event_status")) = True, "", row("event_status"))
                        Dim eventResultMessage As String = IIf(IsDBNull(row("event_result_message")) = True, "", row("event_result_message"))
                        Dim eventMessage As String = IIf(IsDBNull(row("event_message")) = True, "", row("event_message"))
                        Dim recordLink As Integer = IIf(IsDBNull(row("record_link")) = True, -1, row("record_link"))
                        Dim machine_id As String = IIf(IsDBNull(row("machine_id")) = True, "", row("machine_id"))

                        If Not String.IsNullOrEmpty(eventType) AndAlso eventType = "OrderImportFinished" Then
                            ' Rows for other records, such as those from other uploads, are
                            ' skipped.
                            If recordLink = recordNo Then
                                logg("import order finished. message: " + eventMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                waitForm.Close()
                                Dim showForm As Form
                                showForm = New frmImportOrderResult(recordNo)

                                CenterForm(showForm, Me)
                                ' ShowDialog blocks until the result form is closed; a form shown
                                ' modally is not disposed on close, hence the explicit Dispose.
                                showForm.ShowDialog()
                                showForm.Dispose()
                            End If
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in frmImportOrdersFromFileSelection - DataManagerDataLoaded, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' The wait form is also closed after an exception so it does not stay open with no
            ' event left to close it.
            waitForm.Close()
        End Try

    End Sub

End Class
