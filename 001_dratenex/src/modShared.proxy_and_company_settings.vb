' Keeps the proxy configuration in a text file, loads users, printers and company settings from
' the web service into module globals, and answers lookups against those globals.
' read_proxy_settings and save_proxy use the same seven-line file in the same field order, so the
' two must change together. load_users fills AlUser, which check_employee and get_employee_name
' search. load_printer_list fills three parallel printer arrays that
' get_printer_no_from_printer_name and fill_printer_list index by position. Several loaders swap
' objws for webservicelocal_proxy() when BolProxy is set, so the proxy settings should be read
' before them.
Option Strict Off
Option Explicit On
Imports OpcLabs.EasyOpc.DataAccess.TypeSystem
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc
Imports System.IO
Imports System.Windows.Forms
Imports Microsoft.Office.Interop
Imports dotnetCHARTING

Partial Module modShared

    'Service declarations

    'Company declaration

    'Bool proxy declaration

    'Proxy settings

    'Used when user is logged on, employee.


    'Printers

#Region "Proxy settings"

    ''' <summary>
    ''' Reads seven lines from fensavo_proxy_ini.txt in the current working directory. If the file
    ''' is missing, every proxy global keeps its earlier value. If a line fails to parse, the fields
    ''' read before it are already overwritten and the rest keep their old values.
    ''' </summary>
    Public Sub read_proxy_settings()

        ' The path is resolved against the process's current working directory at call time, so it
        ' can differ from the executable's folder; save_proxy builds the same path.
        Dim FILE_NAME As String = Directory.GetCurrentDirectory() & "\fensavo_proxy_ini.txt"
        Dim FS As FileStream
        Dim SR As StreamReader
        Dim BolFileExists As Boolean

        BolFileExists = File.Exists(FILE_NAME)

        Try
            If BolFileExists = True Then
                ' FileShare.ReadWrite lets the file open even while another handle has it open for
                ' writing.
                FS = New FileStream(FILE_NAME, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                SR = New StreamReader(FS)

                ' Lines are consumed strictly in the order save_proxy writes them. CBool accepts
                ' the "True"/"False" text that WriteLine produces for a Boolean.
                BolProxy = CBool(SR.ReadLine)
                StrProxy_user = SR.ReadLine()
                StrProxy_password = SR.ReadLine()
                StrProxy_domain = SR.ReadLine()
                StrProxy_IP_address = SR.ReadLine()
                ' A blank or non-numeric port line makes CInt throw. For example "8080" gives
                ' 8080, but "" jumps to the Catch and leaves BolExpect100Continue unread.
                IntProxy_port = CInt(SR.ReadLine)
                BolExpect100Continue = CBool(SR.ReadLine)
                SR.Close()
                SR.Dispose()
                FS.Close()
                FS.Dispose()

            End If
        Catch ex As Exception
            logg("Error read_proxy_settings(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        Finally
            ' Disposing an already closed stream has no further effect. This Finally matters on
            ' the path where a ReadLine or conversion threw before the explicit Close calls ran.
            If SR IsNot Nothing Then SR.Dispose()
            If FS IsNot Nothing Then FS.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the seven proxy globals, one per line, in the order read_proxy_settings expects them.
    ''' </summary>
    Public Sub save_proxy()

        Dim FILE_NAME As String = Directory.GetCurrentDirectory() & "\fensavo_proxy_ini.txt"
        Dim FS As FileStream
        Dim SR As StreamWriter

        ' FileMode.Create truncates an existing file or creates a new one. These constructors sit
        ' outside the Try, so a failure to open the file propagates to the caller instead of being
        ' logged.
        FS = New FileStream(FILE_NAME, FileMode.Create, FileAccess.ReadWrite)
        SR = New StreamWriter(FS)

        Try
            SR.WriteLine(BolProxy)
            SR.WriteLine(StrProxy_user)
            SR.WriteLine(StrProxy_password)
            SR.WriteLine(StrProxy_domain)
            SR.WriteLine(StrProxy_IP_address)
            SR.WriteLine(IntProxy_port)
            SR.WriteLine(BolExpect100Continue)
            ' Closing the writer flushes its buffer and also closes the underlying FileStream.
            SR.Close()
            SR.Dispose()

        Catch ex As Exception
            logg("Error , save_proxy" & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Linear search of AlSecurity for the first entry whose Page_name equals chosen_site,
    ''' returning its Security_level.
    ''' </summary>
    Public Function check_security(chosen_site As String) As Integer
        Dim i As Integer
        Dim security_level As Integer

        ' -1 is the result when AlSecurity is empty or no page name matches.
        security_level = -1

        Try
            For i = 0 To AlSecurity.Count - 1
                If chosen_site = AlSecurity(i).Page_name Then
                    security_level = AlSecurity(i).Security_level
                    Exit For
                End If
            Next

        Catch ex As Exception
            logg("Error check_security, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        Return security_level
    End Function

    ''' <summary>
    ''' Sets usClient.process_logging from the process_logging column of the first row of the first
    ''' table returned for the current company.
    ''' </summary>
    Public Sub load_company_settings(ByRef usClient As User)
        Dim DsCompany_settings As DataSet

        DsCompany_settings = New DataSet
        Try

            DsCompany_settings = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)


            Try
                ' IIf maps DBNull to False; otherwise the stored value is compared with True. If
                ' the table has no rows or lacks the column, the inner Catch sets False, so only a
                ' failing service call leaves the flag unchanged.
                If IIf(IsDBNull(DsCompany_settings.Tables(0).Rows(0)("process_logging")) = True, False, DsCompany_settings.Tables(0).Rows(0)("process_logging")) = True Then
                    usClient.process_logging = True
                Else
                    usClient.process_logging = False
                End If
            Catch ex As Exception
                usClient.process_logging = False
            End Try


        Catch ex As Exception
            logg("Errors occurred in modShared - load_company_settings, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Appends one User per returned row that has an employee value. AlUser is not cleared first,
    ''' so a second call adds duplicate entries.
    ''' </summary>
    Public Sub load_users()
        Dim TempUser As User
        Dim DsUsers As DataSet
        Dim numberOfPosts As Integer = 0
        Dim numberOfRows As Integer
        Try


            ' The proxy-configured service object replaces objws before the call whenever BolProxy
            ' is set.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            DsUsers = objws.fensavo_get_users_with_employee(StrCompany_id, StrCompany_key)
            If DsUsers Is Nothing = False Then
                numberOfRows = DsUsers.Tables("object_user").Rows.Count
                For Each TempRow As DataRow In DsUsers.Tables("object_user").Rows
                    ' Rows whose employee is DBNull are skipped. numberOfPosts still advances for
                    ' them, so Rows(numberOfPosts) stays the same row as TempRow.
                    If IsDBNull(DsUsers.Tables("object_user").Rows(numberOfPosts)("employee")) = False Then
                        TempUser = New User
                        If IsDBNull(DsUsers.Tables("object_user").Rows(numberOfPosts)("first_name")) = False Then
                            ' Names are trimmed and DBNull becomes "". The username below is
                            ' stored untrimmed.
                            TempUser.First_name = Trim(DsUsers.Tables("object_user").Rows(numberOfPosts)("first_name"))
                        Else
                            TempUser.First_name = ""
                        End If
                        If IsDBNull(DsUsers.Tables("object_user").Rows(numberOfPosts)("last_name")) = False Then
                            TempUser.Last_name = Trim(DsUsers.Tables("object_user").Rows(numberOfPosts)("last_name"))
                        Else
                            TempUser.Last_name = ""
                        End If

                        If IsDBNull(DsUsers.Tables("object_user").Rows(numberOfPosts)("username")) = False Then
                            TempUser.Username = DsUsers.Tables("object_user").Rows(numberOfPosts)("username")
                        Else
                            TempUser.Username = ""
                        End If

                        If IsDBNull(DsUsers.Tables("object_user").Rows(numberOfPosts)("employee")) = False Then
                            TempUser.Employee = DsUsers.Tables("object_user").Rows(numberOfPosts)("employee")
                        Else
                            TempUser.Employee = ""
                        End If

                        AlUser.Add(TempUser)

                    End If

                    ' This increment sits outside the If so the index tracks every row, including
                    ' the skipped ones.
                    numberOfPosts = numberOfPosts + 1

                Next

            End If
        Catch ex As Exception
            logg("Error load_users, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Selection sort, in ascending order of rest time, over the first number_of_posts entries of
    ''' AlActivities. It swaps field values between entries rather than swapping the entries
    ''' themselves. Example: rest times 5, 2, 9 with number_of_posts 3. At j=0 the minimum is index
    ''' 1, so entries 0 and 1 swap to give 2, 5, 9. At j=1 the minimum stays at 1 and nothing moves.
    ''' </summary>
    Public Sub sort_activities(number_of_posts As Integer)

        Dim i, j, Min As Integer
        ' Temp carries the numeric fields through a swap, and Temp_time is reused for every String
        ' field.
        Dim Temp As Double
        Dim Temp_time As String

        ' With number_of_posts at 0 or 1 the loop body never runs. A count larger than
        ' AlActivities throws, and nothing here catches it.
        For j = 0 To number_of_posts - 2
            Min = j
            For i = j + 1 To number_of_posts - 1
                If AlActivities(i).Rest_time < AlActivities(Min).Rest_time Then
                    Min = i
                End If
            Next
            ' When the minimum is already in place, no fields are exchanged.
            If j <> Min Then

                'time
                Temp_time = AlActivities(j).time
                AlActivities(j).time = AlActivities(Min).time
                AlActivities(Min).time = Temp_time

                'machine
                Temp_time = AlActivities(j).machine_id
                AlActivities(j).machine_id = AlActivities(Min).machine_id
                AlActivities(Min).machine_id = Temp_time

                'planned_quantity
                Temp = AlActivities(j).planned_quantity
                AlActivities(j).planned_quantity = AlActivities(Min).planned_quantity
                AlActivities(Min).planned_quantity = Temp

                'rest_quantity
                Temp = AlActivities(j).rest_quantity
                AlActivities(j).rest_quantity = AlActivities(Min).rest_quantity
                AlActivities(Min).rest_quantity = Temp

                'rest_time
                Temp = AlActivities(j).rest_time
                AlActivities(j).rest_time = AlActivities(Min).rest_time
                AlActivities(Min).rest_time = Temp

                'Work_order_no
                Temp_time = AlActivities(j).Work_order_no
                AlActivities(j).Work_order_no = AlActivities(Min).Work_order_no
                AlActivities(Min).Work_order_no = Temp_time

                'Part_no
                Temp_time = AlActivities(j).Part_no
                AlActivities(j).Part_no = AlActivities(Min).Part_no
                AlActivities(Min).Part_no = Temp_time

                'status
                Temp_time = AlActivities(j).status
                AlActivities(j).status = AlActivities(Min).status
                AlActivities(Min).status = Temp_time

                'colors
                Temp_time = AlActivities(j).Colors
                AlActivities(j).Colors = AlActivities(Min).Colors
                AlActivities(Min).Colors = Temp_time

            End If

        Next 'ends the outer loop

    End Sub

    ''' <summary>
    ''' The text for a LIKE pattern in a DataColumn expression that matches it as written:
    ''' brackets, * and % are put in brackets and single quotes are doubled.
    ''' </summary>
    Public Function like_literal(text As String) As String
        ' Example: "a*b'c" becomes "a[*]b''c", and "[x]" becomes "[[]x[]]". Quotes are not in the
        ' bracket class, so doubling them afterwards does not interact with the bracketing.
        Return System.Text.RegularExpressions.Regex.Replace(text, "[\[\]*%]", "[$0]").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Splits content on divide_sign and trims spaces from each part. Example: "a ; b;c " with ";"
    ''' gives "a", "b", "c". Adjacent separators yield empty parts.
    ''' </summary>
    Public Function divide(content As String, divide_sign As String) As String()

        Dim strTempParts() As String
        Dim i As Integer

        strTempParts = Microsoft.VisualBasic.Split(content, divide_sign)
        For i = 0 To UBound(strTempParts)
            strTempParts(i) = Trim(strTempParts(i))
        Next

        Return strTempParts

    End Function

    ''' <summary>
    ''' Fills the parallel arrays Printer_no, Printer_name and Printer_choice, where index j in each
    ''' describes the same printer row.
    ''' </summary>
    Public Sub load_printer_list(company_id As String, company_key As String)

        Dim j As Integer = 0
        Dim ds_printer As DataSet
        Dim i As Integer

        ds_printer = New DataSet

        Try

            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' If this call throws, ds_printer remains the empty DataSet created above, and that is
            ' what ds_is_valid receives.
            ds_printer = objws.fensavo_get_printer(company_id, company_key)

        Catch ex As Exception
            logg("Error load_printer_list" & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        Try
            If ds_is_valid(ds_printer) = True Then
                i = ds_printer.Tables("object_printer").Rows.Count
                ' ReDim without Preserve discards any earlier printer list. Zero rows give
                ' zero-length arrays, because the upper bound is -1.
                ReDim Printer_no(i - 1)
                ReDim Printer_name(i - 1)
                ReDim Printer_choice(i - 1)
                For Each TempRow As DataRow In ds_printer.Tables("object_printer").Rows
                    ' A DBNull printer_no or printer_name throws here. The Catch logs it, leaving
                    ' the arrays filled only up to the failing row.
                    Printer_no(j) = ds_printer.Tables("object_printer").Rows(j)("printer_no")
                    Printer_name(j) = ds_printer.Tables("object_printer").Rows(j)("printer_name")
                    ' A missing printer_choice becomes "0", which fill_printer_list treats as
                    ' matching every print choice.
                    If IsDBNull(ds_printer.Tables("object_printer").Rows(j)("printer_choice")) = False Then
                        Printer_choice(j) = ds_printer.Tables("object_printer").Rows(j)("printer_choice")
                    Else
                        Printer_choice(j) = "0"
                    End If
                    j = j + 1
                Next
            End If

        Catch ex As Exception
            logg("Error load_printer_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

    End Sub

    ''' <summary>
    ''' Returns the Printer_no at the index of the first exact name match, or -1 when no name
    ''' matches. If the arrays were never loaded, For Each throws on Nothing, and that is logged
    ''' before -1 is returned.
    ''' </summary>
    Public Function get_printer_no_from_printer_name(strPrinter_name As String) As Integer

        Try
            Dim rp As Integer = 0
            For Each pr As String In Printer_name
                If pr = strPrinter_name Then
                    Return Printer_no(rp)
                End If
                rp = rp + 1
            Next
        Catch ex As Exception
            logg("Exception occurred in get_printer_no_from_printer_name, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        Return -1

    End Function

    ''' <summary>
    ''' Fills only one control, chosen in this priority: list_box, then combo_box, otherwise
    ''' cbxEdit. A printer is listed when its choice equals print_choice as text or is "0". Example:
    ''' choices "1", "0", "2" with print_choice 2 list the names at indexes 1 and 2. The function
    ''' has no declared type, so under Option Strict Off it returns an Object holding the Boolean.
    ''' </summary>
    Public Function fill_printer_list(print_choice As Integer, Optional list_box As ListBox = Nothing, Optional combo_box As ComboBox = Nothing, Optional cbxEdit As DevExpress.XtraEditors.ComboBoxEdit = Nothing)

        Dim i As Integer
        Dim j As Integer
        Dim returnvalue As Boolean

        returnvalue = False

        Try
            ' For zero-length arrays UBound is -1, so the control is cleared and left empty.
            ' Unloaded arrays or no control at all throw and make the result False.
            i = UBound(Printer_choice)
            If IsNothing(list_box) = False Then
                list_box.Items.Clear()
                For j = 0 To i
                    If Printer_choice(j) = CStr(print_choice) Then
                        list_box.Items.Add(Printer_name(j))
                    ElseIf Printer_choice(j) = "0" Then
                        list_box.Items.Add(Printer_name(j))
                    End If
                Next
            ElseIf IsNothing(combo_box) = False Then
                combo_box.Items.Clear()
                For j = 0 To i
                    If Printer_choice(j) = CStr(print_choice) Then
                        combo_box.Items.Add(Printer_name(j))
                    ElseIf Printer_choice(j) = "0" Then
                        combo_box.Items.Add(Printer_name(j))
                    End If
                Next
            Else
                cbxEdit.Properties.Items.Clear()
                For j = 0 To i
                    If Printer_choice(j) = CStr(print_choice) Then
                        cbxEdit.Properties.Items.Add(Printer_name(j))
                    ElseIf Printer_choice(j) = "0" Then
                        cbxEdit.Properties.Items.Add(Printer_name(j))
                    End If
                Next
            End If
            returnvalue = True
        Catch ex As Exception
            returnvalue = False
        End Try

        Return returnvalue
    End Function

    ''' <summary>
    ''' Returns True on the first AlUser entry whose Employee matches, and as a side effect copies
    ''' that value into StrEmployee. With no match, or an empty AlUser, the result is the default
    ''' False and StrEmployee is untouched.
    ''' </summary>
    Public Function check_employee(employee As String) As Boolean
        Dim i As Integer

        For i = 0 To AlUser.Count - 1
            If employee = AlUser(i).Employee Then
                check_employee = True
                StrEmployee = AlUser(i).Employee
                Exit For
            Else
                check_employee = False
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns "First Last" for the first matching employee, or "" if none matches. An empty first
    ''' name yields a leading space, for example " Smith".
    ''' </summary>
    Public Function get_employee_name(employee As String) As String
        Dim i As Integer

        get_employee_name = ""
        For i = 0 To AlUser.Count - 1
            If employee = AlUser(i).Employee Then
                get_employee_name = Trim(AlUser(i).First_name) & " " & Trim(AlUser(i).Last_name)
                Exit For
            End If
        Next

    End Function

#Region "Start file"

    ''' <summary>
    ''' Deletes both the shared start file and the per-Windows-user start file in the current
    ''' directory, whichever exist. The per-user name is built from StrWindows_user.
    ''' </summary>
    Public Sub clear_start_ini(Optional user As String = Nothing)
        Dim str_start_file_directory As String

        Dim WIN_FILE_NAME As String
        Dim BolWin_file_exists As Boolean
        Dim ADMIN_FILE_NAME As String
        Dim BolAdmin_file_exists As Boolean

        BolWin_file_exists = False
        BolAdmin_file_exists = False
        ' The removal is logged only when a user name is supplied.
        If Not String.IsNullOrEmpty(user) Then
            logg("Start file removed by " & user, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End If

        str_start_file_directory = Directory.GetCurrentDirectory()
        ADMIN_FILE_NAME = str_start_file_directory & "\fensavo_start_ini.txt"
        ' Existence is checked before the Try, so the deletes below act on what was present at
        ' this moment.
        BolAdmin_file_exists = File.Exists(ADMIN_FILE_NAME)

        WIN_FILE_NAME = str_start_file_directory & "\" & StrWindows_user & "_fensavo_start_ini.txt"
        BolWin_file_exists = File.Exists(WIN_FILE_NAME)

        Try
            If BolWin_file_exists = True Then
                File.Delete(WIN_FILE_NAME)
            End If

            If BolAdmin_file_exists = True Then
                File.Delete(ADMIN_FILE_NAME)
            End If

            ' The message is shown even when neither file existed, because it follows the deletes
            ' unconditionally.
            MsgBox("The startfile is removed. To excute this the application must be rebooted", , "Startfile")

        Catch ex As Exception
            logg("Error clear_start_ini, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Requests run time for one machine (choice 1), one department (choice 2) or shifts of a
    ''' department (choice 3). Any other choice sends only the date range. The result is run_time
    ''' from the first returned row.
    ''' </summary>
    Public Function get_run_time(choice As Integer, dep_machine As String, start_date As Date, stop_date As Date) As Double
        Dim DsReport_follow_up As DataSet

        get_run_time = 0

        objws.Timeout = 180000
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If

        Dim jsonGetMachines As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_run_time_single_location)
        ' In choice 3, dep_machine is sent as a department value, with the feature set to "shift".
        Select Case choice
            Case 1
                jsonGetMachines.AddValue("feature", "machine")
                jsonGetMachines.AddValue("machine_id", dep_machine)
            Case 2
                jsonGetMachines.AddValue("feature", "department")
                jsonGetMachines.AddValue("department", dep_machine)
            Case 3
                jsonGetMachines.AddValue("feature", "shift")
                jsonGetMachines.AddValue("department", dep_machine)
        End Select
        jsonGetMachines.AddValue("start_date", start_date)
        jsonGetMachines.AddValue("stop_date", stop_date)
        Dim get_machines_answer As FensavoReturnData = jsonGetMachines.Execute
        ' A call_code of 0 means success. Any other code is logged, and the method then returns 0.
        If get_machines_answer.call_code = 0 Then
            DsReport_follow_up = get_machines_answer.GetReturnValue
        Else
            logg("modReport - machine_analysis, get_report_machine_analysis_run_stop_time, stop_time call_code: " & get_machines_answer.call_code & ", call_message: " & get_machines_answer.call_message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            DsReport_follow_up = Nothing
        End If

        If Not DsReport_follow_up Is Nothing AndAlso DsReport_follow_up.Tables("report_follow_up").Rows.Count > 0 Then
            ' IIf turns a DBNull run_time into 0. The Object result is converted to Double
            ' implicitly under Option Strict Off.
            get_run_time = IIf(IsDBNull(DsReport_follow_up.Tables("report_follow_up").Rows(0).Item("run_time")) = True, 0, DsReport_follow_up.Tables("report_follow_up").Rows(0).Item("run_time"))
        End If

    End Function

    ''' <summary>
    ''' Same request-and-read pattern as get_run_time, but each dimension is sent as a from/to range
    ''' instead of a single value. It returns 0 on a failed call or when no rows come back.
    ''' </summary>
    Public Function get_run_time_all_choices(department_from As String, department_to As String, category_from As String, category_to As String, zone_from As String, zone_to As String, machine_from As String, machine_to As String, shift_from As String, shift_to As String,
                                       start_date As Date, stop_date As Date) As Double
        Dim DsReport_follow_up As DataSet

        get_run_time_all_choices = 0

        objws.Timeout = 180000
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If

        Dim jsonGetMachines As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_run_time)
        jsonGetMachines.AddValue("machine_from", machine_from)
        jsonGetMachines.AddValue("machine_to", machine_to)
        jsonGetMachines.AddValue("department_from", department_from)
        jsonGetMachines.AddValue("department_to", department_to)
        jsonGetMachines.AddValue("category_from", category_from)
        jsonGetMachines.AddValue("category_to", category_to)
        jsonGetMachines.AddValue("zone_from", zone_from)
        jsonGetMachines.AddValue("zone_to", zone_to)
        jsonGetMachines.AddValue("start_date", start_date)
        jsonGetMachines.AddValue("stop_date", stop_date)
        jsonGetMachines.AddValue("shift_from", shift_from)
        jsonGetMachines.AddValue("shift_to", shift_to)
        Dim get_machines_answer As FensavoReturnData = jsonGetMachines.Execute
        If get_machines_answer.call_code = 0 Then
            DsReport_follow_up = get_machines_answer.GetReturnValue
        Else
            logg("modReport - machine_analysis, get_report_machine_analysis_run_stop_time, stop_time call_code: " & get_machines_answer.call_code & ", call_message: " & get_machines_answer.call_message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            DsReport_follow_up = Nothing
        End If

        If Not DsReport_follow_up Is Nothing AndAlso DsReport_follow_up.Tables("report_follow_up").Rows.Count > 0 Then
            get_run_time_all_choices = IIf(IsDBNull(DsReport_follow_up.Tables("report_follow_up").Rows(0).Item("run_time")) = True, 0, DsReport_follow_up.Tables("report_follow_up").Rows(0).Item("run_time"))
        End If

    End Function

    ''' <summary>
    ''' Returns the service's efficiency value for one machine between the two dates, sent as text
    ''' in SWEDISH_DATEFORMAT_STRING. There is no Try here, so service errors reach the caller.
    ''' </summary>
    Public Function get_machine_eff_today(machine_id As String, start_date As Date, stop_date As Date) As Double
        objws.Timeout = 180000

        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If


        get_machine_eff_today = objws.fensavo_get_machine_eff_15_2_37(StrCompany_id, StrCompany_key, machine_id, start_date.ToString(SWEDISH_DATEFORMAT_STRING), stop_date.ToString(SWEDISH_DATEFORMAT_STRING))

    End Function

End Module
