' Loads the log-book form and builds its left-hand tool strip, whose buttons either switch the
' log-book list to another view or open the new-post tab. Every entry point follows the same
' pattern. It reads a required user-type level from check_security and compares it with the
' client's Usertype. It then resets the shared filter variables and the list-mode number, and
' calls log_book_filter (and usually load_log_book_list) before rebuilding the menu and selecting
' combobox values and a tab. The filter values must be set before log_book_filter runs, because
' strFilter1–5, bolFilter, strLog_book_department and intChoosen_log_book_list are shared
' variables rather than arguments.
Imports Microsoft.Office.Interop
Partial Public Class frmLog_book
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the form can handle the factory's events with Handles clauses; it
    ''' stays Nothing until the very end of Load.
    ''' </summary>
    Private WithEvents rfReportFactory As clsReportFactory

    Private Sub frmLog_book_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Both thresholds default to -1, so when security checks are off any Usertype of -1 or
        ' more passes the view and the edit checks.
        Dim intLog_book_view As Integer = -1
        Dim intLog_book_post As Integer = -1

        StrSite = "View Log book"
        ' check_security takes the site name from StrSite, so StrSite is set before each call;
        ' after this block it holds "Edit Log book".
        If bolCheck_security = True Then
            intLog_book_view = check_security(StrSite)
            StrSite = "Edit Log book"
            intLog_book_post = check_security(StrSite)
        End If

        ' Raises the background and logo above the designer controls; the tool strip built next is
        ' brought in front of them afterwards.
        picBackground.BringToFront()
        picLogga.BringToFront()

        translate_form()
        load_category_array()
        create_img_to_meny()

        ' The first menu build happens before the view check, so the strip is shown even to users
        ' who fail it.
        create_log_book_meny("Log Book")

        lblVersion.Text = StrVersion

        ' Example: a view threshold of 3 with Usertype 2 skips this whole block, so no list is
        ' loaded and the save buttons are not disabled here; the edit check below then decides
        ' them.
        If frmClient.usClient.Usertype >= intLog_book_view Then
            lblMessage.Text = tlFensavo.Tl(470)
            ' Lets pending window messages run so the loading text in lblMessage is painted before
            ' the list load starts.
            Application.DoEvents()

            'default startup what department does the user log in to?
            strLog_book_department = frmClient.usClient.Default_department
            ' With the new-post flag set, the list uses mode 4 with filter5 "1", filter2 set to
            ' the chosen machine id and bolFilter True; otherwise it uses mode 2 and leaves the
            ' filters as they are.
            If frmClient.bolLog_book_show_number_of_new_posts = True Then
                intChoosen_log_book_list = 4 'show new posts new_post (used to display text in datagridview)
                strFilter5 = "1"
                strFilter2 = frmClient.usClient.Chosen_machine_id
                bolFilter = True
            Else
                intChoosen_log_book_list = 2 'show all_new posts (used to display text in datagridview)
            End If
            ' log_book_filter reads the filter variables set just above, and load_log_book_list
            ' follows it, so this order must be kept.
            log_book_filter()
            load_log_book_list()


            load_location()
            load_location_detail()

            load_status(cmbNew_status)
            fill_tool_combobox(cmbNew_tool, True, strLog_book_department)

            ' Rebuilds the strip; create_log_book_meny disposes the previous one first, so only
            ' one strip stays on the form.
            create_log_book_meny("Log Book")

            choose_value_in_combobox(cmbLog_book_filter2, strLog_book_department)

            ' These selections run after the department was chosen above, so on
            ' cmbLog_book_filter2 the machine id replaces the department choice.
            If frmClient.bolLog_book_show_number_of_new_posts = True Then
                choose_value_in_combobox(cmbLog_book_filter5, strFilter5)
                choose_value_in_combobox(cmbLog_book_filter2, strFilter2)
            End If

            tabLog_book.SelectTab(tabpLog_book)

            ' Save buttons start disabled and are enabled again below only when the edit threshold
            ' is met.
            btnNew_save.Enabled = False
            btnNew_time_save.Enabled = False
            btnNew_material_save.Enabled = False

            btnLog_book_print_list.Visible = False


        End If

        ' The edit check is independent of the view check. On failure the message shows the
        ' required level next to the user's level, e.g. 5 and 2.
        If frmClient.usClient.Usertype >= intLog_book_post Then
            btnNew_save.Enabled = True
            btnNew_time_save.Enabled = True
            btnNew_material_save.Enabled = True
        Else
            MsgBox(tlFensavo.Tl(286) & " " & intLog_book_post & vbNewLine & tlFensavo.Tl(287) & " " & frmClient.usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
        End If

        ' With network and no StrMessage the label is cleared. Any non-empty StrMessage is shown
        ' whatever the network state. With no network and no message, text 469 is shown.
        If BolNetwork = True And StrMessage = "" Then
            lblMessage.Text = ""
        ElseIf StrMessage <> "" Then
            lblMessage.Text = StrMessage
        Else 'no contact 
            lblMessage.Text = tlFensavo.Tl(469)
        End If

        ' Created last, using usFensavo.dataManager, so the factory exists only once the rest of
        ' Load has finished.
        rfReportFactory = New clsReportFactory(usFensavo.dataManager)

    End Sub

    ''' <summary>
    ''' Builds a new vertical tool strip on each call; only the "Log Book" case fills it, with a New
    ''' button, a Show drop-down of list views and a Report drop-down.
    ''' </summary>
    Private Sub create_log_book_meny(tabpLog As String)

        Dim toolStripSeparator1 As New ToolStripSeparator
        Dim toolStripSeparator2 As New ToolStripSeparator

        Try

            ' Disposing the old strip also removes it from the form's Controls, so repeated calls
            ' do not stack strips on top of each other.
            If IsNothing(tsLog_book) = False Then
                tsLog_book.Dispose()

            End If


            tsLog_book = New ToolStrip
            tsLog_book.Name = "tsLog_book"
            tsLog_book.Dock = System.Windows.Forms.DockStyle.None
            ' Fixed position and size without docking; with VerticalStackWithOverflow, items that
            ' do not fit in the 300-pixel height move to the overflow.
            tsLog_book.Location = New Point((3), (90))
            tsLog_book.AutoSize = False
            tsLog_book.Size = New Size((160), (300))
            tsLog_book.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow

            ' Added to the form and then raised so it draws above picBackground and picLogga,
            ' which Load brought forward.
            Me.Controls.AddRange(New System.Windows.Forms.ToolStrip() {Me.tsLog_book})

            Me.tsLog_book.BringToFront()

            ' Any value other than "Log Book" leaves the freshly created strip without items.
            Select Case tabpLog
                Case "Log Book"


                    ' The button fields are WithEvents, so each assignment of a new button
                    ' attaches the Handles methods in this class; click handling keeps working
                    ' after every rebuild.
                    tsbtnNew = New System.Windows.Forms.ToolStripButton
                    tsbtnNew.Name = "tsbtnNew"
                    tsbtnNew.Text = tlFensavo.Tl(515)
                    tsbtnNew.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnNew.Image = imgNew

                    ' Drop-down buttons own a separate ToolStripDropDown whose items open to the
                    ' right of the vertical strip.
                    tsddShow = New System.Windows.Forms.ToolStripDropDown
                    tsbtnShow = New System.Windows.Forms.ToolStripDropDownButton
                    tsbtnShow.DropDown = tsddShow
                    tsbtnShow.DropDownDirection = ToolStripDropDownDirection.Right

                    tsbtnShow.Name = "tsbtnShow"
                    tsbtnShow.Text = tlFensavo.Tl(516)
                    tsbtnShow.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow.Image = imgShow

                    tsbtnShow_all_new = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_all_new.Name = "tsbtnShow_all_new"
                    tsbtnShow_all_new.Text = tlFensavo.Tl(694)
                    tsbtnShow_all_new.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_all_new.Image = imgShow

                    tsbtnShow_machine = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_machine.Name = "tsbtnShow_machine"
                    tsbtnShow_machine.Text = tlFensavo.Tl(695)
                    tsbtnShow_machine.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_machine.Image = imgShow

                    tsbtnShow_not_ready = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_not_ready.Name = "tsbtnShow_not_ready"
                    tsbtnShow_not_ready.Text = tlFensavo.Tl(696)
                    tsbtnShow_not_ready.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_not_ready.Image = imgShow

                    tsbtnShow_ready = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_ready.Name = "tsbtnShow_ready"
                    tsbtnShow_ready.Text = tlFensavo.Tl(715)
                    tsbtnShow_ready.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_ready.Image = imgShow

                    tsbtnShow_time = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_time.Name = "tsbtnShow_time"
                    tsbtnShow_time.Text = tlFensavo.Tl(697)
                    tsbtnShow_time.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_time.Image = imgShow

                    tsbtnShow_mine = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_mine.Name = "tsbtnShow_mine"
                    tsbtnShow_mine.Text = tlFensavo.Tl(720)
                    tsbtnShow_mine.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_mine.Image = imgShow

                    tsbtnTool = New System.Windows.Forms.ToolStripButton
                    tsbtnTool.Name = "tsbtnTool"
                    ' The caption joins two translated texts with a space.
                    tsbtnTool.Text = tlFensavo.Tl(516) & " " & tlFensavo.Tl(704)
                    tsbtnTool.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnTool.Image = imgShow

                    tsbtnShow_automation = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_automation.Name = "tsbtnShow_automation"
                    tsbtnShow_automation.Text = tlFensavo.Tl(516) & " " & tlFensavo.Tl(872)
                    tsbtnShow_automation.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_automation.Image = imgShow


                    tsddShow = New System.Windows.Forms.ToolStripDropDown
                    tsbtnShow = New System.Windows.Forms.ToolStripDropDownButton
                    tsbtnShow.DropDown = tsddShow
                    tsbtnShow.DropDownDirection = ToolStripDropDownDirection.Right

                    tsbtnShow.Name = "tsbtnShow"
                    tsbtnShow.Text = tlFensavo.Tl(516)
                    tsbtnShow.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow.Image = imgShow


                    tsbtnShow_all_new = New System.Windows.Forms.ToolStripButton
                    tsbtnShow_all_new.Name = "tsbtnShow_all_new"
                    tsbtnShow_all_new.Text = tlFensavo.Tl(694)
                    tsbtnShow_all_new.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnShow_all_new.Image = imgShow

                    ' This array sets the visible order of the Show menu, so "ready" appears after
                    ' "time" even though it is created before it.
                    Me.tsddShow.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnShow_all_new, Me.tsbtnShow_machine, Me.tsbtnShow_not_ready, Me.tsbtnShow_time, Me.tsbtnShow_ready, Me.tsbtnShow_mine, Me.tsbtnTool, Me.tsbtnShow_automation})

                    tsddReport = New System.Windows.Forms.ToolStripDropDown
                    tsbtnReport = New System.Windows.Forms.ToolStripDropDownButton
                    tsbtnReport.DropDown = tsddReport
                    tsbtnReport.DropDownDirection = ToolStripDropDownDirection.Right

                    ' Captions and images come from translated texts and the form's image fields,
                    ' which must be set before the menu is built.
                    tsbtnReport.Name = "tsbtnShow"
                    tsbtnReport.Text = tlFensavo.Tl(34)
                    tsbtnReport.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnReport.Image = imgReport

                    tsbtnReport_location = New System.Windows.Forms.ToolStripButton
                    tsbtnReport_location.Name = "tsbtnReport_location"
                    tsbtnReport_location.Text = tlFensavo.Tl(573)
                    tsbtnReport_location.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnReport_location.Image = imgReport

                    tsbtnReport_status = New System.Windows.Forms.ToolStripButton
                    tsbtnReport_status.Name = "tsbtnReport_status"
                    tsbtnReport_status.Text = tlFensavo.Tl(773)
                    tsbtnReport_status.ImageAlign = ContentAlignment.MiddleLeft
                    tsbtnReport_status.Image = imgReport

                    ' The Report drop-down holds two entries, location and status.
                    tsddReport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnReport_location, Me.tsbtnReport_status})

                    ' Top-level order is New, separator, Show, separator, Report. The separators
                    ' are new objects on each call because each call builds a fresh strip.
                    tsLog_book.Items.Add(tsbtnNew)
                    tsLog_book.Items.Add(toolStripSeparator1)
                    tsLog_book.Items.Add(tsbtnShow)
                    tsLog_book.Items.Add(toolStripSeparator2)
                    tsLog_book.Items.Add(tsbtnReport)

                Case "New"


            End Select

        Catch ex As Exception
            ' Errors are only logged, so a failure part way through can leave the strip partly
            ' filled.
            logg("Error log_book, create_log_book_meny, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opening a new post is gated by the "Edit Log book" threshold, not the view threshold.
    ''' </summary>
    Public Sub tsbtnNew_Click(sender As Object, e As System.EventArgs) Handles tsbtnNew.Click

        Dim intLog_book_view As Integer = -1

        Try
            StrSite = "Edit Log book"
            If bolCheck_security = True Then
                intLog_book_view = check_security(StrSite)
            End If

            If frmClient.usClient.Usertype >= intLog_book_view Then

                ' Clears the five filter strings and bolFilter, but unlike the show handlers it
                ' leaves the category and tool ranges and the department as they were.
                strFilter1 = ""
                strFilter2 = ""
                strFilter3 = ""
                strFilter4 = ""
                strFilter5 = ""
                bolFilter = False

                ' bolNew marks new-post mode, and -1 clears any currently selected post.
                bolNew = True
                intChoosen_log_book = -1

                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()

                ' Fills the new-post tab with blank values before the tab switch, so the page is
                ' ready when it is shown.
                load_new_log_book("", "", 99, "", "", "", "", "", "", "", "", "", "", "", "", "-", "")

                create_log_book_meny("Log Book")

                lbllog_book_new.Text = tlFensavo.Tl(515)
                lblNew_location.Text = tlFensavo.Tl(573)
                lblNew_location_detail.Text = tlFensavo.Tl(573) & " " & tlFensavo.Tl(66)

                ' Labels are set after the menu rebuild, then the new-post page is selected.
                tabLog_book.SelectTab(tabpNew)
            Else
                MsgBox(tlFensavo.Tl(286) & " " & intLog_book_view & vbNewLine & tlFensavo.Tl(287) & " " & frmClient.usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
            End If

            ' Same status rule as in Load: StrMessage wins if set, otherwise the network state
            ' decides between blank and text 469.
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else 'no contact 
                lblMessage.Text = tlFensavo.Tl(469)
            End If

        Catch ex As Exception
            logg("Error log_book, tsbtnNew_click(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets every list filter, including the category and tool ranges, and returns the department
    ''' to the user's default before showing the mode-2 list.
    ''' </summary>
    Public Sub tsbtnShow_all_new_Click(sender As Object, e As System.EventArgs) Handles tsbtnShow_all_new.Click
        'show log book

        Dim intLog_book_view As Integer = -1

        Try
            StrSite = "View Log book"
            If bolCheck_security = True Then
                intLog_book_view = check_security(StrSite)
            End If

            If frmClient.usClient.Usertype >= intLog_book_view Then


                btnLog_book_print_list.Visible = False

                strFilter1 = ""
                strFilter2 = ""
                strFilter3 = ""
                strFilter4 = ""
                strFilter5 = ""
                strLog_book_category_from = ""
                strLog_book_category_to = ""
                strLog_book_tool_from = ""
                strLog_book_tool_to = ""
                strLog_book_department = frmClient.usClient.Default_department
                bolFilter = False

                ' -1 clears any post selected in the grid before the list is reloaded.
                intChoosen_log_book = -1

                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()

                ' Mode 2 is the same list Load shows when the new-post flag is off.
                intChoosen_log_book_list = 2 'show all_new posts (used to display text in datagridview)
                log_book_filter()

                load_log_book_list()

                create_log_book_meny("Log Book")


                ' Runs after the menu rebuild and re-selects the default department in the second
                ' filter combobox.
                choose_value_in_combobox(cmbLog_book_filter2, strLog_book_department)

                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) & " " & intLog_book_view & vbNewLine & tlFensavo.Tl(287) & " " & frmClient.usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
            End If

            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else 'no contact 
                lblMessage.Text = tlFensavo.Tl(469)
            End If

        Catch ex As Exception
            logg("Error log_book, tsbtnShow_all_new_click(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the mode-4 view with all filters cleared, including strLog_book_machine, and leaves
    ''' the grid empty.
    ''' </summary>
    Public Sub tsbtnShow_machine_Click(sender As Object, e As System.EventArgs) Handles tsbtnShow_machine.Click
        'show log book

        Dim intLog_book_view As Integer = -1

        Try
            StrSite = "View Log book"
            If bolCheck_security = True Then
                intLog_book_view = check_security(StrSite)
            End If

            If frmClient.usClient.Usertype >= intLog_book_view Then

                StrSite = "View Log book"
                If bolCheck_security = True Then
                    intLog_book_view = check_security(StrSite)
                End If

                If frmClient.usClient.Usertype >= intLog_book_view Then

                    btnLog_book_print_list.Visible = False

                    strFilter1 = ""
                    strFilter2 = ""
                    strFilter3 = ""
                    strFilter4 = ""
                    strFilter5 = ""
                    strLog_book_category_from = ""
                    strLog_book_category_to = ""
                    strLog_book_tool_from = ""
                    strLog_book_tool_to = ""
                    strLog_book_machine = ""
                    strLog_book_department = frmClient.usClient.Default_department
                    bolFilter = False

                    intChoosen_log_book = -1

                    lblMessage.Text = tlFensavo.Tl(470)
                    Application.DoEvents()

                    ' Mode 4 is the mode Load uses for new posts, but here filter2 and filter5
                    ' stay empty and bolFilter is False.
                    intChoosen_log_book_list = 4 'show new_post posts (used to display text in datagridview)
                    log_book_filter()
                    ' The grid is unbound and this handler makes no list load, so it stays empty
                    ' after this click.
                    dgvLog_book.DataSource = Nothing


                    create_log_book_meny("Log Book")

                    ' Unlike the all-new view, filter2 gets a text built from two translated
                    ' strings and the department goes into filter3.
                    choose_value_in_combobox(cmbLog_book_filter2, tlFensavo.Tl(570) & " " & tlFensavo.Tl(931))
                    choose_value_in_combobox(cmbLog_book_filter3, strLog_book_department)

                    tabLog_book.SelectTab(tabpLog_book)

                Else
                    MsgBox(tlFensavo.Tl(286) & " " & intLog_book_view & vbNewLine & tlFensavo.Tl(287) & " " & frmClient.usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            Else
                MsgBox(tlFensavo.Tl(286) & " " & intLog_book_view & vbNewLine & tlFensavo.Tl(287) & " " & frmClient.usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
            End If

            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else 'no contact 
                lblMessage.Text = tlFensavo.Tl(469)
            End If

        Catch ex As Exception
            logg("Error log_book, tsbtnShow_machine_click(), " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows list mode 1 after clearing all filters, including strLog_book_employee, and resetting
    ''' the department to the user's default.
    ''' </summary>
    Public Sub tsbtnShow_not_ready_Click(sender As Object, e As System.EventArgs) Handles tsbtnShow_not_ready.Click

        Dim intLog_book_view As Integer = -1

        Try
            StrSite = "View Log book"
            If bolCheck_security = True Then
                intLog_book_view = check_security(StrSite)
            End If

            If frmClient.usClient.Usertype >= intLog_book_view Then

                btnLog_book_print_list.Visible = False

                strFilter1 = ""
                strFilter2 = ""
                strFilter3 = ""
                strFilter4 = ""
                strFilter5 = ""
                strLog_book_category_from = ""
                strLog_book_category_to = ""
                strLog_book_tool_from = ""
                strLog_book_tool_to = ""
                strLog_book_employee = ""
                strLog_book_department = frmClient.usClient.Default_department
                bolFilter = False

                intChoosen_log_book = -1

                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()

                ' Mode 1 is set before log_book_filter, and the list is loaded right after, so the
                ' grid shows this view at once.
                intChoosen_log_book_list = 1
                log_book_filter()
                load_log_book_list()

                create_log_book_meny("Log Book")


                ' Selections are made after the menu rebuild: filter2 gets translated text 570 and
                ' filter3 the default department, the same layout as the machine view.
                choose_value_in_combobox(cmbLog_book_filter2, tlFensavo.Tl(570))
                choose_value_in_combobox(cmbLog_book_filter3, strLog_book_department)

                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) & " " & intLog_book_view & vbNewLine & tlFensavo.Tl(287) & " " & frmClient.usClient.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
            End If

            ' The same three-way status message is repeated at the end of every handler, whether
            ' or not the permission check passed.
            If BolNetwork = True And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else 'no contact 
                lblMessage.Text = tlFensavo.Tl(469)
            End If

        Catch ex As Exception
            logg("Error log_book, tsbtnShow_not_ready_click(), " & ex.Message)
        End Try

    End Sub

End Class 'frmLog_book
