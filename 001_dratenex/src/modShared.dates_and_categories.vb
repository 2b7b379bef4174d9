' Shared helpers for a Windows Forms client: they compute month-start times around a daybreak
' setting, fill grids and combo boxes from web-service DataSets, resolve document folders,
' evaluate arithmetic formulas and validate log-book categories. Most loaders first swap objws for
' a proxy client when BolProxy is set, then call the service with StrCompany_id and
' StrCompany_key. Failures are logged through logg and swallowed. Log-book categories live in
' three parallel module arrays that load_category_array fills; load_category and check_category
' read them, so that loader must run first.
Option Explicit On

Imports System.IO
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports System.Web.Services

Partial Module modShared

    ''' <summary>
    ''' Returns the start of the current month. When the daybreak time is not midnight, the first of
    ''' the month at that time is built and moved back one day. For example, with daybreak 06:00,
    ''' any day in month M gives 06:00 on the last day of month M-1. At midnight the first of the
    ''' month is used with no shift. On failure it returns Nothing, which for DateTime is
    ''' DateTime.MinValue.
    ''' </summary>
    Public Function this_month_start_datetime() As DateTime
        Try
            Dim strTime As String = ""
            If Format(dtDaybreak_time, "HH:mm:ss") <> "00:00:00" Then
                ' The month is padded to two digits so the string has a yyyy-MM-dd form that CDate
                ' can parse.
                strTime = DatePart(DateInterval.Year, Now) & "-" & Right("0" & DatePart(DateInterval.Month, Now), 2) & "-01 " & Format(dtDaybreak_time, "HH:mm:ss")
                strTime = DateAdd(DateInterval.Day, -1, CDate(strTime)).ToString()
            Else
                strTime = DatePart(DateInterval.Year, Now) & "-" & Right("0" & DatePart(DateInterval.Month, Now), 2) & "-01 " & Format(dtDaybreak_time, "00:00:00").ToString()
            End If
            ' The string is parsed with CDate, so the result depends on the current culture
            ' reading the value that ToString produced.
            Return CDate(CDate(strTime).ToString())
        Catch ex As Exception
            logg("Errors occurred in this_month_start_datetime, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same calculation as the overload above, but based on dtDate's year and month instead of Now.
    ''' </summary>
    Public Function this_month_start_datetime(ByVal dtDate As DateTime) As DateTime
        Try
            Dim strTime As String = ""
            If Format(dtDaybreak_time, "HH:mm:ss") <> "00:00:00" Then
                strTime = DatePart(DateInterval.Year, dtDate) & "-" & Right("0" & DatePart(DateInterval.Month, dtDate), 2) & "-01 " & Format(dtDaybreak_time, "HH:mm:ss")
                strTime = DateAdd(DateInterval.Day, -1, CDate(strTime)).ToString()
            Else
                strTime = DatePart(DateInterval.Year, dtDate) & "-" & Right("0" & DatePart(DateInterval.Month, dtDate), 2) & "-01 " & Format(dtDaybreak_time, "00:00:00").ToString()
            End If
            Return CDate(CDate(strTime).ToString())
        Catch ex As Exception
            logg("Errors occurred in this_month_start_datetime, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The leap-year test is the Gregorian rule: divisible by 400, or divisible by 4 and not by
    ''' 100. So 2000 gives 29 and 1900 gives 28. A month outside 1 to 12 reaches Case Else, which
    ''' returns nothing, so the function yields 0, the Integer default.
    ''' </summary>
    Public Function day_in_month(ByVal month As Integer, ByVal year As Integer) As Integer
        Select Case month
            Case 1
                Return 31
            Case 2
                If (year Mod 400 = 0) Or (year Mod 4 = 0 And year Mod 100 <> 0) Then
                    Return 29
                Else
                    Return 28
                End If
            Case 3
                Return 31
            Case 4
                Return 30
            Case 5
                Return 31
            Case 6
                Return 30
            Case 7
                Return 31
            Case 8
                Return 31
            Case 9
                Return 30
            Case 10
                Return 31
            Case 11
                Return 30
            Case 12
                Return 31
            Case Else
        End Select
    End Function

    ''' <summary>
    ''' Compares by reference, so a different instance of the same form class counts as not open.
    ''' </summary>
    Public Function check_if_form_open(ByVal frmNew As Form) As Boolean
        For Each frm As Form In Application.OpenForms
            If frm Is frmNew Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Binds the first table of the scrap result to the grid, then hides key and code columns and
    ''' sets translated headers. StrMessage is cleared on success. It is set when the service
    ''' returns Nothing, and it receives the exception text on failure. An empty table still binds,
    ''' and StrMessage is cleared.
    ''' </summary>
    Public Sub load_scrap_from_object_transaction(ByVal dgv As DataGridView, ByVal machine_id As String)
        Try
            Dim ds As DataSet

            Dim strMachine_id As String = machine_id ' chosen machine

            If BolProxy = True Then objws = webservicelocal_proxy()

            ds = objws.fensavo_get_scrap_from_object_transaction(StrCompany_id, StrCompany_key, strMachine_id)

            If ds IsNot Nothing Then
                dgv.DataSource = ds.Tables(0)

                ' These column names must exist in the returned table; a missing one throws and
                ' ends up in the Catch.
                dgv.Columns("record_no").Visible = False
                dgv.Columns("company_id").Visible = False
                dgv.Columns("stop_code").Visible = False
                dgv.Columns("code_type").Visible = False
                dgv.Columns("machine_id").Visible = False

                dgv.Columns("trans_time").HeaderText = tlFensavo.Tl(27)
                dgv.Columns("stop_reason").HeaderText = tlFensavo.Tl(423)
                dgv.Columns("stop_description").HeaderText = tlFensavo.Tl(19)

                StrMessage = ""
            Else
                StrMessage = tlFensavo.Tl(555) 'no scrap registred
            End If

        Catch ex As Exception
            logg("Error load_scrap_from_object_transaction(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            StrMessage = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' On an exception the function leaves without a Return, so callers get the default DateTime
    ''' (DateTime.MinValue).
    ''' </summary>
    Public Function get_latest_KPI_date(ByVal group_id As String) As DateTime
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            Return objws.fensavo_get_latest_KPI_date_2_6_B(StrCompany_id, StrCompany_key, group_id)
        Catch ex As Exception
            logg("Error get_latest_KPI_date, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Function

    ''' <summary>
    ''' Items read "username : first last". When add_none is True the extra first item shifts every
    ''' user's index by one relative to AlUser.
    ''' </summary>
    Public Sub load_user_in_combobox(ByVal chosen_combobox As ComboBox, Optional ByVal add_none As Boolean = False)

        chosen_combobox.Items.Clear()

        'add default none
        If add_none = True Then chosen_combobox.Items.Add(tlFensavo.Tl(580))

        For i As Integer = 0 To AlUser.Count - 1
            chosen_combobox.Items.Add(AlUser(i).Username & " : " & AlUser(i).First_name & " " & AlUser(i).Last_name)
        Next
    End Sub

    ''' <summary>
    ''' Both combo boxes receive identical "number : name" lists. They are cleared only when data
    ''' arrives, so a Nothing result leaves their old items in place.
    ''' </summary>
    Public Sub load_employee_man_at_machine(ByVal chosen_combobox_from As ComboBox, ByVal chosen_combobox_to As ComboBox)
        Try
            Dim I As Integer
            Dim ds As DataSet
            If BolProxy = True Then objws = webservicelocal_proxy()

            ds = objws.fensavo_get_employee_man_at_machine(StrCompany_id, StrCompany_key)

            If ds IsNot Nothing Then
                chosen_combobox_from.Items.Clear()
                chosen_combobox_to.Items.Clear()

                For Each dr As DataRow In ds.Tables("object_man_at_machine").Rows
                    chosen_combobox_from.Items.Add(ds.Tables("object_man_at_machine").Rows(I)("employee_number") & " : " & ds.Tables("object_man_at_machine").Rows(I)("employee_name"))
                    chosen_combobox_to.Items.Add(ds.Tables("object_man_at_machine").Rows(I)("employee_number") & " : " & ds.Tables("object_man_at_machine").Rows(I)("employee_name"))
                    I = I + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_employee_man_at_machine(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    Public Function convert_date(ByVal the_date As DateTime) As String
        Return Format(the_date, SWEDISH_DATEFORMAT_STRING)
    End Function

    ''' <summary>
    ''' Starts help_file with help_path as its working directory. A start failure is only logged.
    ''' </summary>
    Public Sub open_help(ByVal help_file As String, ByVal help_path As String)

        Dim oProcess As New Process()
        Try
            With oProcess.StartInfo
                .FileName = help_file
                .WorkingDirectory = help_path
                .WindowStyle = ProcessWindowStyle.Normal
            End With
            oProcess.Start()
        Catch ex As Exception
            logg("Error open_help, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Searches the parallel stop-reason arrays for the first description equal to stop_reason. It
    ''' returns the translated text, or the original when the translation is "-". It returns an
    ''' empty string when nothing matches. The loop bound comes from arrStop_reason, so the two
    ''' description arrays must be at least that long.
    ''' </summary>
    Public Function get_translated_stop_reason(ByVal stop_reason As String) As String
        Dim StrTemp As String = ""
        For I As Integer = 0 To UBound(arrStop_reason)
            If arrStop_description(I) = stop_reason Then
                If arrStop_description_translated(I) = "-" Then
                    StrTemp = arrStop_description(I)
                Else
                    StrTemp = arrStop_description_translated(I)
                End If
                Exit For
            End If
        Next
        Return StrTemp
    End Function

    ''' <summary>
    ''' Falls back to "All" when the service answers "error" or the call throws.
    ''' </summary>
    Public Function find_stop_reason_category(ByVal machine_id As String) As String
        Dim StrTemp As String = "All"
        Dim returned_value As String
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()
            returned_value = objws.fensavo_get_stop_reason_category(StrCompany_id, StrCompany_key, machine_id)
            If returned_value <> "error" Then
                StrTemp = returned_value
            Else
                StrTemp = "All"
            End If
        Catch ex As Exception
            logg("Error find_stop_reason_category, " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
        Return StrTemp
    End Function

    ''' <summary>
    ''' Returns a document folder for a machine's order, or "" when none is found or the folder does
    ''' not exist. An empty card_no is checked first, so it selects the machine's running orders
    ''' whatever document_type is.
    ''' </summary>
    Public Function load_document_info(ByVal card_no As String, ByVal machine_id As String, ByVal document_base_folder As String, ByVal document_type As String) As String

        Dim ds As New DataSet
        Dim strPath As String = ""
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()

            If card_no = "" Then
                'empty card string
                ds = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, machine_id, False)
            ElseIf document_type <> "2" Then
                ds = objws.fensavo_get_running_orders_machine_card_no_2_5(StrCompany_id, StrCompany_key, machine_id, card_no)
            ElseIf document_type = "2" Then
                ' The order-document table is renamed so the lookups below can use the same table
                ' name for all three queries.
                ds = objws.fensavo_get_order_document_3_0(StrCompany_id, StrCompany_key, card_no)
                ds.Tables(0).TableName = "object_running_work_order_view"
            End If

            If ds_is_valid(ds) Then

                ' Only the first row is used.
                If ds.Tables("object_running_work_order_view").Rows.Count > 0 Then

                    ' Type "1" builds the folder from part_no, type "2" takes the stored path
                    ' (DBNull becomes ""), and type "3" builds it from document_group. Any other
                    ' type leaves strPath empty.
                    If document_type = "1" Then
                        strPath = document_base_folder & "\" & ds.Tables("object_running_work_order_view").Rows(0)("part_no")
                    ElseIf document_type = "2" Then
                        strPath = IIf(IsDBNull(ds.Tables("object_running_work_order_view").Rows(0)("path")), "", ds.Tables("object_running_work_order_view").Rows(0)("path"))
                    ElseIf document_type = "3" Then
                        strPath = document_base_folder & "\" & ds.Tables("object_running_work_order_view").Rows(0)("document_group")
                    End If

                    ' Directory.Exists on an empty or missing path is False, so the function only
                    ' returns folders that exist right now.
                    If Directory.Exists(strPath) = False Then strPath = ""
                End If
            End If

        Catch ex As Exception
            logg("Error load_document_info(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            strPath = ""
        End Try

        Return strPath
    End Function

    ''' <summary>
    ''' Fills the combo box with "code : description" entries from the sys_language table.
    ''' </summary>
    Public Sub get_language(ByVal chosen_combobox As ComboBox)

        Dim ds As DataSet
        Dim I As Integer = 0
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()

            ds = objwsAdmin.fensavo_get_language(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                chosen_combobox.Items.Clear()
                For Each dr As DataRow In ds.Tables("sys_language").Rows

                    chosen_combobox.Items.Add(ds.Tables("sys_language").Rows(I)("code") & " : " & ds.Tables("sys_language").Rows(I)("description"))
                    I = I + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_language(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Each entry is the status code, then " : ", then what tlPublic.Tl returns for the row's
    ''' translation_code converted with CInt. A non-numeric translation_code throws and stops the
    ''' fill in the Catch.
    ''' </summary>
    Public Sub get_sys_status_list(ByVal chosen_combobox As ComboBox, ByVal functions As String, ByVal tlPublic As Translate)

        Dim ds As DataSet
        Dim I As Integer = 0
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()

            ds = objws.fensavo_get_sys_status(StrCompany_id, StrCompany_key, functions)
            If ds IsNot Nothing Then
                chosen_combobox.Items.Clear()
                For Each dr As DataRow In ds.Tables("sys_status").Rows

                    chosen_combobox.Items.Add(ds.Tables("sys_status").Rows(I)("code") & " : " & tlPublic.Tl(CInt(ds.Tables("sys_status").Rows(I)("translation_code"))))
                    I = I + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_sys_status_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Lists every tool, or only those used in work orders, after a leading "-" entry. So index 0
    ''' is always the placeholder whenever data arrived. With TextToValue each item is a TextToValue
    ''' object built from tool_id and the "id : description" label; otherwise items are plain
    ''' strings, so callers must read the selection in the same mode.
    ''' </summary>
    Public Sub get_tool_list(ByVal chosen_combobox As ComboBox, Optional ByVal bolOnly_used_tools As Boolean = False, Optional ByVal TextToValue As Boolean = False)

        Dim ds As DataSet
        Dim dr As DataRow
        Dim I As Integer = 0
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()

            If bolOnly_used_tools = False Then
                ds = objws.fensavo_get_tools_3_0_C(StrCompany_id, StrCompany_key)
            Else
                ds = objws.fensavo_get_used_tools_from_object_work_order(StrCompany_id, StrCompany_key)
            End If

            If ds IsNot Nothing Then
                chosen_combobox.Items.Clear()


                If TextToValue = True Then
                    chosen_combobox.Items.Add(New TextToValue("-", "-"))
                Else
                    chosen_combobox.Items.Add("-")
                End If

                For Each dr In ds.Tables("object_tools").Rows
                    If TextToValue = True Then
                        chosen_combobox.Items.Add(New TextToValue(dr.Item("tool_id"), dr.Item("tool_id") & " : " & dr.Item("tool_description")))
                    Else
                        chosen_combobox.Items.Add(ds.Tables("object_tools").Rows(I)("tool_id") & " : " & ds.Tables("object_tools").Rows(I)("tool_description"))
                    End If

                    I = I + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_tool_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo box with "tool_type : description" entries from object_tool_type.
    ''' </summary>
    Public Sub get_tool_type_list(ByVal chosen_combobox As ComboBox)

        Dim ds As DataSet
        Dim I As Integer = 0
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()

            ds = objws.fensavo_get_tool_type(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                chosen_combobox.Items.Clear()
                For Each dr As DataRow In ds.Tables("object_tool_type").Rows

                    chosen_combobox.Items.Add(ds.Tables("object_tool_type").Rows(I)("tool_type") & " : " & ds.Tables("object_tool_type").Rows(I)("tool_type_description"))
                    I = I + 1
                Next
            End If

        Catch ex As Exception
            logg("error get_tool_type_list(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Wraps formula_text in parentheses and evaluates it with DataTable.Compute, which accepts
    ''' arithmetic expression syntax. For example, "2+3*4" becomes "(2+3*4)" and returns 14. The
    ''' string result is converted to Double on return. Any failure logs, shows a message box and
    ''' returns 0, so 0 can also mean a failed formula.
    ''' </summary>
    Public Function calculate_formula(ByVal formula_text As String, ByVal tlPublic As Translate) As Double
        Dim result As String
        Dim formular As String = String.Format("({0})", formula_text)
        Dim dt As New DataTable
        Try

            result = dt.Compute(formular, "").ToString()

            Return result
        Catch ex As Exception
            logg("error calculate_formula(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")

            MsgBox(tlPublic.Tl(1158) & vbNewLine & ex.Message)
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Evaluates formula_text in parentheses through DataTable.Compute like calculate_formula, but
    ''' reports failure only to the log and returns 0 without a message box.
    ''' </summary>
    Public Function calculate_formula_test(ByVal formula_text As String, Optional ByVal value_w As Double = 0, Optional ByVal value_x As Double = 0, Optional ByVal value_y As Double = 0, Optional ByVal value_z As Double = 0) As Double
        Dim result As String
        Dim formular As String = "({0})"
        Dim dt As New DataTable
        Try

            Dim f_w As String = value_w.ToString()
            Dim f_x As String = value_x.ToString()
            Dim f_y As String = value_y.ToString()
            Dim f_z As String = value_z.ToString()

            result = dt.Compute(String.Format(formular, formula_text), "").ToString()

            Return result
        Catch ex As Exception
            logg("error calculate_formula(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Commas become dots because Val only reads a dot as the decimal separator and stops at the
    ''' first character it cannot parse. "1,5" gives 1.5, "12abc" gives 12 and "" gives 0. "1,234.5"
    ''' turns into "1.234.5" and gives 1.234.
    ''' </summary>
    Public Function get_double(ByVal number As String) As Double
        Return Val(Replace(number, ",", "."))
    End Function


    ''' <summary>
    ''' Text comes from number.ToString, so the decimal separator follows the current culture.
    ''' </summary>
    Public Function add_decimal(ByVal number As Double) As String
        Dim strZero As String = ""
        If IsNumeric(number) = True Then
            If InStr(number.ToString(), ",") = 0 Then
                strZero = number.ToString() & ",0"
            End If
            ' Whole numbers get ".0" appended, for example 5 gives "5.0". A value whose text
            ' already holds a dot or a comma is returned unchanged.
            If InStr(number.ToString(), ".") = 0 And InStr(number.ToString(), ",") = 0 Then
                strZero = number.ToString() & ".0"
            Else
                strZero = number.ToString() & ""
            End If
        End If
        Return strZero
    End Function

    ''' <summary>
    ''' Resizes the three category arrays to the row count and fills them by row index, keeping
    ''' code, description and location flag aligned. A DBNull location_mandatory becomes False. Zero
    ''' rows give empty arrays. A Nothing result leaves the previous arrays untouched.
    ''' </summary>
    Public Sub load_category_array()

        Dim ds As DataSet
        Dim I As Integer = 0
        Try
            If BolProxy = True Then objws = webservicelocal_proxy()

            ds = objws.fensavo_get_log_book_category(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                ReDim arrCategory_code(ds.Tables("object_log_book_category").Rows.Count - 1)
                ReDim arrCategory_description(ds.Tables("object_log_book_category").Rows.Count - 1)
                ReDim arrCategory_location(ds.Tables("object_log_book_category").Rows.Count - 1)
                For Each dr As DataRow In ds.Tables("object_log_book_category").Rows

                    arrCategory_code(I) = ds.Tables("object_log_book_category").Rows(I)("code")
                    arrCategory_description(I) = ds.Tables("object_log_book_category").Rows(I)("description")
                    If IsDBNull(ds.Tables("object_log_book_category").Rows(I)("location_mandatory")) = False Then
                        arrCategory_location(I) = ds.Tables("object_log_book_category").Rows(I)("location_mandatory")
                    Else
                        arrCategory_location(I) = False
                    End If

                    I = I + 1
                Next
            End If

        Catch ex As Exception
            logg("error load_category_array(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Items are "code : description" in array order with no extra entry, so a selected index can
    ''' be passed straight to check_category as place.
    ''' </summary>
    Public Sub load_category(ByVal chosen_combobox As ComboBox)
        Dim I As Integer = 0
        Try
            If Not arrCategory_code Is Nothing Then
                chosen_combobox.Items.Clear()
                For I = 0 To UBound(arrCategory_code)
                    chosen_combobox.Items.Add(arrCategory_code(I) & " : " & arrCategory_description(I))
                Next
            End If
        Catch ex As Exception
            logg("error load_category(), " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub
    ''' <summary>
    ''' When the category at place requires a location, both location and location_detail must be
    ''' non-empty for True; otherwise it returns True. There is no Try here, so a place outside the
    ''' array, or arrays never loaded, throws to the caller.
    ''' </summary>
    Public Function check_category(ByVal place As Integer, ByVal location As String, ByVal location_detail As String) As Boolean
        If arrCategory_location(place) = True Then
            If location = "" Then
                Return False
            ElseIf location_detail = "" Then
                Return False
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

End Module
