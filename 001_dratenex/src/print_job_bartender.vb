''' <summary>
''' Pallet flag print job that hands a label over through files. ParsePrintText splits the job text.
''' Prepare merges print-text values and two web-service views into dictPrint_text_values and loads
''' them, with the job fields, into a NiceLabelFile. print then writes that file's text as an
''' _ini.job file and adds a _trigger.txt file in the label folder. Prepare must run first, because
''' print refuses to run while NiceLabel is Nothing. Earlier values win: print-text pairs and
''' trans_time come first, then the nice label view and then the pallet flag history view, each
''' filling only keys not yet present.
''' </summary>
Public Class Print_Job_Bartender
    Inherits Pallet_Flag_Print_Job

    ''' <summary>
    ''' Destination of the job and trigger files; print appends a directory separator when one is
    ''' missing and creates the folder.
    ''' </summary>
    Dim strLabel_folder As String
    ''' <summary>
    ''' Optional; when blank or whitespace, print writes no timestamped copies.
    ''' </summary>
    Dim strLabel_backup_folder As String
    ''' <summary>
    ''' Joined directly in front of the layout file name, so it must end with a separator.
    ''' </summary>
    Dim strLabel_layout_folder As String

    ''' <summary>
    ''' Stays Nothing until ParsePrintText succeeds inside Prepare.
    ''' </summary>
    Dim NiceLabel As NiceLabelFile
    ''' <summary>
    ''' Taken from print text field 7 only when intPallet_no is -1, otherwise from intPallet_no.
    ''' </summary>
    Dim pallet_number As String
    ''' <summary>
    ''' Uses the default case-sensitive comparer, so "Pallet_no" and "pallet_no" are separate
    ''' entries.
    ''' </summary>
    Dim dictPrint_text_values As New Dictionary(Of String, String)
    Dim strLabel_layout_file_name As String

    ''' <summary>
    ''' Only stores the folders; no parsing, web calls or file access happen until Prepare and print
    ''' run.
    ''' </summary>
    Public Sub New(row As DataRow, strLabel_folder As String, strLabel_layout_folder As String, Optional strLabel_backup_folder As String = "")
        MyBase.New(row)
        Me.strLabel_folder = strLabel_folder
        Me.strLabel_backup_folder = strLabel_backup_folder
        Me.strLabel_layout_folder = strLabel_layout_folder
    End Sub

    ''' <summary>
    ''' Deletes nothing, so the written job, trigger and backup files stay in place.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Splits strPrint_text on ';' and reads fixed positions: 0 is the print type, 3 the printer
    ''' name, 7 the pallet number, and 8 onward hold optional &lt;name=value&gt; items. Fewer than 4
    ''' fields, or fewer than 8 when the pallet number is read from the text, throws
    ''' IndexOutOfRangeException, which is logged and gives False.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            Dim print_text_arr() As String = strPrint_text.Split(";")
            strPrint_type = print_text_arr(0)
            strPrinter_name = print_text_arr(3)

            If intPallet_no = -1 Then
                pallet_number = print_text_arr(7)
            Else
                pallet_number = intPallet_no.ToString
            End If

            ' Example: "<lot=A12>" adds lot → A12, "<x>" is dropped for lack of '=', and a bare
            ' "lot" is ignored; a later item with the same name replaces the earlier value.
            For index = 8 To print_text_arr.Length - 1
                Try
                    ' Length > 2 rejects "<>" before the brackets are stripped.
                    If print_text_arr(index).StartsWith("<") AndAlso print_text_arr(index).EndsWith(">") And print_text_arr(index).Length > 2 Then
                        print_text_arr(index) = print_text_arr(index).Substring(1, print_text_arr(index).Length - 2)
                        If print_text_arr(index).Contains("=") Then
                            ' Splits on every '=', so "<a=b=c>" keeps b as the value, and only the
                            ' outer ends are trimmed, so "< a = b >" gives key "a " and value "
                            ' b".
                            Dim pair() As String = print_text_arr(index).Trim.Split("=")
                            If dictPrint_text_values.ContainsKey(pair(0)) Then
                                dictPrint_text_values(pair(0)) = pair(1)
                            Else
                                dictPrint_text_values.Add(pair(0), pair(1))
                            End If
                        End If
                    End If
                Catch ex As Exception
                    ' Only the failing item is skipped; parsing continues with the next one.
                    logg("Exception in Print_job_nice_label - ParsePrintText, Unable to parse " & print_text_arr(index) & ". Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' Unable to parse - not a statement consisting of <tekst = verdi>, just ignore it..
                End Try
            Next

            ' Defaults trans_time to the job's print date in minute precision; a trans_time given
            ' in the print text is kept.
            If Not (dictPrint_text_values.ContainsKey("trans_time")) Then
                dictPrint_text_values.Add("trans_time", dtPrint_date.ToString("yyyy-MM-dd HH:mm"))
            End If
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_nice_label - ParsePrintText, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True whenever parsing succeeded; failures of either lookup are only logged, so a
    ''' label can still be built from print-text values alone.
    ''' </summary>
    Public Overrides Function Prepare() As Boolean
        If ParsePrintText() Then
            Try
                logg("Print_job_nice_label - Prepare, getting nice_label_view data", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim dsNice_label_data As DataSet
                ' Only row 0 of table 0 is used: columns whose name is already a key are left
                ' alone, and DBNull cells add no key.
                dsNice_label_data = objws.fensavo_get_nice_label_data(strCompany_id, strCompany_key, strMachine_id, strCard_no)

                logg("Print_job_nice_label.vb : exporting nice label ds  strCompany_id [" & strCompany_id.ToString & "], strCompany_key [" & strCompany_key.ToString & "], strMachine_id [" & strMachine_id.ToString & "], card_no [" & strCard_no.ToString & "] ....", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                export_ds(dsNice_label_data, 0, True)

                If ds_is_valid(dsNice_label_data) Then
                    For Each column As DataColumn In dsNice_label_data.Tables(0).Columns
                        If Not dictPrint_text_values.ContainsKey(column.ColumnName) Then
                            logg("Print_job_nice_label - Prepare, adding " & column.ColumnName & " to nice_label_print", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            If Not IsDBNull(dsNice_label_data.Tables(0).Rows(0)(column.ColumnName)) Then
                                ' The cell value is converted implicitly to String using the
                                ' current culture, so a decimal 2.5 may become "2,5".
                                dictPrint_text_values.Add(column.ColumnName, dsNice_label_data.Tables(0).Rows(0)(column.ColumnName))
                            End If
                        End If
                    Next
                Else
                    logg("Print_job_nice_label : dsNice_label_data : ds was empty ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

            Catch ex As Exception
                logg("Print_job_nice_label - Prepare, unable to get nice_label_view data", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Try
                logg("Print_job_nice_label - Prepare, getting nice_label_pallet_flag_history_view data", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim dsNice_label_data As DataSet
                ' Keyed by intRecord_no instead of machine and card; because it runs after the
                ' first view, it adds only names that neither the print text nor that view
                ' supplied.
                dsNice_label_data = objws.fensavo_get_nice_label_pallet_flag_history_view(strCompany_id, strCompany_key, intRecord_no)

                logg("Print_job_nice_label.vb : exporting nice label ds  strCompany_id [" & strCompany_id.ToString & "], strCompany_key [" & strCompany_key.ToString & "],  record_no [" & intRecord_no.ToString & "] ....", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                export_ds(dsNice_label_data, 0, True)

                If ds_is_valid(dsNice_label_data) Then
                    For Each column As DataColumn In dsNice_label_data.Tables(0).Columns
                        If Not dictPrint_text_values.ContainsKey(column.ColumnName) Then
                            logg("Print_job_nice_label - Prepare, adding " & column.ColumnName & " to nice_label_print", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            If Not IsDBNull(dsNice_label_data.Tables(0).Rows(0)(column.ColumnName)) Then
                                dictPrint_text_values.Add(column.ColumnName, dsNice_label_data.Tables(0).Rows(0)(column.ColumnName))
                            End If
                        End If
                    Next
                Else
                    logg("Print_job_nice_label : dsNice_label_data : ds was empty ...", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

            Catch ex As Exception
                logg("Print_job_nice_label - Prepare, unable to get nice_label_pallet_flag_history_view data", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            Try
                ' A missing key throws KeyNotFoundException, which falls back to the layout name
                ' "N".
                strLabel_layout_file_name = dictPrint_text_values("label_layout_file_name")

            Catch ex As Exception
                strLabel_layout_file_name = "N"


            End Try
            If String.IsNullOrEmpty(strLabel_layout_file_name) Then
                strLabel_layout_file_name = "N"
            End If
            ' Created whenever parsing succeeded, even if both lookups failed; this is what makes
            ' Prepare return True.
            NiceLabel = New NiceLabelFile
            NiceLabel.IgnoreError = True

            NiceLabel.Print = intNumber_of_copies.ToString
            NiceLabel.Printer = strPrinter_name

            NiceLabel.SetValue("opfh_record_no", intRecord_no)
            NiceLabel.SetValue("pallet_no", pallet_number)
            NiceLabel.SetValue("employee", strEmployee)
            ' gross_qty and original_qty both take dblOriginal_qty, while net_qty takes
            ' dblGood_qty.
            NiceLabel.SetValue("gross_qty", DoubleToString(dblOriginal_qty))
            NiceLabel.SetValue("net_qty", DoubleToString(dblGood_qty))
            NiceLabel.SetValue("original_qty", DoubleToString(dblOriginal_qty))

            ' Runs after the fixed fields, so a dictionary key with one of their names, for
            ' example pallet_no from a view column, is passed to SetValue after them.
            For Each keyValue As KeyValuePair(Of String, String) In dictPrint_text_values
                NiceLabel.SetValue(keyValue.Key, keyValue.Value)
            Next
            If String.IsNullOrEmpty(strLabel_layout_file_name.Trim()) Then
                strLabel_layout_file_name = "N"
            End If
            ' Example: folder "layouts\" and name "pallet" give "layouts\pallet.nlbl"; without the
            ' trailing separator the name would be glued onto the folder name.
            NiceLabel.Label = strLabel_layout_folder + strLabel_layout_file_name + ".nlbl"
        End If
        Return Not (NiceLabel Is Nothing)
    End Function

    Public Overrides Function print() As Boolean
        Try
            Dim success As Boolean = False
            If NiceLabel Is Nothing Then
                logg("Unable to print nice label with record_no " & intRecord_no & ". NiceLabel is not prepared.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return False
            End If

            If String.IsNullOrEmpty(strLabel_folder) Then
                logg("Unable to print nice label with record_no " & intRecord_no & ". Label folder is empty.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Return False
            End If

            ' Stored back into the fields, so later calls find the separator already present; for
            ' example "labels" becomes "labels\" on Windows.
            If Not strLabel_folder.Trim.EndsWith(System.IO.Path.DirectorySeparatorChar) Then strLabel_folder = strLabel_folder.Trim & System.IO.Path.DirectorySeparatorChar
            If Not String.IsNullOrWhiteSpace(strLabel_backup_folder) AndAlso Not strLabel_backup_folder.Trim.EndsWith(System.IO.Path.DirectorySeparatorChar) Then strLabel_backup_folder = strLabel_backup_folder.Trim & System.IO.Path.DirectorySeparatorChar

            ' A folder that cannot be created is only logged; the file writes below then fail and
            ' are caught, leaving success False.
            Try
                My.Computer.FileSystem.CreateDirectory(strLabel_folder)
            Catch ex As Exception
                logg("Exception in Print_job_nice_label. Unable to create folder " & strLabel_folder & ". Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            If Not String.IsNullOrWhiteSpace(strLabel_backup_folder) Then
                Try
                    My.Computer.FileSystem.CreateDirectory(strLabel_backup_folder)
                Catch ex As Exception
                    logg("Exception in Print_job_nice_label. Unable to create folder " & strLabel_backup_folder & ". Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End Try
            End If

            Try
                ' For machine id 7 this gives fensavo_label7_ini.job and
                ' fensavo_label7_trigger.txt.
                Dim strFile_name As String = "fensavo_label" & strMachine_id
                ' A trigger file less than two minutes old makes this job return False without
                ' writing anything, for example one created 90 seconds ago; an older one, such as
                ' three minutes, is deleted and replaced.
                If (My.Computer.FileSystem.FileExists(strLabel_folder & strFile_name & "_trigger.txt")) Then
                    If (DateTime.Compare(System.IO.Directory.GetCreationTime(strLabel_folder & strFile_name & "_trigger.txt"), Now.AddMinutes(-2)) < 0) Then
                        My.Computer.FileSystem.DeleteFile(strLabel_folder & strFile_name & "_trigger.txt")
                    Else
                        Return False
                    End If
                End If

                ' The job file is written before the trigger, so anything watching for the trigger
                ' finds the job content already complete.
                My.Computer.FileSystem.WriteAllText(strLabel_folder & strFile_name & "_ini.job", NiceLabel.ToString, False)
                My.Computer.FileSystem.WriteAllText(strLabel_folder & strFile_name & "_trigger.txt", "trigger" & vbCrLf, False)
                ' Set before the backup writes, so a failed backup is logged but print still
                ' returns True.
                success = True

                If Not String.IsNullOrWhiteSpace(strLabel_backup_folder) Then
                    ' Now is read separately for each name, so the two backups can get different
                    ' seconds, and two jobs within the same second overwrite each other's backups.
                    My.Computer.FileSystem.WriteAllText(strLabel_backup_folder & strFile_name & "_" & Now.ToString("yyyyMMddHHmmss") & "_ini.job", NiceLabel.ToString, False)
                    My.Computer.FileSystem.WriteAllText(strLabel_backup_folder & strFile_name & "_" & Now.ToString("yyyyMMddHHmmss") & "_trigger.txt", "trigger" & vbCrLf, False)
                End If
            Catch ex As Exception
                logg("Exception in Print_job_nice_label - print, Error when creating file and backup. Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            Return success
        Catch ex As Exception
            logg("Exception in Print_job_nice_label - print, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function



End Class
