' Turns a pallet flag print job into a label job file that is picked up from a folder.
' ParsePrintText splits the job text into print type, printer, pallet number and <key=value>
' variables. Prepare calls it, merges in the first row of two web-service datasets and fills a
' NiceLabelFile. print then writes that file and a trigger file into the label folder, and can
' also write timestamped copies to a backup folder. Prepare must build the NiceLabelFile before
' print runs, because print refuses to work while NiceLabel is Nothing.
Imports System.IO

Public Class Print_job_nice_label
    Inherits Pallet_Flag_Print_Job
    Dim strLabel_folder As String
    Dim strLabel_backup_folder As String
    Dim strLabel_layout_folder As String

    Dim NiceLabel As NiceLabelFile
    Dim pallet_number As String
    ''' <summary>
    ''' Label variables keyed by name. Print-text values go in first, so they win over dataset
    ''' columns of the same name.
    ''' </summary>
    Dim dictPrint_text_values As New Dictionary(Of String, String)
    Dim strLabel_layout_file_name As String
    Public Sub New(row As DataRow, strLabel_folder As String,
                   strLabel_layout_folder As String, Optional strLabel_backup_folder As String = "")
        MyBase.New(row)

        Me.strLabel_folder = strLabel_folder
        Me.strLabel_backup_folder = strLabel_backup_folder
        Me.strLabel_layout_folder = strLabel_layout_folder
    End Sub

    Public Overrides Function CleanUp() As Boolean
        ' print leaves nothing open, so there is nothing to release and CleanUp only reports
        ' success.
        Return True
    End Function

    Public Overrides Function ParsePrintText() As Boolean
        Try
            ' Fields are ';'-separated: 0 is the print type, 3 the printer, 7 the pallet number,
            ' and fields from 8 on are variables. Fewer than four fields throws, and the method
            ' returns False.
            Dim arrPrint_parts As String() = Me.strPrint_text.Split(";")
            Me.strPrint_type = arrPrint_parts(0)
            Me.strPrinter_name = arrPrint_parts(3)

            ' A pallet number of -1 means the row has none, so field 7 is used instead. A text
            ' with fewer than eight fields then fails the whole parse.
            If intPallet_no = -1 Then
                pallet_number = arrPrint_parts(7)
            Else
                pallet_number = intPallet_no.ToString
            End If
            For count As Integer = 8 To arrPrint_parts.Length - 1
                Try
                    ' Only fields wrapped in angle brackets with something inside are used, so
                    ' "<>" is skipped. "<color=red>" is stripped to "color=red" and stored as key
                    ' color with value red.
                    If ((arrPrint_parts(count).StartsWith("<") AndAlso arrPrint_parts(count).EndsWith(">")) And arrPrint_parts(count).Length > 2) Then
                        arrPrint_parts(count) = arrPrint_parts(count).Substring(1, arrPrint_parts(count).Length - 2)
                        If arrPrint_parts(count).Contains("=") Then
                            Dim keyValue As String() = arrPrint_parts(count).Trim.Split("=")
                            ' A key that appears again later in the text overwrites the earlier
                            ' value.
                            If dictPrint_text_values.ContainsKey(keyValue(0)) Then
                                dictPrint_text_values.Item(keyValue(0)) = keyValue(1)
                            Else
                                dictPrint_text_values.Add(keyValue(0), keyValue(1))
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' Each field has its own Try, so one bad field is logged and the remaining
                    ' fields are still parsed.
                    logg("Exception in Print_job_nice_label - ParsePrintText, Unable to parse " & arrPrint_parts(count) & ". Message: " & ex.Message)
                End Try
            Next


            ' The print date is used as trans_time, formatted yyyy-MM-dd HH:mm, unless the text
            ' already supplies one.
            If Not dictPrint_text_values.ContainsKey("trans_time") Then
                dictPrint_text_values.Add("trans_time", dtPrint_date.ToString("yyyy-MM-dd HH:mm"))
            End If

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_nice_label - ParsePrintText, message: " & ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function Prepare() As Boolean
        ' When the parse fails, no label file is built and Prepare returns False, unless an
        ' earlier call already built one.
        If ParsePrintText() Then
            Try
                logg("Print_job_nice_label - Prepare, getting nice_label_view data")
                Dim dsNice_label_data As DataSet = objws.fensavo_get_nice_label_data(strCompany_id, strCompany_key, strMachine_id, strCard_no)
                logg("Print_job_nice_label.vb : exporting nice label ds  strCompany_id [" & strCompany_id.ToString & "], strCompany_key [" & strCompany_key.ToString & "], strMachine_id [" & strMachine_id.ToString & "], card_no [" & strCard_no.ToString & "] ....")
                export_ds(dsNice_label_data)
                If ds_is_valid(dsNice_label_data) Then
                    ' Only the first row is read. Columns whose names are already keys, and DBNull
                    ' values, are skipped.
                    For Each col As DataColumn In dsNice_label_data.Tables(0).Columns
                        If Not dictPrint_text_values.ContainsKey(col.ColumnName) Then
                            logg("Print_job_nice_label - Prepare, adding " & col.ColumnName & " to nice_label_print")
                            If Not IsDBNull(dsNice_label_data.Tables(0).Rows(0).Item(col.ColumnName)) Then
                                dictPrint_text_values.Add(col.ColumnName, dsNice_label_data.Tables(0).Rows(0).Item(col.ColumnName))
                            End If
                        End If
                    Next
                Else
                    logg("Print_job_nice_label : dsNice_label_data : ds was empty ...")
                End If
            Catch ex As Exception
                logg("Print_job_nice_label - Prepare, unable to get nice_label_view data")
            End Try

            Try
                logg("Print_job_nice_label - Prepare, getting nice_label_pallet_flag_history_view data")
                ' This dataset is merged the same way, so it only adds names that are not yet
                ' present in the print text or the first dataset.
                Dim dsNice_label_pallet_flag_history_data As DataSet = objws.fensavo_get_nice_label_pallet_flag_history_view(strCompany_id, strCompany_key, intRecord_no)
                logg("Print_job_nice_label.vb : exporting nice label ds  strCompany_id [" & strCompany_id.ToString & "], strCompany_key [" & strCompany_key.ToString & "],  record_no [" & intRecord_no.ToString & "] ....")
                export_ds(dsNice_label_pallet_flag_history_data)

                If ds_is_valid(dsNice_label_pallet_flag_history_data) Then
                    For Each col As DataColumn In dsNice_label_pallet_flag_history_data.Tables(0).Columns
                        If Not dictPrint_text_values.ContainsKey(col.ColumnName) Then
                            logg("Print_job_nice_label - Prepare, adding " & col.ColumnName & " to nice_label_print")
                            If Not IsDBNull(dsNice_label_pallet_flag_history_data.Tables(0).Rows(0).Item(col.ColumnName)) Then
                                dictPrint_text_values.Add(col.ColumnName, dsNice_label_pallet_flag_history_data.Tables(0).Rows(0).Item(col.ColumnName))
                            End If
                        End If
                    Next
                Else
                    logg("Print_job_nice_label : dsNice_label_data : ds was empty ...")
                End If
            Catch ex As Exception
                logg("Print_job_nice_label - Prepare, unable to get nice_label_pallet_flag_history_view data")
            End Try

            Try
                ' A missing key throws KeyNotFoundException, and the catch falls back to layout
                ' "N".
                strLabel_layout_file_name = Me.dictPrint_text_values.Item("label_layout_file_name")
            Catch ex As Exception
                strLabel_layout_file_name = "N"
            End Try
            If String.IsNullOrEmpty(strLabel_layout_file_name) Then
                'Standard if nothing is send
                strLabel_layout_file_name = "N"
            End If

            ' The copy count becomes the PRINT line. The row's printer takes priority, and the
            ' printer from the print text is used only when the row's value is blank.
            NiceLabel = New NiceLabelFile With {
                .IgnoreError = True,
                .Print = Me.intNumber_of_copies.ToString, 'More copies
                .Printer = IIf(String.IsNullOrWhiteSpace(strRow_printer), strPrinter_name, strRow_printer)
            }


            ' These fixed values are set first, so a variable with the same name in
            ' dictPrint_text_values replaces them in the loop below.
            NiceLabel.SetValue("opfh_record_no", intRecord_no)
            NiceLabel.SetValue("pallet_no", pallet_number)
            NiceLabel.SetValue("employee", strEmployee)
            NiceLabel.SetValue("gross_qty", DoubleToString(dblOriginal_qty))
            NiceLabel.SetValue("net_qty", DoubleToString(dblGood_qty))
            NiceLabel.SetValue("original_qty", DoubleToString(dblOriginal_qty))

            'Add all other variables
            For Each kvp In dictPrint_text_values
                NiceLabel.SetValue(kvp.Key, kvp.Value)
            Next

            ' Also catches a name made only of whitespace, which the IsNullOrEmpty check above
            ' lets through.
            If String.IsNullOrEmpty(strLabel_layout_file_name.Trim) Then
                strLabel_layout_file_name = "N"
            End If

            ' The layout folder is joined without adding a separator, so it must already end with
            ' one. For example, with folder "C:\layouts\" and no layout name given, the label is
            ' "C:\layouts\N.nlbl".
            NiceLabel.Label = strLabel_layout_folder & strLabel_layout_file_name & ".nlbl"

        End If
        ' Success depends only on the label file being built. A failed dataset fetch is logged,
        ' and the label is still built without those values.
        Return NiceLabel IsNot Nothing
    End Function

    Public Overrides Function print() As Boolean
        Try
            Dim returnValue As Boolean = False

            If NiceLabel Is Nothing Then
                logg("Unable to print nice label with record_no " & intRecord_no & ". NiceLabel is not prepared.")
                Return False
            End If

            ' A missing label folder is the only folder problem that stops print before any file
            ' work.
            If String.IsNullOrEmpty(strLabel_folder) Then
                logg("Unable to print nice label with record_no " & intRecord_no & ". Label folder is empty.")
                Return False
            End If


            ' Both folders, when set, get a trailing separator so file names can be appended directly.
            If Not strLabel_folder.Trim.EndsWith(Path.DirectorySeparatorChar) Then
                strLabel_folder = strLabel_folder.Trim & Path.DirectorySeparatorChar
            End If

            If Not String.IsNullOrWhiteSpace(strLabel_backup_folder) AndAlso Not strLabel_backup_folder.Trim.EndsWith(Path.DirectorySeparatorChar) Then
                strLabel_backup_folder = strLabel_backup_folder.Trim & Path.DirectorySeparatorChar
            End If

            Try
                ' A failure to create the folder is only logged. The file writes below then fail
                ' and are logged there.
                My.Computer.FileSystem.CreateDirectory(strLabel_folder)
            Catch ex As Exception
                logg("Exception in Print_job_nice_label. Unable to create folder " & strLabel_folder & ". Message: " & ex.Message)
            End Try
            If Not String.IsNullOrWhiteSpace(strLabel_backup_folder) Then
                Try
                    My.Computer.FileSystem.CreateDirectory(strLabel_backup_folder)
                Catch ex As Exception
                    logg("Exception in Print_job_nice_label. Unable to create folder " & strLabel_backup_folder & ". Message: " & ex.Message)
                End Try
            End If

            Try

                ' Each machine uses its own pair of file names, so only one job per machine can be
                ' pending in the label folder.
                Dim strFile_basename As String = "fensavo_label" & strMachine_id
                'Check if there is already a trigger, the printer is still busy and will fail.
                If My.Computer.FileSystem.FileExists(Me.strLabel_folder & strFile_basename & "_trigger.txt") Then
                    'Delete trigger file if it wasnt deleted by the printer
                    If IO.Directory.GetCreationTime(Me.strLabel_folder & strFile_basename & "_trigger.txt") < Now.AddMinutes(-2) Then
                        ' A trigger file older than two minutes is treated as left behind and
                        ' deleted, so it no longer blocks new jobs.
                        My.Computer.FileSystem.DeleteFile(Me.strLabel_folder & strFile_basename & "_trigger.txt")
                    Else
                        ' A newer trigger means the previous job is still pending, so nothing is
                        ' written and print returns False.
                        Return False
                    End If
                End If

                ' Both files are overwritten. The job file is written before the trigger so that
                ' it is complete by the time the trigger appears.
                My.Computer.FileSystem.WriteAllText(Me.strLabel_folder & strFile_basename & "_ini.job", NiceLabel.ToString, False)
                My.Computer.FileSystem.WriteAllText(Me.strLabel_folder & strFile_basename & "_trigger.txt", "trigger" & vbCrLf, False)
                ' Success is recorded before the backup, so a failed backup write is only logged
                ' and print still returns True.
                returnValue = True
                'make the backup
                If Not String.IsNullOrWhiteSpace(strLabel_backup_folder) Then
                    ' Backup names carry a second-resolution timestamp, so later jobs are kept
                    ' next to earlier ones instead of replacing them.
                    My.Computer.FileSystem.WriteAllText(Me.strLabel_backup_folder & strFile_basename & "_" & Now.ToString("yyyyMMddHHmmss") & "_ini.job", NiceLabel.ToString, False)
                    My.Computer.FileSystem.WriteAllText(Me.strLabel_backup_folder & strFile_basename & "_" & Now.ToString("yyyyMMddHHmmss") & "_trigger.txt", "trigger" & vbCrLf, False)
                End If
            Catch ex As Exception
                logg("Exception in Print_job_nice_label - print, Error when creating file and backup. Message: " & ex.Message)
            End Try

            Return returnValue
        Catch ex As Exception
            logg("Exception in Print_job_nice_label - print, message: " & ex.Message)
        End Try
        Return False
    End Function
End Class
