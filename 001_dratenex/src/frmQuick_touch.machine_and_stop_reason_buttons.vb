' Drives the quick-touch form's stop-reason workflow. It pages through up to five machine tab
' pages and up to five stop-reason tab pages, fills up to 125 stop-reason buttons for a clicked
' machine, and sends the chosen stop reason to the web service. bgwLoad_stopreasons first builds
' dsMachine_stop_reasons with one table per machine, named by machine id. A click on a btnM_
' button hides all stop-reason buttons, and show_stop_reasons then fills them from that machine's
' table, setting strLast_selected_machine and intStopreason_tabs_used. The left and right paging
' buttons wrap using those page counts, and btnStop_reason_xx_Click sends a record built from the
' stored machine and the clicked button's Tag. The timer and the refresh picture both run
' refresh_machine_status, whose good and failed timestamps refresh_info compares to choose the
' status indicator.
Imports System.Data.SqlClient
Imports Google.Apis.Logging
Imports OKUMA_ACSKIT_specific_functions
Imports System.Threading.Thread
Imports NCalc
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.Data.Filtering

Partial Public Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves to the next page of whichever tab group is showing and wraps to page 1 past the last
    ''' page in use. For example, with cylaLiaPages_used = 3, tabpMachines_3 goes to tabpMachines_1
    ''' and tabpMachines_2 goes to tabpMachines_3.
    ''' </summary>
    Private Sub btnQuick_touch_right_Click(sender As Object, e As EventArgs) Handles btnQuick_touch_right.Click
        Try
            ' The first 12 characters decide the group. A tab name shorter than 12 characters
            ' makes Substring throw, and the exception is caught with no page change.
            Select Case tabpMachines_and_stop_reasons.SelectedTab.Name.Substring(0, 12)
                Case = "tabpMachines"
                    Select Case tabpMachines_and_stop_reasons.SelectedTab.Name
                        Case = "tabpMachines_1"
                            ' With a single page in use, nothing happens here, so page 1 stays
                            ' selected.
                            If cylaLiaPages_used > 1 Then
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_2")
                            End If
                        Case = "tabpMachines_2"
                            If cylaLiaPages_used > 2 Then
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_3")
                            Else
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
                            End If
                        Case = "tabpMachines_3"
                            If cylaLiaPages_used > 3 Then
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_4")
                            Else
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
                            End If
                        Case = "tabpMachines_4"
                            If cylaLiaPages_used > 4 Then
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_5")
                            Else
                                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
                            End If
                        ' Page 5 is the highest page, so it goes back to page 1 without checking
                        ' the count.
                        Case = "tabpMachines_5"
                            tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
                    End Select
                Case Else
                    ' Only names whose first 15 characters match tabpStop_reason are paged. Any
                    ' other tab name falls through with no action.
                    Select Case tabpMachines_and_stop_reasons.SelectedTab.Name.Substring(0, 15)
                        Case = "tabpStop_reason"
                            Select Case tabpMachines_and_stop_reasons.SelectedTab.Name
                                Case = "tabpStop_reason_1"
                                    ' intStopreason_tabs_used is the page count set by
                                    ' show_stop_reasons for the machine whose reasons are shown.
                                    If intStopreason_tabs_used > 1 Then
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_2")
                                    End If
                                Case = "tabpStop_reason_2"
                                    If intStopreason_tabs_used > 2 Then
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_3")
                                    Else
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_1")
                                    End If
                                Case = "tabpStop_reason_3"
                                    If intStopreason_tabs_used > 3 Then
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_4")
                                    Else
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_1")
                                    End If
                                Case = "tabpStop_reason_4"
                                    If intStopreason_tabs_used > 4 Then
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_5")
                                    Else
                                        tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_1")
                                    End If
                                Case = "tabpStop_reason_5"
                                    tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_1")
                            End Select
                    End Select
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on SelectedIndexChanged, whatever its name says. It keeps the last selected page of
    ''' each group apart: machine pages go to strCurrently_selected_machine_tab and everything else
    ''' goes to strCurrently_selected_stop_reason_tab.
    ''' </summary>
    Private Sub tabpMachines_and_stop_reasons_TabIndexChanged(sender As Object, e As EventArgs) Handles tabpMachines_and_stop_reasons.SelectedIndexChanged
        Try
            ' Any tab whose name does not start with tabpMachines is stored as the stop-reason
            ' tab. A name shorter than 12 characters throws and nothing is stored.
            If tabpMachines_and_stop_reasons.SelectedTab.Name.Substring(0, 12) = "tabpMachines" Then
                strCurrently_selected_machine_tab = tabpMachines_and_stop_reasons.SelectedTab.Name
            Else
                strCurrently_selected_stop_reason_tab = tabpMachines_and_stop_reasons.SelectedTab.Name
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the right button: steps back one page, and from page 1 jumps to the last page in
    ''' use. Unlike the right button, it logs any exception.
    ''' </summary>
    Private Sub btnQuick_touch_left_Click(sender As Object, e As EventArgs) Handles btnQuick_touch_left.Click
        Try
            Select Case tabpMachines_and_stop_reasons.SelectedTab.Name.Substring(0, 12)
                Case = "tabpMachines"
                    Select Case tabpMachines_and_stop_reasons.SelectedTab.Name
                        Case = "tabpMachines_1"
                            ' Left from page 1 wraps to the last page in use, for example to
                            ' tabpMachines_3 when cylaLiaPages_used is 3. Case 1 is left empty so a
                            ' single page stays put.
                            Select Case cylaLiaPages_used
                                Case 1
                                Case 5
                                    tabpMachines_and_stop_reasons.SelectTab("tabpMachines_5")
                                Case 4
                                    tabpMachines_and_stop_reasons.SelectTab("tabpMachines_4")
                                Case 3
                                    tabpMachines_and_stop_reasons.SelectTab("tabpMachines_3")
                                Case 2
                                    tabpMachines_and_stop_reasons.SelectTab("tabpMachines_2")
                            End Select
                        Case = "tabpMachines_2"
                            tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
                        Case = "tabpMachines_3"
                            tabpMachines_and_stop_reasons.SelectTab("tabpMachines_2")
                        Case = "tabpMachines_4"
                            tabpMachines_and_stop_reasons.SelectTab("tabpMachines_3")
                        Case = "tabpMachines_5"
                            tabpMachines_and_stop_reasons.SelectTab("tabpMachines_4")
                    End Select
                ' Stop-reason pages follow the same pattern as the machine pages, using
                ' intStopreason_tabs_used as the page count.
                Case Else
                    Select Case tabpMachines_and_stop_reasons.SelectedTab.Name.Substring(0, 15)
                        Case = "tabpStop_reason"
                            Select Case tabpMachines_and_stop_reasons.SelectedTab.Name
                                Case = "tabpStop_reason_1"
                                    ' Case 1 is empty, as in the machine group, so a single
                                    ' stop-reason page stays put.
                                    Select Case intStopreason_tabs_used
                                        Case 1
                                        Case 5
                                            tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_5")
                                        Case 4
                                            tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_4")
                                        Case 3
                                            tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_3")
                                        Case 2
                                            tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_2")
                                    End Select
                                Case = "tabpStop_reason_2"
                                    tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_1")
                                Case = "tabpStop_reason_3"
                                    tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_2")
                                Case = "tabpStop_reason_4"
                                    tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_3")
                                Case = "tabpStop_reason_5"
                                    tabpMachines_and_stop_reasons.SelectTab("tabpStop_reason_4")
                            End Select
                    End Select
            End Select
        Catch ex As Exception
            logg("Errors occurred in btnQuick_touch_left, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread. For each machine in alMachines it fetches that
    ''' machine's stop reasons from the web service, renames the first returned table to the machine
    ''' id and adds a copy to dsMachine_stop_reasons. show_stop_reasons later looks the table up by
    ''' that machine id.
    ''' </summary>
    Private Sub bgwLoad_stopreasons_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_stopreasons.DoWork
        Try
            ' The flag is set for the whole load and cleared after the Try block, so it is reset
            ' even when loading fails part way.
            bolStop_loading_machines = True
            If Not IsNothing(dsMachine_stop_reasons) AndAlso dsMachine_stop_reasons.Tables.Count > 0 Then
                ' Clearing first matters because DataSet rejects a second table with a name it
                ' already holds. Reloading without this would throw on the first machine.
                dsMachine_stop_reasons.Tables.Clear()
            End If
            For Each machine As clsQuick_touch_machine In alMachines
                Dim dsData As New DataSet
                ' Only table 0 of the returned set is used, together with the machine's id and
                ' stop_reason_category.
                dsData = objws.fensavo_quick_touch_get_stop_reasons_by_machine(strCompany_id, StrCompany_key, machine.machine_id, machine.stop_reason_category)
                dsData.Tables(0).TableName = machine.machine_id
                ' A copy is added because a DataTable can belong to only one DataSet, and table 0
                ' still belongs to dsData.
                dsMachine_stop_reasons.Tables.Add(dsData.Tables(0).Copy)
                machine.stop_reasons_loaded = True
                ' Goes through quick_touch_set_status_text, which marshals to the UI thread
                ' because this code runs on the worker thread. The text joins translated labels,
                ' the row count, the machine id and the description.
                quick_touch_set_status_text(tlFensavo.Tl(4002) & " " & dsData.Tables(0).Rows.Count & tlFensavo.Tl(4003) & " " & machine.machine_id.ToString & ", " & machine.machine_description.ToString)
            Next
            ' Reached only when every machine loaded. An exception stops the loop, so later
            ' machines get no table and keep their stop_reasons_loaded value.
            quick_touch_set_status_text("Fensavo QuickTouch")
        Catch ex As Exception
            logg("Errors occurred in bgwLoad_stopreasons_DoWork, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        bolStop_loading_machines = False
    End Sub

    ''' <summary>
    ''' Delegate with the same signature as quick_touch_set_status_text, so the method can re-invoke
    ''' itself through Control.Invoke.
    ''' </summary>
    Delegate Sub del_quick_touch_set_status_text(ByVal strText As String)
    Public Sub quick_touch_set_status_text(ByVal strText As String)
        Try
            ' From a worker thread, InvokeRequired is True and the call is replayed synchronously
            ' on the UI thread. There it takes the Else branch.
            If Me.InvokeRequired Then
                Dim d = New del_quick_touch_set_status_text(AddressOf quick_touch_set_status_text)
                Me.Invoke(d, strText)
            Else
                ' The text goes to the form's title. Refresh and DoEvents repaint it straight
                ' away, even while the UI thread is busy.
                Me.Text = strText
                Me.Refresh()
                Application.DoEvents()
            End If
        Catch ex As Exception
            logg("Errors occurred in show_hide_loading_message, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns to machine page 1 and reruns the form's Load handler with Nothing for both
    ''' arguments, so that handler must not depend on sender or e.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
            frmQuick_touch_Load(Nothing, Nothing)
            btnCancel.Visible = False
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, btnCancel_Click, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' One handler for all 125 machine buttons. The number in the button name is the machine's
    ''' 1-based position in alMachines, so btnM_7 maps to alMachines(6).
    ''' </summary>
    Private Sub btnM_xx_Click(sender As Object, e As EventArgs) Handles btnM_1.Click, btnM_2.Click, btnM_3.Click, btnM_4.Click, btnM_5.Click, btnM_6.Click, btnM_7.Click, btnM_8.Click, btnM_9.Click, btnM_10.Click, btnM_11.Click, btnM_12.Click, btnM_13.Click, btnM_14.Click, btnM_15.Click, btnM_16.Click, btnM_17.Click, btnM_18.Click, btnM_19.Click, btnM_20.Click, btnM_21.Click, btnM_22.Click, btnM_23.Click, btnM_24.Click, btnM_25.Click, btnM_26.Click, btnM_27.Click, btnM_28.Click, btnM_29.Click, btnM_30.Click, btnM_31.Click, btnM_32.Click, btnM_33.Click, btnM_34.Click, btnM_35.Click, btnM_36.Click, btnM_37.Click, btnM_38.Click, btnM_39.Click, btnM_40.Click, btnM_41.Click, btnM_42.Click, btnM_43.Click, btnM_44.Click, btnM_45.Click, btnM_46.Click, btnM_47.Click, btnM_48.Click, btnM_49.Click, btnM_50.Click, btnM_51.Click, btnM_52.Click, btnM_53.Click, btnM_54.Click, btnM_55.Click, btnM_56.Click, btnM_57.Click, btnM_58.Click, btnM_59.Click, btnM_60.Click, btnM_61.Click, btnM_62.Click, btnM_63.Click, btnM_64.Click, btnM_65.Click, btnM_66.Click, btnM_67.Click, btnM_68.Click, btnM_69.Click, btnM_70.Click, btnM_71.Click, btnM_72.Click, btnM_73.Click, btnM_74.Click, btnM_75.Click, btnM_76.Click, btnM_77.Click, btnM_78.Click, btnM_79.Click, btnM_80.Click, btnM_81.Click, btnM_82.Click, btnM_83.Click, btnM_84.Click, btnM_85.Click, btnM_86.Click, btnM_87.Click, btnM_88.Click, btnM_89.Click, btnM_90.Click, btnM_91.Click, btnM_92.Click, btnM_93.Click, btnM_94.Click, btnM_95.Click, btnM_96.Click, btnM_97.Click, btnM_98.Click, btnM_99.Click, btnM_100.Click, btnM_101.Click, btnM_102.Click, btnM_103.Click, btnM_104.Click, btnM_105.Click, btnM_106.Click, btnM_107.Click, btnM_108.Click, btnM_109.Click, btnM_110.Click, btnM_111.Click, btnM_112.Click, btnM_113.Click, btnM_114.Click, btnM_115.Click, btnM_116.Click, btnM_117.Click, btnM_118.Click, btnM_119.Click, btnM_120.Click, btnM_121.Click, btnM_122.Click, btnM_123.Click, btnM_124.Click, btnM_125.Click
        Try
            ' All stop-reason buttons are hidden and reset to ButtonFace first. Without this, a
            ' machine with fewer reasons than the previous one would show leftover buttons.
            hide_all_stopreasons()
            ' sender is an Object, so reading its name relies on late binding.
            Select Case show_stop_reasons(sender.name)
                Case stop_reason_loaded.NO_STOPREASONS_FOUND
                    ' Shows a short centred message without blocking. The handler then exits, so
                    ' Cancel stays hidden and the machine page stays selected.
                    Dim frmDialog As New frmThree_second_message With {
                        .message = tlFensavo.Tl(4004),
                        .StartPosition = FormStartPosition.CenterScreen,
                        .Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold),
                        .text_align = "middlecenter",
                        .Size = New Point(285, 100),
                        .parent_control = Me
                    }
                    frmDialog.Show()
                    Exit Sub
            End Select
            ' Cancel is made visible only after stop reasons were shown.
            btnCancel.Visible = True
        Catch ex As Exception
            logg("Errors occurred in frmQuickTouch, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The 125 stop-reason buttons are spread over five TableLayoutPanels of 25 each. The index
    ''' picks the panel: i = 60 falls in 51 to 75, so btnStop_reason_60 is looked up in
    ''' tlpStopreasons_51_to_75 by name.
    ''' </summary>
    Private Sub hide_all_stopreasons()
        Dim i As Integer
        Dim tlpCurrent_panel As TableLayoutPanel
        Try
            For i = 1 To 125
                If i < 26 Then tlpCurrent_panel = tlpStopreasons_1_to_25
                If i > 25 And i < 51 Then tlpCurrent_panel = tlpStopreasons_26_to_50
                If i > 50 And i < 76 Then tlpCurrent_panel = tlpStopreasons_51_to_75
                If i > 75 And i < 101 Then tlpCurrent_panel = tlpStopreasons_76_to_100
                If i > 100 And i < 126 Then tlpCurrent_panel = tlpStopreasons_101_to_125
                ' A name not found in the panel yields Nothing, so setting BackColor throws. The
                ' exception is logged and the remaining buttons are left as they were.
                With CType(tlpCurrent_panel.Controls("btnStop_reason_" & i), Button)
                    .BackColor = SystemColors.ButtonFace
                    .Visible = False
                End With
            Next
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Result of show_stop_reasons. btnM_xx_Click acts only on NO_STOPREASONS_FOUND and treats
    ''' anything else as success.
    ''' </summary>
    Private Enum stop_reason_loaded
        ALL_OK
        NO_STOPREASONS_FOUND
    End Enum

    ''' <summary>
    ''' The result and the page count are only set here. Any exception is logged and the function
    ''' returns NO_STOPREASONS_FOUND.
    ''' </summary>
    Private Function show_stop_reasons(strMachine_name As String) As stop_reason_loaded
        Dim i As Integer = 1
        Dim strMachine_number As String
        Dim intMachine_index As Integer
        Dim btnStop_reason As Button
        Dim strStopreason_color As String
        Dim tlpCurrent_panel As TableLayoutPanel
        Dim fntStopreason As Font
        Try
            ' The custom font is built only when both the font name and size settings are
            ' non-empty. A non-numeric size makes CInt throw, which ends in the Catch.
            If strStopreason_font <> "" And strStopreason_fontsize <> "" Then
                fntStopreason = test_font(False, False, False, strStopreason_font, CInt(strStopreason_fontsize))
                lblQuick_touch_stopreason_machine_header.Font = fntStopreason
            End If
            ' Removing the prefix leaves the position, for example btnM_12 gives 12, which maps to
            ' alMachines(11).
            strMachine_number = Replace(strMachine_name, "btnM_", "")
            If IsNumeric(strMachine_number) Then
                intMachine_index = CInt(strMachine_number)
            Else
                ' With -1, the lookup below uses index -2 and throws, so the Catch returns
                ' NO_STOPREASONS_FOUND.
                intMachine_index = -1
            End If
            ' btnStop_reason_xx_Click later reads strLast_selected_machine to build the record it
            ' sends.
            strLast_selected_machine = alMachines(intMachine_index - 1).machine_id
            lblQuick_touch_stopreason_machine_header.Text = strLast_selected_machine
            lblQuick_touch_stopreason_machine_header.Visible = True
            ' Relies on bgwLoad_stopreasons having loaded this machine's table. An unknown table
            ' name throws, and the Catch then reports no reasons.
            If dsMachine_stop_reasons.Tables(alMachines(intMachine_index - 1).machine_id).Rows.count = 0 Then
                ' Leaves without switching tabs, so the machine page stays selected. The header
                ' label has already been filled and shown at this point.
                show_stop_reasons = stop_reason_loaded.NO_STOPREASONS_FOUND
                Exit Function
            Else
                ' Rows are placed in order, so the first row goes to btnStop_reason_1. Rows after
                ' the 125th are ignored.
                For Each row As DataRow In dsMachine_stop_reasons.Tables(alMachines(intMachine_index - 1).machine_id).Rows
                    ' The exit comes before the panel choice because no panel holds a button 126.
                    If i > 125 Then Exit For
                    If i < 26 Then tlpCurrent_panel = tlpStopreasons_1_to_25
                    If i > 25 And i < 51 Then tlpCurrent_panel = tlpStopreasons_26_to_50
                    If i > 50 And i < 76 Then tlpCurrent_panel = tlpStopreasons_51_to_75
                    If i > 75 And i < 101 Then tlpCurrent_panel = tlpStopreasons_76_to_100
                    If i > 100 And i < 126 Then tlpCurrent_panel = tlpStopreasons_101_to_125
                    btnStop_reason = CType(tlpCurrent_panel.Controls("btnStop_reason_" & i), Button)
                    With btnStop_reason
                        ' The Tag keeps the stop code, and btnStop_reason_xx_Click sends it when
                        ' the button is clicked.
                        .Tag = row("stop_code")
                        .Text = row("stop_description")
                        ' A DBNull colour counts as empty, which leaves the ButtonFace background
                        ' set by hide_all_stopreasons and black text.
                        strStopreason_color = IIf(IsDBNull(row("stop_reason_color")), "", row("stop_reason_color").ToString)
                        .ForeColor = Color.Black
                        If strStopreason_color <> "" Then
                            ' The stored colour string is turned into a Color by
                            ' choose_chart_color. When color_is_dark judges the result dark, the
                            ' text switches to white for contrast.
                            .BackColor = choose_chart_color(strStopreason_color)
                            If color_is_dark(btnStop_reason.BackColor) Then
                                .ForeColor = Color.White
                            End If
                        End If
                        If Not IsNothing(fntStopreason) Then
                            .Font = fntStopreason
                        End If
                        .Visible = True
                    End With

                    i += 1
                Next
                ' The page count comes from the panel holding the last filled button. For example,
                ' 30 rows end at button 30 in tlpStopreasons_26_to_50, giving 2 pages. Matching is
                ' done on panel names.
                Select Case tlpCurrent_panel.Name
                    Case tlpStopreasons_1_to_25.Name : intStopreason_tabs_used = 1
                    Case tlpStopreasons_26_to_50.Name : intStopreason_tabs_used = 2
                    Case tlpStopreasons_51_to_75.Name : intStopreason_tabs_used = 3
                    Case tlpStopreasons_76_to_100.Name : intStopreason_tabs_used = 4
                    Case tlpStopreasons_101_to_125.Name : intStopreason_tabs_used = 5
                End Select
            End If

            ' Shows the first stop-reason page. The SelectedIndexChanged handler then records it
            ' as the current stop-reason tab.
            tabpMachines_and_stop_reasons.SelectTab(tabpStop_reason_1)
        Catch ex As Exception
            logg("Errors occurred in show_stop_reasons, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
            Return stop_reason_loaded.NO_STOPREASONS_FOUND
        End Try
        ' Reached only when the table had rows and no exception occurred.
        Return stop_reason_loaded.ALL_OK
    End Function

    ''' <summary>
    ''' One handler for all 125 stop-reason buttons. It sends the chosen reason for the machine
    ''' stored by show_stop_reasons.
    ''' </summary>
    Private Sub btnStop_reason_xx_Click(sender As Object, e As EventArgs) Handles btnStop_reason_1.Click, btnStop_reason_2.Click, btnStop_reason_3.Click, btnStop_reason_4.Click, btnStop_reason_5.Click, btnStop_reason_6.Click, btnStop_reason_7.Click, btnStop_reason_8.Click, btnStop_reason_9.Click, btnStop_reason_10.Click, btnStop_reason_11.Click, btnStop_reason_12.Click, btnStop_reason_13.Click, btnStop_reason_14.Click, btnStop_reason_15.Click, btnStop_reason_16.Click, btnStop_reason_17.Click, btnStop_reason_18.Click, btnStop_reason_19.Click, btnStop_reason_20.Click, btnStop_reason_21.Click, btnStop_reason_22.Click, btnStop_reason_23.Click, btnStop_reason_24.Click, btnStop_reason_25.Click, btnStop_reason_26.Click, btnStop_reason_27.Click, btnStop_reason_28.Click, btnStop_reason_29.Click, btnStop_reason_30.Click, btnStop_reason_31.Click, btnStop_reason_32.Click, btnStop_reason_33.Click, btnStop_reason_34.Click, btnStop_reason_35.Click, btnStop_reason_36.Click, btnStop_reason_37.Click, btnStop_reason_38.Click, btnStop_reason_39.Click, btnStop_reason_40.Click, btnStop_reason_41.Click, btnStop_reason_42.Click, btnStop_reason_43.Click, btnStop_reason_44.Click, btnStop_reason_45.Click, btnStop_reason_46.Click, btnStop_reason_47.Click, btnStop_reason_48.Click, btnStop_reason_49.Click, btnStop_reason_50.Click, btnStop_reason_51.Click, btnStop_reason_52.Click, btnStop_reason_53.Click, btnStop_reason_54.Click, btnStop_reason_55.Click, btnStop_reason_56.Click, btnStop_reason_57.Click, btnStop_reason_58.Click, btnStop_reason_59.Click, btnStop_reason_60.Click, btnStop_reason_61.Click, btnStop_reason_62.Click, btnStop_reason_63.Click, btnStop_reason_64.Click, btnStop_reason_65.Click, btnStop_reason_66.Click, btnStop_reason_67.Click, btnStop_reason_68.Click, btnStop_reason_69.Click, btnStop_reason_70.Click, btnStop_reason_71.Click, btnStop_reason_72.Click, btnStop_reason_73.Click, btnStop_reason_74.Click, btnStop_reason_75.Click, btnStop_reason_76.Click, btnStop_reason_77.Click, btnStop_reason_78.Click, btnStop_reason_79.Click, btnStop_reason_80.Click, btnStop_reason_81.Click, btnStop_reason_82.Click, btnStop_reason_83.Click, btnStop_reason_84.Click, btnStop_reason_85.Click, btnStop_reason_86.Click, btnStop_reason_87.Click, btnStop_reason_88.Click, btnStop_reason_89.Click, btnStop_reason_90.Click, btnStop_reason_91.Click, btnStop_reason_92.Click, btnStop_reason_93.Click, btnStop_reason_94.Click, btnStop_reason_95.Click, btnStop_reason_96.Click, btnStop_reason_97.Click, btnStop_reason_98.Click, btnStop_reason_99.Click, btnStop_reason_100.Click, btnStop_reason_101.Click, btnStop_reason_102.Click, btnStop_reason_103.Click, btnStop_reason_104.Click, btnStop_reason_105.Click, btnStop_reason_106.Click, btnStop_reason_107.Click, btnStop_reason_108.Click, btnStop_reason_109.Click, btnStop_reason_110.Click, btnStop_reason_111.Click, btnStop_reason_112.Click, btnStop_reason_113.Click, btnStop_reason_114.Click, btnStop_reason_115.Click, btnStop_reason_116.Click, btnStop_reason_117.Click, btnStop_reason_118.Click, btnStop_reason_119.Click, btnStop_reason_120.Click, btnStop_reason_121.Click, btnStop_reason_122.Click, btnStop_reason_123.Click, btnStop_reason_124.Click, btnStop_reason_125.Click
        Dim strData As String = ""
        Dim bolSend_succes As Boolean = False
        Try
            ' The clicked button's Tag holds its stop code (set in show_stop_reasons).
            strLast_selected_stop_reason = sender.Tag.ToString
            ' The record is semicolon-separated: RSR, company id, company key, the last selected
            ' machine, the local time as yyyy-MM-dd HH:mm:ss and the stop code, with a trailing
            ' semicolon.
            strData = "RSR;" & strCompany_id & ";" & StrCompany_key & ";" & strLast_selected_machine & ";" & Format(Now, "yyyy-MM-dd HH:mm:ss") & ";" & strLast_selected_stop_reason & ";"

            ' The record is sent to the web service. Only a reply equal to OK, ignoring case,
            ' counts as success, and an exception goes straight to the log without a message box.
            If UCase(objws.fensavo_receive_data_16_1_19(strCompany_id, StrCompany_key, strData)) = "OK" Then
                bolSend_succes = True
            Else
                bolSend_succes = False
            End If
            If Not bolSend_succes Then
                ' On failure the user sees a message box and stays on the stop-reason page, so the
                ' same or another reason can be chosen again.
                MsgBox("Failed sending stopreason [" & strLast_selected_stop_reason & "] to server for machine [" & strLast_selected_machine & "]")
            Else
                ' On success the header is cleared, Cancel is hidden and machine page 1 is shown.
                ' The stop-reason buttons keep their texts until the next machine click hides
                ' them.
                lblQuick_touch_stopreason_machine_header.Text = ""
                lblQuick_touch_stopreason_machine_header.Visible = False
                btnCancel.Visible = False
                tabpMachines_and_stop_reasons.SelectTab("tabpMachines_1")
            End If
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, btnStop_reason_xx_Click, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Each timer tick rereads and redraws the machine status.
    ''' </summary>
    Private Sub tmrRefresh_machine_info_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_machine_info.Tick
        refresh_machine_status()
    End Sub


    ''' <summary>
    ''' The good timestamp is set only when both load_machines and draw_machine_status finish
    ''' without an exception. Otherwise the failure time is set. refresh_info runs after the Try
    ''' either way, so the indicator is updated on both paths.
    ''' </summary>
    Private Sub refresh_machine_status()
        Try
            load_machines()
            draw_machine_status()
            dtLast_good_data_retrieval = Now()
        Catch ex As Exception
            logg("Errors occurred in tmrRefresh_machine_info_Tick, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
            dtLast_failed_data_retrieval = Now()
        End Try
        refresh_info()

    End Sub

    Private Sub refresh_info()
        Try
            ' The later timestamp wins. For example, a good read at 10:00 and a failure at 10:05
            ' show the failed picture with 10:05. Equal timestamps show the good picture.
            If dtLast_failed_data_retrieval > dtLast_good_data_retrieval Then
                pbLast_good_update.Visible = False
                pbLast_failed_update.Visible = True
                lblInformation_last_refresh.Text = tlFensavo.Tl(2625) & ":" & dtLast_failed_data_retrieval.ToString
            Else
                pbLast_good_update.Visible = True
                pbLast_failed_update.Visible = False
                lblInformation_last_refresh.Text = tlFensavo.Tl(2624) & ":" & dtLast_good_data_retrieval.ToString
            End If
            Me.Refresh()
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in refresh_info, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' After the background load finishes, the status indicator and last-refresh text are updated.
    ''' Any exception is ignored.
    ''' </summary>
    Private Sub bgwLoad_stopreasons_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_stopreasons.RunWorkerCompleted
        Try
            refresh_info()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The settings form is shown modally and disposed in Finally, because a form shown with
    ''' ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub btnQuick_touch_settings_Click(sender As Object, e As EventArgs) Handles btnQuick_touch_settings.Click
        Dim frmSettings As New frmQuicktouch_ini
        Try
            frmSettings.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in btnQuick_touch_settings_Click, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            frmSettings.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the refresh picture for the in-progress picture. refresh_info calls Refresh and
    ''' DoEvents, so the in-progress picture is painted before the synchronous status refresh
    ''' starts.
    ''' </summary>
    Private Sub pbQuick_touch_refresh_Click(sender As Object, e As EventArgs) Handles pbQuick_touch_refresh.Click
        Try
            pbQuick_touch_refresh.SendToBack()
            pbQuick_touch_refresh.Visible = False
            pbQuick_touch_refresh_in_progress.Visible = True
            pbQuick_touch_refresh_in_progress.BringToFront()
            refresh_info()
            refresh_machine_status()
        Catch ex As Exception
            logg("Errors occurred in frmQuick_touch, pbQuick_touch_refresh_Click, message : " & ex.Message, FENSAVO_QUICKTOUCH_LOGGFILE_NAME, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' The normal refresh picture is restored after the Try block, so it comes back even when
        ' the refresh logged an error.
        pbQuick_touch_refresh_in_progress.SendToBack()
        pbQuick_touch_refresh.Visible = True
        pbQuick_touch_refresh_in_progress.Visible = False
        pbQuick_touch_refresh.BringToFront()
        Me.Refresh()
        Application.DoEvents()
    End Sub
End Class
