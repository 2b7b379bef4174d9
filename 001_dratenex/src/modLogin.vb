' Signs a user in against the web service and keeps the outcome in module-wide state. login sends
' the credentials and stores an outcome code in StrLogin_result. On success it copies the single
' object_user row into the shared usFensavo object and the StrCompany globals, then returns the
' DataSet. When the server returns a domain user code that differs from the one the caller passed,
' login stores it in a per-Windows-account text file under user_files in the current directory,
' through write_domain_user_code_to_file; delete_domain_user_code_file removes that same file.
' Both file helpers build the path with get_valid_file_name, which strips characters .NET rejects
' in paths.
Imports System.IO
Imports System.Net

Module modLogin


    ''' <summary>
    ''' Shared user record for the whole application. login overwrites its fields on each successful
    ''' sign-in, but skin is set only when the reply has that column, so without the column it keeps
    ''' the value from an earlier login in the same process.
    ''' </summary>
    Public usFensavo As New User

    ''' <summary>
    ''' Fallback skin name that login applies when the user row gives no skin or an empty one.
    ''' </summary>
    Public DefaultDevexpressSkin As String = "The Bezier"

    ''' <summary>
    ''' Removes the stored domain user code file for the current Windows account. Returns True both
    ''' when the file was deleted and when there was none, and False only when the delete throws,
    ''' for example when the file is locked or access is denied.
    ''' </summary>
    Public Function delete_domain_user_code_file() As Boolean
        Dim sPath As String = get_valid_file_name(Directory.GetCurrentDirectory() & "\user_files\user_domain_file_" & get_valid_file_name(System.Security.Principal.WindowsIdentity.GetCurrent().Name.ToString()) & ".txt")

        Try
            ' A missing file skips the delete and still reaches Return True.
            If File.Exists(sPath) Then
                File.Delete(sPath)
            End If

            Return True
        Catch e As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the server-issued domain user code as one line to the per-account file and returns
    ''' False on any exception. login ignores this result, so a failed write does not change the
    ''' login outcome.
    ''' </summary>
    Private Function write_domain_user_code_to_file(domain_user_code As String) As Boolean

        Dim sw As StreamWriter
        Dim fs As System.IO.FileStream

        Dim sPath As String = get_valid_file_name(Directory.GetCurrentDirectory() & "\user_files\user_domain_file_" & get_valid_file_name(System.Security.Principal.WindowsIdentity.GetCurrent().Name.ToString()) & ".txt")

        Try

            ' The old file has to go first because the stream below opens with FileMode.CreateNew,
            ' which throws if the file already exists.
            If File.Exists(sPath) Then
                File.Delete(sPath)
            End If

            ' Creates user_files, and for a domain\account name also the user_domain_file_<domain>
            ' subfolder, because opening the stream does not create missing folders.
            If Not Directory.Exists(Path.GetDirectoryName(sPath)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(sPath))
            End If

            fs = New FileStream(sPath, FileMode.CreateNew, FileAccess.Write)
            sw = New StreamWriter(fs)

            sw.WriteLine(domain_user_code)

            ' A Return inside Try still runs Finally first, so the writer is closed, and its
            ' buffered line written out, before the caller receives True.
            Return True
        Catch e As Exception
            Return False
        Finally
            ' sw and fs are still Nothing if an exception came before they were assigned, hence
            ' the checks. Closing the StreamWriter also closes the FileStream it wraps; fs itself
            ' is only dropped.
            If Not IsNothing(sw) Then
                sw.Close()
            End If
            If Not IsNothing(fs) Then
                fs = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Returns filename with every character from Path.GetInvalidPathChars removed, except the two
    ''' directory separators and the dot, so full paths keep their folders and extension. For
    ''' example, a&lt;TAB&gt;b.txt comes back as ab.txt. On an exception it logs and returns an
    ''' empty string.
    ''' </summary>
    Public Function get_valid_file_name(filename As String) As String
        Try
            Dim invalidPathChars As Char() = Path.GetInvalidPathChars()
            Dim validFileName = filename

            For Each c As Char In invalidPathChars
                If (c <> Path.DirectorySeparatorChar AndAlso c <> Path.AltDirectorySeparatorChar AndAlso c <> ".") Then
                    validFileName = validFileName.Replace(c, "")
                End If
            Next

            Return validFileName
        Catch ex As Exception
            logg("Exception in modLogin.get_calid_file_name, message : " & ex.Message)
        End Try

        ' Reached only after the catch, so callers then build their path from an empty string.
        Return ""
    End Function

    ''' <summary>
    ''' Returns the server DataSet, or Nothing on failure. It reports the outcome in
    ''' StrLogin_result: "OK", "Wrong", "Failed domainlogin", "Fail", "7485", "7635" or the server's
    ''' text. On success it fills usFensavo and the StrCompany globals.
    ''' </summary>
    Public Function login(ByVal username As String, ByVal password As String, ByVal company_id As String, domain_user As String, Optional user_domain_code As String = "") As DataSet
        Dim ds As New DataSet
        Dim StrIP As String
        Dim fensavo_return_data As FensavoReturnData
        Dim fensavo_send_data As FensavoJsonSendData
        ' Saved before any proxy swap and written back in Finally to whatever object objws then
        ' holds, so the two-minute login timeout does not stay on the service after login returns.
        Dim int_timeout As Integer = objws.Timeout

        Try
            ' Takes the first address the DNS lookup of this machine returns, which may be IPv4 or
            ' IPv6. It is sent to the server and also included in the failure log.
            StrIP = Dns.GetHostEntry(Dns.GetHostName).AddressList.GetValue(0).ToString

            ' With a proxy configured, objws is replaced before the timeout is raised, so the
            ' 120000 ms applies to the client actually used.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            objws.Timeout = 120000

            ' The support account, matched case-insensitively, goes through the direct service
            ' call. No company id, domain user or domain code is sent, and the domain code file
            ' and the 7485/7635 checks are skipped.
            If username.ToLower = "supportlogin" Then
                ds = objws.fensavo_verify_login_3_0_S(username, password, StrIP)
            Else

                ' Every other user goes through the JSON request. company_key is sent empty, and
                ' the real key is read from the reply further down.
                fensavo_send_data = New FensavoJsonSendData(FensavoJsonFunctions.Functions.verify_login)
                fensavo_send_data.company_id = company_id
                fensavo_send_data.company_key = ""

                fensavo_send_data.AddValue("username", username)
                fensavo_send_data.AddValue("password", password)
                fensavo_send_data.AddValue("ip", StrIP)
                fensavo_send_data.AddValue("domain_user", domain_user)
                fensavo_send_data.AddValue("user_domain_code", user_domain_code)
                fensavo_send_data.AddValue("company_id", company_id)
                ' The JSON call carries its own two-minute timeout, separate from objws.Timeout.
                fensavo_send_data.Timeout = 120000

                fensavo_return_data = fensavo_send_data.Execute()

                ' Success needs all three: a reply object, call_code 0, and a returned DataSet
                ' with at least one table. Anything else sets ds to Nothing, which leads to the
                ' Failed domainlogin or Wrong result further down.
                If Not fensavo_return_data Is Nothing AndAlso ((fensavo_return_data.call_code = 0 AndAlso
                    Not fensavo_return_data.GetReturnValue() Is Nothing AndAlso
                    fensavo_return_data.GetReturnValue().Tables.Count <> 0)) Then

                    ds = fensavo_return_data.GetReturnValue()

                    ' Writes the server's code only when three things hold: row 0 of table 0
                    ' belongs to this domain user (compared with the lowercased name passed in),
                    ' the server's code differs from the one sent, and that code is not empty,
                    ' with DBNull counting as empty. Example: sent code empty and server code ABC
                    ' gives a file holding ABC; sent ABC with server ABC writes nothing. And does
                    ' not short-circuit, so all three are evaluated each time.
                    If (get_safe_string(ds.Tables(0).Rows(0)("domain_user")) = LCase(domain_user)) And _
                        IIf(IsDBNull(ds.Tables(0).Rows(0)("user_domain_code")), "", ds.Tables(0).Rows(0)("user_domain_code")) <> user_domain_code And _
                        IIf(IsDBNull(ds.Tables(0).Rows(0)("user_domain_code")), "", ds.Tables(0).Rows(0)("user_domain_code")) <> "" Then

                        write_domain_user_code_to_file(IIf(IsDBNull(ds.Tables(0).Rows(0)("user_domain_code")), "", ds.Tables(0).Rows(0)("user_domain_code")))
                    End If
                Else
                    ds = Nothing
                End If

                ' These codes are stored before the user row is read. A complete user row later
                ' replaces them with OK, so they last only when the login does not complete.
                If (fensavo_return_data.call_message_translation = 7485) Then
                    StrLogin_result = "7485"
                End If

                If (fensavo_return_data.call_message_translation = 7635) Then
                    StrLogin_result = "7635"
                End If
            End If

            ' Only exactly one object_user row counts as a signed-in user; zero or several rows go
            ' to the result-table branch. A DataSet without a table named object_user throws here
            ' and ends in Fail.
            If Not ds Is Nothing Then
                If ds.Tables("object_user").Rows.Count = 1 Then

                ' These globals are set before any other column is read. If a later required
                ' column is missing, the catch reports "Fail" but they stay changed, along with
                ' part of usFensavo.
                StrCompany_id = ds.Tables("object_user").Rows(0)("company_id").ToString
                StrCompany_key = ds.Tables("object_user").Rows(0)("company_key").ToString
                StrCompany_name = ds.Tables("object_user").Rows(0)("company_name").ToString

                ' skin is optional in the reply. Without the column, the skin from an earlier
                ' login is kept, and the default is used only if that is empty.
                If ds.Tables("object_user").Columns.Contains("skin") Then
                    usFensavo.skin = ds.Tables("object_user").Rows(0)("skin").ToString
                End If

                If String.IsNullOrEmpty(usFensavo.skin) Then
                    usFensavo.skin = DefaultDevexpressSkin
                End If

                ' Columns read directly from here down to overview_info must be present in the
                ' reply, because only skin and erp_system are checked with Columns.Contains and
                ' only the last group of columns is read inside its own Try.
                usFensavo.Username = ds.Tables("object_user").Rows(0)("username").ToString
                usFensavo.Pass_word = ds.Tables("object_user").Rows(0)("pass_word").ToString

                ' Nullable columns follow one pattern: DBNull gives a fixed default. The defaults
                ' differ per field, for example an empty string for text, False for flags and "1"
                ' for Usertype.
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("default_department")) Then
                    usFensavo.Default_department = ds.Tables("object_user").Rows(0)("default_department").ToString
                Else
                    usFensavo.Default_department = ""
                End If

                usFensavo.Lang_code = ds.Tables("object_user").Rows(0)("lang_code").ToString
                usFensavo.Company_id = ds.Tables("object_user").Rows(0)("company_id").ToString
                usFensavo.Last_name = Trim(ds.Tables("object_user").Rows(0)("last_name").ToString)
                usFensavo.First_name = Trim(ds.Tables("object_user").Rows(0)("first_name").ToString)
                usFensavo.Signature = ds.Tables("object_user").Rows(0)("signature").ToString
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("usertype")) Then
                    usFensavo.Usertype = ds.Tables("object_user").Rows(0)("usertype").ToString
                Else
                    usFensavo.Usertype = "1"
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("user_level")) Then
                    ' CInt throws if the value cannot be converted to an integer, which ends the
                    ' login in Fail.
                    usFensavo.User_level = CInt(ds.Tables("object_user").Rows(0)("user_level"))
                Else
                    usFensavo.User_level = 0
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("trans_language")) Then
                    usFensavo.Trans_language = ds.Tables("object_user").Rows(0)("trans_language").ToString
                Else
                    usFensavo.Trans_language = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("epost")) Then
                    usFensavo.EMail = ds.Tables("object_user").Rows(0)("epost").ToString
                Else
                    usFensavo.EMail = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("system_messages")) Then
                    usFensavo.System_message = ds.Tables("object_user").Rows(0)("system_messages").ToString
                Else
                    usFensavo.System_message = "no"
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("direct_phone")) Then
                    usFensavo.Direct_phone = ds.Tables("object_user").Rows(0)("direct_phone").ToString
                Else
                    usFensavo.Direct_phone = ""
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("mobile")) Then
                    usFensavo.Mobile = ds.Tables("object_user").Rows(0)("mobile").ToString
                Else
                    usFensavo.Mobile = ""
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("zone")) Then
                    usFensavo.Zone = ds.Tables("object_user").Rows(0)("zone").ToString
                Else
                    usFensavo.Zone = ""
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("machine_category")) Then
                    usFensavo.Category = ds.Tables("object_user").Rows(0)("machine_category").ToString
                Else
                    usFensavo.Category = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("my_machines_direct")) Then
                    ' Only the exact lowercase text yes, after trimming, turns the flag on: " yes
                    ' " gives True, while "Yes" or "1" gives False.
                    If Trim(ds.Tables("object_user").Rows(0)("my_machines_direct").ToString) = "yes" Then
                        usFensavo.My_machines_direct = True
                    Else
                        usFensavo.My_machines_direct = False
                    End If
                Else
                    usFensavo.My_machines_direct = False
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("site")) Then
                    usFensavo.Site = ds.Tables("object_user").Rows(0)("site").ToString
                    ' An empty site is treated like DBNull and becomes All.
                    If usFensavo.Site = "" Then
                        usFensavo.Site = "All"
                    End If
                Else
                    usFensavo.Site = "All"
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("system_language")) Then
                    usFensavo.System_language = ds.Tables("object_user").Rows(0)("system_language").ToString
                Else
                    usFensavo.System_language = ""
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("employee")) Then
                    usFensavo.Employee = ds.Tables("object_user").Rows(0)("employee").ToString
                Else
                    usFensavo.Employee = ""
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("start_order_client")) Then
                    ' These values are assigned as read, so each must convert to the property's
                    ' type. A failed conversion throws and ends the login in Fail.
                    usFensavo.Start_order_client = ds.Tables("object_user").Rows(0)("start_order_client")
                Else
                    usFensavo.Start_order_client = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("log_book")) Then
                    usFensavo.Logg_book = ds.Tables("object_user").Rows(0)("log_book")
                Else
                    usFensavo.Logg_book = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_cavity_reduction")) Then
                    usFensavo.Show_cavity_reduction = ds.Tables("object_user").Rows(0)("show_cavity_reduction")
                Else
                    usFensavo.Show_cavity_reduction = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_machine_priority")) Then
                    usFensavo.Show_machine_priority = ds.Tables("object_user").Rows(0)("show_machine_priority")            '1= prioritet, 0 = Placering , 4 = Dimension
                Else
                    usFensavo.Show_machine_priority = "1"
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_quality")) Then
                    usFensavo.Show_quality = ds.Tables("object_user").Rows(0)("show_quality")
                Else
                    usFensavo.Show_quality = False
                End If

                'Visar ekofunktionen på overblicken
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_ee")) Then
                    usFensavo.Show_ee = ds.Tables("object_user").Rows(0)("show_ee")
                Else
                    usFensavo.Show_ee = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_warning")) Then
                    usFensavo.Show_warning = ds.Tables("object_user").Rows(0)("show_warning")
                Else
                    usFensavo.Show_warning = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_category")) Then
                    usFensavo.Show_category = ds.Tables("object_user").Rows(0)("show_category")
                Else
                    usFensavo.Show_category = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_overview_type")) Then
                    usFensavo.Show_overview_type = ds.Tables("object_user").Rows(0)("show_overview_type")
                Else
                    ' Defaults differ in form: numeric 1 here and for Show_cavities, but the
                    ' string "1" for Show_machine_priority and Overview.
                    usFensavo.Show_overview_type = 1
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_cavities")) Then
                    usFensavo.Show_cavities = ds.Tables("object_user").Rows(0)("show_cavities")
                Else
                    usFensavo.Show_cavities = 1
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("overview_type")) Then
                    usFensavo.Overview = ds.Tables("object_user").Rows(0)("overview_type")
                Else
                    usFensavo.Overview = "1"
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("tool_consumption")) Then
                    usFensavo.Consumption_tool = ds.Tables("object_user").Rows(0)("tool_consumption")        'Filen consumption_tool_user_setting.frm
                Else
                    usFensavo.Consumption_tool = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("pager")) Then
                    usFensavo.Pager = ds.Tables("object_user").Rows(0)("pager")
                Else
                    usFensavo.Pager = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_warning_order_ready")) Then
                    usFensavo.Show_warning_order_ready = ds.Tables("object_user").Rows(0)("show_warning_order_ready")
                Else
                    usFensavo.Show_warning_order_ready = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("order_remaining_time")) Then
                    usFensavo.Order_remaining_time = ds.Tables("object_user").Rows(0)("order_remaining_time")
                Else
                    usFensavo.Order_remaining_time = 0                                'Visar antal timmar kvar på ordrar på time_plan_users filen
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("KPI_functionality")) Then
                    usFensavo.KPI_functionality = ds.Tables("object_user").Rows(0)("KPI_functionality")
                Else
                    usFensavo.KPI_functionality = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("KPI_group")) Then
                    usFensavo.KPI_group = ds.Tables("object_user").Rows(0)("KPI_group")
                Else
                    usFensavo.KPI_group = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("internal_activity")) Then
                    usFensavo.Internal_activities = ds.Tables("object_user").Rows(0)("internal_activity")
                Else
                    usFensavo.Internal_activities = False
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("document_viewer")) Then
                    usFensavo.Document_viewer = ds.Tables("object_user").Rows(0)("document_viewer")
                Else
                    usFensavo.Document_viewer = False
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("document_type")) Then
                    usFensavo.Document_type = ds.Tables("object_user").Rows(0)("document_type")
                Else
                    usFensavo.Document_type = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("document_base_folder")) Then
                    usFensavo.Document_base_folder = ds.Tables("object_user").Rows(0)("document_base_folder")
                Else
                    usFensavo.Document_base_folder = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("show_warning_uncoded_stops")) Then
                    usFensavo.Show_warning_uncoded_stops = ds.Tables("object_user").Rows(0)("show_warning_uncoded_stops")
                Else
                    usFensavo.Show_warning_uncoded_stops = False
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("internal_activity_type")) Then
                    usFensavo.Internal_activities_type = ds.Tables("object_user").Rows(0)("internal_activity_type")
                Else
                    usFensavo.Internal_activities_type = ""
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("fensavo_ex")) Then
                    usFensavo.Fensavo_ex = ds.Tables("object_user").Rows(0)("fensavo_ex")
                Else
                    usFensavo.Fensavo_ex = False
                End If

                If Not IsDBNull(ds.Tables("object_user").Rows(0)("use_traceability")) Then
                    usFensavo.Batch = ds.Tables("object_user").Rows(0)("use_traceability")
                Else
                    usFensavo.Batch = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("mother_company")) Then
                    usFensavo.Mother = ds.Tables("object_user").Rows(0)("mother_company")
                Else
                    usFensavo.Mother = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("article_query")) Then
                    usFensavo.Article_query = ds.Tables("object_user").Rows(0)("article_query")
                Else
                    usFensavo.Article_query = False
                End If
                If Not IsDBNull(ds.Tables("object_user").Rows(0)("overview_info")) Then
                    usFensavo.Overview_info = ds.Tables("object_user").Rows(0)("overview_info")
                    ' Empty text is treated like DBNull and becomes "1".
                    If usFensavo.Overview_info = "" Then
                        usFensavo.Overview_info = "1"
                    End If
                Else
                    usFensavo.Overview_info = "1"
                End If

                ' erp_system is optional: a missing column and DBNull both give an empty string.
                If ds.Tables("object_user").Columns.Contains("erp_system") Then
                    If Not IsDBNull(ds.Tables("object_user").Rows(0)("erp_system")) Then
                        usFensavo.Erp_system = ds.Tables("object_user").Rows(0)("erp_system").ToString
                    Else
                        usFensavo.Erp_system = ""
                    End If
                Else
                    usFensavo.Erp_system = ""
                End If

                Try
                    ' Always 8.25 on both paths; the value does not come from the reply.
                    usFensavo.character_size = 8.25
                Catch ex As Exception
                    usFensavo.character_size = 8.25
                End Try
                ' Each of these columns is read inside its own Try, so a missing column, DBNull or
                ' a failed conversion gives the default instead of failing the whole login.
                Try
                    usFensavo.Smart_guide = ds.Tables("object_user").Rows(0)("smart_guide")
                Catch ex As Exception
                    usFensavo.Smart_guide = False
                End Try
                Try
                    usFensavo.Attention_license_qty = ds.Tables("object_user").Rows(0)("attention_license_qty")
                Catch ex As Exception
                    usFensavo.Attention_license_qty = 0
                End Try
                Try
                    usFensavo.Machine_property_settings = ds.Tables("object_user").Rows(0)("machine_settings")
                Catch ex As Exception
                    usFensavo.Machine_property_settings = False
                End Try

                Try
                    usFensavo.Show_warning_internal_activity = ds.Tables("object_user").Rows(0)("show_warning_internal_activity")
                Catch ex As Exception
                    usFensavo.Show_warning_internal_activity = False
                End Try
                Try
                    usFensavo.Show_tool_menu_in_client = ds.Tables("object_user").Rows(0)("show_tool_menu_in_client")
                Catch ex As Exception
                    usFensavo.Show_tool_menu_in_client = False
                End Try
                Try
                    ' CBool throws on DBNull, so a null show_alarm_in_client also falls back to
                    ' False.
                    usFensavo.show_alarm_in_client = CBool(ds.Tables("object_user").Rows(0)("show_alarm_in_client"))
                Catch ex As Exception
                    usFensavo.show_alarm_in_client = False
                End Try

                ' The working selections start from the user's defaults. The Activities values are
                ' copied from the Chosen values just set, so this order must stay.
                usFensavo.Chosen_department = usFensavo.Default_department
                usFensavo.Chosen_category = usFensavo.Category
                usFensavo.Chosen_zone = usFensavo.Zone

                usFensavo.Activities_department = usFensavo.Chosen_department
                usFensavo.Activities_category = usFensavo.Chosen_category
                usFensavo.Activities_zone = usFensavo.Chosen_zone

                usFensavo.Overview_xml_filename = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & _
                    StrCompany_id & "_" & usFensavo.Username & "_overview_grid.xml"

                usFensavo.Debug_mode = False
                ' Set last, so any exception while copying the fields above leaves Fail instead of
                ' OK.
                StrLogin_result = "OK"
                Else
                    ' The row count is taken from Tables(1) but the text is read from the table
                    ' named result, so the second table is expected to be that one. An unknown
                    ' result text leaves StrLogin_result unchanged. ds is still returned in this
                    ' branch, so callers judge the login by StrLogin_result, not by Nothing.
                    If ds.Tables.Count > 1 Then
                        If ds.Tables(1).Rows.Count > 0 Then
                            Select Case CStr(ds.Tables("result").Rows(0)("result"))
                                Case "Wrong userinput"
                                    StrLogin_result = "Wrong"
                                Case "Faulty company id"
                                    ' Faulty company id is passed on as the server's own text.
                                    StrLogin_result = ds.Tables("result").Rows(0)("result")
                            End Select
                        Else
                            StrLogin_result = "Wrong"
                        End If
                    Else
                        StrLogin_result = "Wrong"
                    End If
                End If
            Else
                ' Only fills the result when nothing has set it yet, so 7485 or 7635 from above
                ' survive. StrLogin_result is not cleared at the start, so a caller that needs a
                ' fresh outcome clears it before calling. Failed domainlogin is chosen only when
                ' both a domain user and a domain code were sent.
                If (StrLogin_result = "") Then
                    If (Not String.IsNullOrEmpty(domain_user) AndAlso Not String.IsNullOrEmpty(user_domain_code)) Then
                        StrLogin_result = "Failed domainlogin"
                    Else
                        StrLogin_result = "Wrong"
                    End If
                End If
            End If

        Catch ex As Exception
            ' The log records username, company id, both service URLs and the IP, but not the
            ' password. ds is returned as it stood, which may already hold a server reply.
            StrLogin_result = "Fail"
            logg("Error login(), " & ex.Message)
            logg("Exception occured in modShared - login. Attempting to login with the following data. " & vbNewLine &
                        "username: " & username & vbNewLine &
                        vbNewLine &
                        "company_id: " & company_id & vbNewLine &
                        "URL: " & objws.Url & vbNewLine &
                        "AdminURL: " & objwsAdmin.Url & vbNewLine &
                        "IP: " & StrIP)

        Finally
            'Återställer timeout
            objws.Timeout = int_timeout
        End Try
        ' Nothing when the JSON reply failed; otherwise the reply DataSet, including for rejected
        ' logins.
        Return ds
    End Function

End Module
