' Shared helpers for the touch client: gating document printing on a web-service check, reporting
' machine quantities, prompting for and storing a quantity step, sending files as print jobs,
' reading a default machine from a local file, setting up grid editing, padding strings and
' interpreting service replies. Most of them call objws with StrCompany_id and StrCompany_key.
' They catch exceptions and log them through logg instead of rethrowing. Operators are told
' results through MsgBox or frmThree_second_message. Module-level state read or written here
' includes objws.Timeout, document_printer, dblSF217_qty and bolSF248_show_OK_button.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.IO
Imports dratenex.dratenex
Imports System.Text
Imports System.Threading
Imports System.Xml.Linq
Imports System.Xml.XPath
Imports System.Web.Services
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports System.Linq
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports DevExpress.Spreadsheet
Imports System.Reflection

Partial Module modShared

#Region "document_handling"
    ''' <summary>
    ''' Returns False only when printing must not go ahead. An exception anywhere is logged and
    ''' falls through to True, so printing proceeds after an error.
    ''' </summary>
    Public Function check_SF211(ByVal card_no As String, ByVal number_of_copies As Integer) As Boolean
        Dim strResult As String = ""

        Try
            strResult = objws.fensavo_check_SF211(StrCompany_id, StrCompany_key, card_no, number_of_copies)
            If strResult <> "" Then
                Dim strNumber_of_copies_left As String = ""
                Dim strSF211_result As String = ""
                ' The reply is either "copiesLeft;code" or just a code. With no semicolon,
                ' copies-left stays empty and its check below is skipped. For example, "2;1" gives
                ' copies-left "2", which blocks printing.
                If strResult.Contains(";") Then
                    strNumber_of_copies_left = divide(strResult, ";")(0)
                    strSF211_result = divide(strResult, ";")(1)
                Else
                    strSF211_result = strResult
                End If

                ' Any non-empty copies-left value other than "0" blocks printing. The warning's
                ' [x] is filled with the requested copy count.
                If (Not String.IsNullOrWhiteSpace(strNumber_of_copies_left)) And (Not String.IsNullOrEmpty(strNumber_of_copies_left)) Then
                    If strNumber_of_copies_left <> "0" Then
                        MsgBox(tlFensavo.Tl(5156).Replace("[x]", "[" & number_of_copies.ToString & "]"), MsgBoxStyle.Exclamation, "Fensavo eTouch")
                        Return False
                    End If
                End If

                ' "-1" and "1" let the user cancel, and "0" or any other code returns True without
                ' asking.
                Select Case strSF211_result
                    Case "-1" 'combination of card_no / number_of_copies does not exist.
                        If MsgBox(tlFensavo.Tl(4672), MsgBoxStyle.OkCancel, "SF211 " & StrApp) = MsgBoxResult.Cancel Then Return False
                    Case "0"
                    Case "1" 'print invoice/packing list
                        If MsgBox(tlFensavo.Tl(4671).Replace("[$]", number_of_copies.ToString), MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "SF211 " & StrApp) = MsgBoxResult.Cancel Then Return False
                End Select
            Else 'no answer received - if the user wants to print the document anyway, proceed
                ' An empty reply is handled like "-1": the user confirms or cancels.
                If MsgBox(tlFensavo.Tl(4672), MsgBoxStyle.OkCancel, "SF211 " & StrApp) = MsgBoxResult.Cancel Then Return False
            End If

        Catch ex As Exception
            logg("Errors occurred in modShared, check_SF211, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        Return True
    End Function
#End Region

    ''' <summary>
    ''' Reports a quantity for a part on a machine and shows the outcome in a timed modal message.
    ''' The message starts as red failure text with a 10 s delay, and only an "OK" reply turns it
    ''' green with the reported fields.
    ''' </summary>
    Public Function run_sf214_report_qty(ByVal strPart_no As String, ByVal machine_id As String) As String
        Dim strResult As String
        Dim arrResult() As String
        Dim frmMessage As New frmThree_second_message
        Dim intTimeout As Integer = objws.Timeout

        Try
            frmMessage.message_font = New System.Drawing.Font(System.Drawing.FontFamily.GenericSansSerif, 20, System.Drawing.FontStyle.Bold)
            frmMessage.Size = New System.Drawing.Size(400, 300)
            frmMessage.message = tlFensavo.Tl(4747) & vbCrLf & tlFensavo.Tl(5022) & " [" & strPart_no & "]"
            frmMessage.BackColor = System.Drawing.Color.Red
            frmMessage.parent_control = My.Forms.frmetouch.tabpSF99_planned_orders
            frmMessage.delay = 10000
            frmMessage.window_location = "centerscreen"
            frmMessage.text_align = "middlecenter"

            ' The literal part "X9999X" skips reporting. It shows a green message non-modally for
            ' the configured interval, or 20 s when that setting isn't numeric. It then only calls
            ' fensavo_set_reset_SF214_OPC_value with True and returns "".
            If strPart_no = "X9999X" Then
                frmMessage.message = tlFensavo.Tl(5021)
                frmMessage.BackColor = System.Drawing.Color.Green
                frmMessage.delay = If(IsNumeric(strSF214_timer_interval_seconds), CInt(strSF214_timer_interval_seconds), 20) * 1000
                frmMessage.Show()
                strResult = objws.fensavo_set_reset_SF214_OPC_value(StrCompany_id, StrCompany_key, machine_id, True)
                Return ""
            End If

            ' The timeout is raised to 30 s for this call only. The Catch restores it as well,
            ' since an exception here would otherwise leave 30 s in place for later calls.
            objws.Timeout = 30000
            strResult = objws.fensavo_SF214_report_qty(StrCompany_id, StrCompany_key, machine_id, "", strPart_no)
            objws.Timeout = intTimeout

            If Not String.IsNullOrWhiteSpace(strResult) Then
                ' An OK reply must carry at least six fields, because indexes 1 to 5 go into the
                ' message. With fewer fields the indexing throws, the Catch runs and no dialog is
                ' shown.
                arrResult = divide(strResult, ";")
                If arrResult(0) = "OK" Then
                    frmMessage.message = tlFensavo.Tl(4746) & vbCrLf & tlFensavo.Tl(586) & " : " & arrResult(1) & vbCrLf & tlFensavo.Tl(4897) & " : " & arrResult(2) & vbCrLf & tlFensavo.Tl(107) & "  : " & arrResult(3) & " " & arrResult(4) & vbCrLf & tlFensavo.Tl(574) & " : " & arrResult(5)
                    ' Unlike the "X9999X" path, the interval setting isn't checked here. A
                    ' non-numeric value throws and the dialog is skipped.
                    frmMessage.delay = CInt(strSF214_timer_interval_seconds) * 1000
                    frmMessage.BackColor = System.Drawing.Color.Green
                    ' If the reset call throws, strResult still holds the report reply (for
                    ' example "OK;..."). That is not "OK", so the extra warning line is appended.
                    Try
                        strResult = objws.fensavo_set_reset_SF214_OPC_value(StrCompany_id, StrCompany_key, machine_id, True)
                    Catch ex As Exception
                    End Try
                    If UCase(strResult) <> "OK" Then
                        frmMessage.message = frmMessage.message & vbCrLf & tlFensavo.Tl(4936)
                    End If
                End If
            End If

            frmMessage.ShowDialog()
        Catch ex As Exception
            objws.Timeout = intTimeout
            logg("Errors occurred in modShared, run_sf214_report_qty, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        ' After a successful reset this is the reset reply, not the report reply. strResult starts
        ' as Nothing, so an exception before the first call returns Nothing.
        Return strResult
    End Function

    ''' <summary>
    ''' Returns the field at pos of the semicolon-split text, or "" when pos is out of range or
    ''' splitting throws. For example, ("OK;12;A", 1) gives "12".
    ''' </summary>
    Public Function extract_string_value_from_string(ByVal strText As String, ByVal pos As Integer) As String
        Try
            Return divide(strText, ";")(pos)
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Prompts for a number and writes it as sf217_qty to the machine's work orders that have no
    ''' end_time. On success the +/- buttons show the new step. On any failure they show "?" and
    ''' dblSF217_qty falls back to 1.
    ''' </summary>
    Public Function assign_SF217_qty(ByVal machine_id As String) As Boolean
        Dim objValue As Object
        Dim strSql As String = ""
        Dim strResult As String = ""

        Try
            Dim frmInput As New frmKeyboard
            frmInput.show_input_form(objValue, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(5017), tlFensavo.Tl(5017), 0, 0, Nothing, "", Nothing, Nothing, "1", False, False, Nothing, Nothing, False, False, False, 0, "", False)

            If IsNumeric(objValue) Then
                ' Commas become dots, so "2,5" is sent as 2.5. Apostrophes in the quoted values
                ' are doubled. objValue is an Object, so Replace is resolved late-bound at run
                ' time.
                strSql = "update objecT_work_order set sf217_qty = " & objValue.Replace(",", ".") & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = '" & Replace(machine_id, "'", "''") & "' and end_time is null"
                strResult = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, machine_id, strSql)
                If UCase(strResult) = "OK" Then
                    ' The buttons show the step through CInt, which rounds half to even: 2.5 shows
                    ' as "+2" and 3.5 as "+4".
                    dblSF217_qty = CDbl(objValue)
                    My.Forms.frmetouch.btnSF217_add_qty.Text = "+" & CStr(CInt(dblSF217_qty))
                    My.Forms.frmetouch.btnSF217_subtract_qty.Text = "-" & CStr(CInt(dblSF217_qty))
                Else
                    strResult = "error"
                    My.Forms.frmetouch.btnSF217_add_qty.Text = "+?"
                    My.Forms.frmetouch.btnSF217_subtract_qty.Text = "-?"
                    dblSF217_qty = 1
                End If
            Else
                strResult = "error"
                My.Forms.frmetouch.btnSF217_add_qty.Text = "+?"
                My.Forms.frmetouch.btnSF217_subtract_qty.Text = "-?"
                dblSF217_qty = 1
            End If

            If UCase(strResult) = "OK" Then
                Return True
            End If
            Return False
        Catch ex As Exception
            logg("Errors occurred in modShared, assign_SF217_qty, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a Root element with one child per entry, using the key as the element name. A key
    ''' that isn't a valid XML name makes XElement throw. A Nothing dictionary returns Nothing.
    ''' </summary>
    Public Function DictionaryToXml(ByRef dictXml As Dictionary(Of String, String)) As String
        If dictXml Is Nothing Then
            Return Nothing
        End If

        Dim xmlRoot As XElement = <Root><%= dictXml.Select(Function(keyValue) New XElement(keyValue.Key, keyValue.Value)) %></Root>
        Return xmlRoot.ToString()
    End Function

    Public Function CalculateHash(ByVal file As Byte()) As Byte()
        Return New MD5CryptoServiceProvider().ComputeHash(file)
    End Function

    ''' <summary>
    ''' Writes two uppercase hex digits per byte, so {10, 255} becomes "0AFF". Applied to
    ''' CalculateHash output, it gives a 32-character string.
    ''' </summary>
    Public Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim i As Integer
        Dim sOutput As New StringBuilder(arrInput.Length)
        For i = 0 To arrInput.Length - 1
            sOutput.Append(arrInput(i).ToString("X2"))
        Next
        Return sOutput.ToString()
    End Function

    ''' <summary>
    ''' Queues a file as a print job through the service. The printer is the argument, else
    ''' document_printer, and with neither it fails. Bytes passed in take precedence over reading
    ''' strPath, but strPath is still sent. Returns True only on an "OK" reply in any letter case.
    ''' </summary>
    Public Function print_document_eTouch(ByVal strPath As String, ByVal strPrinter_name As String, Optional ByVal copies As Integer = 1, Optional ByVal suppress_messages As Boolean = False, Optional ByVal file As Byte() = Nothing) As Boolean
        Dim bolResult As Boolean = False

        Try
            If document_printer <> "" AndAlso strPrinter_name = "" Then
                strPrinter_name = document_printer
            End If

            If strPrinter_name = "" Then
                Throw New Exception(tlFensavo.Tl(5107))
            End If

            If IO.File.Exists(strPath) OrElse file IsNot Nothing Then
                If file Is Nothing Then
                    file = IO.File.ReadAllBytes(strPath)
                End If
                If UCase(objws.fensavo_save_generic_print_job(StrCompany_id, StrCompany_key, strPrinter_name, file, strPath, copies)) <> "OK" Then
                    Throw New Exception(tlFensavo.Tl(3928))
                End If
            Else
                ' The Catch always shows the exception text, so suppress_messages only removes the
                ' first of two messages for a missing file.
                If Not suppress_messages Then
                    show_three_second_message(tlFensavo.Tl(1071) & ", " & tlFensavo.Tl(3924), My.Forms.frmetouch.ParentForm, Nothing, 3)
                End If
                Throw New Exception(tlFensavo.Tl(1071) & ", " & tlFensavo.Tl(3924) & "[" & strPath & "]")
            End If

            bolResult = True
        Catch ex As Exception
            logg("Errors occurred in print_document_eTouch, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
            show_three_second_message(ex.Message, My.Forms.frmetouch, Nothing, 3)
            bolResult = False
        End Try

        Return bolResult
    End Function

    ''' <summary>
    ''' Returns the first line of standard_machine.txt in the current working directory, which is
    ''' not necessarily the executable's folder. Returns "" when the file is missing or reading
    ''' throws. For an empty file ReadLine gives Nothing, which is returned as is.
    ''' </summary>
    Public Function get_SF230_standard_machine() As String
        Dim srReader As StreamReader = Nothing
        Dim fsFile As FileStream = Nothing

        Try
            Dim strMachine As String
            If File.Exists(Directory.GetCurrentDirectory() & "\standard_machine.txt") Then
                fsFile = New FileStream(Directory.GetCurrentDirectory() & "\standard_machine.txt", FileMode.Open, FileAccess.Read)
                srReader = New StreamReader(fsFile)
                strMachine = srReader.ReadLine()
            Else
                Return ""
            End If
            Return strMachine
        Catch ex As Exception
            logg("Errors occurred in modShared, get_SF230_standard_machine, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        Finally
            ' The reader is closed before its underlying stream. Closing the stream again
            ' afterwards has no further effect.
            If Not IsNothing(srReader) Then
                srReader.Close()
                srReader.Dispose()
            End If
            If Not IsNothing(fsFile) Then
                fsFile.Close()
                fsFile.Dispose()
            End If
        End Try

        Return ""
    End Function

    ''' <summary>
    ''' Makes a column editable through a memo editor and lets rows grow to fit their text. Does
    ''' nothing for a missing view, an empty name or an unknown column.
    ''' </summary>
    Public Sub SetMultiLineOnColumn(ByVal column_name As String, ByRef gvGrid_view As GridView)
        If gvGrid_view IsNot Nothing AndAlso Not String.IsNullOrEmpty(column_name) AndAlso gvGrid_view.Columns(column_name) IsNot Nothing Then
            Dim memoEdit As New RepositoryItemMemoEdit
            memoEdit.ReadOnly = False
            memoEdit.AutoHeight = True
            memoEdit.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            memoEdit.ValidateOnEnterKey = True
            gvGrid_view.GridControl.RepositoryItems.Add(memoEdit)
            gvGrid_view.Columns(column_name).ColumnEdit = memoEdit
            gvGrid_view.Columns(column_name).AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
            gvGrid_view.OptionsView.RowAutoHeight = True
            ' Removing the handler before adding it keeps a single subscription even when several
            ' columns of the same grid are set up.
            RemoveHandler gvGrid_view.GridControl.ProcessGridKey, AddressOf gcSettings_ProcessGridKey
            AddHandler gvGrid_view.GridControl.ProcessGridKey, AddressOf gcSettings_ProcessGridKey
        End If
    End Sub

    ''' <summary>
    ''' Enter without Shift moves focus to the next row and marks the key handled. Shift+Enter, and
    ''' keys already handled, are left to the grid's default handling.
    ''' </summary>
    Private Sub gcSettings_ProcessGridKey(ByVal sender As Object, ByVal e As KeyEventArgs)
        Try
            If Not e.Handled AndAlso TypeOf sender Is GridControl AndAlso (e.KeyCode = Keys.Return And Not e.Shift) Then
                With CType(CType(sender, GridControl).FocusedView, ColumnView)
                    .FocusedRowHandle += 1
                End With
                e.Handled = True
            End If
        Catch ex As Exception
            logg("Exception in modShared - gcSettings_ProcessGridKey, message: " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try
    End Sub

    ''' <summary>
    ''' Left-pads with zeros, so ("42", 5) gives "00042". Text already at or over Length is returned
    ''' unchanged and never truncated. Nothing is treated as "".
    ''' </summary>
    Public Function PaddWithLeadingZeros(ByVal Text As String, ByVal Length As Integer) As String
        If Text Is Nothing Then
            Text = ""
        End If

        If Text.Length >= Length Then
            Return Text
        End If

        Dim intZeros As Integer = Length - Text.Length
        If intZeros > 0 Then
            For i As Integer = 0 To intZeros - 1
                Text = "0" & Text
            Next
        End If
        Return Text
    End Function

    ''' <summary>
    ''' Strips every leading zero: "00420" gives "420" and "000" gives "". The empty-string
    ''' condition ends the loop once nothing is left.
    ''' </summary>
    Public Function RemoveLeadingZeros(ByVal Text As String) As String
        Dim objText As Object = Text
        Do While Left(objText, 1) = "0" And objText <> ""
            objText = Right(objText, Len(objText) - 1)
        Loop
        Return objText
    End Function

    ''' <summary>
    ''' True only when a call_status table exists and its first row's status equals 0. A missing
    ''' table gives False. A table with no rows throws, is logged and gives False.
    ''' </summary>
    Public Function fensavo_ds_status(ByRef ds As DataSet, Optional ByVal log As Boolean = False) As Boolean
        Try
            If ds.Tables.Contains("call_status") Then
                If ds.Tables("call_status").Rows(0)("status") = 0 Then
                    Return True
                End If
                Return False
            End If
            Return False
        Catch ex As Exception
            logg("Errors occurred in fensavo_ds_status, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Interprets a start-order reply laid out as "status;code;args". 5719 and 5724 build messages
    ''' from the following fields, and 2828 shows nothing. 6237 also sets bolSF248_show_OK_button,
    ''' so its message and any later ones appear in a MsgBox that must be acknowledged. Any other
    ''' code except "OK" shows a generic timed message.
    ''' </summary>
    Public Function handle_ws_start_order_result(ByVal ws_result As String, ByRef ctrl As Form) As String
        Try
            If ws_result.Contains(";") Then
                Dim strMessage As String = ""

                ' A reply with fewer fields than a branch reads throws and is only logged. For
                ' example, "NO;5719" shows no message.
                If UCase(divide(ws_result, ";")(1)) = "5719" Then
                    strMessage = tlFensavo.Tl(5719).Replace("[X]", UCase(divide(ws_result, ";")(2)))
                    strMessage = strMessage.Replace("[NL]", vbCrLf).Replace("[Y]", UCase(divide(ws_result, ";")(3)))
                ElseIf UCase(divide(ws_result, ";")(1)) = "2828" Then
                ElseIf UCase(divide(ws_result, ";")(1)) = "5724" Then
                    logg("start_work_order : Could not find workorder for parallell part [" & UCase(divide(ws_result, ";")(2) & "]."), Nothing, SWEDISH_DATEFORMAT_STRING, "")
                    strMessage = tlFensavo.Tl(5724).Replace("[X]", UCase(divide(ws_result, ";")(2)))
                    strMessage = strMessage.Replace("[NL]", vbCrLf)
                ElseIf UCase(divide(ws_result, ";")(1)) = "6237" Then
                    logg("start_work_order : SF297 prevented WO start for card_no, since ws-function fensavo_check_sf297 returned false ", Nothing, SWEDISH_DATEFORMAT_STRING, "")
                    strMessage = tlFensavo.Tl(6237).Replace("[X]", vbCrLf)
                    bolSF248_show_OK_button = True
                ElseIf UCase(divide(ws_result, ";")(1)) <> "OK" Then
                    show_three_second_message(tlFensavo.Tl(5592), ctrl.ParentForm, Nothing, 3)
                End If

                If strMessage <> "" Then
                    If Not bolSF248_show_OK_button Then
                        show_three_second_message(strMessage, ctrl.ParentForm, Nothing, 3)
                    Else
                        MsgBox(strMessage, MsgBoxStyle.Information)
                    End If
                End If

                ' A first field of "OK" reduces the whole reply to "OK".
                If UCase(divide(ws_result, ";")(0)) = "OK" Then
                    ws_result = "OK"
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in modShared, handle_ws_start_order_result, message : " & ex.Message, Nothing, SWEDISH_DATEFORMAT_STRING, "")
        Finally
            ' The Finally also reduces any reply containing "OK" anywhere, in any letter case, to
            ' "OK". This includes replies without a semicolon, so "ok;5719;A;B" returns "OK" after
            ' its message is shown.
            If UCase(ws_result).Contains("OK") Then
                ws_result = "OK"
            End If
        End Try

        Return ws_result
    End Function

End Module
