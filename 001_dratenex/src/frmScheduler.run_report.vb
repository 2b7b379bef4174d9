' Runs one scheduled report row from start to finish: it reads the row's delivery settings,
' switches the shared translation array to the row's company and language, moves the schedule on,
' generates the report, and then delivers it by e-mail or message group, folder copy, printing and
' file archive. Generated output is found through the form fields strFile_path and strFile_name
' plus a fixed set of suffixes. create_mail_attachment reads those files into memory for mailing,
' and save_report_to_archive uploads them through objws. State shared with the rest of the form
' includes tlFensavo.strTl, dictTranslations, dictReport_company_id_key and the current file
' ending. The schedule row is updated before generation is attempted, and the temporary files are
' deleted only after every delivery step has read them.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Xml.XPath

Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one schedule row on the form's thread. Each failure inside is logged or sent to
    ''' Bugsnag rather than raised, so the caller can go on to the next row.
    ''' </summary>
    Private Sub run_report(ByVal dtRow As DataRow)

        ' Collects every mail_attachment built for this run. The same list is later used to find
        ' the files to delete.
        Dim attachments As New ArrayList
        Dim tlTranslations() As String = tlFensavo.strTl
        Try
            Dim company_id As Object
            Dim strEmail_address As String
            Dim strEmail_subject As String
            Dim strEmail_body As String
            Dim strReportname As String
            Dim strRecord_no As Object
            Dim strFile_name As String
            Dim strFile_path As String
            Dim success As Boolean
            Dim bMail_sent As Boolean
            Dim strLanguage_code As String
            Dim strSchedule_type As String
            Dim bToPrinter As Boolean
            Dim strPrinter_name As String
            Dim strAssigned_printer_name As String
            Dim bUseAssignedPrinterName As Boolean
            Dim bSave_to_archive As Boolean
            Dim number_of_days As Integer
            Dim available_for_all As Boolean
            Dim print_pages As Integer
            Dim strMessage_group As String

            ' With no row, nothing runs except the Finally block, which puts back the translation
            ' array it never changed.
            If Not dtRow Is Nothing Then
                lblProgress_message.Text = strReport_message + ": Recalculating time interval."
                ' DoEvents lets the progress label repaint, because the whole run blocks the
                ' form's thread.
                Application.DoEvents()
                Call update_time_interval(dtRow)
                Call DebugLog("Updated time interval", "")

                lblProgress_message.Text = strReport_message + ": Generating pdf."
                company_id = dtRow("company_id")
                usFensavo.Username = dtRow("user_name")
                ' IIf evaluates both arguments, so the column is read even when it is null. A
                ' missing column here has no local Try and goes straight to the outer Catch, which
                ' ends the run.
                strEmail_address = IIf(IsDBNull(dtRow("email_address")), "", dtRow("email_address"))

                strEmail_subject = dtRow("setting_name")
                strEmail_body = "See attached file for scheduled Fensavo report."
                strReportname = dtRow("report_name").ToString().Trim()
                strRecord_no = dtRow("record_no")
                strFile_name = IIf(IsDBNull(dtRow("file_name")), "", dtRow("file_name"))
                strFile_path = IIf(IsDBNull(dtRow("folder_name")), "", dtRow("folder_name"))

                success = False
                bMail_sent = False

                ' A null language falls back to "SWE". The lookup below then falls back to "ENG"
                ' if that language is not loaded.
                strLanguage_code = IIf(IsDBNull(dtRow("lang_code")), "SWE", dtRow("lang_code"))
                strSchedule_type = IIf(IsDBNull(dtRow("schedule_type")), "", dtRow("schedule_type"))

                bSave_to_archive = False
                number_of_days = 1

                ' Each optional setting gets its own Try, so a column that is missing or will not
                ' convert yields the default instead of aborting the run.
                Try
                    strAssigned_printer_name = IIf(IsDBNull(dtRow("scheduled_printer_name")), "", dtRow("scheduled_printer_name"))
                Catch ex As Exception
                    strAssigned_printer_name = ""
                End Try
                Try
                    bUseAssignedPrinterName = IIf(IsDBNull(dtRow("use_printer_name")), False, dtRow("use_printer_name"))
                Catch ex As Exception
                    bUseAssignedPrinterName = False
                End Try
                Try
                    bToPrinter = IIf(IsDBNull(dtRow("to_printer")), False, dtRow("to_printer"))
                Catch ex As Exception
                    bToPrinter = False
                End Try
                Try
                    strPrinter_name = IIf(IsDBNull(dtRow("printer_name")), "", dtRow("printer_name"))
                Catch ex As Exception
                    strPrinter_name = ""
                End Try
                Try
                    print_pages = IIf(IsDBNull(dtRow("print_pages")), 1, dtRow("print_pages"))
                Catch ex As Exception
                    print_pages = 1
                End Try
                ' Clamps the copy count to 1..99. For example, 0 or a negative value becomes 1,
                ' and 150 becomes 99.
                If print_pages > 99 Then
                    print_pages = 99
                End If
                If print_pages < 1 Then
                    print_pages = 1
                End If
                ' Of these optional settings, only a failure to read message_group is also
                ' reported to Bugsnag.
                Try
                    strMessage_group = IIf(IsDBNull(dtRow("message_group")), "", dtRow("message_group"))
                    Call logg("frmScheduler run_report, message group: " + strMessage_group, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Catch ex As Exception
                    strMessage_group = ""
                    Call logg("frmScheduler run_report, message group not found", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Call LeaveBreadCrumbs("Errors occurred frmScheduler - run_report 1", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try

                Try
                    bSave_to_archive = IIf(IsDBNull(dtRow("save_to_archive")), False, dtRow("save_to_archive"))
                Catch ex As Exception
                    bSave_to_archive = False
                End Try
                Try
                    number_of_days = IIf(IsDBNull(dtRow("archive_days")), 1, dtRow("archive_days"))
                Catch ex As Exception
                    number_of_days = 1
                End Try
                Try
                    ' A null value gives 1, which converts to True. Only a failed read gives
                    ' False.
                    available_for_all = IIf(IsDBNull(dtRow("available_for_all")), 1, dtRow("available_for_all"))
                Catch ex As Exception
                    available_for_all = False
                End Try
                'load translations for the company_id, leave translations in this company_id in memory, generate just one single pdf indifferent to language
                If Not dictTranslations.ContainsKey(company_id) Then
                    Call load_translations(company_id, dictReport_company_id_key(company_id))
                End If
                ' load_translations may leave the company absent. Then, or if neither the row's
                ' language nor "ENG" exists, the application exits.
                If dictTranslations.ContainsKey(company_id) Then
                    If dictTranslations(company_id).ContainsKey(strLanguage_code) Then
                        tlFensavo.strTl = dictTranslations(company_id)(strLanguage_code)
                    ElseIf dictTranslations(company_id).ContainsKey("ENG") Then
                        tlFensavo.strTl = dictTranslations(company_id)("ENG")
                    Else
                        Call logg("frmScheduler run_report, no language has been loaded, restarting the application", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        ' Exit Sub still runs the Finally block, so the original translation array
                        ' is restored before shutdown continues.
                        Application.Exit()
                        Exit Sub
                    End If
                Else
                    Call logg("frmScheduler run_report, no language has been loaded for specified company, restarting the application", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Application.Exit()
                    Exit Sub
                End If
                'check so we do not end up multiple generating

                Call update_most_recently_generated(dtRow)

                'generate next due time
                Call generate_next_due_time(dtRow)

                ' Generation happens only if at least one output is configured. For example,
                ' to_printer True with an empty printer_name does not count by itself. A
                ' schedule_type of "archive" always counts.
                If strMessage_group <> "" OrElse strEmail_address <> "" OrElse (bToPrinter AndAlso strPrinter_name <> "") OrElse (bUseAssignedPrinterName AndAlso strAssigned_printer_name <> "") OrElse (strFile_name <> "" AndAlso strFile_path <> "") OrElse (bSave_to_archive AndAlso number_of_days > 0) OrElse strSchedule_type = "archive" Then
                    ' When this call fails, the else branch records a ReportFailed event instead
                    ' of delivering anything.
                    If generate_pdf(dtRow, company_id) Then

                        Application.DoEvents()
                        Call DebugLog("frmScheduler generate_pdf generated new report: " + Me.strFile_name, "")
                        ' The main file uses the form's strCurrentFileEnding. It is read from the
                        ' path built from the form fields, not from the locals of the same names
                        ' that hold the row's target folder.
                        Dim attachment As mail_attachment = create_mail_attachment(strReportname, strCurrentFileEnding)
                        attachments.Add(attachment)

                        Dim strFile_ending As String
                        strFile_ending = ".xls"
                        ' Optional extra outputs share the base name and differ only by suffix.
                        ' For a base name "Sales", the code checks Sales.xls, Sales_selection.pdf,
                        ' Sales_2.pdf, Sales_2.xls and Sales_3.pdf, and attaches only the ones
                        ' that exist.
                        If My.Computer.FileSystem.FileExists(Me.strFile_path + Path.DirectorySeparatorChar + Me.strFile_name + strFile_ending) Then
                            Dim attachment1 As mail_attachment = create_mail_attachment(strReportname, strFile_ending)
                            attachments.Add(attachment1)
                        End If
                        strFile_ending = "_selection.pdf"
                        If My.Computer.FileSystem.FileExists(Me.strFile_path + Path.DirectorySeparatorChar + Me.strFile_name + strFile_ending) Then
                            Dim attachment2 As mail_attachment = create_mail_attachment(strReportname, strFile_ending)
                            attachments.Add(attachment2)
                        End If
                        strFile_ending = "_2.pdf"
                        If My.Computer.FileSystem.FileExists(Me.strFile_path + Path.DirectorySeparatorChar + Me.strFile_name + strFile_ending) Then
                            Dim attachment3 As mail_attachment = create_mail_attachment(strReportname, strFile_ending)
                            attachments.Add(attachment3)
                        End If
                        strFile_ending = "_2.xls"
                        If My.Computer.FileSystem.FileExists(Me.strFile_path + Path.DirectorySeparatorChar + Me.strFile_name + strFile_ending) Then
                            Dim attachment3 As mail_attachment = create_mail_attachment(strReportname, strFile_ending)
                            attachments.Add(attachment3)
                        End If
                        strFile_ending = "_3.pdf"
                        If My.Computer.FileSystem.FileExists(Me.strFile_path + Path.DirectorySeparatorChar + Me.strFile_name + strFile_ending) Then
                            Dim attachment4 As mail_attachment = create_mail_attachment(strReportname, strFile_ending)
                            attachments.Add(attachment4)
                        End If
                        lblProgress_message.Text = strReport_message + ": Sending e-mail."
                        ' Expands the schedule's message group into individual addresses, which
                        ' are merged with the row's own address.
                        If strMessage_group <> "" Then
                            Dim strEmail_address_group As String
                            Try
                                Dim dsMessageGroup As DataSet = objws.fensavo_get_message_group_users_with_use_email(company_id, dictReport_company_id_key(company_id), strMessage_group)

                                If Not dsMessageGroup Is Nothing AndAlso
                                    dsMessageGroup.Tables.Count > 0 AndAlso
                                    dsMessageGroup.Tables(0).Rows.Count <> 0 Then

                                    strEmail_address_group = ""
                                    For Each dtRowUser As DataRow In dsMessageGroup.Tables(0).Rows
                                        ' A null address fails to convert to String. The Catch
                                        ' then discards the whole group list, not just that user.
                                        Dim strAddress As String = dtRowUser("epost")
                                        'check so we do not send mail to both the group mail address and the individual mail address
                                        If strAddress <> strEmail_address Then
                                            strEmail_address_group += strAddress + ";"
                                        End If
                                    Next

                                    'create list of all users that it should be sent to, except the actual schedule user
                                    'send mail to this list, if mail has been set up

                                End If
                            Catch ex As Exception
                                strEmail_address_group = ""
                            End Try
                            ' An unassigned string compares equal to "" in Visual Basic, so a
                            ' missing or empty result set adds nothing. Example: own address A and
                            ' group addresses "B;C;" give "A;B;C" after the trailing separator is
                            ' removed.
                            If strEmail_address_group <> "" Then
                                strEmail_address_group = strEmail_address_group.Remove(strEmail_address_group.Length - 1)
                                If strEmail_address <> "" Then
                                    strEmail_address += ";" + strEmail_address_group
                                Else
                                    strEmail_address = strEmail_address_group
                                End If
                            End If
                            Call logg("frmScheduler - run_report, message group string: " + strEmail_address_group, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                        End If
                        'send email
                        If strEmail_address <> "" Then
                            ' Passes the main file's name together with the full attachment list.
                            ' A failed send is only logged, and the other outputs below still run.
                            If send_email_with_attachment_array(strEmail_login, strEmail_address, strEmail_subject, strEmail_body, attachments, Me.strFile_name + get_file_ending(strReportname), strRecord_no) Then
                                Application.DoEvents()
                                bMail_sent = True
                            Else
                                Call logg("frmScheduler run_report unable to send report " + strReportname + ". Record_no : " + strRecord_no.ToString + ".", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                            End If
                        End If
                        ' These are the row's folder_name and file_name locals, which give the
                        ' copy destination. They are not the form fields that locate the generated
                        ' file.
                        copy_file_to_specified_location(strFile_path, strFile_name, attachment)
                        print_report(bToPrinter, strReportname, strPrinter_name, print_pages)
                        print_report_using_printer_name(bUseAssignedPrinterName, strAssigned_printer_name, strReportname, print_pages)
                        ' Every output step is called unconditionally. save_report_to_archive
                        ' returns at once unless its flag is set and the day count is above zero.
                        save_report_to_archive(bSave_to_archive, number_of_days, strReportname, strEmail_subject, strRecord_no, available_for_all, company_id)
                        ' success is only ever set to False in this method, so the generated files
                        ' are deleted only when mail went out. Otherwise they stay on disk.
                        If success Or bMail_sent Then
                            lblProgress_message.Text = strReport_message + ": Updating generation time."
                            Call DebugLog("frmScheduler generate_pdf mail sent to: " + strEmail_address, "")
                            lblProgress_message.Text = strReport_message + ": Generating next due time."

                            ' Deletion comes after copying, printing and archiving because those
                            ' steps read the same files from disk.
                            For Each attachment_to_delete As mail_attachment In attachments
                                If My.Computer.FileSystem.FileExists(attachment_to_delete.complete_path_and_filename) Then
                                    My.Computer.FileSystem.DeleteFile(attachment_to_delete.complete_path_and_filename)
                                End If
                            Next

                        End If
                    Else
                        ' Generation failed. The schedule was already advanced above, so this row
                        ' is not retried until its next due time.
                        Call logg("frmScheduler WorkerDoWork unable to generate report " + strReportname + ". Saved as " + dtRow("setting_name"), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        'create event that report failed
                        Try
                            If dictReport_company_id_key.ContainsKey(company_id) Then
                                Dim company_key As String = dictReport_company_id_key(company_id)
                                ' The event is created only when a company key is known for this
                                ' company. Any exception here is swallowed, so the run status
                                ' update below still happens.
                                If Not objws.fensavo_create_event_21_5_0(company_id, company_key, Now(), "", "", strRecord_no, "", "ReportFailed") Then
                                    Call logg("frmScheduler, run_report, failed creating event indicating report failed for record_no: " & strRecord_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        Try
                            ' Uses the form's StrCompany_id and StrCompany_key rather than the
                            ' row's company_id.
                            objws.fensavo_update_run_succeeded(StrCompany_id, StrCompany_key, strRecord_no, False)
                        Catch ex As Exception
                            Call logg("Exception in frmScheduler - run_report, unable to update run status of report. Message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                            Call LeaveBreadCrumbs("Errors occurred frmScheduler - run_report 2", Bugsnag.BreadcrumbType.Log, Nothing)
                            bugsnagClient.Notify(ex)
                        End Try
                    End If
                Else
                    'do nothing since report has not been scheduled for email or print and not for saving to a specific folder
                    Call logg("frmScheduler generate report " + strReportname + ". Saved as " & dtRow("setting_name") & ", was not run because it is not used.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

            End If
        Catch ex As Exception
            ' Catches anything not handled earlier, including a failed read of a required column,
            ' a missing main file in create_mail_attachment, and web service errors outside the
            ' inner Try blocks.
            Call logg("Exception in frmScheduler - run_report, message: " + ex.Message(), Nothing, "yyyy-MM-dd HH:mm:ss", "")

            Call LeaveBreadCrumbs("Errors occurred frmScheduler - run_report 3", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' The translation array in tlFensavo.strTl is shared and gets swapped for each
            ' report's language, so it is put back here even when the run throws. Otherwise the
            ' next report or the form would keep this report's language.
            tlFensavo.strTl = tlTranslations
        End Try
    End Sub
    ''' <summary>
    ''' Uploads the main output and any existing extra files to the file archive, each kept for
    ''' number_of_days. Files are read from the form fields strFile_path and strFile_name.
    ''' company_id and record_no arrive as Object from run_report and are converted implicitly.
    ''' </summary>
    Private Sub save_report_to_archive(save_to_archive As Boolean, number_of_days As Integer, strReport_name As String, setting_name As String, record_no As Integer, available_for_all As Boolean, company_id As String)
        If save_to_archive And number_of_days > 0 Then
            Try
                ' The company key is looked up once and reused for every upload in this call.
                Dim company_key As String = dictReport_company_id_key(company_id)
                Dim file() As Byte
                Dim strArchive_file_name As String
                Dim strFile_type As String
                Dim strReport As String
                Dim strLogin As String

                ' The main file is read without an existence check. If it is absent, the Catch
                ' below ends the call before any extra file is uploaded.
                file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + get_file_ending(strReport_name))
                ' A report marked available for all is stored under the login "all". Otherwise it
                ' is stored under the schedule's user.
                strLogin = IIf(available_for_all, "all", usFensavo.Username)
                strArchive_file_name = strFile_name + get_file_ending(strReport_name)
                ' The file type is the ending without its dot, so ".pdf" becomes "pdf".
                strFile_type = Replace(get_file_ending(strReport_name), ".", "")
                strReport = strReport_name

                Dim retval As Integer = objws.fensavo_save_file_to_archive(company_id, company_key, strLogin, strArchive_file_name, file, strFile_type, strReport, setting_name, number_of_days)
                ' A return of -1 is only logged. The remaining files are still tried.
                If retval = -1 Then
                    Call logg("Failed to insert file: " + strFile_name + get_file_ending(strReport_name) + " into the file archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

                ' The extra files mirror the attachment suffixes used in run_report, each uploaded
                ' only if it exists.
                If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + ".xls") Then
                    file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + ".xls")
                    strArchive_file_name = strFile_name + ".xls"
                    strFile_type = "xls"
                    retval = objws.fensavo_save_file_to_archive(company_id, company_key, strLogin, strArchive_file_name, file, strFile_type, strReport, setting_name, number_of_days)
                    If retval = -1 Then
                        Call logg("Failed to insert file: " + strFile_name + ".xls into the file archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If

                If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + "_selection.pdf") Then
                    file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + "_selection.pdf")
                    strArchive_file_name = strFile_name + "_selection.pdf"
                    strFile_type = "pdf"
                    retval = objws.fensavo_save_file_to_archive(company_id, company_key, strLogin, strArchive_file_name, file, strFile_type, strReport, setting_name, number_of_days)
                    If retval = -1 Then
                        Call logg("Failed to insert file: " + strFile_name + "_selection.pdf into the file archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If
                ' From here on, strFile_type holds the whole suffix, such as "_2.pdf", and the
                ' ending without the dot is passed as the type argument.
                strFile_type = "_2.pdf"
                If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_type) Then
                    file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_type)
                    strArchive_file_name = strFile_name + strFile_type
                    ' Path.GetExtension("_2.pdf") returns ".pdf", and trimming the dot gives "pdf"
                    ' as the type.
                    retval = objws.fensavo_save_file_to_archive(company_id, company_key, strLogin, strArchive_file_name, file, Path.GetExtension(strFile_type).TrimStart("."c), strReport, setting_name, number_of_days)
                    If retval = -1 Then
                        Call logg("Failed to insert file: " + strFile_name + strFile_type + " into the file archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If
                strFile_type = "_2.xls"
                If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_type) Then
                    file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_type)
                    strArchive_file_name = strFile_name + strFile_type
                    retval = objws.fensavo_save_file_to_archive(company_id, company_key, strLogin, strArchive_file_name, file, Path.GetExtension(strFile_type).TrimStart("."c), strReport, setting_name, number_of_days)
                    If retval = -1 Then
                        Call logg("Failed to insert file: " + strFile_name + strFile_type + " into the file archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If
                strFile_type = "_3.pdf"
                If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_type) Then
                    file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_type)
                    strArchive_file_name = strFile_name + strFile_type
                    retval = objws.fensavo_save_file_to_archive(company_id, company_key, strLogin, strArchive_file_name, file, Path.GetExtension(strFile_type).TrimStart("."c), strReport, setting_name, number_of_days)
                    If retval = -1 Then
                        Call logg("Failed to insert file: " + strFile_name + strFile_type + " into the file archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    End If
                End If

            Catch ex As Exception
                ' An exception here stops every upload that comes after it in this call. Files
                ' already uploaded stay in the archive.
                Call logg("Exception in frmScheduler - save_report_to_archive, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                Call LeaveBreadCrumbs("Errors occurred frmScheduler - save_report_to_archive", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds one attachment from a file in the folder named by the form fields. The file's bytes
    ''' are read eagerly, so the attachment holds its own copy of the content.
    ''' </summary>
    Private Function create_mail_attachment(ByVal strReport_name As String, ByVal file_ending As String) As mail_attachment
        Dim attachment As New mail_attachment

        ' There is no existence check here. Callers check the optional suffixes, while a missing
        ' main file throws into run_report's outer Catch.
        attachment.file = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
        attachment.file_name = strFile_name + file_ending
        ' The full path is kept so run_report can delete the file once it has been mailed.
        attachment.complete_path_and_filename = strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending
        Call DebugLog("Added attachment: " + strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending, "")
        Return attachment
    End Function
End Class
