' Shared helpers for the rest of the program. They load a machine's special-function flags from a
' JSON service call into the module-wide special_function array, and parse and format numbers
' without depending on the machine's culture. They also show touch dialogs and timed messages,
' write and prune memory-usage logs, keep the in-memory SQL tag table, fill comboboxes and
' listboxes from web-service datasets or folder scans, and build the sign-in string. Most routines
' catch every exception and pass its message to logg rather than throwing, so callers get a
' fallback value ("error", Nothing, 0, Now, an empty array). Several of them change module-wide
' state (special_function, dtSQL_tags and dsSQL_tags, brDocument, arrDocument, strMachine_id), and
' other callers in the module see those changes.
Imports DevExpress.XtraEditors
Imports Newtonsoft.Json
Imports System.IO
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports dratenex.clsWeek_to_date

Partial Module modShared

    ''' <summary>
    ''' Returns "ok" or "error" and loads the special_function flags for one machine. Row n of the
    ''' first returned table goes into special_function(n), starting at index 1.
    ''' </summary>
    Public Function read_special_function_settings(strMachine_id As String) As String
        Dim sSpecial_function As String = "error"
        Dim bReturn As dratenex.FensavoReturnData
        Dim dsSpecial_functions As DataSet = New DataSet
        ' The counter starts at 1, so the first row lands in index 1 and index 0 stays zero after
        ' the clear.
        Dim i As Integer = 1
        Try
            ' Clears indexes 0 to 99 before the call, so a failed call leaves no flags from an
            ' earlier machine.
            Array.Clear(special_function, 0, 100)
            Dim bSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_machine_special_functions)
            bSend.AddValue("machine_id", strMachine_id)
            bReturn = bSend.Execute
            If bReturn.call_code = 0 Then
                dsSpecial_functions = bReturn.GetReturnValue
            End If

            ' When call_code is not 0, dsSpecial_functions is still the empty DataSet created
            ' above, so nothing from the failed call is copied.
            If ds_is_valid(dsSpecial_functions) Then
                For Each drSpecial_function As DataRow In dsSpecial_functions.Tables(0).Rows
                    ' CInt throws on a value that is not numeric. The Catch then skips the "ok"
                    ' assignment, so the rows stored before the bad one stay in the array but
                    ' "error" is returned.
                    special_function(i) = CInt(drSpecial_function("sf"))
                    i += 1
                Next
            End If
            ' "ok" is returned only when call_code is 0; otherwise the array is left all zeros and "error" is returned.
            If bReturn.call_code = 0 Then sSpecial_function = "ok"
        Catch ex As Exception
            logg("Errors occurred in modShared, read_special_function_settings, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return sSpecial_function
    End Function

    ''' <summary>
    ''' Every comma is replaced with a dot before an invariant-culture parse, so "3,5" and "3.5"
    ''' both give 3.5. Input that holds both separators, such as "1,234.5", becomes "1.234.5" and
    ''' throws, and nothing here catches that.
    ''' </summary>
    Public Function StringToSingle(ByVal s As String) As Single
        Return Single.Parse(s.Replace(",", "."), Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function StringToDouble(ByVal s As String) As Double
        Return Double.Parse(s.Replace(",", "."), Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Formats with en-GB so the decimal separator is always a dot. For example, 3.5 gives "3.5" on
    ''' any machine, and the result parses back through StringToDouble.
    ''' </summary>
    Public Function DoubleToString(ByVal d As Double) As String
        Return d.ToString(Globalization.CultureInfo.GetCultureInfo("en-GB"))
    End Function

    ''' <summary>
    ''' Centres frm in the parent's client area, given in screen coordinates, or else in the working
    ''' area of the screen that contains frm. The offsets use integer division: with an area 1920
    ''' wide starting at 0 and a form 800 wide, x = 0 + (1920 - 800) \ 2 = 560. A form wider than
    ''' the area gets a negative offset.
    ''' </summary>
    Public Sub CenterForm(frm As Form, Optional parent As Form = Nothing)
        Dim area As Rectangle

        If parent IsNot Nothing Then
            area = parent.RectangleToScreen(parent.ClientRectangle)
        Else
            ' The form's current Location picks the monitor, so that position must be set before
            ' this call when several screens are in use.
            area = Screen.FromPoint(frm.Location).WorkingArea
        End If
        Dim x = area.Left + (area.Width - frm.Width) \ 2
        Dim y = area.Top + (area.Height - frm.Height) \ 2
        frm.Location = New Point(x, y)
    End Sub
    ''' <summary>
    ''' Shows the touch message box modally over frmOwner. intDisplay_time is passed through
    ''' unchanged, and frmJalvonorBoxTouch decides what -1 means.
    ''' </summary>
    Public Sub JalvonorBoxTouch(ByVal strMessage As String, Optional ByVal tyType As frmJalvonorBoxTouch.Type = frmJalvonorBoxTouch.Type.Information, Optional ByVal strTitle As String = "", Optional intDisplay_time As Integer = -1, Optional frmOwner As Form = Nothing)
        Dim frmJalvonor As frmJalvonorBoxTouch = New frmJalvonorBoxTouch(strMessage, strTitle, tyType, intDisplay_time)
        frmJalvonor.ShowDialog(frmOwner)
    End Sub
    ''' <summary>
    ''' Blocks until the dialog closes, then reads Result. Returning from inside the Using block
    ''' still disposes the form afterwards.
    ''' </summary>
    Public Function YesNoPromptTouch(ByVal strMessage As String, strTitle As String, Optional ByVal strYes_prompt As String = "", Optional ByVal strNo_prompt As String = "") As Boolean
        Using frmJalvonor As frmJalvonorBoxTouchYesNo = New frmJalvonorBoxTouchYesNo(strMessage, strTitle, strYes_prompt, strNo_prompt)
            frmJalvonor.ShowDialog()
            Return frmJalvonor.Result
        End Using
    End Function
    ''' <summary>
    ''' Appends one line to the memory log file for the current day. When writing fails, only the
    ''' time of the failure is logged, not the exception message.
    ''' </summary>
    Public Sub Mem_logg(ByVal logg_data As String)
        Try
            Dim strPath As String
            Dim FILE_NAME As String
            Dim myFile As IO.FileStream
            Dim myWriter As IO.StreamWriter
            strPath = System.IO.Directory.GetCurrentDirectory
            ' Year and day-of-year are joined without padding, so day 5 and day 45 give names of
            ' different length, and sorting the names does not sort them by day. The fensavo_log
            ' folder under the current directory must already exist; Append creates the file but
            ' not the folder.
            FILE_NAME = strPath & "\fensavo_log\" & DatePart(DateInterval.Year, Now()) & DatePart(DateInterval.DayOfYear, Now()) & "_fensavo_mem_logg.txt"
            myFile = New IO.FileStream(FILE_NAME, IO.FileMode.Append, IO.FileAccess.Write)
            myWriter = New IO.StreamWriter(myFile)
            myWriter.WriteLine(logg_data)
            ' Closing the StreamWriter flushes the line and also closes the FileStream under it.
            myWriter.Close()
            myFile = Nothing
        Catch ex As Exception
            logg("Failed logging memoryusage at " & Now.ToString, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every .txt file in fensavo_log whose age in whole days is greater than the
    ''' configured limit. This covers all logs in that folder, not only the memory logs.
    ''' </summary>
    Public Sub delete_old_mem_logs()
        'Delete log files older than the setting eTouch_mem_log, days_saved in table multi_table
        Try
            Dim strDays_saved As String = get_multitable_value("eTouch_mem_log", "days_saved")
            ' The limit is never below 5 days. "3", an empty value or text that is not a number
            ' each give 5, while "10" gives 10. A decimal such as "5.7" is rounded by CInt to 6.
            If IsNumeric(strDays_saved) Then
                If CInt(strDays_saved) > 5 Then
                    strDays_saved = CInt(strDays_saved)
                Else
                    strDays_saved = "5"
                End If
            Else
                strDays_saved = "5"
            End If
            ' GetFiles throws if the folder does not exist, and the Catch below logs that case.
            Dim di As IO.DirectoryInfo = New IO.DirectoryInfo(Directory.GetCurrentDirectory & "\fensavo_log\")
            Dim aryFi As IO.FileInfo() = di.GetFiles("*.txt")
            Dim fi As IO.FileInfo

            For Each fi In aryFi
                ' TimeSpan.Days truncates toward zero. With a limit of 5, a file created 5 days
                ' and 23 hours ago has Days = 5 and is kept.
                If (Now - fi.CreationTime).Days > CInt(strDays_saved) Then
                    fi.Delete()
                End If
            Next

        Catch ex As Exception
            logg("Errors occurred in delete_old_mem_logs, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Updates the module-wide dtSQL_tags. On the first call, when dsSQL_tags still has no tables,
    ''' it also attaches that table to the dataset.
    ''' </summary>
    Public Sub add_or_update_sql_tag(strKey As String, strValue As String)
        'Add or update a key and value pair (row) in the sql_tags datatable. If there are no tables in the dataset, new table is added.
        add_or_update_sql_tag(strKey, strValue, dtSQL_tags)
        If dsSQL_tags.Tables.Count = 0 Then dsSQL_tags.Tables.Add(dtSQL_tags)

    End Sub
    ''' <summary>
    ''' Adds a key/value row, or updates the first row whose key matches. The key and value columns
    ''' are created only while the table has no rows, so a non-empty table must already have them.
    ''' </summary>
    Public Sub add_or_update_sql_tag(strKey As String, strValue As String, dt As DataTable)
        'Add or update a key and value pair (row) in the sql_tags datatable
        Dim bolAdd As Boolean = True
        Dim drRow As DataRow = Nothing
        Try

            If dt.Rows.Count > 0 Then
                Try
                    ' When no row matches, Select returns an empty array and indexing it throws.
                    ' The empty Catch swallows that, drRow stays Nothing, and bolAdd stays True,
                    ' so a new row is appended.
                    drRow = dt.Select("key = '" & strKey & "'")(0)
                Catch kfnfe As Exception

                End Try
                If Not IsNothing(drRow) Then
                    drRow("key") = strKey
                    drRow("value") = strValue
                    bolAdd = False
                End If
            Else
                If Not dt.Columns.Contains("key") Then
                    dt.Columns.Add("key", System.Type.GetType("System.String"))
                End If
                If Not dt.Columns.Contains("value") Then
                    dt.Columns.Add("value", System.Type.GetType("System.String"))
                End If
                bolAdd = True
            End If
            If bolAdd Then
                drRow = dt.NewRow
                drRow("key") = strKey
                drRow("value") = strValue
                dt.Rows.Add(drRow)
            End If
        Catch ex As Exception
            logg("Errors occurred in add_or_update_sql_tag, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

    End Sub
    ''' <summary>
    ''' Removes only the first row with a matching key. A key that is not found makes the indexing
    ''' throw, and that is logged. With bolAll set, every row is removed whatever strKey is, but the
    ''' columns stay.
    ''' </summary>
    Public Sub delete_sql_tag(strKey As String, Optional bolAll As Boolean = False)
        'Delete a key from the sql_tags datatable
        Try
            If Not bolAll Then
                dtSQL_tags.Rows.Remove(dtSQL_tags.Select("key = '" & strKey & "'")(0))
            Else
                dtSQL_tags.Rows.Clear()
            End If
        Catch ex As Exception
            logg("Errors occurred in delete_sql_tag, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Each item is a plain string "category_id:category", for example "3:Drawings", so the id is
    ''' the part before the first colon.
    ''' </summary>
    Public Sub load_DB_file_category_combobox(ByRef cbxControl As ComboBox)
        Dim dsCategories As DataSet = New DataSet
        Try
            ' The service is called before the box is cleared, so an exception here leaves the
            ' previous items in place.
            dsCategories = objws.fensavo_get_file_categories(StrCompany_id, StrCompany_key)
            cbxControl.Items.Clear()
            If ds_is_valid(dsCategories) Then
                For Each drCategory As DataRow In dsCategories.Tables(0).Rows
                    cbxControl.Items.Add(drCategory("category_id") & ":" & drCategory("category"))
                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in load_DB_file_category_combobox, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the font built by test_font and the text. The height is set to header_size_pixels
    ''' while the current width is kept.
    ''' </summary>
    Public Sub update_label_with_font(ByRef lblControl As Control, fontsize As Integer, strText As String, font_name As String, bolBold As Boolean, bolItalics As Boolean, bolUnderline As Boolean, header_size_pixels As Integer)
        Try
            Dim myFont As Font = test_font(bolUnderline, bolBold, bolItalics, font_name, fontsize)
            lblControl.Font = myFont
            lblControl.Text = strText
            lblControl.Size = New Size(New Point(lblControl.Size.Width, header_size_pixels))
            lblControl.BringToFront()
        Catch ex As Exception
            logg("Errors occurred in update_label_with_font, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Each item carries stop_code as its value and "description – stop_code:stop_description" as
    ''' its text. The box is cleared before the service call, so a failed call leaves it empty, or
    ''' holding only the optional "-" entry.
    ''' </summary>
    Public Sub fill_stop_reason_combobox(ByRef cbxCombobox As ComboBox, strMachine_id As String, Optional bolAdd_no_stop_reason As Boolean = False)
        Dim dsStop_reason As DataSet = New DataSet
        Try
            cbxCombobox.Items.Clear()
            If bolAdd_no_stop_reason Then cbxCombobox.Items.Add(New TextToValue("-", "-"))
            dsStop_reason = objws.fensavo_get_machine_bound_stop_reason_list_stop_group(StrCompany_id, StrCompany_key, strMachine_id, "CLIENT", usFensavo.Username)
            If ds_is_valid(dsStop_reason) Then
                For Each row As DataRow In dsStop_reason.Tables(0).Rows
                    cbxCombobox.Items.Add(New TextToValue(CStr(row.Item("stop_code")), CStr(row.Item("description") & " – " & row.Item("stop_code") & ":" & row.Item("stop_description"))))

                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSingle_stop_reason_dx, fill_stop_reason_combobox, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Turns a year-week-day code into a date. Six characters are read as four year digits, one
    ''' week digit and one day digit; seven characters as four year digits, two week digits and one
    ''' day digit. The day digit d adds d - 1 days to the first day of that week, so a
    ''' seven-character code ending in "123" gives the first day of week 12 plus 2 days.
    ''' </summary>
    Public Function get_pyramid_date(strDate As String) As DateTime
        Dim dDate As DateTime
        Try
            If Len(Trim(strDate)) <= 7 Then
                Select Case Len(Trim(strDate))
                    Case 6
                        dDate = dtFunc.GetFirstDayOfWeekInYear(CInt(Mid(Trim(strDate), 5, 1)), CInt(Mid(Trim(strDate), 1, 4)))
                    Case 7
                        dDate = dtFunc.GetFirstDayOfWeekInYear(CInt(Mid(Trim(strDate), 5, 2)), CInt(Mid(Trim(strDate), 1, 4)))
                    ' Other lengths of seven or fewer start from Now, and the last character is
                    ' still added as a day offset. Val gives 0 for a character that is not a
                    ' digit, so the result is one day earlier.
                    Case Else
                        dDate = Now()
                End Select
                dDate = DateAdd(DateInterval.Day, Val(Mid(strDate, Len(Trim(strDate)), 1)) - 1, dDate)
                strDate = Format(dDate, SWEDISH_DATEFORMAT_STRING)
            Else
                strDate = Format(Now(), SWEDISH_DATEFORMAT_STRING)
            End If
        Catch ex As Exception
            logg("Errors occurred in get_pyramid_date, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        ' The date is written with SWEDISH_DATEFORMAT_STRING and parsed back here. If an exception
        ' happened, strDate still holds the raw input, and Now is returned unless IsDate accepts
        ' that input.
        If IsDate(strDate) Then
            get_pyramid_date = CDate(strDate)
        Else
            get_pyramid_date = Now()
        End If

    End Function
    ''' <summary>
    ''' Tells whether a feature marked with strFrom_version applies to the running StrVersion. The
    ''' two listed company ids always get True, and an empty strFrom_version always gives False.
    ''' </summary>
    Public Function ShowFromVersion(strFrom_version As String) As Boolean
        If StrCompany_id = "1001" Or StrCompany_id = "1002" Then
            Return True
        Else
            If String.IsNullOrEmpty(strFrom_version) Then
                Return False
            Else
                ' Dotted numeric versions are compared by number; other strings fall back to a string comparison.
                Dim verCurrent As System.Version = Nothing
                Dim verFrom As System.Version = Nothing
                ' System.Version needs at least two numeric parts, so "5" fails TryParse and falls
                ' back to the string comparison. Comparing by number makes "1.10" at least "1.9",
                ' whereas a string comparison would put "1.10" below "1.9".
                If System.Version.TryParse(StrVersion, verCurrent) AndAlso System.Version.TryParse(strFrom_version, verFrom) Then
                    Return verCurrent >= verFrom
                End If
                Return (StrVersion >= strFrom_version)
            End If

        End If

    End Function

    ''' <summary>
    ''' Joins the Asc code of each character, each followed by "|", so "AB" gives "65|66|". An empty
    ''' or Nothing input gives "" because Len returns 0.
    ''' </summary>
    Public Function string_to_ascii(strString As String) As String
        Dim i As Integer = 0
        Dim strReturn As String = ""
        Try
            Do While i < Len(strString)
                strReturn &= Asc(strString.Substring(i, 1)) & "|"
                i += 1
            Loop
        Catch ex As Exception

        End Try
        Return strReturn
    End Function

    ''' <summary>
    ''' Returns the physical address of whichever adapter the system lists first, as hex digits
    ''' without separators. GetAllNetworkInterfaces is called outside the Try, so its exceptions
    ''' reach the caller. An empty adapter list is caught instead, and Nothing is returned.
    ''' </summary>
    Public Function get_mac_address() As String
        Dim nics() As System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        Try
            Return nics(0).GetPhysicalAddress().ToString
        Catch ex As Exception
            logg("Errors occurred in in modShared, get_mac_address, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds seven semicolon-separated fields plus a trailing semicolon: machine id, machine
    ''' description, program start group, version, app, Windows user name and MAC address. The
    ''' program-start-group field is empty in both branches. A Nothing from get_mac_address
    ''' concatenates as an empty field.
    ''' </summary>
    Public Function get_sign_in_string() As String
        Dim strSign_in As String = ""
        Dim strProgram_start_group As String = ""
        Try
            ' Apps other than fensavo_etouch send empty machine fields. This also clears the
            ' module-wide machine id and description for every later caller.
            If StrApp <> "fensavo_etouch" Then
                strProgram_start_group = ""
                strMachine_id = ""
                strMachine_description = ""
            End If
            strSign_in = strMachine_id.ToString() & _
                ";" & strMachine_description.ToString() & _
                ";" & strProgram_start_group.ToString() & _
                ";" & StrVersion.ToString() & _
                ";" & StrApp & _
                ";" & System.Environment.UserName.ToString() & _
                ";" & get_mac_address() & _
                ";"
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, get_sign_in_string, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            ' Any failure, such as strMachine_id being Nothing when ToString is called, replaces
            ' all seven fields with <unknown> and keeps the same field count.
            strSign_in = "<unknown>;<unknown>;<unknown>;<unknown>;<unknown>;<unknown>;<unknown>;"
        End Try
        Return strSign_in
    End Function


    ''' <summary>
    ''' Shows the message form without blocking and returns at once. A szSize of (0,0), which is the
    ''' default for Nothing, is replaced with 285 by 100. The delay is handed over in milliseconds,
    ''' so the default 3 seconds becomes 3000.
    ''' </summary>
    Public Sub show_three_second_message(strJalvonor As String, ByRef ctrParent As Control, Optional szSize As Point = Nothing, Optional intDelay_seconds As Integer = 3)
        Try
            Dim frmThree_second_messageInstance As New frmThree_second_message
            If szSize.X = 0 AndAlso szSize.Y = 0 Then
                szSize = New Point(285, 100)
            End If
            frmThree_second_messageInstance.message = strJalvonor
            frmThree_second_messageInstance.Font = New Font("Microsoft Sans Serif", 14.25!, FontStyle.Bold)
            frmThree_second_messageInstance.text_align = "middlecenter"
            frmThree_second_messageInstance.Size = szSize
            frmThree_second_messageInstance.delay = intDelay_seconds * 1000
            frmThree_second_messageInstance.parent_control = ctrParent
            frmThree_second_messageInstance.StartPosition = FormStartPosition.CenterScreen
            frmThree_second_messageInstance.Show()
        Catch ex As Exception
            logg("Errors occurred in modShared, show_three_second_message, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    Public Sub show_HTML_msgbox(strJalvonor As String, Optional pSize As Size = Nothing)
        Try
            ' Only the height is checked, so a size with zero width but a non-zero height is used
            ' as given. The default is 400 by 200.
            If pSize.Height = 0 Then pSize = New Size(400, 200)
            Dim ucHTML_message As New ucHTML_message_box(strJalvonor)
            ucHTML_message.Dock = DockStyle.Fill
            Dim frmHTML_message As New frmEmpty_user_control_form()
            frmHTML_message.Size = pSize
            ' The form has no control box, so closing this modal form is left to
            ' ucHTML_message_box. Any exception is swallowed without logging.
            frmHTML_message.ControlBox = False
            frmHTML_message.Text = ""
            frmHTML_message.StartPosition = FormStartPosition.CenterScreen
            frmHTML_message.Controls.Add(ucHTML_message)
            ucHTML_message.Visible = True
            frmHTML_message.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Int32.TryParse uses the current culture and accepts surrounding spaces and a sign, so " -12
    ''' " gives True while "12.0" and Nothing give False. TryParse does not throw, so the Catch only
    ''' leads to the final False.
    ''' </summary>
    Public Function string_is_integer(strText As String) As Boolean
        Try
            Dim Number As Integer = 0
            Return Int32.TryParse(strText, Number) 'Check if value is number
        Catch ex As Exception
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Each item carries record_no as its value and "record_no:description" as its text. The
    ''' optional "-" entry has value "-1" and becomes the selection. Because the service is called
    ''' before Clear, a failed call leaves the old items in place.
    ''' </summary>
    Public Sub load_user_defined_sql_queries_list(ByRef cmbCombo_box As ComboBox, Optional add_no_selection As Boolean = False)
        Try
            Dim dsComments As New DataSet
            dsComments = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            cmbCombo_box.Items.Clear()
            If add_no_selection Then
                cmbCombo_box.Items.Add(New TextToValue("-1", "-"))
                cmbCombo_box.SelectedIndex = 0
            End If
            If ds_is_valid(dsComments) Then
                For Each dr As DataRow In dsComments.Tables(0).Rows
                    cmbCombo_box.Items.Add(New TextToValue(CStr(dr("record_no")), CStr(dr("record_no") & ":" & dr("description"))))
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in modShared, load_user_defined_sql_queries_list, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Scans only the top level of strPath once per extension. Extensions are given without the
    ''' dot, because the pattern is built as "*." &amp; extension. DateDiff counts day boundaries
    ''' crossed, so a file last written more than 20 boundaries ago gets a black brush and newer
    ''' files get red.
    ''' </summary>
    Public Sub fill_document_list_from_base_folder(ByRef lstDocument As ListBox, strPath As String, strFile_extension As String())
        'Function for filling listbox and array with filenames with specific extension in base folder, example .pdf and os media folder
        Dim docCount As Integer

        Try
            For Each strExtension As String In strFile_extension
                If Directory.Exists(strPath & "\") Then
                    For Each strFile As String In Directory.GetFiles(strPath & "\", "*." & strExtension)
                        Dim f As System.IO.FileInfo = New System.IO.FileInfo(strFile)
                        Dim sTmp As Date = f.LastWriteTime
                        If CInt(DateDiff(DateInterval.Day, sTmp, Now())) > 20 Then
                            ' The brush is stored at the list count as it stands before the name
                            ' is added, which is the index a newly added item takes.
                            brDocument(lstDocument.Items.Count) = Brushes.Black
                        Else
                            brDocument(lstDocument.Items.Count) = Brushes.Red
                        End If

                        add_unique_item_to_listbox(lstDocument, f.Name)
                        ' arrDocument must already be dimensioned, because UBound throws on
                        ' Nothing and the Catch would end the scan. Starting from one slot (UBound
                        ' 0), the first file gives docCount 1, grows the array to two slots and
                        ' writes index 0. The next file writes index 1, so one empty slot always
                        ' stays at the end.
                        docCount = UBound(arrDocument) + 1
                        ReDim Preserve arrDocument(docCount), arrDocument_text(docCount)
                        arrDocument(docCount - 1) = f.FullName
                        arrDocument_text(docCount - 1) = f.Name

                    Next
                Else
                    logg("fill_document_list_from_base_folder : Skipped adding files in " & strPath & " due to it not existing.", Nothing, SWEDISH_DATEFORMAT_STRING, "")
                End If
            Next
        Catch ex As Exception
            logg("Errors occurred in fill_document_list_from_base_folder, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' Reads a whole file into a byte array. A missing file, an empty file or a read error gives an
    ''' empty array. For a zero-length file, ReDim to -1 creates an empty array and the read is
    ''' skipped.
    ''' </summary>
    Private Function get_file(strPath As String) As Byte()
        Dim bytData As Byte()
        Dim objData As Object = New Byte() {}
        Try
            If File.Exists(strPath) Then
                Dim objFileStream As FileStream = File.Open(strPath, FileMode.Open, FileAccess.Read)
                ReDim bytData(CInt(objFileStream.Length - 1))
                If objFileStream.Length > 0 Then
                    objFileStream.Read(bytData, 0, CInt(objFileStream.Length))
                End If
                objFileStream.Close()
                If bytData IsNot Nothing Then
                    If bytData.Length > 0 Then
                        ReDim objData(bytData.Length - 1)
                        objData = bytData
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in get_file, message : " & ex.Message & vbCrLf &
                     "ExceptionType : " & ex.GetType.ToString & vbCrLf &
                        "objData.ToString [" & objData.ToString & "], objData.lenght [" & objData.Length.ToString & "]", Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return objData

    End Function
    ''' <summary>
    ''' Adds added_text only if no item's ToString equals it exactly, by a linear scan. Refresh runs
    ''' even when an exception was logged.
    ''' </summary>
    Public Sub add_unique_item_to_listbox(ByRef lstBox As ListBox, added_text As String)
        Dim bolAdd As Boolean = True
        Try
            For Each strText In lstBox.Items
                If strText.ToString = added_text Then
                    bolAdd = False
                    Exit For
                End If
            Next
            If bolAdd Then
                logg("Added [" & added_text & "] to listbox", Nothing, SWEDISH_DATEFORMAT_STRING, "")
                lstBox.Items.Add(added_text)
            End If
        Catch ex As Exception
            logg("Errors occurred in add_unique_item_to_listbox, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        lstBox.Refresh()
    End Sub

    ''' <summary>
    ''' Asks the service for the current user's internal-activity action list and returns its row
    ''' count, or 0 on any failure or invalid dataset. Execute's result is used without checking
    ''' call_code, unlike read_special_function_settings.
    ''' </summary>
    Public Function get_own_ia_count() As Integer
        Dim dsa As New DataSet

        Try
            Dim bSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_internal_activity_action_list)
            Dim ia_received As New FensavoReturnData
            bSend.AddValue("show_finished", False)
            bSend.AddValue("activity_owner", "")
            bSend.AddValue("selection_owner", usFensavo.Username)
            bSend.AddValue("show_only_open", False)
            bSend.AddValue("display_mode", 0)
            bSend.AddValue("show_future", False)
            bSend.AddValue("warning", True)
            dsa = bSend.Execute.GetReturnValue
            ' update_ia_warning_count receives the dataset before the validity check, so it also
            ' gets empty or invalid results.
            update_ia_warning_count(dsa)

            If ds_is_valid(dsa) Then
                Return dsa.Tables(0).Rows.Count
            End If

        Catch ex As Exception
            logg("Errors occurred in modShared, get_ia_count, message : " & ex.Message.ToString, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return 0
    End Function

End Module
