' Handles the dashboard object window's sizing, dragging, click and settings traffic. The two
' settings forms raise events handled here that move or resize the window, adjust splitters or
' push split-text options onto the hosted control. Resize, move and splitter events send the
' current geometry the other way: to the settings forms while one is active, otherwise to the
' hosted control. For excel objects, the stored cell range is re-fitted into the spreadsheet
' control by zooming whenever the range or the control size changes. A timer scrolls a looping
' message through the gauge, and mouse-down in edit mode begins a drag.
Imports System.Threading
Imports System.Web.Services.Description
Imports dratenex.frmDashboard
Imports dratenex.frmDashboard_object_settings
Imports dratenex.frmDashboard_object_settings2
Imports DevExpress.Pdf.Native
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.HelperItems
Imports DevExpress.XtraGrid.Views.Grid.Drawing
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Layout
Imports DevExpress.XtraSpreadsheet.Menu
Imports System.Security.Policy
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraLayout.Customization
Imports OpcLabs.EasyOpc.UA.Service
Imports DevExpress.PivotGrid.OLAP.Builders
Imports DevExpress.Office.History
Imports DevExpress.XtraPrinting
Imports MQTTnet
Imports DevExpress.Office.Layout

Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject, IDashboardObjectTextScaling, IDashboardStatusViewClient

    ''' <summary>
    ''' Intercepts system-menu commands before default handling. Command &amp;H1FFF opens the
    ''' settings only in edit mode and only for the listed object types. Every message, matched or
    ''' not, still reaches MyBase.WndProc afterwards, so normal window behaviour is kept.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            If m.Msg = WM_SYSCOMMAND Then
                If m.WParam.ToInt32() = &H1FFF AndAlso bolEdit_mode Then
                    Select Case strType
                        Case "graph", "website", "gauge", "counter", "moving_text", "excel", "quick_report"
                            open_settings()
                    End Select

                End If

            End If
            MyBase.WndProc(m)
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - WndProc, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Only excel objects re-fit their cell range when the spreadsheet control changes size; for
    ''' other types this handler does nothing.
    ''' </summary>
    Private Sub sshExcel_Resize(sender As Object, e As EventArgs) Handles sshExcel.SizeChanged
        If strType = "excel" Then
            If Not sshExcel Is Nothing Then
                calculate_new_excel_size()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Zooms the active worksheet so the stored range row_from..row_to by column_from..column_to
    ''' fits the control. It does nothing until address_loaded is set and all four bounds are zero
    ''' or more, and it also does nothing while the form is minimized.
    ''' </summary>
    Private Sub calculate_new_excel_size()
        Try
            If address_loaded AndAlso (row_from >= 0 And row_to >= 0 And column_from >= 0 And column_to >= 0) AndAlso (Not sshExcel Is Nothing And Not sshExcel.ActiveWorksheet Is Nothing) AndAlso Not WindowState = FormWindowState.Minimized Then
                ' Scrolls the range's top-left cell into the top-left corner so the zoomed view
                ' starts at the range.
                sshExcel.ActiveWorksheet.ScrollTo(row_from, column_from)


                Dim totalWidth As Double = 0.0
                Dim totalHeight As Double = 0.0
                Dim columnWidthRatio As Double = 0.0
                Dim rowHeightRatio As Double = 0.0

                Dim margin As Integer = 20 ' A small margin to ensure everything fits

                ' Switching the unit to inches makes column widths and row heights come back in
                ' inches; multiplying by 96 turns them into pixels. The unit is set back to
                ' Document at the end.
                sshExcel.Unit = DevExpress.Office.DocumentUnit.Inch
                ' Loop through columns to calculate total width
                For col As Integer = column_from To column_to
                    totalWidth += sshExcel.ActiveWorksheet.Columns(col).Width * 96
                Next

                ' Loop through rows to calculate total height
                For row As Integer = row_from To row_to
                    totalHeight += sshExcel.ActiveWorksheet.Rows(row).Height * 96
                Next

                ' Calculate scale factor to fit the width of the spreadsheet control
                If Not totalWidth = 0 Then
                    columnWidthRatio = (Me.sshExcel.Width) / (totalWidth + margin)

                End If

                ' Calculate scale factor to fit the height of the spreadsheet control
                If Not totalHeight = 0 Then
                    rowHeightRatio = (Me.sshExcel.Height) / (totalHeight + margin)

                End If

                ' The smaller ratio wins, so the whole range fits in both directions. Example:
                ' columns totalling 3 in give 288 px and rows totalling 1 in give 96 px. In a 620
                ' by 232 control, 620/308 is about 2.01 and 232/116 is 2.0, so Zoom becomes 200.
                ' If either total is 0, its ratio stays 0, the minimum is 0 and the zoom is left
                ' unchanged.
                Dim zoom = Math.Min(columnWidthRatio, rowHeightRatio)

                If Not zoom = 0 Then
                    sshExcel.ActiveWorksheet.ActiveView.Zoom = zoom * 100
                End If
                sshExcel.Unit = DevExpress.Office.DocumentUnit.Document
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - calculate_new_excel_size, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the range first so that strXmlLayout1 already holds the new range. Only then is the
    ''' whole object record written through the web service; reversing the order would save the old
    ''' layout string.
    ''' </summary>
    Private Sub save_excel_layout(column_from As Integer, column_to As Integer, row_from As Integer, row_to As Integer) Handles frmSettings.save_excel_layout
        update_excel_object(column_from, column_to, row_from, row_to)

        objws.fensavo_update_dashboard_objects_20_0_24(StrCompany_id, StrCompany_key, strUsername, intRecord_no, strName, strDescription, strType, intSql_id, intUpdate_frequency, strObject_machine, strXmlLayout1, strXmlLayout2, intQuick_report, bolHeader_text_active, header_text_font, header_text_size, strHeader_text, bolBorderless, background_color, header_text_color, intProcess_link, intImage_record_link, strExternalSourceFieldName, strStartFeature, UseDashboardStatusViewClient, strColorWhenNoProduction)
    End Sub

    ''' <summary>
    ''' Stores the new range, then re-fits the zoom at once, so settings changes are previewed live.
    ''' </summary>
    Private Sub update_excel_object(column_from As Integer, column_to As Integer, row_from As Integer, row_to As Integer) Handles frmSettings2.update_excel_grid
        Me.row_from = row_from
        Me.row_to = row_to
        Me.column_from = column_from
        Me.column_to = column_to

        ' The layout string holds column_from, column_to, row_from and row_to in that order,
        ' joined by path_separator. For example, 1, 4, 0 and 9 become "1", "4", "0" and "9" with a
        ' separator between each.
        strXmlLayout1 = column_from.ToString & path_separator & column_to.ToString & path_separator & row_from.ToString & path_separator & row_to.ToString

        calculate_new_excel_size()
    End Sub
    ''' <summary>
    ''' Each tick shows the next window of number_of_visible_letters characters from the message,
    ''' moving one character per tick.
    ''' </summary>
    Private Sub timText_update_Tick(sender As Object, e As EventArgs) Handles timText_update.Tick
        Try
            Dim strMessage As String = ""
            ' loaded_message is copied into active_message only when a cycle starts. A new message
            ' therefore takes over after the current pass finishes, not in the middle of it.
            If letter_counter = 0 Then
                active_message = loaded_message
            End If
            If letter_counter < active_message.Length Then
                ' Doubling the message lets the window wrap around the end. For "ABCDE" with 3
                ' visible letters, counter 3 gives "ABCDEABCDE".Substring(3, 3) = "DEA". This
                ' needs number_of_visible_letters to be no greater than the message length;
                ' otherwise Substring throws and the catch logs the state.
                strMessage = (active_message & active_message).Substring(letter_counter, number_of_visible_letters)

                If strMessage Is Nothing Then
                    strMessage = ""
                End If
                ' An empty text colour or "Automatic" falls back to the gauge's own colour; any
                ' other value is resolved as a known colour name.
                If Not strText_color = "" And Not strText_color = "Automatic" Then
                    ucGauge.show_string_dashboard(strMessage, Color.FromName(strText_color))
                Else
                    ucGauge.show_string_dashboard(strMessage)
                End If
                letter_counter += 1
            Else
                ' When the counter reaches the message length, this tick draws nothing and the
                ' next tick restarts from the first character.
                letter_counter = 0
            End If

        Catch ex As Exception
            Try
                ' The inner try keeps a failure while building this diagnostic line from hiding
                ' the original error, which is logged next.
                logg("timText_update_Tick, name = " & strName & ", color = " & strText_color & ", text = " & Me.Text & ", active_message = " & active_message & ", letter_counter = " & letter_counter & ", loaded_message = " & loaded_message & ", visible letters = " & number_of_visible_letters)
            Catch ex2 As Exception
            End Try
            logg("error in frmDashboard_object_viewer - timText_update_Tick, name = " & strName & ", message = " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the header label centred in the splitter's first panel on every paint and resize.
    ''' </summary>
    Private Sub scObject_viewer_Panel1_Paint(ByVal sender As Object, ByVal e As System.EventArgs) Handles scObject_viewer.Paint, scObject_viewer.Resize
        ' Halving with / gives a Double that is rounded into the Integer. A width of 301 gives
        ' 150.5, which rounds to 150; a 100-wide label then sits at x = 100.
        Dim intObjectHeight As Integer = scObject_viewer.Panel1.Height / 2
        Dim intObjectWidth As Integer = scObject_viewer.Panel1.Width / 2

        lblHeader_text.Location = New Point(intObjectWidth - (lblHeader_text.Width / 2), intObjectHeight - lblHeader_text.Height / 2)

    End Sub
    ''' <summary>
    ''' Applies the position and size typed into either settings form directly to this window.
    ''' </summary>
    Private Sub update_position(ByVal posx As Integer, ByVal posy As Integer, ByVal width As Integer, ByVal height As Integer) Handles frmSettings.update_position_and_size, frmSettings2.update_position_and_size
        Me.Location = New Point(posx, posy)
        Me.Width = width
        Me.Height = height
    End Sub
    Private Sub grid_location_and_size() Handles lhLayout_handler.Change_location_and_size
        open_settings()
    End Sub
    ''' <summary>
    ''' Runs on both Resize and Move. While a settings window is active, the new geometry and
    ''' splitter position are sent to each settings form that exists, keeping their fields in step
    ''' with the window. Otherwise the hosted control is told instead, and any exception it throws
    ''' is ignored.
    ''' </summary>
    Private Sub frmDashboard_object_viewer_Resize(sender As Object, e As EventArgs) Handles Me.Resize, Me.Move
        Try
            If settings_window_active Then
                If Not frmSettings Is Nothing Then
                    frmSettings.load_location_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height)
                End If
                If Not frmSettings2 Is Nothing Then
                    frmSettings2.load_standard_controls(Me.Location.X, Me.Location.Y, Me.Width, Me.Height, splitter_position)
                End If
            Else

                If Not ucObject Is Nothing Then
                    Try
                        ucObject.update_parent_position_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height, splitter_position)
                    Catch ex As Exception

                    End Try
                End If
            End If

            ' Machine status images re-apply their z-order after every move or resize, ending at
            ' the front.
            If strType = "machine_status_image" Then
                Me.SendToBack()
                Me.BringToFront()
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - frmDashboard_object_viewer_Resize, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same propagation as the resize handler, raised when only the splitter position changes, so
    ''' the settings forms or hosted control also see splitter drags.
    ''' </summary>
    Private Sub update_splitter_position_to_settings() Handles Me.splitter_position_updated

        Try
            If settings_window_active Then
                If Not frmSettings Is Nothing Then
                    frmSettings.load_location_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height)
                End If
                If Not frmSettings2 Is Nothing Then
                    frmSettings2.load_standard_controls(Me.Location.X, Me.Location.Y, Me.Width, Me.Height, splitter_position)
                End If
            Else

                If Not ucObject Is Nothing Then
                    Try
                        ucObject.update_parent_position_and_size(Me.Location.X, Me.Location.Y, Me.Width, Me.Height, splitter_position)
                    Catch ex As Exception

                    End Try
                End If
            End If

            If strType = "machine_status_image" Then
                Me.SendToBack()
                Me.BringToFront()
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_object_viewer - frmDashboard_object_viewer_Resize, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' In edit mode the menu item opens settings; in every mode it then reports a click with an
    ''' empty argument.
    ''' </summary>
    Private Sub open_tool_strip(ender As Object, e As EventArgs) Handles tsmiAdjust_position.Click
        If bolEdit_mode Then
            open_settings()
        End If

        ObjectClickInvoked("")
    End Sub
    ''' <summary>
    ''' Replaces the spreadsheet's built-in context menu with one item that opens the settings. Its
    ''' caption comes from tlFensavo.Tl(4058).
    ''' </summary>
    Private Sub spreadsheetControl1_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraSpreadsheet.PopupMenuShowingEventArgs) Handles sshExcel.PopupMenuShowing
        Dim PopupMenu As DXSubMenuItem = DirectCast(e.Menu, DXSubMenuItem)
        PopupMenu.Items.Clear()

        Dim mnuAdjust_position As DXMenuItem = New DXMenuItem(tlFensavo.Tl(4058), New EventHandler(Sub(a, b)
                                                                                                         open_settings()
                                                                                                     End Sub))

        PopupMenu.Items.Add(mnuAdjust_position)
    End Sub
    ''' <summary>
    ''' Sets visibility from the flag of the given layer. A layer outside 1 to 5 matches no case, so
    ''' the flag stays False and the object is hidden.
    ''' </summary>
    Public Sub show_layer(ByVal layer As Integer)
        Try
            Dim bolVisibleLayer As Boolean
            Select Case layer
                Case 1
                    bolVisibleLayer = bolVisibleInLayer1
                Case 2
                    bolVisibleLayer = bolVisibleInLayer2
                Case 3
                    bolVisibleLayer = bolVisibleInLayer3
                Case 4
                    bolVisibleLayer = bolVisibleInLayer4
                Case 5
                    bolVisibleLayer = bolVisibleInLayer5
            End Select
            ObjectVisibleInCurrentLayer = bolVisibleLayer

        Catch ex As Exception
            logg("exception in frmLivedata - show_layer, message: " + ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' A visible header or an own_value object moves the window's main splitter and remembers the
    ''' position. A split_text object without a header moves the inner splitter of the hosted
    ''' control instead. The header check comes first, and all other types ignore the value.
    ''' </summary>
    Public Sub splitter_value_changed(ByVal value As Integer) Handles frmSettings.splitter_value_changed, frmSettings2.splitter_value_changed
        If bolHeader_text_active Or strType = "own_value" Then
            intSplitter_position = value
            scObject_viewer.SplitterDistance = intSplitter_position
        ElseIf strType = "split_text" Then
            Try
                ' If the hosted control is not the expected split-text control, the cast fails and
                ' the change is dropped silently.
                DirectCast(ucObject, ucDashboard_Split_text).scSplitter.SplitterDistance = value
            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Only acts when the object belongs to a saved dashboard (id above 0). It closes the second
    ''' settings form first, deletes the dashboard link through the web service, and then closes
    ''' this window.
    ''' </summary>
    Public Sub remove_object() Handles frmSettings.button_remove_object_pressed, frmSettings2.remove_object
        If intDashboard_id > 0 Then
            Try
                If Not frmSettings2 Is Nothing Then
                    ''close settings window
                    frmSettings2.Close()
                End If

            Catch ex As Exception
            End Try

            ''Remove object from Fensavo
            objws.fensavo_delete_dashboard_links(StrCompany_id, StrCompany_key, intDashboard_id, object_id)
            ''Remove object from screen
            Me.Close()
        End If

    End Sub
    ''' <summary>
    ''' Records that the refresh timer was changed and the time given, through bolTimer_updated and
    ''' intTimer_updated_with.
    ''' </summary>
    Public Sub add_refresh_time(ByVal time As Integer)
        timUpdate_frequency.Interval = timUpdate_frequency.Interval
        bolTimer_updated = True
        intTimer_updated_with = time
    End Sub
    ''' <summary>
    ''' For split_text, the first checkbox switches the gradient on or off; other types ignore it.
    ''' </summary>
    Private Sub checkbox_1_changed(ByVal checked As Boolean) Handles frmSettings.checkbox_1_changed
        Select Case strType
            Case "split_text"
                Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)
                If Not uc_Split_text Is Nothing Then
                    uc_Split_text.gradient = checked
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Checking box 2 makes gradient_rate positive, so -5 becomes 5. Unchecking it leaves the rate
    ''' unchanged.
    ''' </summary>
    Private Sub checkbox_2_changed(ByVal checked As Boolean) Handles frmSettings.checkbox_2_changed
        Select Case strType
            Case "split_text"
                Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)
                If checked Then
                    If Not uc_Split_text Is Nothing Then
                        If uc_Split_text.gradient_rate < 0 Then
                            uc_Split_text.gradient_rate = -uc_Split_text.gradient_rate
                        End If
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Checking box 3 makes gradient_rate negative, so 5 becomes -5. Unchecking it leaves the rate
    ''' unchanged.
    ''' </summary>
    Private Sub checkbox_3_changed(ByVal checked As Boolean) Handles frmSettings.checkbox_3_changed
        Select Case strType
            Case "split_text"
                Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)
                If checked Then
                    If Not uc_Split_text Is Nothing Then
                        If uc_Split_text.gradient_rate > 0 Then
                            uc_Split_text.gradient_rate = -uc_Split_text.gradient_rate
                        End If
                    End If
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Forwards the full gradient setting from the second settings form to a split_text control in
    ''' one call.
    ''' </summary>
    Private Sub gradient_update(ByVal gradient As Boolean, ByVal to_light As Boolean, ByVal gradient_direction As String) Handles frmSettings2.gradient_updated
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.update_gradient(gradient, to_light, gradient_direction)
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the warning switch, the wait before warning and the warning colour onto the
    ''' split-text control. Other types ignore them.
    ''' </summary>
    Private Sub machine_status_warn_if_no_stop_reason(ByVal bolWarnIfNoStopReason As Boolean, ByVal intWarnIfNoStopReasonInterval As Integer, ByVal strWarnIfNoStopReasonColor As String) Handles frmSettings2.split_text_warn_if_no_stop_reason
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.warnIfNoStopReason = bolWarnIfNoStopReason
                        uc_Split_text.intWarnIfNoStopReasonTimeBeforeWarning = intWarnIfNoStopReasonInterval
                        uc_Split_text.strWarnIfNoStopReasonColor = strWarnIfNoStopReasonColor
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Copies all machine priority display options onto the split-text control together. A missing
    ''' or different control means nothing is applied.
    ''' </summary>
    Private Sub machine_status_machine_priority(ByVal showMachinePriority As Boolean, ByVal machinePriorityLocation As String, ByVal machinePriorityWidth As Integer, ByVal machinePriorityHeight As Integer, ByVal machinePriorityLeftBoxChecked As Boolean, ByVal machinePriorityRightBoxChecked As Boolean) Handles frmSettings2.split_text_machine_priority
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.ShowMachinePriority = showMachinePriority
                        uc_Split_text.strMachineStatusPriorityLocation = machinePriorityLocation
                        uc_Split_text.MachinePriorityWidth = machinePriorityWidth
                        uc_Split_text.MachinePriorityHeight = machinePriorityHeight
                        uc_Split_text.bolMachinePriorityLeftBox = machinePriorityLeftBoxChecked
                        uc_Split_text.bolMachinePriorityRightBox = machinePriorityRightBoxChecked
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Overload for a different event: sets whether the split-text control divides horizontally.
    ''' </summary>
    Private Sub gradient_update(ByVal horizontal As Boolean) Handles frmSettings2.split_text_orientation_updated
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.bolHorizontal_split = horizontal
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Forwards the machine-and-stop colour option to the split-text control, which applies it
    ''' itself.
    ''' </summary>
    Private Sub machine_stop_color_update(ByVal machine_stop_color As Boolean) Handles frmSettings2.machine_and_stop_color
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.update_machine_stop_color(machine_stop_color)
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Forwards the option to show the machine description; the split-text control updates itself.
    ''' </summary>
    Private Sub st_show_machine_description(ByVal machine_description As Boolean) Handles frmSettings2.st_show_machine_description
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.update_show_machine_description(machine_description)
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Forwards the option to show the stop group; the split-text control updates itself.
    ''' </summary>
    Private Sub st_show_stop_group(ByVal stop_group As Boolean) Handles frmSettings2.st_show_stop_group
        Try
            Select Case strType
                Case "split_text"
                    Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                    If Not uc_Split_text Is Nothing Then
                        uc_Split_text.update_show_stop_group(stop_group)
                    End If
            End Select
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - gradient_update, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Expects the selected combobox item to be a TextToValue and uses its value as the gradient
    ''' direction. If either cast yields Nothing, nothing changes.
    ''' </summary>
    Private Sub combobox_1_changed(ByVal obj As Object) Handles frmSettings.combobox_1_changed
        Select Case strType
            Case "split_text"

                Dim uc_Split_text = TryCast(ucObject, ucDashboard_Split_text)

                Dim selected_item = TryCast(obj, TextToValue)

                If Not uc_Split_text Is Nothing And Not selected_item Is Nothing Then

                    uc_Split_text.gradient_direction = selected_item.value

                End If

        End Select
    End Sub
    ''' <summary>
    ''' Split-text objects take no action here; image and machine status image objects open the
    ''' timed settings.
    ''' </summary>
    Private Sub raise_uc_setting_event()

        Select Case strType
            Case "split_text"

            Case "image", "machine_status_image"
                open_timed_settings()
        End Select

    End Sub
    ''' <summary>
    ''' In edit mode, a click opens the timed settings for every type except multiobject. Outside
    ''' edit mode, the click is passed on as an object click.
    ''' </summary>
    Private Sub lblHeader_text_Click(sender As Object, e As EventArgs) Handles scObject_viewer.Click, lblHeader_text.Click
        If bolEdit_mode Then
            If Not strType = "multiobject" Then
                open_timed_settings()
            End If
        Else

            ObjectClickInvoked("")

        End If

    End Sub
    ''' <summary>
    ''' Starts a drag in edit mode. The timestamp is stored as milliseconds since 1970-01-01,
    ''' computed from local time, for any mouse button. The drag itself, with its flag, cursor and
    ''' start point, begins only for the left button.
    ''' </summary>
    Private Sub frmDashboard_object_viewer_MouseDown(sender As Object, e As MouseEventArgs) Handles sshExcel.MouseDown, scObject_viewer.MouseDown, Me.MouseDown, gcGrid.MouseDown, pdfViewer.MouseDown, ccPivotChart.MouseDown, lblHeader_text.MouseDown, ucGauge.MouseDown, ucGauge.object_mouse_down
        Try

            If bolEdit_mode Then

                If strType = "grid" Or strType = "grid_multiline" Then
                    Dim html As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
                    ' For grids, the sender is hit-tested against its first view. Presses on the
                    ' listed hit-test results do nothing, so the grid keeps those clicks; a press
                    ' anywhere else in the grid starts a drag.
                    html = DirectCast(DirectCast(sender, DevExpress.XtraGrid.GridControl).Views.Item(0), DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(New Point(e.X, e.Y))
                    If html.HitTest = CType(20, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(1, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(2, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(3, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(5, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(23, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(31, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Or html.HitTest = CType(24, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitTest) Then
                    Else
                        lngTimestamp = DateTime.Now.Subtract(New DateTime(1970, 1, 1)).TotalMilliseconds
                        If e.Button = System.Windows.Forms.MouseButtons.Left Then
                            Me.MoveForm = True
                            Me.Cursor = Cursors.NoMove2D
                            MoveForm_MousePosition = e.Location
                        End If

                    End If

                Else
                    ' Every non-grid type starts a drag from any press inside the object, with no
                    ' hit-testing.
                    lngTimestamp = DateTime.Now.Subtract(New DateTime(1970, 1, 1)).TotalMilliseconds
                    If e.Button = System.Windows.Forms.MouseButtons.Left Then
                        Me.MoveForm = True
                        Me.Cursor = Cursors.NoMove2D
                        MoveForm_MousePosition = e.Location
                    End If

                End If
            End If
        Catch ex As Exception
            logg("exception in frmDashboard_object_viewer - frmDashboard_object_viewer_MouseDown, message: " + ex.Message)
        End Try
    End Sub

End Class
