' Shared helpers for a client that talks to a remote web service through objws and through
' FensavoJsonSendData requests, where values are added with AddValue and then sent with Execute.
' The helpers read and save per-user form and grid settings, check employees, read lookup values
' and set an update flag on the service. Local helpers turn loose values (DBNull, strings,
' objects) into integers, doubles and dates without throwing, compare DataSets cell by cell,
' search folders for files and send mail. Most helpers catch exceptions, log them through logg and
' return 0, "" or Nothing, so callers must treat those results as possible failures.
Imports dratenex.FensavoJsonFunctions
Imports System.IO.Compression
Imports System.Net.Http
Imports System.xml
Imports System.Web.Services
Imports Newtonsoft.Json
Imports System.Net
Imports System


Partial Module modShared

    ''' <summary>
    ''' Despite the name, this both purges and appends: every file under fensavo_log and its
    ''' subfolders whose creation time is seven or more days old is deleted, then logg_data is
    ''' appended to today's file. The file name starts with the year followed directly by the
    ''' unpadded day of the year (day 45 of year Y gives "Y45"), so one file collects a whole day. A
    ''' SecurityException is swallowed silently, while other errors go to logg.
    ''' </summary>
    Public Sub delete_old_log(logg_data As String, Optional file_name As String = vbNullString, Optional time_stamp_format As String = SWEDISH_DATEFORMAT_STRING)
        Dim fs As System.IO.FileStream
        Dim w As System.IO.StreamWriter
        Dim logg_file_path As String
        Dim root_path As String
        Dim myDate As String = ""
        Try
            root_path = System.IO.Directory.GetCurrentDirectory()
            root_path = root_path & IO.Path.DirectorySeparatorChar & "fensavo_log"
            System.IO.Directory.CreateDirectory(root_path)
            ' A file that cannot be deleted is logged and skipped, so the purge goes on with the
            ' other files.
            For Each file In System.IO.Directory.GetFiles(root_path, "*", IO.SearchOption.AllDirectories)
                If IO.File.GetCreationTime(file) <= Now.AddDays(-7) Then
                    Try
                        IO.File.Delete(file)
                    Catch ex As Exception
                        logg("failed to delete file")

                    End Try
                End If
            Next

            ' With no file_name, StrApp picks the suffix, and only the "dratenex" branch adds the
            ' current user, so each user gets a separate daily file. Any other app name gets the
            ' same name as the eTouch branch.
            If String.IsNullOrEmpty(file_name) Then
                If modStart.StrApp = "fensavo_etouch" Then
                    myDate = root_path & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_fensavo_logg.txt"
                ElseIf modStart.StrApp = "dratenex" Then
                    myDate = root_path & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_" & strApp_user & "_fensavo_logg.txt"
                ElseIf modStart.StrApp = "fensavo_ex" Then
                    myDate = root_path & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_ex_fensavo_logg.txt"
                Else
                    myDate = root_path & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_fensavo_logg.txt"
                End If
            Else
                myDate = root_path & "\" & DatePart(DateInterval.Year, Now) & DatePart(DateInterval.DayOfYear, Now) & "_" & file_name & "_logg.txt"
            End If

            ' FileMode.Append creates the file if it is missing, so the first entry of a day
            ' starts a new file.
            fs = New System.IO.FileStream(myDate, System.IO.FileMode.Append, System.IO.FileAccess.Write)
            w = New System.IO.StreamWriter(fs)
            w.WriteLine(modStart.StrApp & ", ver. " & modStart.StrVersion & ": " & Now.ToString(time_stamp_format) & " - " & logg_data)
            w.Close()
            w.Dispose()
            fs.Close()
            fs.Dispose()
        Catch lcSecurException As Security.SecurityException
        Catch ex As Exception
            logg("Errors occurred in modShared, delete_old_logg, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the service's suggested quantity for a part. A service exception also gives 0, so 0
    ''' can mean either no suggestion or a failed call.
    ''' </summary>
    Public Function get_sf285_suggested_qty(strPart_no As String) As Double
        Dim Value As Double
        Try
            Value = objws.fensavo_get_sf285_suggested_qty(StrCompany_id, StrCompany_key, strPart_no)
            Return Value
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' The extension is compared case-insensitively, so "a.Pdf" passes. A path with no extension
    ''' gives an empty extension and returns False.
    ''' </summary>
    Public Function isvalid_document_type(path As String) As Boolean
        Try
            Select Case UCase(IO.Path.GetExtension(path))
                Case ".DOC", ".DOCX", ".PDF", ".XLS", ".XLSX"
                    Return True
                Case Else
                    Return False
            End Select



        Catch ex As Exception
            logg("Errors occurred in modShared, isvalid_document_type, message : " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' With "READ", the saved size and location are loaded from the service and applied to frmForm.
    ''' With any other value, the current size and location are written back. Both directions use
    ''' the key "Machine_list_form_settings_eTouch_" plus the user.
    ''' </summary>
    Public Sub update_form_size_by_name(strName As String, ByRef frmForm As Form, user As String, read_write As String)
        Dim pos As Point
        Dim width As Integer
        Dim height As Integer
        Dim column_name As String = ""
        Dim temp As String = ""
        Dim ds As New DataSet

        Try
            If UCase(read_write) = "READ" Then
                ds = objws.fensavo_get_eTouch_machine_list_form_settings(StrCompany_id, StrCompany_key, user, "Machine_list_form_settings_eTouch_" & user)
                If ds_is_valid(ds) Then
                    For Each dr As DataRow In ds.Tables(0).Rows
                        With frmForm
                            column_name = dr("fieldname")
                            ' Each row is one setting, matched by its fieldname. Unknown names are
                            ' ignored, and column_name keeps the last name tried so the error log
                            ' shows which field failed.
                            Select Case UCase(dr("fieldname"))
                                Case UCase("size_x")
                                    .Width = dr("value")
                                Case UCase("size_y")
                                    .Height = dr("value")
                                Case UCase("location")
                                    temp = dr("value").ToString()
                                    ' The bracket pattern is a character class, so each of the
                                    ' characters { X Y = S i z e } is removed one by one. For
                                    ' example "{X=10,Y=20}" becomes "10,20", whose two parts
                                    ' become X and Y.
                                    temp = System.Text.RegularExpressions.Regex.Replace(temp, "[{XY=Size}]", "")
                                    .Location = New Point(divide(temp, ",")(0), divide(temp, ",")(1))
                                Case Else

                            End Select
                        End With
                    Next
                End If
            Else
                Dim bDone As Boolean = True
                ' The write is retried for as long as the service reports failure and the user
                ' answers Yes. Only success or a No answer ends the loop.
                While bDone
                    If objws.fensavo_write_eTouch_machine_list_form_settings(StrCompany_id, StrCompany_key, user, frmForm.Size.Width, frmForm.Size.Height, frmForm.Location.X.ToString & "," & frmForm.Location.Y.ToString, "Machine_list_form_settings_eTouch_" & user) Then
                        bDone = False
                    Else
                        If MsgBox(tlFensavo.Tl(6074), MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(3263)) = MsgBoxResult.No Then
                            bDone = False
                        End If
                    End If
                End While
            End If

        Catch ex As Exception
            logg("Errors occurred in update_form_size_by_name, trying to assign fieldname [" & column_name & "] message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Logs the request together with the names of the three calling methods, then passes the call
    ''' to the service. Because the log line is built inside the Try, an exception while building it
    ''' also returns Nothing without calling the service.
    ''' </summary>
    Public Function fensavo_get_user_settings(strCompany_id As String, strCompany_key As String, Owner As String, strFunction_name As String, strFunction_variable_grid As String)
        Try
            logg("fensavo_get_user_settings owner: " & Owner & ", function: " & strFunction_name & ", Function_variable: " & strFunction_variable_grid & ". Stack 1. " & New StackFrame(1).GetMethod().Name & ", 2. " & New StackFrame(2).GetMethod().Name & ", 3. " & New StackFrame(3).GetMethod().Name)
            Return objws.fensavo_get_user_settings(strCompany_id, strCompany_key, Owner, strFunction_name, strFunction_variable_grid)
        Catch ex As Exception
            logg("Exception in fensavo_get_user_settings, message: " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Path holds a wildcard both in its last folder and in its file name. For example
    ''' "C:\logs\run*\*.txt" searches C:\logs for folders matching "run*", then collects "*.txt"
    ''' files from each of them and from all of their subfolders.
    ''' </summary>
    Public Function FindFiles(Path As String) As List(Of System.IO.FileInfo)
        Dim File_list As New List(Of System.IO.FileInfo)
        Dim File_pattern = IO.Path.GetFileName(Path)
        Dim Start_dir = IO.Path.GetDirectoryName(Path)
        Dim Directory_pattern = IO.Path.GetFileName(Start_dir)

        For Each Directory In IO.Directory.GetDirectories(IO.Path.GetDirectoryName(Start_dir), Directory_pattern)
            FindFiles(New System.IO.DirectoryInfo(Directory), File_pattern, File_list)
        Next

        Return File_list

    End Function
    ''' <summary>
    ''' Adds the matching files of Directory to Collector, then calls itself on each subfolder, so
    ''' the whole tree below Directory is walked depth first and all results go into one shared
    ''' list.
    ''' </summary>
    Public Sub FindFiles(Directory As IO.DirectoryInfo, _
                                     FilePattern As String, _
                                     Collector As List(Of System.IO.FileInfo))
        Dim FoundFiles As System.IO.FileInfo() = Directory.GetFiles(FilePattern)
        Dim subDirs = Directory.GetDirectories

        Collector.AddRange(FoundFiles)

        For Each dir As IO.DirectoryInfo In subDirs
            FindFiles(dir, FilePattern, Collector)
        Next

    End Sub

    ''' <summary>
    ''' Sends a verify_employee request with the machine and employee. It returns the service
    ''' result, or Nothing if building or running the request throws.
    ''' </summary>
    Public Function verify_employee_eTouch(machine_id As String, employee As String) As FensavoReturnData
        Dim Value As FensavoReturnData
        Dim lcFensavoObject As FensavoJsonSendData
        Try
            lcFensavoObject = New FensavoJsonSendData(FensavoJsonFunctions.Functions.verify_employee)
            If Not IsNothing(lcFensavoObject) Then
                With lcFensavoObject
                    .AddValue("machine_id", machine_id)
                    .AddValue("employee", employee)
                    Value = .Execute
                End With
                Return Value
            End If
        Catch ex As Exception
            logg("Errors occurred in verify_employee_eTouch, message : " & ex.Message)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The settings text goes through get_safe_string before it is sent, and the splitter position
    ''' travels as its own value. An exception is logged and the function then returns Nothing.
    ''' </summary>
    Public Function save_user_settings_grid(owner As String, function_name As String, function_variable As String, settings As String, splitterPosition As Integer) As FensavoReturnData
        Try
            Dim lcSetting As FensavoJsonSendData
            Dim lcResult As FensavoReturnData

            lcSetting = New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_user_setting)
            If Not IsNothing(lcSetting) Then
                With lcSetting
                    .AddValue("user_name", owner)
                    .AddValue("system_function", function_name)
                    .AddValue("function_variable", function_variable)
                    .AddValue("splitter_position", splitterPosition)
                    .AddValue("user_setting", get_safe_string(settings))
                End With
            End If
            lcResult = lcSetting.Execute
            Return lcResult

        Catch ex As Exception
            logg("Errors occurred in modShared, save_user_settings_grid, message : " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Joins one value per row of the first table, each followed by CRLF, taking the "data" column
    ''' when it exists and the first column otherwise. Rows "a" and "b" give "a" CRLF "b" CRLF. A
    ''' missing table or a null DataSet gives "".
    ''' </summary>
    Public Function write_settings_to_string(ds As DataSet) As String
        Try
            Dim temp As String = ""

            For Each dr As DataRow In ds.Tables(0).Rows
                If dr.Table.Columns.Contains("data") Then
                    temp = temp & dr("data") & vbCrLf
                Else
                    temp = temp & dr(0) & vbCrLf
                End If
            Next

            Return temp
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' The full format is tried first, then the short format, both with the invariant culture. If
    ''' neither matches, default_value is returned, and when it is left out that is
    ''' DateTime.MinValue.
    ''' </summary>
    Public Function GetDatetime(key As String, Optional default_value As DateTime = Nothing) As DateTime
        Try
            Return DateTime.ParseExact(key, SWEDISH_DATEFORMAT_STRING, System.Globalization.CultureInfo.InvariantCulture)
        Catch
            Try
                Return DateTime.ParseExact(key, SWEDISH_SHORT_DATE_STRING, System.Globalization.CultureInfo.InvariantCulture)
            Catch
                Return default_value
            End Try
        End Try
    End Function

#Region "getSafeInteger"
    ''' <summary>
    ''' The compiler picks this overload only when the argument's static type is DBNull. A DBNull
    ''' held in an Object goes to the other overloads.
    ''' </summary>
    Public Function get_safe_integer(value As System.DBNull) As Integer
        Return 0
    End Function

    ''' <summary>
    ''' Blank, whitespace and non-numeric text all give 0, and so does any conversion error, such as
    ''' a value too large for Integer. For example "12" gives 12 and "abc" gives 0.
    ''' </summary>
    Public Function get_safe_integer(strValue As String) As Integer
        Try
            If String.IsNullOrEmpty(strValue) Or String.IsNullOrWhiteSpace(strValue) Then
                Return 0
            End If

            If Not IsNumeric(strValue) Then
                Return 0
            End If

            Return CInt(strValue.Replace(",", "."))

        Catch ex As Exception
            Return 0
        End Try
    End Function
#End Region
#Region "get_safe_double"
    Public Function get_safe_double(value As System.DBNull) As Double
        Return 0
    End Function

    ''' <summary>
    ''' The checks run in order: Nothing gives 0, a Double is returned as it is, a String goes
    ''' through StringToDouble, and any other type is converted only if IsNumeric accepts it. An
    ''' Integer 5 gives 5.0, while a DBNull held in an Object fails IsNumeric and gives 0.
    ''' </summary>
    Public Function get_safe_double(dblValue As Object) As Double
        Try
            If dblValue Is Nothing Then
                Return 0
            End If

            If TypeOf dblValue Is Double Then
                Return CDbl(dblValue)
            End If

            If TypeOf dblValue Is String Then
                Return StringToDouble(dblValue.ToString)
            End If

            If Not IsNumeric(dblValue) Then
                Return 0
            End If

            Return CDbl(dblValue)

        Catch ex As Exception
            Return 0
        End Try
    End Function

#End Region
    ''' <summary>
    ''' Two Nothing values count as equal. Otherwise the table counts must match, and tables are
    ''' compared pairwise by position, not by name.
    ''' </summary>
    Public Function DatasetEquals(ByRef ds1 As DataSet, ByRef ds2 As DataSet) As Boolean
        If ds1 Is Nothing AndAlso ds2 Is Nothing Then
            Return True
        End If

        If ds1 Is Nothing Then
            Return False
        End If

        If ds2 Is Nothing Then
            Return False
        End If

        If ds1.Tables.Count <> ds2.Tables.Count Then
            Return False
        End If

        For i As Integer = 0 To ds1.Tables.Count - 1
            Dim dt1 As DataTable = ds1.Tables(i)
            Dim dt2 As DataTable = ds2.Tables(i)

            If DatatableEquals(dt1, dt2) = False Then
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Tables are equal only if their column count, row count and column names in order match, and
    ''' every cell is equal under Object.Equals. Column types are not compared.
    ''' </summary>
    Public Function DatatableEquals(ByRef dt1 As DataTable, ByRef dt2 As DataTable) As Boolean
        If dt1 Is Nothing AndAlso dt2 Is Nothing Then
            Return True
        End If

        If dt1 Is Nothing Then
            Return False
        End If

        If dt2 Is Nothing Then
            Return False
        End If

        If dt1.Columns.Count <> dt2.Columns.Count Then
            Return False
        End If

        If dt1.Rows.Count <> dt2.Rows.Count Then
            Return False
        End If


        For i As Integer = 0 To dt1.Columns.Count - 1
            If dt1.Columns(i).ColumnName <> dt2.Columns(i).ColumnName Then
                Return False
            End If
        Next

        ' The outer index walks columns and the inner walks rows, so the cells are compared column
        ' by column. DBNull equals DBNull here, but 1 as Integer does not equal 1 as Long.
        For irow As Integer = 0 To dt1.Columns.Count - 1
            For icol As Integer = 0 To dt1.Rows.Count - 1
                If Object.Equals(dt1.Rows(icol)(irow), dt2.Rows(icol)(irow)) = False Then
                    Return False
                End If
            Next
        Next

        Return True
    End Function
    ''' <summary>
    ''' The id is trimmed and upper-cased, and a leading "T" is removed. "t123 " gives "123", while
    ''' "ABC" stays "ABC". An empty id makes Substring throw, which is logged and gives "".
    ''' </summary>
    Public Function real_or_test(company_id As String) As String
        Try
            company_id = Trim(UCase(company_id))
            If company_id.Substring(0, 1) = "T" Then
                Return company_id.Substring(1, Len(company_id) - 1)
            Else
                Return company_id
            End If
        Catch ex As Exception
            logg("Exception in modutility, real_or_test, message : " & ex.Message)
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Returns the first cell of the first returned table as text. Any missing table, row or result
    ''' throws, and the function then logs and returns "".
    ''' </summary>
    Public Function get_multitable_value(table_name As String, field_name As String) As String
        Dim lcReturndata As FensavoReturnData
        Dim lcFensavoJsonSendData As FensavoJsonSendData
        Try
            lcFensavoJsonSendData = New FensavoJsonSendData(Functions.get_multitable_value)
            lcReturndata = New FensavoReturnData

            With lcFensavoJsonSendData
                .AddValue("company_id", StrCompany_id)
                .AddValue("company_key", StrCompany_key)
                .AddValue("table_name", table_name)
                .AddValue("field_name", field_name)
                lcReturndata = .Execute
                Return lcReturndata.GetReturnValue.Tables(0).Rows(0).Item(0).ToString

            End With

        Catch ex As Exception
            logg("Failed fetching fensavo_ex_multitable-value, message : " & ex.Message & vbCrLf & "Returning empty string")
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Reports update_ordered for this machine's MAC address and startup path. The result is True
    ''' on every path, so callers learn of a failed call only through the log.
    ''' </summary>
    Public Function set_update_flag(value_to_set As Boolean) As Boolean
        Try
            If StrCompany_id = "1001" Then
                logg("*** Setting update-flag to FALSE at startup ...")
            End If

            Dim lcFensavoJsonSendData As New FensavoJsonSendData(Functions.check_version_upgrade)
            lcFensavoJsonSendData.AddValue("mac_adress", get_mac_address)
            lcFensavoJsonSendData.AddValue("startup_path", System.Environment.CurrentDirectory)
            lcFensavoJsonSendData.AddValue("action", "update")
            lcFensavoJsonSendData.AddValue("update_ordered", value_to_set)
            ' For company "1001" the request also carries a debug flag.
            If StrCompany_id = "1001" Then
                lcFensavoJsonSendData.AddValue("debug", True)
            End If

            Dim Returdata = lcFensavoJsonSendData.Execute
            If Returdata.call_code <> 0 Then
                logg("Failed to update update-flag in object_system_update, message : " & Returdata.call_message)
            End If
        Catch ex As Exception
            logg("Exception in modShared.set_update_flag, message : " & ex.Message)
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Returns one string per row from the first column, with DBNull turned into "". An invalid
    ''' DataSet gives Nothing, as does an exception that happens before the array is sized.
    ''' </summary>
    Public Function ds_to_array(ds As DataSet) As String()
        Dim strArray() As String = Nothing
        Try
            If ds_is_valid(ds) Then
                ' ReDim takes an upper bound, so the array holds one entry per row. For
                ' example, 3 rows give 3 entries.
                ReDim strArray(ds.Tables(0).Rows.Count - 1)
                Dim iCount As Integer = 0

                For Each dr As DataRow In ds.Tables(0).Rows
                    strArray(iCount) = IIf(IsDBNull(dr(0)), "", dr(0))
                    iCount = iCount + 1
                Next

                Return strArray
            Else

            End If
            Return Nothing
        Catch ex As Exception
            logg("Exception in ds_to_array, message : " & ex.Message)
        End Try
        Return strArray
    End Function

    ''' <summary>
    ''' Sends oMsg through SMTP with the given login, host and port.
    ''' </summary>
    Public Sub SendEmail(strLogin As String, strPassword As String, strHost As String, port As Integer, useTls As Boolean, oMsg As System.Net.Mail.MailMessage)
        If StrCompany_id = "5007" Then
            ' For company "5007" an extra protocol flag is ORed into the process-wide
            ' SecurityProtocol. The change stays in effect for every later connection in the
            ' process, not only for this mail.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or CType(3072, System.Net.SecurityProtocolType)
            Using objMailSender As New System.Net.Mail.SmtpClient
            objMailSender.UseDefaultCredentials = False 'Use alternative credentials
            objMailSender.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.Network
            objMailSender.EnableSsl = True
            objMailSender.Credentials = New System.Net.NetworkCredential(strLogin, strPassword)
            objMailSender.Port = port

            objMailSender.Host = strHost
            ' The later assignment replaces the EnableSsl = True set above, so useTls decides
            ' encryption in both branches.
            objMailSender.EnableSsl = useTls

            objMailSender.Send(oMsg)
            End Using
        Else
            ' The other branch keeps the client's default settings for credentials handling and
            ' delivery method, and sets only credentials, port, host and TLS.
            Using objMailSender As New System.Net.Mail.SmtpClient With {
                .Credentials = New System.Net.NetworkCredential(strLogin, strPassword),
                .Port = port,
                .Host = strHost,
                .EnableSsl = useTls
            }
                objMailSender.Send(oMsg)
            End Using
        End If
    End Sub

End Module
