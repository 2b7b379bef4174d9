' Holds shared helpers for a Windows Forms program: date-range functions that return the bounds of
' the current or previous month or quarter as strings in the shared SWEDISH_DATEFORMAT_STRING
' format, form placement, text-box and string filters for numeric input, and validators for
' datasets, machine names, IP lists and integers. Start bounds fall at midnight and end bounds at
' 23:59:59, so each range covers whole days. Several members read module-level state, namely
' StrCompany_id, strMachine_id and the date format constant. Most of them catch exceptions and
' write them through logg instead of throwing.
Imports DevExpress.Utils.CommonDialogs
Imports System.IO
Imports Newtonsoft
Imports Newtonsoft.Json
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.XtraEditors
Imports dratenex.FensavoJsonFunctions
Imports OpcLabs.EasyOpc.UA.OperationModel
Imports System.ComponentModel
Imports DevExpress.XtraSpreadsheet.Model
Imports System.Text.RegularExpressions
Imports System.Net.WebRequestMethods
Imports System.Drawing

Partial Module modShared


    ''' <summary>
    ''' Pairs a record number with display text; ToString returns only Text, so list controls that
    ''' show objects by ToString display the text while the record number stays with the item.
    ''' </summary>
    Public Class KeyText
        Public Text As String
        Public Record_no As Integer
        Public Sub New(intRecord_no As Integer, strText As String)
            Text = strText
            Record_no = intRecord_no
        End Sub
        Public Overrides Function toString() As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' Filled by load_cultures from CultureInfo: culture is the culture Name, ISO the two-letter
    ''' and WIN the three-letter ISO language name, plus display and English names, all trimmed.
    ''' </summary>
    Public Structure culture_info
        Dim culture As String
        Dim ISO As String
        Dim WIN As String
        Dim displayname As String
        Dim englishname As String
    End Structure

    ''' <summary>
    ''' Walks every neutral (language-only) culture and copies its names into a culture_info per
    ''' item; any exception is swallowed without logging.
    ''' </summary>
    Public Sub load_cultures()
        Try
            Dim CI = Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.NeutralCultures)
            For Each item In CI
                Dim language As culture_info
                With language
                    .culture = Trim(item.Name)
                    .ISO = Trim(item.TwoLetterISOLanguageName)
                    .WIN = Trim(item.ThreeLetterISOLanguageName)
                    .displayname = Trim(item.DisplayName)
                    .englishname = Trim(item.EnglishName)
                End With
            Next
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' column_value is typed VariantType, the VB type-code enumeration, so it holds a type code
    ''' rather than an arbitrary value.
    ''' </summary>
    Public Structure column_value_pair

        Dim column_name As String
        Dim column_value As VariantType

    End Structure

    Public Structure sql_tags
        Dim tag As String
        Dim value As String
    End Structure


    ''' <summary>
    ''' DateSerial accepts month 0 and rolls it back a year, so in January Month(Today) - 1 = 0
    ''' gives 1 December of the previous year.
    ''' </summary>
    Public Function get_last_month_start_date() As String

        Return DateSerial(Year(Today), Month(Today) - 1, 1).ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_last_month_end_date() As String
        Dim dateLastDayThisMonth As Date = DateTime.Today
        ' Subtracting today's day number lands on the last day of the previous month; on the 15th
        ' of March, AddDays(-15) gives the last day of February, at midnight because Today carries
        ' no time.
        dateLastDayThisMonth = dateLastDayThisMonth.AddDays(-Date.Today.Day)
        ' Adding 23:59:59 moves the end bound to the last second of that day, so a range compared
        ' against timestamps includes the whole final day.
        dateLastDayThisMonth = DateAdd(DateInterval.Hour, 23, dateLastDayThisMonth)
        dateLastDayThisMonth = DateAdd(DateInterval.Minute, 59, dateLastDayThisMonth)
        dateLastDayThisMonth = DateAdd(DateInterval.Second, 59, dateLastDayThisMonth)

        Return dateLastDayThisMonth.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_current_quarter_start_date() As String
        Dim dateLastDayThisMonth As Date = DateTime.Today
        'calculate the first month of the quarter
        Dim quarterStartMonth As Integer
        ' Maps the month to its quarter's first month (1, 4, 7 or 10); the result is the first of
        ' that month in the current year at midnight.
        Select Case dateLastDayThisMonth.Month
            Case 1 To 3
                quarterStartMonth = 1
            Case 4 To 6
                quarterStartMonth = 4
            Case 7 To 9
                quarterStartMonth = 7
            Case Else
                quarterStartMonth = 10
        End Select

        'calculate the first date of the quarter
        dateLastDayThisMonth = New Date(DateTime.Today.Year, quarterStartMonth, 1)

        Return dateLastDayThisMonth.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_current_quarter_end_date() As String
        'get month
        Dim monthThisMonth As Integer = DateTime.Today.Month
        'calculate the last month of the quarter
        Dim quarterEndMonth As Integer
        ' Maps the month to its quarter's last month; DaysInMonth then supplies the last day, e.g.
        ' May gives June 30, before 23:59:59 is added.
        Select Case monthThisMonth
            Case 1 To 3
                quarterEndMonth = 3
            Case 4 To 6
                quarterEndMonth = 6
            Case 7 To 9
                quarterEndMonth = 9
            Case Else
                quarterEndMonth = 12
        End Select

        'calculate the last date of the quarter
        Dim dateLastDayThisMonth As New Date(DateTime.Today.Year, quarterEndMonth, Date.DaysInMonth(DateTime.Today.Year, quarterEndMonth))

        'add the time to get full days
        dateLastDayThisMonth = DateAdd(DateInterval.Hour, 23, dateLastDayThisMonth)
        dateLastDayThisMonth = DateAdd(DateInterval.Minute, 59, dateLastDayThisMonth)
        dateLastDayThisMonth = DateAdd(DateInterval.Second, 59, dateLastDayThisMonth)
        Return dateLastDayThisMonth.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_previous_quarter_start_date() As String

        'calculate the first month of the quarter
        Dim monthThisMonth As Integer = DateTime.Today.Month
        Dim quarterStartMonth As Integer
        Dim yearCurrent As Integer = DateTime.Today.Year
        ' In January to March the previous quarter starts in October of last year, so the year is
        ' decremented; May gives 1 January and August gives 1 April of the current year.
        Select Case monthThisMonth
            Case 1 To 3
                quarterStartMonth = 10
                yearCurrent -= 1
            Case 4 To 6
                quarterStartMonth = 1
            Case 7 To 9
                quarterStartMonth = 4
            Case Else
                quarterStartMonth = 7
        End Select

        'calculate the first date of the quarter
        Dim dateReturn As New Date(yearCurrent, quarterStartMonth, 1)

        Return dateReturn.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_previous_quarter_end_date() As String
        'get month
        Dim monthThisMonth As Integer = DateTime.Today.Month
        'calculate the last month of the quarter
        Dim quarterEndMonth As Integer
        Dim yearCurrent As Integer = DateTime.Today.Year
        ' Same mapping shifted back one quarter; the adjusted year is passed to DaysInMonth too,
        ' so February yields 31 December of last year and August yields 30 June.
        Select Case monthThisMonth
            Case 1 To 3
                quarterEndMonth = 12
                yearCurrent -= 1
            Case 4 To 6
                quarterEndMonth = 3
            Case 7 To 9
                quarterEndMonth = 6
            Case Else
                quarterEndMonth = 9
        End Select

        'calculate the last date of the quarter
        Dim dateReturn As New Date(yearCurrent, quarterEndMonth, Date.DaysInMonth(yearCurrent, quarterEndMonth))

        'add the time to get full days
        dateReturn = DateAdd(DateInterval.Hour, 23, dateReturn)
        dateReturn = DateAdd(DateInterval.Minute, 59, dateReturn)
        dateReturn = DateAdd(DateInterval.Second, 59, dateReturn)
        Return dateReturn.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_current_month_start_date() As String
        Dim dateReturn As New Date(Date.Today.Year, Date.Today.Month, 1)

        Return dateReturn.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    Public Function get_current_month_end_date() As String
        ' DaysInMonth handles month length and leap years, e.g. February in a leap year gives day
        ' 29.
        Dim dateReturn As New Date(Date.Today.Year, Date.Today.Month, Date.DaysInMonth(Date.Today.Year, Date.Today.Month))
        dateReturn = DateAdd(DateInterval.Hour, 23, dateReturn)
        dateReturn = DateAdd(DateInterval.Minute, 59, dateReturn)
        dateReturn = DateAdd(DateInterval.Second, 59, dateReturn)

        Return dateReturn.ToString(SWEDISH_DATEFORMAT_STRING)

    End Function

    ''' <summary>
    ''' Centres the form on the screen under the mouse cursor, not on the screen the form is on,
    ''' using the working area so taskbars are excluded.
    ''' </summary>
    Public Sub center_on_active_screen(ByRef frm As Form)
        Try
            Dim activeScreen = Screen.FromPoint(Cursor.Position)
            ' With a working area at left 1920 and width 1920, the centre X is 2880; an 800-wide
            ' form then gets X = 2880 - 400 = 2480.
            Dim center = New Point(CInt(activeScreen.WorkingArea.Left + activeScreen.WorkingArea.Width / 2), CInt(activeScreen.WorkingArea.Top + activeScreen.WorkingArea.Height / 2))
            ' Manual start position is required, otherwise the form's own start position overrides
            ' Location when it is first shown.
            frm.StartPosition = FormStartPosition.Manual
            frm.Location = New Point(CInt(center.X - frm.Width / 2), CInt(center.Y - frm.Height / 2))
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Removes every character except digits, comma, period and minus from the text box. It then
    ''' moves the caret back by the number of characters removed. Exceptions are written through
    ''' logg.
    ''' </summary>
    Public Sub allow_only_numbers(ByRef ctrlTextBox As System.Windows.Forms.TextBox)
        Dim allow As String = "1234567890,.-"
        Dim validatedText As String
        Dim currentChar As String
        Dim cntNonNumericChars As Integer
        Dim cursorLocation As Integer

        Try

            validatedText = ctrlTextBox.Text
            cursorLocation = ctrlTextBox.SelectionStart
            ' Loops over the original text, so each disallowed occurrence is counted even after
            ' Replace has already removed all copies of that character; "12a3" with the caret at 4
            ' becomes "123" with the caret at 3.
            For i = 0 To ctrlTextBox.Text.Length - 1
                currentChar = ctrlTextBox.Text.Substring(i, 1)
                If allow.Contains(currentChar) = False Then
                    validatedText = validatedText.Replace(currentChar, String.Empty)
                    cntNonNumericChars += 1
                End If
            Next
            ' A minus anywhere but the first trimmed position empties the whole box; "1-2" is
            ' cleared while "-12" is kept.
            If validatedText.Contains("-") AndAlso Trim(validatedText).IndexOf("-") <> 0 Then
                ctrlTextBox.Text = ""
            Else
                ctrlTextBox.Text = validatedText
                ctrlTextBox.Select(cursorLocation - cntNonNumericChars, 0)
            End If

        Catch ex As Exception
            logg("Exception in allow_only_numbers, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

    End Sub


    ''' <summary>
    ''' Only company ids "1001" and "5008" are checked; every other company returns True without
    ''' looking at the dataset.
    ''' </summary>
    Public Function validate_signed_in_at_ERP_system(ByVal ds As System.Data.DataSet) As Boolean
        If Not StrCompany_id = "1001" AndAlso Not StrCompany_id = "5008" Then
            Return True
        End If
        Try

            If IsNothing(ds) Then
                Return False
            End If
            ' A missing dataset, table, row or is_signed_in_at_ERP_system column counts as not
            ' signed in.
            If (ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0) AndAlso ds.Tables(0).Rows(0).Table.Columns.Contains("is_signed_in_at_ERP_system") Then
                Dim value = ds.Tables(0).Rows(0)("is_signed_in_at_ERP_system")
                ' Accepts "1" or any casing of "true", so both integer and Boolean column values
                ' work.
                If value.ToString = "1" Or UCase(Trim(value.ToString)) = "TRUE" Then
                    return true
                Else
                    return false
                End If
            Else
                return false
            End If

        Catch ex As Exception
            logg("Exception in modShared.validate_signed_in_at_ERP_system, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            return false
        End try
    End Function


    ''' <summary>
    ''' Fills a send object with feature "pack", the scanned card number, record number 0 and the
    ''' module-level machine id.
    ''' </summary>
    Public Function perform_sf267_scan_action(ByVal strCommand As String) As FensavoReturnData
        Try
            Dim jSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf367)
            Dim returnData As New FensavoReturnData

            'payload of the data sent in the JSON object

            jSend.AddValue("feature", "pack")
            jSend.AddValue("card_no", strCommand)
            jSend.AddValue("record_no", 0)
            jSend.AddValue("machine_id", strMachine_id)

        Catch ex As Exception
        End Try
    End Function


    Public Structure SF292_state
        Dim SF292_status_updated As Boolean
        Dim SF292_value As Boolean
    End Structure

    ''' <summary>
    ''' Rejects names containing any of \ / : * ? " &lt; &gt; | #, names ending in a period or
    ''' space, and exactly "..". An empty string passes. A Nothing input throws inside the loop and
    ''' is logged and reported as invalid.
    ''' </summary>
    Public Function machine_name_is_valid(inputString As String) As Boolean
        ' The doubled quote inside the VB literal is a single quote character.
        Dim invalidChars As String = "\/:*?""<>|#"
        Try

            For Each c As Char In invalidChars
                If inputString.Contains(c) Then
                    Return False
                End If
            Next

            ' Ensure the name doesn't end with a period (.) or a space.
            If inputString.EndsWith(".") Or inputString.EndsWith(" ") Then
                Return False
            End If

            ' Ensure the name is not a reserved name.
            If inputString = ".." Then
                Return False ' ".." is a reserved name on Windows.
            End If

        Catch ex As Exception
            logg("Exception in modShared.machine_name_is_valid, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            Return False
        End Try

        Return True ' If none of the above conditions are met, the name is valid.
    End Function

    ''' <summary>
    ''' Handler signatures for events that take no arguments or a DataSet of parameters.
    ''' </summary>
    Public Delegate Sub eTouch_planned_orders_reloadedEventHandler()

    Public Delegate Sub evteTouch_parameters_loadedEventHandler(dsParams As DataSet)

    ''' <summary>
    ''' Adds a backslash only when basePath is non-empty and ends with neither separator, so
    ''' "C:\data" plus "a.txt" gives "C:\data\a.txt". An empty or Nothing base returns the filename
    ''' alone.
    ''' </summary>
    Public Function CombinePathAndFilename(ByVal basePath As String, ByVal newFilename As String) As String
        ' Ensure the basePath ends with a directory separator
        If Not String.IsNullOrEmpty(basePath) AndAlso Not basePath.EndsWith("\") AndAlso Not basePath.EndsWith("/") Then
            basePath &= "\" ' Use "/" if you are on Unix-like systems
        End If

        ' Combine the base path with the new filename
        Return basePath & newFilename
    End Function

    ''' <summary>
    ''' Keeps digits and only the first comma or period, written as "."; later separators and any
    ''' minus sign are dropped. So "1,234.5" becomes "1.2345" and "-7" becomes "7".
    ''' </summary>
    Public Function StripNonNumeric(ByVal inputString As String) As String
        ' Initialize an empty string to store the result
        Dim result As String = ""

        ' Counter to track if a decimal separator has been encountered
        Dim decimalSeparatorEncountered As Integer = 0

        ' Iterate through each character in the input string
        For Each c As Char In inputString
            ' Check if the character is a numeric digit
            If Char.IsDigit(c) Then
                result &= c
                ' Check if the character is a decimal separator (period or comma)
            ElseIf (c = "." OrElse c = ",") Then
                ' Only accept the first decimal separator encountered
                If decimalSeparatorEncountered = 0 Then
                    result &= "."
                    decimalSeparatorEncountered += 1
                End If
            End If
        Next

        ' Check if the resulting string can be converted to a numeric value
        Dim tempValue As Double
        ' The invariant culture makes "." the decimal point regardless of the user's locale.
        ' Inputs with no digits, such as "abc" or ".", fail here and return "".
        If Double.TryParse(result, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, tempValue) Then
            ' If it can be converted to a numeric value, return the result
            Return result
        Else
            ' If it cannot be converted to a numeric value, return an empty string
            Return ""
        End If
    End Function

    Public Class IPAddressValidator
        Public Shared Function IsValidIPAddress(ipAddress As String) As Boolean
            ' Anchored pattern of four dotted octets from 0 to 255; leading zeros such as "010"
            ' match, while "256" or trailing text does not.
            Dim pattern As String = "^((25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)\.){3}(25[0-5]|2[0-4][0-9]|[01]?[0-9][0-9]?)$"
            Dim regex As New Regex(pattern)
            Return regex.IsMatch(ipAddress)
        End Function
    End Class

    ''' <summary>
    ''' Splits the list on semicolons and returns each invalid non-empty entry followed by a
    ''' newline. Empty entries, such as one after a trailing ";", are skipped. When every entry is
    ''' valid, the result stays Nothing.
    ''' </summary>
    Public Function verify_IP_whitelist(ip_nos As String) As String
        Dim validatedResult As String 'list of invalid IP addresses
        Try
            Dim ips() As String
            ips = divide(ip_nos, ";")

            For Each strIP As String In ips
                If IPAddressValidator.IsValidIPAddress(strIP) = False _
                    AndAlso Not String.IsNullOrEmpty(strIP) Then
                    validatedResult &= strIP & vbNewLine
                End If
            Next

        Catch ex As Exception
            logg("Exception in modShared.verify_IP_whitelist, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")

        End Try

        Return validatedResult
    End Function

    ''' <summary>
    ''' Trims and parses with Int32.TryParse, so a leading sign is allowed and out-of-range text
    ''' such as "2147483648" returns False.
    ''' </summary>
    Public Function IsInteger(ByVal str As String) As Boolean

        Dim num As Integer
        Return Int32.TryParse(str.Trim, num)

    End Function

    ''' <summary>
    ''' Checks only that a first table exists and has at least one row; any other tables are
    ''' ignored.
    ''' </summary>
    Public Function IsValid(ByVal ds As DataSet) As Boolean

        Return ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0

    End Function

End Module
