' Shared helpers cover several jobs: counting internal activities that should warn, checking that
' exactly one overview row is selected, a quantity correction prompt for special function 190,
' opening a file through Process, keeping a form's bounds per user, packing strings into integer
' arrays and back, zero-padding numbers and two row checks. load_size_file and save_size_file must
' agree on the path user_files\StrApp_username_startup_settings.txt under the current directory
' and on the five-field line x;y;width;height;windowstate. StringToASCIIHex and ASCIIHexToString
' form a pair: two bytes per integer, low byte first.
Imports System.Data.OleDb
Imports System.Security
Imports System.Security.Cryptography
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars.Docking2010.Dialogs
Imports System.IO
Imports System.IO.Directory
Imports System.IO.File
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraEditors
Imports System.Text
Imports System.Security.Permissions

Partial Module modShared

    '2014_03_01
    '2014_03_01

    Public Sub update_ia_warning_count(ByRef ds As DataSet)
        ' A row is counted when alarm_period is null or zero. Otherwise it is counted once Now
        ' passes due_date minus alarm_period minutes. For example, with a due date of 10:00 and an
        ' alarm_period of 30, the row counts from 9:30 on.
        Try
            Dim dtFrom_date As Date = CDate("1900-01-01 00:00:00")
            ' The count is reset before the check, so an invalid dataset leaves 0 rather than the
            ' previous total.
            iIa_warning_count = 0
            If ds_is_valid(ds) Then
                For Each drRow As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(drRow.Item("alarm_period")) Then
                        If drRow.Item("alarm_period") <> 0 Then
                            If Now > DateAdd(DateInterval.Minute, drRow.Item("alarm_period") * -1, CDate(drRow.Item("due_date"))) Then
                                iIa_warning_count += 1
                            End If
                        Else
                            iIa_warning_count += 1
                        End If
                    Else
                        iIa_warning_count += 1
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in update_ia_warning_count, message : " & ex.Message & vbNewLine & "Setting internal activities to warn for, to 0.")
            ' Any failure, such as an unparsable due_date, throws away the partial count so
            ' callers never see a half-counted total.
            iIa_warning_count = 0
        End Try
    End Sub

    Public Function verify_single_row_marked(ByRef parent_control As Control, ByRef ctrl As ucOverviewTable, Optional ByVal strMsg As String = "", Optional ByVal bolSilent_result As Boolean = False) As Boolean
        Try

            ' Only exactly one selected row passes. Both zero and several rows build the timed
            ' message form, using strMsg or a default text, and return False. With
            ' bolSilent_result the form is configured but never shown.
            Select Case ctrl.get_selected_rows.Count
                Case Is > 1
                    Dim frm As New frmThree_second_message
                    With frm
                        .message = IIf(strMsg = "", tlFensavo.Tl(4355), strMsg)
                        .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                        .text_align = "middlecenter"
                        .Size = New Point(95 * 3, 100)
                        .parent_control = parent_control
                        If bolSilent_result = False Then
                            .Show()
                        End If
                    End With
                    Return False
                Case 1
                    Return True
                Case 0
                    Dim frm As New frmThree_second_message
                    With frm
                        .message = IIf(strMsg = "", tlFensavo.Tl(4356), strMsg)
                        .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                        .text_align = "middlecenter"
                        .Size = New Point(95 * 3, 100)
                        .parent_control = parent_control
                        If bolSilent_result = False Then
                            .Show()
                        End If
                    End With
                    Return False
                Case Else
                    logg("good_qty_menu_click : Error marking row, negative number of rows marked(!?!?!?)")

            End Select

        Catch ex As Exception
            logg("Errors occurred in verify_single_row_marked, message : " & ex.Message)
        End Try
        Return False

    End Function

    Public Function check_SF190(ByVal dblInsatser As Double, ByVal iCard_no As Integer) As Boolean
        Dim frm As New frmKeyboard
        Dim strInCode As String = ""
        Dim dbl_good_qty As Double = 0

        ' A card number of 0 blocks the call with a critical message and a False result. Every
        ' other path returns True, even when reporting fails.
        If iCard_no = 0 Then
            MsgBox(tlFensavo.Tl(4399), MsgBoxStyle.Critical, StrApp)
            Return False
        End If

        frm.MinValue = 0
        frm.show_input_form(strInCode, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(4391), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, True, False, False, 190, "", False)
        ' An empty or "0" entry means nothing was entered, so no report is sent.
        If strInCode = "" Or strInCode = "0" Then
            Return True
        End If

        ' Non-numeric input leaves dbl_good_qty at 0, so the full dblInsatser is reported as a
        ' reduction.
        If IsNumeric(strInCode) Then
            dbl_good_qty = CDbl(strInCode)
        End If

        ' The sent quantity is the entered value minus dblInsatser. For example, an entry of 100
        ' against 120 sends -20, while an entry of 150 sends +30.
        If (dblInsatser - dbl_good_qty) <> 0 Then
            If frmetouch.send_good_qty_WS(CStr(iCard_no), -1 * (dblInsatser - dbl_good_qty), Format(Now, SWEDISH_DATEFORMAT_STRING), "Good quantity reduction reported by specialfunction 190, when ending order", "", False, "", "", "", "") Then
                logg("Successfully reported [" & -1 * CDbl((dblInsatser - dbl_good_qty).ToString()) & "] as good quantity via SF190 when ending order.")
            Else
                logg("Errors occurred when reporting [" & -1 * CDbl((dblInsatser - dbl_good_qty).ToString()) & "] as good quantity via SF190 when ending order.")
            End If
        Else
            logg("SF190 : No scrapreporting made, qty on last pallet equal to insatser ...")
        End If

        Return True
    End Function


    Public Function run_file_with_associated_program(ByVal strFull_path As String) As Boolean

        Try
            ' The path is stored in Loader.StrLocalExeFile as a side effect before the start, and
            ' it stays there even if the start fails.
            Loader.StrLocalExeFile = strFull_path
            Dim FPS As New Diagnostics.Process
            With FPS
                .StartInfo.FileName = Loader.StrLocalExeFile
                .Start()
            End With
        Catch ex As Exception
            ' Any start failure, such as a missing file, produces only the message box and a False
            ' result.
            MsgBox(tlFensavo.Tl(1236) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(873))
            Return False
        End Try

        Return True 'Program Successfully Launched

    End Function

    Public Sub load_size_file(ByVal username As String, ByVal target As Object)
        ' Fensavo Three client, try loading position and dimensions from startup file
        ' in form_load event.
        Dim strData_path As String = Directory.GetCurrentDirectory & "\user_files"
        ' The folder is created even when loading, so a first run with no saved file still leaves
        ' user_files in place.
        If Not Directory.Exists(strData_path) Then Directory.CreateDirectory(strData_path)

        Dim strFilename As String = strData_path & "\" & StrApp & "_" & username & "_startup_settings.txt"
        Dim bolStartup_file_exists As Boolean = False
        bolStartup_file_exists = File.Exists(strFilename)

        Dim fs As FileStream
        Dim strTemp As String
        Try
            If bolStartup_file_exists Then

                fs = New FileStream(strFilename, FileMode.Open, FileAccess.Read)
                Dim sr As New StreamReader(fs)
                ' Only the first line is read. It must split into exactly five fields, or the form
                ' keeps its designer bounds.
                strTemp = sr.ReadLine
                sr.Close()
                fs = Nothing
                Dim arrTemp() As String
                arrTemp = Split(strTemp, ";", , 0)

                If arrTemp.Length = 5 Then
                    ' target is late-bound, so location, size and windowstate are resolved at run
                    ' time. The fifth field is the numeric window state written by save_size_file.
                    target.location = New Point(CInt(arrTemp(0)), CInt(arrTemp(1)))
                    target.size = New Point(CInt(arrTemp(2)), CInt(arrTemp(3)))
                    target.windowstate = arrTemp(4)
                End If

            End If
        Catch ex As Exception
            ' Parse errors, such as a non-numeric field, are only logged, and the form keeps its
            ' current bounds.
            logg("Failed to load size settings in modShared - load_size_file, exception: " & ex.Message)
        End Try

    End Sub


    Public Sub save_size_file(ByVal username As String, ByVal target As Object)

        ' Fensavo Three version 1.8.6.0, try to save form position and dimensions
        ' in form closing event.
        Dim strData_path As String = Directory.GetCurrentDirectory & "\user_files"
        If Not Directory.Exists(strData_path) Then Directory.CreateDirectory(strData_path)

        Dim strFilename As String = strData_path & "\" & StrApp & "_" & username & "_startup_settings.txt"
        Dim bolStartup_file_exists As Boolean = False
        bolStartup_file_exists = File.Exists(strFilename)

        Try
            ' FileMode.Create truncates any earlier settings, so the file always holds a single
            ' line.
            Dim fs As New FileStream(strFilename, FileMode.Create, FileAccess.ReadWrite)
            Dim sw As New StreamWriter(fs)
            Dim strTemp As String
            ' A windowstate of 0 uses the live bounds. Any other state writes RestoreBounds, so a
            ' maximized form reopens with its normal size and position, plus the state, for
            ' example "100;50;800;600;2".
            If target.windowstate = 0 Then
                strTemp = target.location.x & ";" & target.location.y & ";" & target.size.width & ";" & target.size.height & ";" & target.windowstate
            Else
                strTemp = target.RestoreBounds.location.x & ";" & target.RestoreBounds.location.y & ";" & target.RestoreBounds.size.width & ";" & target.RestoreBounds.size.height & ";" & target.windowstate
            End If

            sw.WriteLine(strTemp)
            sw.Close()
            fs = Nothing

        Catch ex As Exception
            logg("Failed to load size settings in modShared - save_size_file, exception: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each nonzero element is formatted as four hex digits. The low byte (digits 2–3) is appended
    ''' before the high byte, and zero bytes are skipped. For example, 16961 is 4241 in hex and
    ''' becomes "AB", and padding zeros vanish.
    ''' </summary>
    Public Function ASCIIHexToString(ByVal ascii As Integer()) As String

        Dim Retval As String = ""
        For i As Integer = 0 To ascii.Length - 1
            If ascii(i) <> 0 Then
                Dim strHex As String = ascii(i).ToString("X4") ' Converting the decimal value to hexadecimal

                Dim strTmp As String = strHex.Substring(2, 2)
                If strTmp <> "00" Then
                    Retval = Retval & Convert.ToChar(Convert.ToUInt32(strTmp, 16)).ToString
                End If

                strTmp = strHex.Substring(0, 2)
                If strTmp <> "00" Then
                    Retval = Retval & Convert.ToChar(Convert.ToUInt32(strTmp, 16)).ToString
                End If
            End If
        Next

        ASCIIHexToString = Retval

    End Function


    Public Function StringToASCIIHex(ByVal text As String, Optional ByVal field_length As Integer = 0) As Integer()

        Dim enc8 As System.Text.Encoding = System.Text.Encoding.ASCII
        Dim enc16 As System.Text.Encoding = System.Text.Encoding.Unicode

        Dim strTemp As New List(Of Integer)
        Dim iChar As Integer

        If String.IsNullOrEmpty(text) Then
            text = ""
        End If

        ' Code page 437 gives one byte per character. Bytes are paired little-endian, so "ABC"
        ' gives 65+66*256=16961 and then 67 alone.
        Dim byt() As Byte = System.Text.Encoding.GetEncoding(437).GetBytes(text)

        For i As Integer = 0 To byt.Length - 1 Step 2
            iChar = byt(i)
            If (i + 1 < byt.Length) Then
                iChar += byt(i + 1) * 256
            End If
            strTemp.Add(iChar)
        Next

        ' field_length counts bytes. The loops pad with zero elements, then trim, until the count
        ' times two fits. An odd length of 5 first pads to 3 elements and then trims back to 2, so
        ' the result is field_length\2 elements.
        If field_length > 0 Then
            While strTemp.Count * 2 < field_length
                If strTemp.Count * 2 < field_length Then strTemp.Add(0)
            End While
            While strTemp.Count * 2 > field_length
                If strTemp.Count * 2 > field_length Then strTemp.RemoveAt(strTemp.Count - 1)
            End While
        End If

        StringToASCIIHex = strTemp.ToArray

    End Function

    Public Function IntegerToString(ByVal int As Integer, Optional ByVal min_length As Integer = -1) As String

        Dim strTemp As String = int.ToString

        ' A min_length of -1 means no padding. Otherwise zeros are prepended, so 42 with a
        ' min_length of 5 gives "00042".
        If min_length <> -1 Then
            While strTemp.Length < min_length
                strTemp = "0" & strTemp
            End While
        End If

        IntegerToString = strTemp

    End Function

    Public Function check_sf198(ByVal machine_id As String, ByVal strPart_no As String) As Boolean
        Dim ds As New DataSet
        Try
            ' Settings are fetched for this machine and part. A single row with a non-empty
            ' property_set_value is enough to return True.
            ds = objws.fensavo_get_machine_settings_machine_view(StrCompany_id, StrCompany_key, machine_id, -1, strPart_no, False)

            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' A null property_set_value is treated as empty, so it does not count as set.
                    If Not (IIf(IsDBNull(dr.Item("property_set_value")), "", dr.Item("property_set_value")) = "") Then
                        Return True
                    End If
                Next
            End If

        Catch ex As Exception
            ' Service or data errors are logged and give False, the same as finding no set value.
            logg("Errors occurred in check_sf198, message : " & ex.Message)
        End Try
        Return False
    End Function

    Public Function verify_unit_types(ByRef arlRows As ArrayList) As Boolean
        Try
            Dim strLast_unit As String = ""
            If arlRows.Count > 0 Then
                ' Only the first item is checked for being a DataRow with a material_unit column.
                ' If either check fails, the result is False.
                If Not arlRows.Item(0).GetType().ToString() = "System.Data.DataRow" Then Return False
                If Not arlRows.Item(0).table.columns.contains("material_unit") Then Return False

                For Each dr As DataRow In arlRows
                    ' The reference unit is taken from the first row with a non-empty unit, so
                    ' empty units before it are ignored. The comparison trims and ignores case, so
                    ' " kg" matches "KG".
                    If strLast_unit = "" Then strLast_unit = dr.Item("material_unit").ToString()
                    If Not (Trim(UCase(strLast_unit)) = Trim(UCase(dr.Item("material_unit").ToString()))) Then
                        Return False
                    End If
                Next

                Return True

            End If
        Catch ex As Exception
            logg("Errors occurred in verify_unit_types, message : " & ex.Message)
        End Try
        ' An empty list and any caught exception both fall through to True.
        Return True
    End Function
End Module
