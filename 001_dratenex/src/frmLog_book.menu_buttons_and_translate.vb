' Handles the log book toolbar buttons. Each button checks the user's access for the "View Log
' book" site, resets the shared filter fields, sets a list mode and shows the log book tab or a
' report tab. The file also loads the menu images, translates the form captions and clears the
' new-entry fields. The handlers share form-level state: the strFilter fields, the strLog_book_*
' range fields, bolFilter, intChoosen_log_book and intChoosen_log_book_list. That state must be
' set before log_book_filter and load_log_book_list are called. Each handler ends by setting
' lblMessage from BolNetwork and StrMessage, and it logs any exception through logg instead of
' raising it.
Imports System.IO

Partial Class frmLog_book
    Inherits System.Windows.Forms.Form

    Sub tsbtnShow_time_Click(sender As Object, e As EventArgs) Handles tsbtnShow_time.Click

        ' Starts at -1 so that, when BolCheck_security is off and check_security is skipped, any
        ' user type of -1 or more passes the check below.
        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            ' Access is granted when the user's type is at least the level returned for the site.
            ' Otherwise the message box shows the required level and the user's type, and the
            ' filters, grid and tabs are left as they were.
            If frmClient.usClient.Usertype >= securitylevel Then
                ' Clears every filter and range left by an earlier view, sets the hour value to 24
                ' and sets the department to the user's default department, so this view never
                ' inherits another view's filters.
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
                dblLog_book_hours = 24
                strLog_book_department = frmClient.usClient.Default_department
                ' Resets bolFilter and sets the chosen log book to -1, so no earlier choice
                ' carries into the newly loaded list.
                bolFilter = False
                intChoosen_log_book = -1
                lblMessage.Text = tlFensavo.Tl(470)
                ' DoEvents lets the label repaint with the waiting text before the filter and list
                ' loads, which run on the UI thread and would otherwise block painting.
                Application.DoEvents()
                ' List mode 3 is set before log_book_filter and load_log_book_list run, so both
                ' calls see it. The other list handlers use 5, 6, 7 and 8.
                intChoosen_log_book_list = 3
                dblLog_book_hours = 24
                log_book_filter()
                load_log_book_list()
                create_log_book_meny("Log Book")
                ' The hour box and the department combo are filled after the menu is built, so the
                ' visible filters match the values the list was loaded with. The Integer 24 is
                ' converted to text on assignment.
                txtLog_book_filter1.Text = 24
                Choose_value_in_combobox(cmbLog_book_filter3, strLog_book_department)
                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            ' Runs after either branch: the label is blank when BolNetwork is set and StrMessage
            ' is empty, shows StrMessage whenever it is set, and otherwise shows text entry 469.
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            ' The exception is logged and swallowed, so the form stays open with whatever state
            ' was set before the failure.
            logg("Error log_book, tsbtnShow_time_click(), " + ex.Message)
        End Try
    End Sub

    Sub tsbtnShow_ready_Click(sender As Object, e As EventArgs) Handles tsbtnShow_ready.Click
        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            If frmClient.usClient.Usertype >= securitylevel Then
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
                ' Unlike the time view, this one also clears the employee filter and does not set
                ' the hour value, leaving dblLog_book_hours as the previous view set it.
                strLog_book_employee = ""
                strLog_book_department = frmClient.usClient.Default_department
                bolFilter = False
                intChoosen_log_book = -1
                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()
                ' List mode 5 is set before the filter and list loads. Afterwards the second
                ' filter combo is set to text entry 570 and the department combo to the default
                ' department.
                intChoosen_log_book_list = 5
                log_book_filter()
                load_log_book_list()
                create_log_book_meny("Log Book")
                Choose_value_in_combobox(cmbLog_book_filter2, tlFensavo.Tl(570))
                Choose_value_in_combobox(cmbLog_book_filter3, strLog_book_department)
                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error log_book, tsbtnShow_ready_click(), " + ex.Message)
        End Try
    End Sub

    Sub tsbtnShow_mine_Click(sender As Object, e As EventArgs) Handles tsbtnShow_mine.Click
        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            If frmClient.usClient.Usertype >= securitylevel Then
                btnLog_book_print_list.Visible = False
                strFilter1 = ""
                strFilter2 = ""
                strFilter3 = ""
                strFilter4 = ""
                strFilter5 = ""
                ' This view keeps the category, tool and department ranges from the previous view
                ' and sets the status to "All" instead.
                strLog_book_status = "All"
                bolFilter = False
                intChoosen_log_book = -1
                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()
                intChoosen_log_book_list = 6
                log_book_filter()
                load_log_book_list()
                create_log_book_meny("Log Book")
                ' The first filter combo is chosen by the text of entries 570 and 931 joined by a
                ' space, after the list for mode 6 has loaded.
                Choose_value_in_combobox(cmbLog_book_filter1, tlFensavo.Tl(570) + " " + tlFensavo.Tl(931))
                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error log_book, tsbtnShow_mine_click(), " + ex.Message)
        End Try
    End Sub

    Sub tsbtnTool_Click(sender As Object, e As EventArgs) Handles tsbtnTool.Click

        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            If frmClient.usClient.Usertype >= securitylevel Then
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
                bolFilter = False
                intChoosen_log_book = -1
                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()
                ' Mode 7 does not call load_log_book_list. Instead the filters are built, the tool
                ' range is read back and the grid is unbound.
                intChoosen_log_book_list = 7
                log_book_filter()
                ' The tool range is read after log_book_filter has run, so it takes whatever the
                ' second and fifth filter combos hold once that call has filled them.
                strLog_book_tool_from = get_value_in_combobox(cmbLog_book_filter2)
                strLog_book_tool_to = get_value_in_combobox(cmbLog_book_filter5)
                ' Unbinding the grid leaves it empty until a list is explicitly requested, so rows
                ' from the previous view are not shown under the new filters.
                dgvLog_book.DataSource = Nothing
                create_log_book_meny("Log Book")
                Choose_value_in_combobox(cmbLog_book_filter3, strLog_book_department)
                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error log_book, tsbtnTool_click(), " + ex.Message)
        End Try
    End Sub

    Sub tsbtnShow_automation_Click(sender As Object, e As EventArgs) Handles tsbtnShow_automation.Click
        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            If frmClient.usClient.Usertype >= securitylevel Then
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
                ' Also clears the machine filter and resets the department to the user's default
                ' before the filter setup for mode 8.
                strLog_book_machine = ""
                strLog_book_department = frmClient.usClient.Default_department
                bolFilter = False
                intChoosen_log_book = -1
                lblMessage.Text = tlFensavo.Tl(470)
                Application.DoEvents()
                intChoosen_log_book_list = 8
                log_book_filter()
                ' Like the tool view, mode 8 builds the filters and unbinds the grid without
                ' loading a list.
                dgvLog_book.DataSource = Nothing
                create_log_book_meny("Log Book")
                Choose_value_in_combobox(cmbLog_book_filter2, tlFensavo.Tl(570) + " " + tlFensavo.Tl(931))
                Choose_value_in_combobox(cmbLog_book_filter3, strLog_book_department)
                tabLog_book.SelectTab(tabpLog_book)
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            ' The logged method name is the text given here, not the name of this handler.
            logg("Error log_book, tsbtnTool_click(), " + ex.Message)
        End Try
    End Sub

    Sub tsbtnReport_location_Click(sender As Object, e As EventArgs) Handles tsbtnReport_location.Click

        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            If frmClient.usClient.Usertype >= securitylevel Then
                lblMessage.Text = tlFensavo.Tl(470)
                ' Clears the report location inputs before loading them, then switches to that
                ' tab. The log book filter fields are left untouched.
                empty_report_location()
                load_report_location()
                tabLog_book.SelectTab(tabpReport_location)
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error log_book, tsbtnReport_location_Click(), " + ex.Message)
        End Try
    End Sub

    Sub tsbtnReport_status_Click(sender As Object, e As EventArgs) Handles tsbtnReport_status.Click
        Dim securitylevel As Integer = -1
        Try
            StrSite = "View Log book"
            If BolCheck_security Then
                securitylevel = check_security(StrSite)
            End If
            If frmClient.usClient.Usertype >= securitylevel Then
                lblMessage.Text = tlFensavo.Tl(470)
                empty_report_list()
                load_report_list()
                tabLog_book.SelectTab(tabpReport_list)
                ' The report named log_book_list is selected and its selection viewer loaded after
                ' the report list tab is shown, so the viewer is ready before it is embedded
                ' below.
                rfReportFactory.selectReport("log_book_list")
                rfReportFactory.loadSelectedReportSelection()
                ' The viewer is embedded only if it exists, is not disposed and is not already
                ' inside the group box, so repeated clicks keep one instance and leave its layout
                ' alone.
                If rfReportFactory.ucReportSelectionViewer IsNot Nothing AndAlso CType(rfReportFactory.ucReportSelectionViewer, Control).IsDisposed = False AndAlso gpbReport_status.Controls.Contains(CType(rfReportFactory.ucReportSelectionViewer, Control)) = False Then

                    CType(rfReportFactory.ucReportSelectionViewer, Control).Location = New Point(3, 6)
                    ' Example: a group box 200 high gives a viewer 191 high starting at 6, which
                    ' leaves 3 pixels below it. Anchoring top and bottom keeps that gap when the
                    ' box resizes, while anchoring only left keeps the width fixed.
                    CType(rfReportFactory.ucReportSelectionViewer, Control).Height = gpbReport_status.Height - 9
                    CType(rfReportFactory.ucReportSelectionViewer, Control).Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
                    gpbReport_status.Controls.Add(CType(rfReportFactory.ucReportSelectionViewer, Control))

                End If
            Else
                MsgBox(tlFensavo.Tl(286) + " " + securitylevel.ToString() + vbCrLf + tlFensavo.Tl(287) + " " + frmClient.usClient.Usertype, vbExclamation + vbOKOnly, tlFensavo.Tl(240))
            End If
            If BolNetwork And StrMessage = "" Then
                lblMessage.Text = ""
            ElseIf StrMessage <> "" Then
                lblMessage.Text = StrMessage
            Else
                lblMessage.Text = tlFensavo.Tl(469)
            End If
        Catch ex As Exception
            logg("Error log_book, tsbtnReport_status_Click(), " + ex.Message)
        End Try
    End Sub

    Private Sub create_img_to_meny()
        ' Paths are built from the current working directory, not from the program's folder, so
        ' starting the process from another folder makes the image loads fail.
        Dim strCurDir As String = Directory.GetCurrentDirectory()
        Dim strImgFilePath As String

        Try
            strImgFilePath = "\images\book_blue_add.png"
            ' All three loads share one Try. If one file is missing, the loads after it are
            ' skipped and the images already loaded stay set. Image.FromFile keeps each file
            ' locked while the image is alive.
            imgNew = Image.FromFile(strCurDir + strImgFilePath)

            strImgFilePath = "\images\book_blue_open.png"
            imgShow = Image.FromFile(strCurDir + strImgFilePath)

            strImgFilePath = "\images\book_blue_view.png"
            imgReport = Image.FromFile(strCurDir + strImgFilePath)
        Catch ex As Exception
            logg("Error log_book, create_img_to_meny, " + ex.Message)
        End Try
    End Sub

    Private Sub translate_form()
        Try
            ' Captions come from tlFensavo.Tl by entry number. The from and to labels of every
            ' range reuse entries 77 and 78, and several labels on the new-entry form get a " *"
            ' suffix.
            Me.Text = tlFensavo.Tl(692)
            ' An exception stops translation at the control where it happens, leaves the remaining
            ' controls with their designer text, and is only logged.
            gpbLog_book_Time.Text = tlFensavo.Tl(27)
            lblLog_book_seconds.Text = tlFensavo.Tl(927)
            lblLog_book_hour.Text = tlFensavo.Tl(242)
            btnLog_book_show.Text = tlFensavo.Tl(516)
            btnLog_book_show_list.Text = tlFensavo.Tl(516) + " " + tlFensavo.Tl(460)
            btnLog_book_print_list.Text = tlFensavo.Tl(426)

            gpbNew_log.Text = tlFensavo.Tl(698)
            gpbNew_material.Text = tlFensavo.Tl(699)
            gpbNew_time.Text = tlFensavo.Tl(27)
            lblNew_category.Text = tlFensavo.Tl(332) + " *"
            lblNew_department.Text = tlFensavo.Tl(2) + " *"
            lblNew_employee.Text = tlFensavo.Tl(770)
            lblNew_location.Text = tlFensavo.Tl(573)
            lblNew_location_detail.Text = tlFensavo.Tl(573) + " " + tlFensavo.Tl(66)
            lblNew_machine.Text = tlFensavo.Tl(1) + " *"
            lblNew_material_employee.Text = tlFensavo.Tl(578) + " *"
            lblNew_material_pl_qty.Text = tlFensavo.Tl(605)
            lblNew_material_text.Text = tlFensavo.Tl(366)
            lblNew_material_used_qty.Text = tlFensavo.Tl(700) + " *"
            lblNew_material_part_no.Text = tlFensavo.Tl(393)
            lblNew_planned_start_date.Text = tlFensavo.Tl(607) + " " + tlFensavo.Tl(457)
            lblNew_other_equipment.Text = tlFensavo.Tl(701)
            lblNew_priority.Text = tlFensavo.Tl(702)
            lblNew_problem_description.Text = tlFensavo.Tl(40)
            lblNew_resolution_description.Text = tlFensavo.Tl(703)
            lblNew_status.Text = tlFensavo.Tl(32)
            lblNew_time_employee.Text = tlFensavo.Tl(578) + " *"
            lblNew_time_note.Text = tlFensavo.Tl(115)
            lblNew_time_time.Text = tlFensavo.Tl(27) + " *"
            lblNew_tool.Text = tlFensavo.Tl(704)
            lblNew_file.Text = tlFensavo.Tl(717)
            lblNew_created_by.Text = tlFensavo.Tl(757) + " *"
            lblNew_color.Text = tlFensavo.Tl(832)
            lblNew_order_type.Text = tlFensavo.Tl(831) + " *"

            btnNew_link_file.Text = tlFensavo.Tl(718)
            btnNew_open_file.Text = tlFensavo.Tl(719)
            btnNew_cancel.Text = tlFensavo.Tl(484)
            btnNew_material_save.Text = tlFensavo.Tl(707)
            btnNew_save.Text = tlFensavo.Tl(707)
            btnNew_time_save.Text = tlFensavo.Tl(707)

            lblReport_location_head.Text = tlFensavo.Tl(745)
            lblReport_location_category.Text = tlFensavo.Tl(332)
            lblReport_location_category_from.Text = tlFensavo.Tl(77)
            lblReport_location_category_to.Text = tlFensavo.Tl(78)
            lblReport_location_department.Text = tlFensavo.Tl(2)
            lblReport_location_date.Text = tlFensavo.Tl(41)
            lblReport_location_date_from.Text = tlFensavo.Tl(77)
            lblReport_location_date_to.Text = tlFensavo.Tl(78)
            lblReport_location_location.Text = tlFensavo.Tl(573)
            lblReport_location_location_from.Text = tlFensavo.Tl(77)
            lblReport_location_location_to.Text = tlFensavo.Tl(78)
            lblReport_location_log_book_category.Text = tlFensavo.Tl(692) + " " + tlFensavo.Tl(332)
            lblReport_location_machine.Text = tlFensavo.Tl(1)
            lblReport_location_machine_from.Text = tlFensavo.Tl(77)
            lblReport_location_machine_to.Text = tlFensavo.Tl(78)
            lblReport_location_zone.Text = tlFensavo.Tl(331)
            lblReport_location_zone_from.Text = tlFensavo.Tl(77)
            lblReport_location_zone_to.Text = tlFensavo.Tl(78)
            lblReport_location_order_type.Text = tlFensavo.Tl(831)
            lblReport_location_order_type_from.Text = tlFensavo.Tl(77)
            lblReport_location_order_type_to.Text = tlFensavo.Tl(78)
            btnReport_show_location.Text = tlFensavo.Tl(477)

            lblReport_list_department.Text = tlFensavo.Tl(2)
            lblReport_list_head.Text = tlFensavo.Tl(771)
            lblReport_list_log_bok_date.Text = tlFensavo.Tl(41)
            lblReport_list_log_bok_date_from.Text = tlFensavo.Tl(77)
            lblReport_list_log_bok_date_to.Text = tlFensavo.Tl(78)
            lblReport_list_log_bok_machine.Text = tlFensavo.Tl(1)
            lblReport_list_log_bok_machine_from.Text = tlFensavo.Tl(77)
            lblReport_list_log_bok_machine_to.Text = tlFensavo.Tl(78)
            lblReport_list_log_bok_category.Text = tlFensavo.Tl(692) + " " + tlFensavo.Tl(332)
            lblReport_list_log_bok_category_from.Text = tlFensavo.Tl(77)
            lblReport_list_log_bok_category_to.Text = tlFensavo.Tl(78)
            lblReport_list_order_type.Text = tlFensavo.Tl(831)
            lblReport_list_order_type_from.Text = tlFensavo.Tl(77)
            lblReport_list_order_type_to.Text = tlFensavo.Tl(78)
            lblReport_list_status1.Text = tlFensavo.Tl(32) + " 1"
            lblReport_list_status2.Text = tlFensavo.Tl(32) + " 2"
            lblReport_list_status3.Text = tlFensavo.Tl(32) + " 3"
            btnReport_list.Text = tlFensavo.Tl(477)
        Catch ex As Exception
            logg("Error in log_book, translate_form(), " + ex.Message)
        End Try
    End Sub

    Private Sub empty_new_log_book()
        'Clear the fields for a new log_book
        txtNew_employee.Text = ""
        ' Resets the new-entry inputs by text or by SelectedIndex -1. There is no Try here, so any
        ' exception reaches the caller.
        txtNew_other_equipment.Text = ""
        txtNew_priority.Text = ""
        txtNew_problem_description.Text = ""
        txtNew_resolution_description.Text = ""
        cmbNew_tool.SelectedIndex = -1
        cmbNew_status.Text = ""
        cmbNew_department.SelectedIndex = -1
        cmbNew_machine.SelectedIndex = -1
        ' The file label is reset to the caption translate_form gives it, and the stored path is
        ' emptied, so a file linked for an earlier entry is not carried into the next one.
        lblNew_file.Text = tlFensavo.Tl(717)
        strLog_book_new_file_path = ""
        lblNew_employee_name.Text = ""
        txtNew_created_by.Text = ""
        lblNew_created_by2.Text = ""
        ' The tool combo is cleared both by index above and by text here, so neither a selection
        ' nor typed text remains.
        cmbNew_tool.Text = ""

    End Sub
End Class
