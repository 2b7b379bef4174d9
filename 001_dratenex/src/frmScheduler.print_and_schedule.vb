' Runs scheduled reports for one company and delivers their output. get_schedule_table loads the
' schedule rows from the web service, and shall_run decides whether a row is due. generate_pdf
' writes the report files under strFile_path, using a tick-stamped strFile_name and
' strCurrentFileEnding that the print and copy methods later read. Those methods must therefore
' run after generate_pdf for the same row. update_most_recently_generated and
' generate_next_due_time then store the run back on the server under the scheduler's own
' company_id/company_key. StrCompany_id, StrCompany_key and StrCompany_name are shared globals
' that generate_pdf swaps to another company only for the length of one report.
Imports System.Globalization
Imports System.IO
Imports System.Linq
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraGrid.Views.Grid
Imports Microsoft.Office.Interop
Imports Newtonsoft.Json.Linq
Imports OpcLabs.EasyOpc.DataAccess.Generic
Imports System.Threading
Imports OpcLabs.EasyOpc.DataAccess
Imports DevExpress.Export
Imports System.Net.Mail
Imports Google.Apis
Imports System.Web.Script.Serialization

Partial Public Class frmScheduler
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the generated attachment file into new_location under new_filename, overwriting any
    ''' file already there. Nothing is done, and False is returned, if either argument is empty.
    ''' </summary>
    Private Function copy_file_to_specified_location(new_location As String, new_filename As String, ByRef mail_attachment_1 As mail_attachment)
        Dim bolRet As Boolean = False
        Dim root_folder As String
        Dim new_file As String
        Dim old_file As String

        ' Both strings are non-empty here, so calling Last on new_location cannot fail on an empty
        ' string.
        If new_location <> "" And new_filename <> "" Then
            ' A separator is inserted only when the folder lacks a trailing one. For example,
            ' "C:\out" plus "a.pdf" gives "C:\out\a.pdf", and "C:\out\" gives the same path
            ' without a doubled separator.
            root_folder = Path.DirectorySeparatorChar
            If new_location.Last = Path.DirectorySeparatorChar Then
                root_folder = ""
            End If

            new_file = new_location + root_folder + new_filename
            Try

                old_file = mail_attachment_1.complete_path_and_filename
                ' The target folder is not created here. A missing folder only produces a log line
                ' and no copy.
                If System.IO.Directory.Exists(new_location) Then
                    System.IO.File.Copy(old_file, new_file, True)
                Else
                    logg("frmScheduler - run_report, can not copy file from, " + new_location + ", the location does not exist")
                End If

                bolRet = True
            Catch ex As Exception
                logg("Exception in frmScheduler - copy_file_to_specified_location, copy file from " + old_file + " to " + new_file + ". Message: " + ex.Message)
                dratenex.modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - copy_file_to_specified_location")
                dratenex.modBugsnag.bugsnagClient.Notify(ex)
            End Try
        End If
        Return bolRet
    End Function

    ''' <summary>
    ''' Sends the files from the last generate_pdf run as print jobs when to_printer is set. It
    ''' relies on strFile_path and strFile_name still holding that run's values.
    ''' </summary>
    Private Sub print_report(to_printer As Boolean, strReport_name As String, printer As String, print_pages As Integer)
        Dim data() As Byte

        If to_printer Then

            ' The main file is read without an existence check, so it must exist: ReadAllBytes
            ' throws otherwise, and there is no handler in this method. Its extension comes from
            ' get_file_ending, but the job is always named with the report name and ".pdf".
            data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + get_file_ending(strReport_name))
            ' The job name uses strReport_name rather than the tick-stamped strFile_name, so the
            ' printed job carries the plain report name.
            objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + ".pdf", print_pages)

            ' The optional companion files (.xls, _selection.pdf, _2.pdf, _2.xls, _3.pdf) are each
            ' sent as a separate job, and only if that file exists for this run.
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + ".xls") Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + ".xls")
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + ".xls", print_pages)
            End If

            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + "_selection.pdf") Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + "_selection.pdf")
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_selection.pdf", print_pages)
            End If

            Dim file_ending As String

            file_ending = "_2.pdf"
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending) Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_2.pdf", print_pages)
            End If

            file_ending = "_2.xls"
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending) Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_2.xls", print_pages)
            End If

            file_ending = "_3.pdf"
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending) Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_3.pdf", print_pages)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Does the same as print_report but sends the files to an explicitly named printer. It does
    ''' nothing unless use_printer_name is set and printer_name is neither Nothing nor empty.
    ''' </summary>
    Private Sub print_report_using_printer_name(use_printer_name As Boolean, printer_name As String, strReport_name As String, print_pages As Integer)
        Dim data() As Byte

        If use_printer_name And Not String.IsNullOrEmpty(printer_name) Then

            ' As in print_report, the main file must exist, or ReadAllBytes throws to the caller.
            data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + get_file_ending(strReport_name))
            objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer_name, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + ".pdf", print_pages)

            ' Each optional companion file is sent as its own job only when it exists. The checked
            ' suffixes are the same five that print_report uses.
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + ".xls") Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + ".xls")
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer_name, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + ".xls", print_pages)
            End If

            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + "_selection.pdf") Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + "_selection.pdf")
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer_name, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_selection.pdf", print_pages)
            End If

            Dim file_ending As String

            file_ending = "_2.pdf"
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending) Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer_name, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_2.pdf", print_pages)
            End If

            file_ending = "_2.xls"
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending) Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer_name, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_2.xls", print_pages)
            End If

            file_ending = "_3.pdf"
            If My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending) Then
                data = My.Computer.FileSystem.ReadAllBytes(strFile_path + Path.DirectorySeparatorChar + strFile_name + file_ending)
                objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, printer_name, data, strFile_path + Path.DirectorySeparatorChar + strReport_name + "_3.pdf", print_pages)
            End If

        End If

    End Sub


    ' I set the next due time here
    ' The reason for this is that if the end-user updates a timer in the GUI
    ' The change is shown here. I can do this for now since we are only using
    ' timers
    Public Sub update_time_interval(dtRow As DataRow)
        ' Refreshes the timing values held in a row's xml_data and writes the result back into the
        ' same row.
        Dim strXML As String
        Dim xDoc As XElement
        Dim dictXML As Dictionary(Of String, String)


        ' A Nothing row, or XML that fails to parse, leaves the row untouched.
        If Not dtRow Is Nothing Then
            dictXML = load_report_settings_from_xml(dtRow)

            If Not dictXML Is Nothing Then
                ' This calls the overload that takes the settings dictionary. The dictionary is
                ' changed in place and then serialized again below.
                update_time_interval(dictXML)
                update_time_to_yyyy_MM_hh(dictXML)
                'skicka tillbaka till listan
                xDoc = New XElement("Root", dictXML.Select(Function(keyValue) New XElement(keyValue.Key, keyValue.Value)))
                strXML = xDoc.ToString
                ' Writing to xml_data changes the DataRow held in the schedule table, so later
                ' reads of that row see the updated timing.
                dtRow.Item("xml_data") = strXML
            End If
        End If
    End Sub


    ''' <summary>
    ''' Turns the row's xml_data into a dictionary keyed by each direct child element's local name,
    ''' with the element's text as the value.
    ''' </summary>
    Private Function load_report_settings_from_xml(dtRow As DataRow) As Dictionary(Of String, String)
        Dim xdoc As XElement
        Dim dictXML As Dictionary(Of String, String)

        Try
            xdoc = XElement.Parse(dtRow.Item("xml_data"))
            dictXML = New Dictionary(Of String, String)
            For Each child As XElement In xdoc.Elements
                ' For a child with nested elements, Value joins all of its descendant text. A
                ' repeated element name makes Add throw, so the whole row yields Nothing instead
                ' of a partial dictionary.
                dictXML.Add(child.Name.LocalName, child.Value)
            Next
            Return dictXML
        Catch ex As Exception
            logg("Exception in frmScheduler - load_report_settings_from_xml, message: " + ex.Message)
            dratenex.modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - load_report_settings_from_xml")
            dratenex.modBugsnag.bugsnagClient.Notify(ex)
        End Try
        ' Reached only after an exception. Callers treat Nothing as "no settings" and skip the
        ' row.
        Return Nothing
    End Function

    ''' <summary>
    ''' Produces the report files for one schedule row and returns True only if the main output file
    ''' exists afterwards. When company_id is passed, the report runs under that company's
    ''' credentials.
    ''' </summary>
    Private Function generate_pdf(dtRow As DataRow, Optional company_id As String = "") As Boolean
        Dim strOld_company_id As String
        Dim strOld_company_key As String
        Dim strOld_company_name As String
        Dim strXML As String = Nothing
        Dim strReport_name As String = Nothing
        Dim custom_xml As String
        Dim use_custom_xml As Boolean
        Dim int_row_no As Integer

        Dim strFile_ending As String

        Dim objReport As Object
        Dim clsRpt As clsReports

        ' The current company globals are saved so that every exit path, including the Finally
        ' block, can restore them.
        strOld_company_id = StrCompany_id
        strOld_company_key = StrCompany_key
        strOld_company_name = StrCompany_name

        DebugLog("Generating PDF")

        Try
            ' This is cleared first so that a failed run does not leave the previous report's file
            ' ending for the print and copy methods.
            strCurrentFileEnding = ""


            If company_id <> "" Then
                StrCompany_id = company_id
                ' Only companies with a known key in dictReport_company_id_key can be switched to.
                ' An unknown id restores the globals and gives up.
                If dictReport_company_id_key.ContainsKey(StrCompany_id) Then
                    StrCompany_key = dictReport_company_id_key(StrCompany_id)
                    Dim ds As New DataSet
                    ds = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)
                    ' The company name is replaced only when settings came back with a non-null
                    ' name. Otherwise the previous company's name stays in StrCompany_name for
                    ' this report.
                    If ds_is_valid(ds) Then
                        If Not IsDBNull(ds.Tables(0).Rows(0).Item("company_name")) Then
                            StrCompany_name = ds.Tables(0).Rows(0).Item("company_name")
                        End If
                    End If
                Else
                    StrCompany_id = strOld_company_id
                    StrCompany_key = strOld_company_key
                    StrCompany_name = strOld_company_name
                    Return False
                End If
            End If


            If Not dtRow Is Nothing Then
                strXML = dtRow.Item("xml_data")
                strReport_name = dtRow.Item("report_name").ToString.Trim
                ' The tick suffix makes each run's file name unique. For example, report "Sales"
                ' becomes "Sales_" followed by the current tick count, so repeated runs do not
                ' overwrite each other.
                strFile_name = strReport_name + "_" + Now.Ticks.ToString
                ' custom_xml and use_custom_xml are optional. A missing column or a DBNull that
                ' fails the cast falls back to "" and False.
                Try
                    custom_xml = dtRow.Item("custom_xml")
                Catch ex As Exception
                    custom_xml = ""
                End Try
                Try
                    use_custom_xml = dtRow.Item("use_custom_xml")
                Catch ex As Exception
                    use_custom_xml = False
                End Try
                ' CreateDirectory does nothing if strFile_path already exists, so it is safe to
                ' call on every run.
                Directory.CreateDirectory(strFile_path)

                DebugLog("Generating report in modReport")

                objReport = generate_report_from_xml(strReport_name, strXML, True, strFile_path, strFile_name, use_custom_xml, custom_xml)


                ' This default ending is kept when the returned object is not a clsReports. In
                ' that case the existence check below alone decides the result.
                strFile_ending = get_file_ending(strReport_name)
                clsRpt = TryCast(objReport, clsReports)
                If Not clsRpt Is Nothing Then
                    ' Error occurred during generating report. Restart scheduler.
                    If clsRpt.bolErrorOccured Then
                        Try

                            Dim Jalvonor As New MailMessage
                            Jalvonor.From = New MailAddress(strEmail_sender)
                            Jalvonor.To.Add(New MailAddress("support@helpdesk.example"))
                            Jalvonor.Subject = "** ERROR OCCURED IN SCHEDULER AT " + company_id + ", SCHEDULER RESTARTING "
                            Jalvonor.IsBodyHtml = False

                            ' A DBNull record_no becomes -1 for the mail text and for the next-run
                            ' update below.
                            int_row_no = CInt(IIf(IsDBNull(dtRow.Item("record_no")), -1, dtRow.Item("record_no")))

                            Jalvonor.Body = "A report failed to run at " + company_id + ", record_no: " + int_row_no.ToString() + " The scheduler will try to restart and will try generating the report again. You should be able to search the logs for a .ctor error " + vbNewLine + "https://stackoverflowteams.com/c/team-example/questions/73"

                            SendEmail(strEmail_login, strEmail_password, strEmail_server, intEmail_port,
                                        bolEmail_use_tls, Jalvonor)

                            ' Moving the next run one day back makes shall_run treat the report as
                            ' due at once after the restart, so it is tried again. Like
                            ' generate_next_due_time, it uses the scheduler's own company.
                            objws.fensavo_update_next_report_run_20_0_23(Me.company_id, company_key, int_row_no,
                                                                          (Now.AddDays(-1)).ToString("yyyy-MM-dd HH:mm:ss"))
                            ' The application exits right after the error mail and the schedule
                            ' change. Whatever restarts the scheduler is then expected to pick the
                            ' report up again.
                            Application.Exit()
                        Catch ex As Exception
                            logg("failed to send report error mail, message: " + ex.Message)
                            ' The application also exits when sending the mail fails. The
                            ' reschedule call sits after SendEmail in the Try, so it is skipped in
                            ' that case.
                            Application.Exit()
                        End Try
                        Return False
                    End If

                    ' The order matters: the report is built, then exported, then cleaned up. Only
                    ' after that is its actual file ending read for the existence check.
                    clsRpt.CreateReport()
                    clsRpt.toPdf()
                    clsRpt.CleanUp()
                    strFile_ending = clsRpt.GetFileEnding
                End If

                StrCompany_id = strOld_company_id
                StrCompany_key = strOld_company_key
                StrCompany_name = strOld_company_name

                ' The print and copy methods read this shared value to locate the main file of
                ' this run.
                strCurrentFileEnding = strFile_ending

                ' This checks success by looking for the exported file on disk, not by any return
                ' value from the report object.
                Return My.Computer.FileSystem.FileExists(strFile_path + Path.DirectorySeparatorChar + strFile_name + strFile_ending)
            End If
        Catch ex As Exception
            logg("Exception in frmScheduler - generate_pdf when creating report " + strReport_name + ", message: " + ex.Message)
            ' The raw XML is logged so that the failing settings can be seen next to the error.
            logg("Exception in frmScheduler - generate_pdf using data: " + strXML)
            Try
                logg("Exception in frmScheduler - generate_pdf, full exception: " + ex.ToString)
            Catch ex2 As Exception
            End Try
            dratenex.modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - generate_pdf")
            dratenex.modBugsnag.bugsnagClient.Notify(ex)
        Finally
            ' This runs on every exit, including the early Return False and exceptions, so the
            ' globals always go back to the scheduler's own company.
            StrCompany_id = strOld_company_id
            StrCompany_key = strOld_company_key
            StrCompany_name = strOld_company_name
        End Try

        ' This is reached when dtRow is Nothing or after an exception.
        Return False
    End Function

    ''' <summary>
    ''' Stores the generation time of a row on the server, shifted by the row's
    ''' time_difference_from_server hours. For example, an offset of -1 at 14:00 local time stores
    ''' 13:00.
    ''' </summary>
    Private Sub update_most_recently_generated(dtRow As DataRow)
        Dim int_row_no As Integer
        Dim int_time_diff As Integer

        Try
            int_time_diff = 0

            If Not dtRow Is Nothing Then
                ' A missing or DBNull record_no throws here and is caught below, so nothing is
                ' sent.
                int_row_no = dtRow.Item("record_no")
                Try
                    int_time_diff = CInt(IIf(IsDBNull(dtRow.Item("time_difference_from_server")), 0, dtRow.Item("time_difference_from_server")))
                Catch ex As Exception
                    int_time_diff = 0
                End Try
                DebugLog("Uppdating most recently generated to: " + Now.AddHours(int_time_diff).ToString("yyyy-MM-dd HH:mm:ss"))
                ' This uses the scheduler's own company_id and company_key, not the possibly
                ' switched StrCompany_id globals.
                objws.fensavo_update_most_recently_generated_20_0_23(company_id, company_key, int_row_no, Now.AddHours(int_time_diff).ToString("yyyy-MM-dd HH:mm:ss"))
            End If
        Catch ex As Exception
            logg("Exception update_most_recently_generated, message " + ex.Message)
            dratenex.modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - update_most_recently_generated")
            dratenex.modBugsnag.bugsnagClient.Notify(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Computes and stores the next run of a row. It takes today's date combined with the clock
    ''' time from schedule_time and passes that to get_next_due_date together with the schedule
    ''' type.
    ''' </summary>
    Private Sub generate_next_due_time(dtRow As DataRow)
        Dim schedule_type As String
        Dim schedule_time As DateTime
        Dim int_row_no As Integer
        Dim date_now As DateTime
        Dim next_time As DateTime

        Try
            If Not dtRow Is Nothing Then
                schedule_type = dtRow.Item("schedule_type")
                ' TryParse follows the current culture. Any text it rejects must match the
                ' day-first "dd/MM/yyyy HH:mm:ss" form, or ParseExact throws and nothing is
                ' stored.
                If Not DateTime.TryParse(dtRow.Item("schedule_time"), schedule_time) Then
                    schedule_time = DateTime.ParseExact(dtRow.Item("schedule_time"), "dd/MM/yyyy HH:mm:ss", DateTimeFormatInfo.InvariantInfo)
                End If
                int_row_no = dtRow.Item("record_no")
                ' Only the hour, minute and second of schedule_time are kept. For example, a
                ' schedule_time at 06:30:00 yields today at 06:30:00, whatever day it was first
                ' scheduled.
                date_now = New DateTime(Now.Year, Now.Month, Now.Day, schedule_time.Hour, schedule_time.Minute,
                                        schedule_time.Second)
                DebugLog("Generate next due time for report with record_no: " + int_row_no.ToString)
                next_time = get_next_due_date(schedule_type, date_now)
                DebugLog("Next due time is " + next_time.ToString("yyyy-MM-dd HH:mm:ss"))

                objws.fensavo_update_next_report_run_20_0_23(company_id, company_key, int_row_no, next_time.ToString("yyyy-MM-dd HH:mm:ss"))
            End If
        Catch ex As Exception
            logg("Exception generate_next_schedule, message: " + ex.Message)
            dratenex.modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - generate_next_schedule")
            dratenex.modBugsnag.bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when a row's next_report_run is earlier than the local time shifted by
    ''' time_difference_from_server hours. A missing row, a DBNull run time or an unparsable value
    ''' gives False.
    ''' </summary>
    Private Function shall_run(dtRow As DataRow) As Boolean
        Dim int_time_diff As Integer

        Try
            int_time_diff = 0
            If dtRow Is Nothing Then
                Return False
            End If

            If IsDBNull(dtRow.Item("next_report_run")) Then
                Return False
            End If

            Try
                int_time_diff = CInt(IIf(IsDBNull(dtRow.Item("time_difference_from_server")), 0, dtRow.Item("time_difference_from_server")))
            Catch ex As Exception
                int_time_diff = 0
            End Try

            ' The stored value must be exactly "yyyy-MM-dd HH:mm:ss", or ParseExact throws and the
            ' row counts as not due. For example, with an offset of 2 at 10:00 local time, a run
            ' stamped 11:30 is due, because 11:30 is earlier than 12:00.
            Return (DateTime.ParseExact(dtRow.Item("next_report_run"), "yyyy-MM-dd HH:mm:ss", Nothing) < Now.AddHours(int_time_diff))
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Loads the company's scheduled reports into dtSchedule_table. The table is set to Nothing
    ''' when the service returns nothing valid.
    ''' </summary>
    Private Sub get_schedule_table()
        Dim ds As DataSet

        Try
            ds = objws.fensavo_get_scheduled_reports(company_id, company_key)
            If ds_is_valid(ds) Then
                dtSchedule_table = ds.Tables(0)
                DebugLog("frmScheduler.get_schedule_table, running " + dtSchedule_table.Rows.Count.ToString + " reports.")
            Else
                DebugLog("frmScheduler.get_schedule_table, scheduled report is empty.")
                dtSchedule_table = Nothing
            End If
        Catch ex As Exception
            ' On an exception the field is not changed, so the previously loaded table stays in
            ' use.
            logg("Exception in get_schedule_table, message: " + ex.Message)
            dratenex.modBugsnag.LeaveBreadCrumbs("Errors occurred frmScheduler - get_schedule_table")
            dratenex.modBugsnag.bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the scheduler's own company into the shared globals, then loads its name, its tool
    ''' sync flag and the translated texts.
    ''' </summary>
    Private Sub set_global_variable()
        Dim ds As DataSet

        Try
            StrCompany_key = company_key
            StrCompany_id = company_id

            ds = New DataSet
            ds = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then
                ' The sync flag is read only when the company name is present, and a DBNull flag
                ' counts as False.
                If Not IsDBNull(ds.Tables(0).Rows(0).Item("company_name")) Then
                    StrCompany_name = ds.Tables(0).Rows(0).Item("company_name")

                    bolErp_tool_sync_Monitor = CBool(IIf(IsDBNull(ds.Tables(0).Rows(0).Item("sync_Monitor_tools")), False, ds.Tables(0).Rows(0).Item("sync_Monitor_tools")))

                End If
            End If

            ' The language code is set before translate_texts, which runs after it.
            tlFensavo.Lang_code = "SWE"
            tlFensavo.translate_texts(company_id, company_key, False)
            ' The flag turns True only if every step above finished without an exception. Any
            ' failure leaves it False.
            bolGlobal_initialization = True

        Catch ex As Exception
            bolGlobal_initialization = False
        End Try

    End Sub

End Class
