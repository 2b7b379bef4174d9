' Drives a slideshow form. change_slide shows the slide at the current index by calling the loader
' for that slide's type and selecting its tab page, then advances the index and preloads the next
' slide when it is a webpage or dynamic slide. Webpage, dynamic, smart grid, smart graph and mixed
' smart slides alternate between two tab pages or browsers. A counter field for each type records
' which copy comes next, so one copy can be filled while the other is on screen. Mixed smart
' slides are built from a web service dataset into one of two table layout panels, and the panel
' that was shown before is emptied. The form-level flags bolSlide_change_in_progress and
' BolNetwork are set and cleared here around the whole change.
Imports DevExpress.XtraCharts
Imports System.IO.Compression
Imports dratenex.modShared

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    '===================================================================================================
    '===================================================================================================
    '===================================================================================================
    '===================================================================================================
    Public Sub change_slide()

        ' Paused returns before any flag, timer or index is touched, so intSlide still points at
        ' the same slide on the next call.
        If bolPaused Then
            lblMessage.Text = "Paused"
            Exit Sub
        End If

        ' BolNetwork starts True on every call and is set False by an unknown slide type or by
        ' either catch block, so after the call it tells whether this slide change went through.
        modShared.BolNetwork = True

        Dim intslide_type_id As Integer
        Try
            ' Set before any loading and cleared at the very end; neither catch rethrows, so every
            ' path that gets past the pause check clears it again.
            bolSlide_change_in_progress = True
            ' An intSlide outside AlAttention throws here and lands in the catch, which skips the
            ' whole display step but still lets the index advance below.
            intslide_type_id = AlAttention(intSlide).Slide_type_id

            ' With BolProxy set, objws is replaced by a fresh proxy before any loader below calls
            ' the web service through it.
            If BolProxy = True Then objws = webservicelocal_proxy()
            Call update_screen_update_text()

            ' After this branch the timer interval is set from Slide_duration in seconds, so a
            ' slide with duration 45 stays for 45000 ms. An unknown type still gets its duration
            ' applied.
            Select Case intslide_type_id
                Case 1, 2, 3, 5 'error screen
                    lblText_heading.Text = ""
                    lblText.Text = tlFensavo.Tl(3327)
                    lblText.TextAlign = ContentAlignment.TopCenter
                    tabAttention.SelectedTab = tabpText
                Case 4 'message screen
                    lblText.Text = ""
                    load_text()
                    lblText_heading.Text = AlAttention(intSlide).Heading
                    fill_text_screen()
                    tabAttention.SelectedTab = tabpText
                Case 6 'Webpage
                    ' intWebpage names the browser to show now and is flipped at once, so the
                    ' preload in the second block navigates the other browser. Example: intWebpage
                    ' = 1, so wbrPage1 is shown and the counter becomes 2. If the next slide is
                    ' also type 6, wbrPage2 loads its address, and the next call shows page 2.
                    If intWebpage = 1 Then
                        tabAttention.SelectTab(tabpWebpage1)
                        wbrPage1.BringToFront()
                        intWebpage = 2
                    ElseIf intWebpage = 2 Then
                        tabAttention.SelectTab(tabpWebpage2)
                        wbrPage2.BringToFront()
                        intWebpage = 1
                    End If
                Case 7 'KPI, ei enää käytössä
                    Call load_KPI()
                Case 8 'Overview
                    load_Overview1("1", AlAttention(intSlide).Slide_content)
                    fill_Overview1()
                    lblOverview1Heading.Text = AlAttention(intSlide).Heading
                    tabAttention.SelectedTab = tabpOverview1
                Case 9 'Overview_old
                    load_Overview1("3", AlAttention(intSlide).Slide_content)
                    fill_Overview1()
                    lblOverview1Heading.Text = AlAttention(intSlide).Heading
                    tabAttention.SelectedTab = tabpOverview1
                    tabpOverview1.Refresh()
                Case 10
                    load_Overview1("2", AlAttention(intSlide).Slide_content)
                    fill_Overview1()
                    lblOverview1Heading.Text = AlAttention(intSlide).Heading
                    tabAttention.SelectedTab = tabpOverview1
                Case 11 'Dynamic
                    ' Same double buffering as the webpages: the tab filled by tabpDynamic_load
                    ' during the previous call is shown. The control set of the other tab is then
                    ' released, and the counter flips so the next preload targets that released
                    ' tab.
                    If intDynamic = 1 Then
                        tabAttention.SelectedTab = tabpDynamic1
                        tabAttention.Refresh()
                        Call bring_dynamic_to_front(arlDynamic_controls_1)
                        Call deallocate_user_controls(arlDynamic_controls_2)
                        intDynamic = 2
                    Else
                        tabAttention.SelectedTab = tabpDynamic2
                        tabAttention.Refresh()
                        Call bring_dynamic_to_front(arlDynamic_controls_2)
                        Call deallocate_user_controls(arlDynamic_controls_1)
                        intDynamic = 1
                    End If
                    bolRun_once = False
                Case 12 To 14 'setup report
                    ' The slide type picks the report variant: 12 gives "1", 13 gives "2", 14
                    ' gives "3". The content is logged before loading, so a failing load can be
                    ' matched to its input in the log.
                    Select Case intslide_type_id
                        Case 12
                            logg("Running load_setup_report(1, " & AlAttention(intSlide).slide_content.ToString & ")")
                            Call load_setup_report("1", AlAttention(intSlide).slide_content)
                        Case 13
                            logg("Running load_setup_report(2, " & AlAttention(intSlide).slide_content.ToString & ")")
                            Call load_setup_report("2", AlAttention(intSlide).slide_content)
                        Case 14
                            logg("Running load_setup_report(3, " & AlAttention(intSlide).slide_content.ToString & ")")
                            Call load_setup_report("3", AlAttention(intSlide).slide_content)
                    End Select

                    Call fill_setup_report()
                    lblSetup_report_header.Text = AlAttention(intSlide).heading
                    tabAttention.SelectedTab = tabpSetup_report
                    tabAttention.SelectedTab.Refresh()
                Case 15 To 17 'setup report_v2
                    ' Same mapping for the v2 report: 15 gives "1", 16 gives "2", 17 gives "3".
                    Select Case intslide_type_id
                        Case 15
                            Call load_setup_report_v2("1", AlAttention(intSlide).slide_content)
                        Case 16
                            Call load_setup_report_v2("2", AlAttention(intSlide).slide_content)
                        Case 17
                            Call load_setup_report_v2("3", AlAttention(intSlide).slide_content)
                    End Select

                    Call fill_setup_report_v2()
                    lblHeader_setup_report_v2.Text = AlAttention(intSlide).heading
                    tabAttention.SelectedTab = tabSetup_report_v2
                    tabAttention.SelectedTab.Refresh()
                Case 18 To 22 ' Running 24 hours
                    ' Layout is held while the loader fills the page and resumed before the tab is
                    ' selected, so the page lays out once. Types 18 to 22 map to department,
                    ' category, zone, my machines and list.
                    tabpRunning_24hours.SuspendLayout()
                    Select Case intslide_type_id
                        Case 18
                            Call load_running_24hours_data("department", AlAttention(intSlide))
                        Case 19
                            Call load_running_24hours_data("category", AlAttention(intSlide))
                        Case 20
                            Call load_running_24hours_data("zone", AlAttention(intSlide))
                        Case 21
                            Call load_running_24hours_data("my machines", AlAttention(intSlide))
                        Case 22
                            Call load_running_24hours_data("list", AlAttention(intSlide))
                    End Select
                    tabpRunning_24hours.ResumeLayout()
                    tabAttention.SelectedTab = tabpRunning_24hours
                    tabAttention.Refresh()
                    ' DoEvents lets the newly selected tab paint before the method goes on to
                    ' preload the next slide.
                    System.Windows.Forms.Application.DoEvents()

                Case 23 ' GT_info_overview
                    ' The hand cursor marks the load and is put back to default only after the tab
                    ' is shown.
                    Me.Cursor = Cursors.Hand
                    Call load_gt_tabular_info_overview(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide), "qty;run;qty;qty")
                    tabAttention.SelectedTab = tabpGT_tabular_diagram
                    tabAttention.SelectedTab.Refresh()
                    Me.Cursor = Cursors.Default
                    System.Windows.Forms.Application.DoEvents()

                Case 24 'GT_machine_1_to_4
                    Me.Cursor = Cursors.Hand
                    Call load_GT_machine_1_to_4(modShared.StrCompany_id, modShared.StrCompany_key)
                    tabAttention.SelectedTab = tabpGT_machine_1_to_4
                    tabAttention.SelectedTab.Refresh()
                    Me.Cursor = Cursors.Default
                    System.Windows.Forms.Application.DoEvents()

                Case 25 'tabpGT_machine_5_and_6
                    Me.Cursor = Cursors.Hand
                    Call load_GT_machine_5_and_6(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide))
                    tabAttention.SelectedTab = tabpGT_machine_5_and_6
                    tabAttention.SelectedTab.Refresh()
                    Me.Cursor = Cursors.Default
                    System.Windows.Forms.Application.DoEvents()
                Case 26 'tabpGT_machine_7_8_9
                    Me.Cursor = Cursors.Hand
                    Call load_tabpGT_machine_7_8_9(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide))
                    tabAttention.SelectedTab = tabpGT_machine_7_8_9
                    tabAttention.SelectedTab.Refresh()
                    Me.Cursor = Cursors.Default
                    System.Windows.Forms.Application.DoEvents()

                Case 27 'NPOverview
                    Me.Cursor = Cursors.Hand
                    Call load_NPOverview(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide))
                    tabAttention.SelectedTab = tabpNP_overview
                    tabAttention.SelectedTab.Refresh()
                    Me.Cursor = Cursors.Default

                Case 28 '24 hours clock
                    Me.Cursor = Cursors.Hand
                    Call load_NPProduced_qty_per_hour(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide), ccRolling_24_hours_qty)
                    tabAttention.SelectedTab = tabpRunning_24_hours_backdrop
                    tabAttention.SelectedTab.Refresh()
                    Me.Cursor = Cursors.Default

                Case 29 'smartgrid
                    ' Here the data is loaded before the page is chosen. intSmart_grid then picks
                    ' the tab and flips, so consecutive smart grid slides alternate between the
                    ' two pages.
                    Call load_smartgrid(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide))
                    If intSmart_grid = 1 Then
                        tabAttention.SelectedTab = tabpSmartgrid
                        intSmart_grid = 2
                    Else
                        tabAttention.SelectedTab = tabpSmart_grid_2
                        intSmart_grid = 1
                    End If
                    tabAttention.SelectedTab.Refresh()

                Case 30 'SmartGraph
                    If intSmart_graph = 1 Then
                        tabpSmart_graph.SuspendLayout()
                        ' intSmart_graph is passed in so the loader fills the page about to be
                        ' shown, and it is flipped only after that page is selected.
                        Call load_smartgraph(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide), intSmart_graph)
                        tabAttention.SelectedTab = tabpSmart_graph
                        tabAttention.SelectedTab.Refresh()
                        tabpSmart_graph.ResumeLayout()

                        intSmart_graph = 2
                    Else
                        tabpSmartGraph_2.SuspendLayout()
                        Call load_smartgraph(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide), intSmart_graph)
                        tabAttention.SelectedTab = tabpSmartGraph_2
                        tabAttention.SelectedTab.Refresh()
                        tabpSmartGraph_2.ResumeLayout()

                        intSmart_graph = 1
                    End If

                Case 31 'Mixed smart slide
                    ' Collects the controls of the hidden panel first and disposes them in a
                    ' separate loop, so no control collection changes while it is being
                    ' enumerated.
                    Dim arlControls_to_dispose As New ArrayList
                    If intMixed_smart_slide = 1 Then
                        tabpMixed_smart_slide_1.SuspendLayout()
                        ' Loads into the panel numbered by intMixed_smart_slide and shows it. Then
                        ' the other panel, which held the previous mixed slide, is stripped.
                        Call load_mixed_smart_slide(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide), intMixed_smart_slide, IntSlide_show_id)
                        tabAttention.SelectedTab = tabpMixed_smart_slide_1
                        tabpMixed_smart_slide_1.ResumeLayout()

                        'dispose all existing controls
                        '==============================
                        System.Windows.Forms.Application.DoEvents()

                        ' A nested TableLayoutPanel is kept but its non-label children are
                        ' collected; any other top-level control is collected whole. The check
                        ' compares exact type names, so a class derived from TableLayoutPanel or
                        ' Label does not match and is treated as an ordinary control.
                        For Each Ctrl As Control In tlpMixed_smart_mode_2.Controls
                            If Ctrl.GetType().ToString() = "System.Windows.Forms.TableLayoutPanel" Then
                                For Each sCtrl As Control In Ctrl.Controls
                                    If sCtrl.GetType().ToString() <> "System.Windows.Forms.Label" Then
                                        arlControls_to_dispose.Add(sCtrl)
                                    End If
                                Next
                            Else
                                arlControls_to_dispose.Add(Ctrl)
                            End If
                        Next

                        'dispose
                        For Each x As Control In arlControls_to_dispose
                            ' Disposing a control also takes it off its parent, which is why the
                            ' list was built first.
                            x.Dispose()
                        Next

                        intMixed_smart_slide = 2
                    Else
                        tabpMixed_smart_slide_2.SuspendLayout()
                        Call load_mixed_smart_slide(modShared.StrCompany_id, modShared.StrCompany_key, AlAttention(intSlide), intMixed_smart_slide, IntSlide_show_id)
                        tabAttention.SelectedTab = tabpMixed_smart_slide_2
                        tabpMixed_smart_slide_2.ResumeLayout()

                        'dispose all existing controls
                        '==============================
                        System.Windows.Forms.Application.DoEvents()

                        ' Mirror of the branch above: panel 2 is now shown, and panel 1's leftover
                        ' controls are collected by the same rules.
                        For Each Ctrl As Control In tlpMixed_smart_mode_1.Controls
                            If Ctrl.GetType().ToString() = "System.Windows.Forms.TableLayoutPanel" Then
                                For Each sCtrl As Control In Ctrl.Controls
                                    If sCtrl.GetType().ToString() <> "System.Windows.Forms.Label" Then
                                        arlControls_to_dispose.Add(sCtrl)
                                    End If
                                Next
                            Else
                                arlControls_to_dispose.Add(Ctrl)
                            End If
                        Next

                        'dispose
                        For Each x As Control In arlControls_to_dispose
                            x.Dispose()

                        Next
                        ' A collection is forced here in this branch; the end of the method forces
                        ' one again for every slide.
                        System.GC.Collect()

                        intMixed_smart_slide = 1
                    End If
                    arlControls_to_dispose = Nothing
                Case Else
                    ' An unknown slide type leaves the previous tab on screen and only marks the
                    ' change as failed.
                    BolNetwork = False 'error
            End Select

            'Change the screen update interval to the current slide value
            tmrScreen_update_60_sec.Interval = (AlAttention(intSlide).Slide_duration * 1000)
        Catch ex As Exception
            logg("Error in change_slide, get slide info(): " & ex.Message & vbNewLine & ex.StackTrace)
            ' Only company id "1001" gets a message box; every other company only gets the log
            ' entry.
            If StrCompany_id = "1001" Then MsgBox(ex.Message)
            BolNetwork = False
            bolSlide_change_in_progress = False
        End Try

        Try
            ' Advancing happens even when the display step failed, so a broken slide is passed
            ' over rather than retried forever.
            intSlide = intSlide + 1

            ' Wraps to the first slide. Example with 5 slides: index 4 becomes 5, which is not
            ' below 5, so it goes back to 0.
            If intSlide >= intNumber_of_slides Then intSlide = 0

            ' The next slide is preloaded while the current one is visible. The counter was
            ' already flipped in the display step, so the browser chosen here is the one that
            ' slide will be shown in.
            If AlAttention(intSlide).Slide_type_id = 6 Then 'webpage
                If intWebpage = 1 Then
                    wbrPage1.Navigate(AlAttention(intSlide).Webaddress)
                    wbrPage1.Visible = True
                    wbrPage1.Refresh()
                ElseIf intWebpage = 2 Then
                    wbrPage2.Navigate(AlAttention(intSlide).Webaddress)
                    wbrPage2.Visible = True
                    wbrPage2.Refresh()
                End If

            End If

            ' Same preload for dynamic slides: the tab number given to tabpDynamic_load is the one
            ' case 11 will select on the next call.
            If AlAttention(intSlide).Slide_type_id = 11 Then 'Dynamic slides
                If intDynamic = 1 Then
                    Call tabpDynamic_load(AlAttention(intSlide), 1)
                    lblMessage.Refresh()
                ElseIf intDynamic = 2 Then
                    Call tabpDynamic_load(AlAttention(intSlide), 2)
                    lblMessage.Refresh()
                End If
            End If
            System.Windows.Forms.Application.DoEvents()

        Catch ex As Exception
            ' Logs the list count so an index past the end can be seen against
            ' intNumber_of_slides.
            logg("Error in change_slide(): " & ex.Message & vbNewLine & "Arraylist count = " & AlAttention.Count.ToString)
            BolNetwork = False
            bolSlide_change_in_progress = False
        End Try

        System.GC.Collect()
        bolSlide_change_in_progress = False
    End Sub

    ''' <summary>
    ''' Builds a mixed smart slide into panel 1 or 2 from a web service dataset. Each table in the
    ''' dataset gives one item, and config_no decides the grid layout and which cell spans several
    ''' columns.
    ''' </summary>
    Private Sub load_mixed_smart_slide(strCompany_id As String, strCompany_key As String, slide As Attention_slide_show, tabPage_no As Integer, Optional slide_show_id As Integer = 0)

        Dim ds As New DataSet
        Dim intPos As Integer = 1
        Dim intConfig_no As Integer


        Try
            ds = objws.fensavo_attention_get_mixed_mode_slide(strCompany_id, strCompany_key, slide.Slide_id)

            If ds_is_valid(ds) Then
                ' config_no comes from the first row of the first table, with DBNull becoming 1.
                ' IIf evaluates both arms, but reading the field is harmless even when it is null.
                intConfig_no = IIf(IsDBNull(ds.Tables(0).Rows(0)("config_no")), 1, ds.Tables(0).Rows(0)("config_no"))
                If tabPage_no = 1 Then
                    ' The target panel is emptied before its layout is rebuilt, so items from the
                    ' slide it showed two changes ago do not remain.
                    Call clear_and_dispose_controls(tlpMixed_smart_mode_1)
                    Call setup_table_layout_panel(tlpMixed_smart_mode_1, intConfig_no)
                Else
                    Call clear_and_dispose_controls(tlpMixed_smart_mode_2)
                    Call setup_table_layout_panel(tlpMixed_smart_mode_2, intConfig_no)
                End If
            Else
                ' With no usable data the panel is still emptied, so stale items are not shown,
                ' and the method returns. change_slide still selects the tab.
                If tabPage_no = 1 Then
                    Call clear_and_dispose_controls(tlpMixed_smart_mode_1)
                Else
                    Call clear_and_dispose_controls(tlpMixed_smart_mode_2)
                End If
                logg("No data when trying to fetch mixed_mode_slide-data, exiting ....")
                Exit Sub

            End If

            ' Each table yields exactly one item, built from its first row. Positions are 1-based
            ' and increase per table, so three tables fill positions 1, 2 and 3.
            For Each dt As DataTable In ds.Tables
                If tabPage_no = 1 Then
                    Call load_mixed_smart_slide_item(dt.Rows(0), tlpMixed_smart_mode_1, intPos, slide, True, 0, "", intPos, intConfig_no, slide_show_id)
                Else
                    Call load_mixed_smart_slide_item(dt.Rows(0), tlpMixed_smart_mode_2, intPos, slide, True, 0, "", intPos, intConfig_no, slide_show_id)
                End If

                intPos = intPos + 1
            Next

            ds = Nothing

            Dim tablayoutpos As Control = Nothing
            Dim tlp_to_use As TableLayoutPanel
            If tabPage_no = 1 Then
                tlp_to_use = tlpMixed_smart_mode_1
            Else
                tlp_to_use = tlpMixed_smart_mode_2
            End If

            'Create the config
            Select Case intConfig_no
                ' After placement, one control is widened to span columns. GetControlFromPosition
                ' takes column then row: config 3 stretches the control at column 0, row 1 over 2
                ' columns, and config 41 stretches the same cell over 3. Unlisted configs leave
                ' tablayoutpos Nothing and change no span.
                Case 3
                    tablayoutpos = tlp_to_use.GetControlFromPosition(0, 1)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 2)
                Case 31
                    tablayoutpos = tlp_to_use.GetControlFromPosition(0, 0)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 2)
                Case 41
                    tablayoutpos = tlp_to_use.GetControlFromPosition(0, 1)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 3)
                Case 42
                    tablayoutpos = tlp_to_use.GetControlFromPosition(0, 0)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 3)
                Case 5
                    tablayoutpos = tlp_to_use.GetControlFromPosition(1, 0)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 2)
                Case 51
                    tablayoutpos = tlp_to_use.GetControlFromPosition(0, 0)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 2)
                Case 52
                    tablayoutpos = tlp_to_use.GetControlFromPosition(1, 1)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 2)
                Case 53
                    tablayoutpos = tlp_to_use.GetControlFromPosition(0, 1)
                    tlp_to_use.SetColumnSpan(tablayoutpos, 2)
            End Select

            ' Bringing the widened control to the front lets it draw over the cells it now spans.
            If Not IsNothing(tablayoutpos) Then
                tablayoutpos.BringToFront()
                tablayoutpos.Refresh()
            End If
        Catch ex As Exception
            ' Errors are only logged; the caller continues and shows the tab with whatever was
            ' built.
            logg("Errors occurred in load_mixed_smart_slide, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Empties a panel and disposes every former child, while leaving the header labels of nested
    ''' panels undisposed.
    ''' </summary>
    Private Sub clear_and_dispose_controls(tlp As TableLayoutPanel)
        ' For an empty panel the upper bound is -1, which gives a zero-length array, so the loop
        ' below does nothing. The copy is taken because Clear empties the collection being read.
        Dim arrControls(tlp.Controls.Count - 1) As Control
        tlp.Controls.CopyTo(arrControls, 0)
        tlp.Controls.Clear()
        For Each c As Control In arrControls
            ' A nested panel's labels are the form's own header labels, used again by the next slide.
            If TypeOf c Is TableLayoutPanel Then
                ' Walks backwards so RemoveAt does not shift indices still to be visited. Taking
                ' the labels out before c.Dispose keeps them from being disposed along with their
                ' parent.
                For i As Integer = c.Controls.Count - 1 To 0 Step -1
                    If TypeOf c.Controls(i) Is Label Then c.Controls.RemoveAt(i)
                Next
            End If
            c.Dispose()
        Next
    End Sub
    '=======================================================================================================================================
End Class
