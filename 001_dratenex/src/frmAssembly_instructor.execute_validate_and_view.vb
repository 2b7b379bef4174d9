' Carries out single assembly-instruction steps on the instructor form: text and confirmation
' checks, document and message views, cycle-based dialogs, timed waits, and OPC writes and checks.
' Each execute_ method takes a ucAssembly_action and reads its Action settings. It then drives an
' input panel, a dialog, the PDF viewer or an OPC server, and most of them finish by queueing an
' event record through add_to_webservice_queue, tagged with the current cycle and the order record
' number. Waiting steps poll in short DoEventsTime slices, which pump window messages until
' tmrSleep ticks, so Order, SkipCurrentAction and the stop and pause flags can change while a step
' waits. An OPC write stores the written value in dictValidate_values, and execute_validate_opc
' later compares against that dictionary instead of reading the server. Most of the work runs
' inside Try blocks whose exceptions are logged through logg, so a failing step usually returns to
' its caller instead of throwing.
Imports OpcLabs.EasyOpc.DataAccess
Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the text-input panel and waits, while still pumping messages, until the operator types
    ''' text exactly equal to the action's Value, or until the order is cleared or the action is
    ''' skipped. The comparison is case-sensitive and untrimmed: with Value "A12", typing "a12" or
    ''' "A12 " is rejected. The final EXECUTE event carries the accepted text, or STOP_PENDING or
    ''' PAUSE_PENDING when one of those flags is set.
    ''' </summary>
    Private Sub execute_validate_text(ucAction As ucAssembly_action)
        Try
            set_user_panel(userInput)
            ' An empty or missing Description clears the prompt, so the previous step's message is
            ' not left showing.
            If String.IsNullOrEmpty(ucAction.Action.Description) Then
                userInput.Input_Message = ""
            Else
                userInput.Input_Message = ucAction.Action.Description
            End If

            userInput.Focus()
            ' A missing Value becomes an empty string, so the step then expects an empty entry.
            Dim strExpected_input As String = IIf(ucAction.Action.Value Is Nothing, "", ucAction.Action.Value)
            Dim strUser_confirmed_input = ""
            Dim bolText_correct = False

            ' Clears any entry left from an earlier step, so only text entered after this panel is
            ' shown counts.
            userInput.Input_entered = False
            ' If Order becomes Nothing or SkipCurrentAction is set, the loop also ends, and
            ' strUser_confirmed_input stays empty for the EXECUTE event below.
            While bolText_correct = False And Order IsNot Nothing And SkipCurrentAction = False
                If userInput.Input_entered Then
                    'User writed some text
                    logg("Assembly Instructor: Validate text. Expected: " & strExpected_input & " VS. Entered: " & userInput.User_text, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                    If strExpected_input.Equals(userInput.User_text) Then
                        'User wrote expected text
                        userInput.correctInput()
                        logg("Assembly Instructor: Text is valid", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        strUser_confirmed_input = userInput.User_text
                        bolText_correct = True
                    Else
                        logg("Assembly Instructor: Text is not valid", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        userInput.wrongInput()
                        ' Re-arms the flag so the loop keeps waiting for the next attempt.
                        userInput.Input_entered = False

                        My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
                        DoEventsTime(200)
                        ' Each rejected attempt queues its own ERROR event carrying the text that
                        ' was typed.
                        add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, If(userInput Is Nothing, "", userInput.User_text), "ERROR", IIf(Order Is Nothing, -1, Order.Record_no)))
                    End If
                    ' Cleared after both outcomes, so the next attempt, or the next step using
                    ' this panel, starts from empty text.
                    userInput.User_text = ""
                Else
                    DoEventsTime(50)
                End If
            End While

            ' A pending stop takes precedence over a pending pause, and either one replaces the
            ' entered text in the logged result, even when that text was accepted.
            If bolStop_pending = True Then
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            ElseIf bolPause_pending = True Then
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            Else
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, strUser_confirmed_input, "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            End If

            userInput.User_text = ""
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_validate_text, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the confirmation panel and waits in 50 ms message-pumping slices until it reports
    ''' Confirmed, the order is cleared or the action is skipped. reset is called before the wait so
    ''' that a confirmation left from an earlier step does not end this one at once.
    ''' </summary>
    Private Sub execute_validate_confirmation(ucAction As ucAssembly_action)
        Try
            set_user_panel(userConfirmation)
            userConfirmation.reset()
            userConfirmation.Message = ucAction.Action.Description

            While userConfirmation.Confirmed = False And Order IsNot Nothing And SkipCurrentAction = False
                DoEventsTime(50)
            End While

            ' Switches back to the text-input panel whatever ended the wait, so the confirmation
            ' panel is not left on screen.
            set_user_panel(userInput)
            If bolStop_pending = True Then
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            ElseIf bolPause_pending = True Then
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            Else
                add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, "CONFIRMED", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_validate_confirmation, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Dispatches a view step on Action_type; types other than the three listed show nothing. The
    ''' EXECUTE event, with no result value, is queued whether or not anything was shown, including
    ''' when the action is being skipped.
    ''' </summary>
    Private Sub execute_view(ucAction As ucAssembly_action)
        Try
            If SkipCurrentAction = False Then
                Select Case ucAction.Action.Action_type
                    Case "DOCUMENT_WORD"
                        execute_view_document_word(ucAction)
                    Case "DOCUMENT_PAGE"
                        execute_view_document_page(ucAction)
                    Case "USER_INFO"
                        execute_view_user_info(ucAction)
                End Select
            End If

            add_to_webservice_queue(ucAction.Action.get_event_logg(Now, intCurrent_cycle, Nothing, "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_view, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the action's Description in the viewer panel and takes the font size from Value. A
    ''' Value of "20" gives size 20; an empty Value, or one that Single.Parse rejects such as "big",
    ''' falls back to 15. Parsing follows the current culture, so a value such as "12.5" depends on
    ''' the decimal separator in use.
    ''' </summary>
    Private Sub execute_view_user_info(ucAction As ucAssembly_action)
        Dim aaUser_info = ucAction.Action
        Try

            logg("VIEW USER_INFO" & aaUser_info.Description, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            userViewer.User_Text = aaUser_info.Description

            Try
                'User can set font size
                If Not String.IsNullOrEmpty(aaUser_info.Value) Then
                    Dim intFont = Single.Parse(aaUser_info.Value)
                    userViewer.Font_size = intFont
                Else
                    userViewer.Font_size = 15
                End If

            Catch ex As Exception
                userViewer.Font_size = 15
            End Try
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor user_info, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    ''' <summary>
    ''' Shows a blocking OK dialog only on cycles whose next number is a whole multiple of the
    ''' interval held in Value. With Value 5, intCurrent_cycle 4 gives 5 Mod 5 = 0 and shows the
    ''' dialog, while 5 gives 6 Mod 5 = 1 and does nothing. A non-numeric Value makes Integer.Parse
    ''' throw, which is logged, and nothing is shown.
    ''' </summary>
    Private Sub execute_cycle_counter_ok_confirmation(ucAction As ucAssembly_action)
        Try

            Dim aaCycle_confirmation = ucAction.Action
            Dim intCycle As Integer = Integer.Parse(aaCycle_confirmation.Value)
            Dim strConfirmation_text As String = aaCycle_confirmation.Description
            ' And and AndAlso share a precedence level and group left to right, so the Mod is
            ' evaluated only after intCycle > 0 holds; a Value of 0 or below never reaches a
            ' division by zero.
            If intCycle > 0 And intCurrent_cycle + 1 > 0 AndAlso (intCurrent_cycle + 1) Mod intCycle = 0 Then
                'If user has entered amount of the specified cycle
                Dim strQuestion As String
                Dim strHeading As String
                ' Without a Description the question falls back to a fixed text from tlFensavo;
                ' the heading is the same in both branches.
                If String.IsNullOrEmpty(strConfirmation_text) Then
                    strQuestion = tlFensavo.Tl(3265) & "."
                    strHeading = tlFensavo.Tl(1364)
                Else
                    strQuestion = strConfirmation_text
                    strHeading = tlFensavo.Tl(1364)
                End If

                Dim frmCycle_confirmation As New frmOk_confirmation(
                strQuestion,
                strHeading)
                frmCycle_confirmation.Owner = Me
                ' ShowDialog blocks until the dialog closes, so the event is queued only
                ' afterwards, with the result "OK" however the dialog was closed.
                frmCycle_confirmation.ShowDialog()
                add_to_webservice_queue(aaCycle_confirmation.get_event_logg(Now, intCurrent_cycle, "OK", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_cycle_counter_OK_CONFIRMATION, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same cycle rule as execute_cycle_counter_ok_confirmation, but the dialog
    ''' collects text, and its Input property is queued as the result. With Value 3 the dialog
    ''' appears when intCurrent_cycle is 2, 5, 8 and so on.
    ''' </summary>
    Private Sub execute_cycle_counter_text_confirmation(ucAction As ucAssembly_action)
        Try
            Dim aaCycle_confirmation = ucAction.Action
            Dim intCycle As Integer = Integer.Parse(aaCycle_confirmation.Value)
            Dim strConfirmation_text As String = aaCycle_confirmation.Description
            If intCycle > 0 And intCurrent_cycle + 1 > 0 AndAlso (intCurrent_cycle + 1) Mod intCycle = 0 Then
                'If user has entered amount of the specified cycle
                Dim strQuestion As String
                Dim strHeading As String

                If String.IsNullOrEmpty(strConfirmation_text) Then
                    ' Placeholder prompt used when the action has no Description, so the dialog
                    ' does not open without a question.
                    strQuestion = "Change instruction description to set this text."
                    strHeading = tlFensavo.Tl(1364)
                Else
                    strQuestion = strConfirmation_text
                    strHeading = tlFensavo.Tl(1364)
                End If
                Dim textConfirmed As New frmText_confirmation(strQuestion, strHeading)
                textConfirmed.Owner = Me
                textConfirmed.ShowDialog()
                add_to_webservice_queue(aaCycle_confirmation.get_event_logg(Now, intCurrent_cycle, textConfirmed.Input, "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_cycle_counter_TEXT_CONFIRMATION, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Pauses the step for Value milliseconds while still pumping messages, and a skip ends the
    ''' pause early through DoEventsTime. Value is converted to Integer implicitly, so a non-numeric
    ''' Value throws and is logged without any wait.
    ''' </summary>
    Private Sub execute_wait_millisecond(ucAction As ucAssembly_action)
        Try
            Dim aaWait = ucAction.Action
            Dim intAmount As Integer = aaWait.Value

            logg("Waiting in " & intAmount.ToString & " milliseconds", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            DoEventsTime(intAmount)
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_wait_milliseconds, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try


    End Sub


    ''' <summary>
    ''' Writes Value to the action's OPC item and, for most items, reads it back and rewrites until
    ''' a "1" or "0" is confirmed. The written value is then stored in dictValidate_values under the
    ''' item name, and an EXECUTE event is queued with it. If the retry limit throws
    ''' OPCSetFailedException, the step shows a critical message and skips both the dictionary
    ''' update and the event.
    ''' </summary>
    Private Sub execute_set_opc(ucAction As ucAssembly_action)
        Dim strOpc_machine_name As String
        Dim strOpc_server_class As String
        Dim strOpc_item As String
        Dim strValue_to_be_set As String
        Try
            Dim aaSet_opc = ucAction.Action
            strOpc_machine_name = aaSet_opc.Opc_machine_name
            strOpc_server_class = aaSet_opc.Opc_server_class
            strOpc_item = aaSet_opc.Opc_item
            strValue_to_be_set = aaSet_opc.Value

            logg("Assembly Instructor: Executing SET. Machine_name: " &
                 strOpc_machine_name & " Server_Class: " &
                 strOpc_server_class & " Opc_item: " &
                 strOpc_item & " Value: " &
                 strValue_to_be_set, Nothing, "yyyy-MM-dd HH:mm:ss:fff", "")

            ' On the machine whose name is checked here, the machine name is cleared, so the
            ' server descriptor is built with an empty machine name instead of the configured one.
            If System.Environment.MachineName.Equals("DEV-PC01") Then
                strOpc_machine_name = ""
            End If

            ' The server and item descriptors are built once and reused for every write and
            ' read-back below.
            Dim server = New OpcLabs.EasyOpc.ServerDescriptor(strOpc_machine_name, strOpc_server_class)
            Dim item = New DAItemDescriptor(strOpc_item)

            Dim intWrite_tries = 0
            EasyDA.WriteItemValue(server,
                                      item,
                                      strValue_to_be_set)

            ' These two items are written once, with no read-back or retry.
            If Not strOpc_item = "PLC1:.xP2L_RESET" And
                Not strOpc_item = "PLC1:.tiAmountTime" Then

                Dim vtqValue_written = EasyDA.ReadItem(server,
                                                           item)

                ' And binds tighter than Or, so this reads as (wrote "1" and the read-back is
                ' neither "1" nor True) or (wrote "0" and the read-back is neither "0" nor False).
                ' Writing "1" and reading True ends the loop, while reading False causes another
                ' write. Any value other than "1" or "0" skips the loop entirely.
                While strValue_to_be_set = "1" And Not (vtqValue_written.Value = "1" Or vtqValue_written.Value = True) Or
                  strValue_to_be_set = "0" And Not (vtqValue_written.Value = "0" Or vtqValue_written.Value = False)

                    EasyDA.WriteItemValue(server,
                                          item,
                                          strValue_to_be_set)

                    vtqValue_written = EasyDA.ReadItem(server,
                                                           item)

                    intWrite_tries += 1

                    ' Only the rewrites are counted, so the item is written up to 101 times in
                    ' total before the exception.
                    If intWrite_tries >= 100 Then
                        Throw (New OPCSetFailedException("Unable to write opc value. Write count: " & intWrite_tries.ToString))
                    End If
                End While
                If strValue_to_be_set = "1" And Not (vtqValue_written.Value = "1" Or vtqValue_written.Value = True) Then
                    logg("Error when writing " & strOpc_item & ". Value written: " & strValue_to_be_set & ", value read: " & vtqValue_written.Value.ToString,
                         "opc_write",
                         "yyyy-MM-dd HH:mm:ss.fff",
                         "")
                ElseIf strValue_to_be_set = "0" And Not (vtqValue_written.Value = "0" Or vtqValue_written.Value = False) Then
                    logg("Error when writing " & strOpc_item & ". Value written: " & strValue_to_be_set & ", value read: " & vtqValue_written.Value.ToString,
                         "opc_write",
                         "yyyy-MM-dd HH:mm:ss.fff",
                         "")
                End If
            End If

            ' Records the last value set for this item; execute_validate_opc checks this
            ' dictionary, not the OPC server.
            If dictValidate_values.ContainsKey(strOpc_item) Then
                dictValidate_values(strOpc_item) = strValue_to_be_set
            Else
                dictValidate_values.Add(strOpc_item, strValue_to_be_set)
            End If

            add_to_webservice_queue(aaSet_opc.get_event_logg(Now, intCurrent_cycle, strValue_to_be_set, "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))


        Catch ex As Exception
            ' Only the retry-limit exception produces the on-screen message; every exception,
            ' including that one, is logged by the line below.
            If TypeOf (ex) Is OPCSetFailedException Then
                logg("Exception in frmAssembly_instructor - execute_set, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                JalvonorBoxTouch("Failed to write " & strValue_to_be_set & " to " & strOpc_item & ".",
                        frmJalvonorBoxTouch.Type.Critical,
                        "OPC-Set",
                        -1,
                        Me)
            End If
            logg("Exception in frmAssembly_instructor - execute_set, message: " + ex.Message + IIf(ex.InnerException IsNot Nothing, vbCrLf & " InnerException: " & ex.InnerException.Message, ""), Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Waits until the value most recently stored for the item by execute_set_opc matches Value,
    ''' ignoring case, or until the order is cleared or the action is skipped; the server itself is
    ''' not read. With no stored entry, the current value becomes "NOT" plus the expected value.
    ''' That is longer than the expected value and can never match, so the step keeps waiting until
    ''' an entry appears. Do...Loop While runs the body first, so even an immediate match waits 50
    ''' ms once.
    ''' </summary>
    Private Sub execute_validate_opc(ucAction As ucAssembly_action)

        Try
            Dim aaOPC_validation = ucAction.Action
            Dim strOpc_item As String = aaOPC_validation.Opc_item
            Dim strExpected_value As String = aaOPC_validation.Value
            Dim strCurrent_value As String

            Do
                If dictValidate_values.ContainsKey(strOpc_item) Then
                    strCurrent_value = dictValidate_values(strOpc_item)
                Else
                    strCurrent_value = "NOT" & strExpected_value
                End If
                DoEventsTime(50)
            Loop While strCurrent_value.ToLower <> strExpected_value.ToLower And Order IsNot Nothing And SkipCurrentAction = False

            ' As in the other waits, a pending stop or pause replaces the observed value in the
            ' event result.
            If bolStop_pending = True Then
                add_to_webservice_queue(aaOPC_validation.get_event_logg(Now, intCurrent_cycle, "STOP_PENDING", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            ElseIf bolPause_pending = True Then
                add_to_webservice_queue(aaOPC_validation.get_event_logg(Now, intCurrent_cycle, "PAUSE_PENDING", "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            Else
                add_to_webservice_queue(aaOPC_validation.get_event_logg(Now, intCurrent_cycle, strCurrent_value, "EXECUTE", IIf(Order Is Nothing, -1, Order.Record_no)))
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - execute_validate_opc, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Shows the action's PDF, jumps to the page where Value is found, then applies zoom and
    ''' scroll. The path is fileManager.Folder joined to Path_to_pdf, and that file must exist on
    ''' disk even when the content comes from the order's in-memory copy. aaCurrent_pdf_action is
    ''' set before anything else, so it holds this action even if loading fails.
    ''' </summary>
    Private Sub execute_view_document_word(ucAction As ucAssembly_action)
        aaCurrent_pdf_action = ucAction.Action

        Dim strPdf_path As String = ""
        Dim strWord As String = ""
        strPdf_path = fileManager.Folder & aaCurrent_pdf_action.Path_to_pdf
        strWord = aaCurrent_pdf_action.Value



        Try
            If My.Computer.FileSystem.FileExists(strPdf_path) Then


                ' Skips reloading when the viewer already reports this path, so repeated steps on
                ' one document keep it open.
                If Not strPdf_path.Equals(pdfViewer.DocumentFilePath) Then
                    'Check if pdf is loaded
                    If dictCurrent_order_pdf.ContainsKey(aaCurrent_pdf_action.Path_to_pdf) Then
                        'Pdf file is part of the Order. 
                        logg("VIEW DOCUMENT WORD, now showing: " & aaCurrent_pdf_action.Path_to_pdf, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        ' Order-specific PDF bytes are keyed by the relative Path_to_pdf, not the
                        ' full path, and are loaded from memory instead of from the file.
                        Dim memStream = New IO.MemoryStream(dictCurrent_order_pdf(aaCurrent_pdf_action.Path_to_pdf))

                        pdfViewer.LoadDocument(memStream)
                    Else
                        'Pdf is not part of Order. Load template

                        logg("VIEW DOCUMENT WORD, now showing: " & aaCurrent_pdf_action.Path_to_pdf, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        pdfViewer.LoadDocument(strPdf_path)

                    End If

                Else
                    logg("VIEW DOCUMENT WORD, already showing: " & aaCurrent_pdf_action.Path_to_pdf, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
                ' The search runs on whatever document the viewer now holds, whether it was just
                ' loaded or already open.
                Dim result = pdfViewer.FindText(strWord)
                logg("frmAssembly_instructor - execute_view: Found a word", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' Only page numbers from 1 to PageCount move the viewer; the outer test also
                ' admits 0, which is only logged.
                If result IsNot Nothing AndAlso result.PageNumber >= 0 AndAlso result.PageNumber <= pdfViewer.PageCount Then
                    logg("frmAssembly_instructor - execute_view: Found a word at page " & result.PageNumber.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    If result.PageNumber > 0 And result.PageNumber <= pdfViewer.PageCount Then
                        pdfViewer.CurrentPageNumber = result.PageNumber
                    End If
                Else
                    logg("File " & strPdf_path & " does not contain search phrase: " & strWord, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

                logg("VIEW PDF WORD - zoom: " & aaCurrent_pdf_action.Zoom.ToString & ", vertical scroll: " & aaCurrent_pdf_action.Vertical_scroll.ToString & ", horizontal scroll: " & aaCurrent_pdf_action.Horizontal_scroll.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

                ' Here -1 means unset, and unset zoom and scroll are reset to 100 and 0, unlike
                ' the page variant, which leaves them as they were.
                If Not aaCurrent_pdf_action.Zoom = -1 Then
                    pdfViewer.ZoomFactor = aaCurrent_pdf_action.Zoom
                Else
                    pdfViewer.ZoomFactor = 100
                End If
                If aaCurrent_pdf_action.Vertical_scroll <> -1 Then
                    pdfViewer.VerticalScrollPosition = aaCurrent_pdf_action.Vertical_scroll
                Else
                    pdfViewer.VerticalScrollPosition = 0
                End If
                If aaCurrent_pdf_action.Horizontal_scroll <> -1 Then
                    pdfViewer.HorizontalScrollPosition = aaCurrent_pdf_action.Horizontal_scroll
                Else
                    pdfViewer.HorizontalScrollPosition = 0
                End If

            Else
                ' When the file is missing, only the warning is shown, and the viewer's page, zoom
                ' and scroll are left alone.
                JalvonorBoxTouch(tlFensavo.Tl(2344) & " " & strPdf_path & ". " & tlFensavo.Tl(2345), frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), 2000, Me)
            End If

        Catch ex As Exception
            JalvonorBoxTouch(tlFensavo.Tl(2346) & strPdf_path, frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), 2000, Me)

            logg("Exception in frmAssembly_instructor load_pdf, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Shows a page of the action's PDF, loading it from the order's bytes or from disk in the same
    ''' way as execute_view_document_word. Value is the page number, and if the conversion to
    ''' Integer fails the page becomes 1. A page from 0 to PageCount is selected and the zoom mode
    ''' is set to fit the visible area; any other number leaves the page and zoom mode as they were.
    ''' </summary>
    Private Sub execute_view_document_page(ucAction As ucAssembly_action)
        aaCurrent_pdf_action = ucAction.Action
        Dim strPdf_path As String = ""

        Dim intPage As Integer = -1
        logg("VIEW DOCUMENT PAGE: " & aaCurrent_pdf_action.Path_to_pdf & " page: " & aaCurrent_pdf_action.Value, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        strPdf_path = fileManager.Folder & aaCurrent_pdf_action.Path_to_pdf

        Try
            intPage = aaCurrent_pdf_action.Value
        Catch ex As Exception
            intPage = 1
        End Try

        Try

            If My.Computer.FileSystem.FileExists(strPdf_path) Then

                'Check if this particular document is already loaded
                If Not strPdf_path.Equals(pdfViewer.DocumentFilePath) Then
                    'Pdf is not loaded

                    If dictCurrent_order_pdf.ContainsKey(aaCurrent_pdf_action.Path_to_pdf) Then
                        'Pdf is part of the Order. 
                        logg("VIEW DOCUMENT PAGE, now showing: " & aaCurrent_pdf_action.Path_to_pdf, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        Dim memStream = New IO.MemoryStream(dictCurrent_order_pdf(aaCurrent_pdf_action.Path_to_pdf))


                        pdfViewer.LoadDocument(memStream)
                    Else
                        'Pdf is not part of Order. Load template

                        logg("VIEW DOCUMENT PAGE, now showing: " & aaCurrent_pdf_action.Path_to_pdf, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        pdfViewer.LoadDocument(strPdf_path)

                    End If

                Else
                    logg("VIEW DOCUMENT PAGE, already showing: " & aaCurrent_pdf_action.Path_to_pdf, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If

                'Find the current page and set zoom mode
                If intPage >= 0 AndAlso intPage <= pdfViewer.PageCount Then
                    pdfViewer.CurrentPageNumber = intPage
                    pdfViewer.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible
                End If
            Else
                JalvonorBoxTouch(tlFensavo.Tl(2344) & " " & strPdf_path & ". " & tlFensavo.Tl(2345), frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), 2000, Me)
            End If
            ' Unlike the word variant, zoom and scroll are applied here even when the file was
            ' missing, so they act on whatever document is already open, and -1 leaves the current
            ' setting untouched. An explicit Zoom is assigned after the fit mode set above.
            logg("VIEW PDF PAGE - zoom: " & aaCurrent_pdf_action.Zoom.ToString & ", vertical scroll: " & aaCurrent_pdf_action.Vertical_scroll.ToString & ", horizontal scroll: " & aaCurrent_pdf_action.Horizontal_scroll.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            If aaCurrent_pdf_action.Zoom <> -1 Then
                pdfViewer.ZoomFactor = aaCurrent_pdf_action.Zoom
            End If
            If aaCurrent_pdf_action.Vertical_scroll <> -1 Then
                pdfViewer.VerticalScrollPosition = aaCurrent_pdf_action.Vertical_scroll
            End If
            If aaCurrent_pdf_action.Horizontal_scroll <> -1 Then
                pdfViewer.HorizontalScrollPosition = aaCurrent_pdf_action.Horizontal_scroll
            End If
        Catch ex As Exception
            JalvonorBoxTouch(tlFensavo.Tl(2346) & " " & strPdf_path, frmJalvonorBoxTouch.Type.Warning, tlFensavo.Tl(2061), 2000, Me)

            logg("Exception in frmAssembly_instructor load_pdf, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    ''' <summary>
    ''' Waits about the given time without blocking the UI thread. It raises bolSleep, starts
    ''' tmrSleep, and pumps messages until the tick clears the flag or SkipCurrentAction is set.
    ''' Because messages are pumped, other event handlers, including ones that change Order or the
    ''' pending flags, run during the wait. One flag and one timer serve every caller, so a wait
    ''' started from inside another wait reuses them. The Forms timer rejects an interval below 1;
    ''' that exception is logged and the method returns without waiting.
    ''' </summary>
    Private Sub DoEventsTime(intMillieseconds As Integer)
        Try
            bolSleep = True
            tmrSleep.Interval = intMillieseconds
            tmrSleep.Enabled = True
            ' The loop spins continuously, pumping messages on every pass, instead of sleeping
            ' between checks.
            While bolSleep = True AndAlso Not SkipCurrentAction
                Application.DoEvents()
            End While
            ' Stops the timer so it does not keep ticking between waits.
            tmrSleep.Enabled = False
        Catch ex As Exception
            logg("Exception in frmAssembly_instructor - DoEventsTime, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#Region " Timer "

    ''' <summary>
    ''' Ends the current DoEventsTime wait; the timer stays enabled until DoEventsTime disables it.
    ''' </summary>
    Private Sub tmrSleep_Tick(sender As Object, e As EventArgs) Handles tmrSleep.Tick
        bolSleep = False
    End Sub

#End Region

#Region " Variables/properties "


#End Region

End Class
