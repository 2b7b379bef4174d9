' Copies the stop-reason row focused in the admin grid into the form's edit controls so an
' administrator can change it. The click handler first checks that a data row is focused, then
' calls empty_stopreason, then fills each control from one column of the row in a fixed order.
' Text fields are trimmed, "yes"/"no" text flags and bit columns become check boxes, and combo
' boxes are matched by exact text, by the part of an item before a colon, or through shared helper
' routines. Risky casts are wrapped in their own Try blocks that fall back to a default, while any
' other exception leaves the rest of the load undone and is logged, shown and reported to Bugsnag.
' The row's record_no is saved in intRecord_no near the end.
Imports dorvario
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Runtime.Serialization.Formatters.Binary
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Okuma.ToolDataSystem.ToolInventorySystem.DataAccess.Tool
Imports modCore.Logging
Imports Microsoft.Win32
Imports Microsoft.Office.Interop
Imports eltevik
Imports System.Web
Imports Newtonsoft.Json
Imports System.Data.OleDb
Imports modActive_directory
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Security.Cryptography.X509Certificates
Imports System.DirectoryServices
Imports System.Data.Sql
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports System.Linq
Imports System.Drawing.Imaging
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraBars
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository
Imports System.GC
Imports DevExpress.XtraPrinting.Native
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.Pdf.Native
Imports Newtonsoft.Json.Linq
Imports System.Reflection.Emit
Imports dratenex.modShared
Imports System.Runtime.CompilerServices
Imports fensavo_service_live_action
Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub btnStopreason_edit_Click(sender As Object, e As EventArgs) Handles btnStopreason_edit.Click

        Try

            ' DevExpress returns Nothing here when no data row is focused, for example when the
            ' grid is empty or a group row has focus; the check below relies on that.
            Dim dr As DataRow = gvStop_reasons.GetFocusedDataRow
            ' These scratch variables are shared by every lookup loop below. s holds the stored
            ' value, i the item count, j the loop index, str the candidate item text, and
            ' strPosition/intPosition the colon position used to cut an item's prefix.
            Dim i As Integer
            Dim s As String

            Dim str As String
            Dim j As Integer

            Dim strPosition As Integer
            Dim intPosition As Integer

            str = ""
            i = 0
            j = 0
            s = ""





            ' Shows a localized message and stops before any control is touched, so the editors
            ' keep their current contents when nothing is selected.
            If IsNothing(dr) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(423))
                Exit Sub
            End If

            ' Runs before any field is filled. Text fields further down that have no Else branch
            ' are left as this call leaves them when their column is DBNull, so the order matters.
            empty_stopreason()

            ' A non-null link is trimmed and shown, and only a non-empty result is passed to
            ' assign_set_machine_conditions. A link that trims to "" calls neither helper. DBNull
            ' calls assign_all_checkedComboBox_conditions on the machine multi-select instead.
            If Not IsDBNull(dr("machines_condition_link")) Then
                txtAdmin_stopreasons_machines_condition_link.Text = Trim(dr("machines_condition_link").ToString)
                If txtAdmin_stopreasons_machines_condition_link.Text <> "" Then
                    Call assign_set_machine_conditions(txtAdmin_stopreasons_machines_condition_link.Text)
                End If
            Else
                assign_all_checkedComboBox_conditions(ccbeAdmin_stopreasons_machine_multi)
            End If


            If Not IsDBNull(dr("stop_description")) Then
                txtStopreason_description.Text = Trim(dr("stop_description"))
            End If

            If Not IsDBNull(dr("notes")) Then
                txtStopreason_note.Text = Trim(dr("notes"))
            End If

            If Not IsDBNull(dr("scrap_percentage")) Then
                txtStopreason_scrap_percentage.Text = dr("scrap_percentage")
            End If

            If Not IsDBNull(dr("stop_code")) Then
                txtStopreason_stopreason.Text = Trim(dr("stop_code"))
            End If
            If Not IsDBNull(dr("stop_code_reuse_time")) Then
                txtStopreason_stop_code_reuse_time.Text = dr("stop_code_reuse_time")
            End If

            ' The raw column value is handed to the shared helper, which does the matching against
            ' the combo box items.
            If Not IsDBNull(dr("mail_reason_to")) Then

                modShared.select_value_in_combobox(cmbStop_reason_message_group, dr("mail_reason_to"))

            End If


            ' Both the stored code_type and each item are trimmed before an exact comparison, and
            ' the first equal item is selected. For example, a stored " STOP " matches the item
            ' "STOP". If nothing matches, the selection stays as empty_stopreason left it.
            If Not IsDBNull(dr("code_type")) Then
                s = Trim(dr("code_type"))
                i = cmbStopreason_code_type.Items.Count
                If i > 0 Then
                    For j = 0 To i - 1
                        str = cmbStopreason_code_type.Items(j).ToString
                        str = Trim(str)
                        If str = s Then
                            cmbStopreason_code_type.SelectedIndex = j
                            Exit For
                        End If
                    Next j
                End If

            End If

            If Not IsDBNull(dr("code_order")) Then
                txtStopreason_vieworder.Text = Trim(dr("code_order"))
            End If
            ' Group items carry the id before a colon. For the item "12 : Maintenance", InStr
            ' returns 4 and Left(str, 3) gives "12 ", which trims to "12" and is compared with the
            ' trimmed group_id. The match is by text, so "012" would not match "12".
            If Not IsDBNull(dr("group_id")) Then
                s = Trim(dr("group_id"))
                i = cmbStopreason_group.Items.Count
                If i > 0 Then
                    For j = 0 To i - 1
                        str = cmbStopreason_group.Items(j).ToString
                        strPosition = InStr(str, ":")
                        intPosition = strPosition - 1
                        str = Microsoft.VisualBasic.Left(str, intPosition)
                        str = Trim(str)
                        If str = s Then
                            cmbStopreason_group.SelectedIndex = j
                            Exit For
                        End If
                    Next j
                End If

            End If

            ' Text flags are read by their first three characters. "yes" and "yes, always" both
            ' check the box, while "no" or any other value clears it, and DBNull also clears it.
            ' The same pattern repeats for the other text flags below.
            If Not IsDBNull(dr("disable_force_stop")) Then
                str = Microsoft.VisualBasic.Left(dr("disable_force_stop"), 3)
                If str = "yes" Then
                    cbxStopreason_disable_forced_stop.Checked = True
                Else
                    cbxStopreason_disable_forced_stop.Checked = False
                End If
            Else
                cbxStopreason_disable_forced_stop.Checked = False
            End If

            If Not IsDBNull(dr("force_stop")) Then
                str = Microsoft.VisualBasic.Left(dr("force_stop"), 3)
                If str = "yes" Then
                    cbxStopreason_forced_stop.Checked = True
                Else
                    cbxStopreason_forced_stop.Checked = False
                End If
            Else
                cbxStopreason_forced_stop.Checked = False
            End If

            If Not IsDBNull(dr("part_unique")) Then
                str = Microsoft.VisualBasic.Left(dr("part_unique"), 3)
                If str = "yes" Then
                    cbxStopreason_part_unique.Checked = True
                Else
                    cbxStopreason_part_unique.Checked = False
                End If
            Else
                cbxStopreason_part_unique.Checked = False
            End If
            If Not IsDBNull(dr("production_time")) Then
                str = Microsoft.VisualBasic.Left(dr("production_time"), 3)
                If str = "yes" Then
                    cbxStopreason_prod_time.Checked = True
                Else
                    cbxStopreason_prod_time.Checked = False
                End If
            Else
                cbxStopreason_prod_time.Checked = False
            End If
            If Not IsDBNull(dr("stop_text_flag")) Then
                str = Microsoft.VisualBasic.Left(dr("stop_text_flag"), 3)
                If str = "yes" Then
                    cbxStopreason_stop_text_flag.Checked = True
                Else
                    cbxStopreason_stop_text_flag.Checked = False
                End If
            Else
                cbxStopreason_stop_text_flag.Checked = False
            End If
            If Not IsDBNull(dr("reset_stop_code")) Then
                str = Microsoft.VisualBasic.Left(dr("reset_stop_code"), 3)
                If str = "yes" Then
                    cbxStopreason_reset_stop_code.Checked = True
                Else
                    cbxStopreason_reset_stop_code.Checked = False
                End If
            Else
                cbxStopreason_reset_stop_code.Checked = False
            End If
            If Not IsDBNull(dr("trigger_ort")) Then
                str = Microsoft.VisualBasic.Left(dr("trigger_ort"), 3)
                If str = "yes" Then
                    cbxStopreason_trigger_ort.Checked = True
                Else
                    cbxStopreason_trigger_ort.Checked = False
                End If
            Else
                cbxStopreason_trigger_ort.Checked = False
            End If
            If Not IsDBNull(dr("order_time")) Then
                str = Microsoft.VisualBasic.Left(dr("order_time"), 3)
                If str = "yes" Then
                    cbxStopreason_order_time.Checked = True
                Else
                    cbxStopreason_order_time.Checked = False
                End If
            Else
                cbxStopreason_order_time.Checked = False
            End If
            ' Unlike the text flags above, setup_time is used directly as a Boolean condition, so
            ' the column is expected to hold a bit or boolean value.
            If Not IsDBNull(dr("setup_time")) Then
                If dr("setup_time") Then
                    cbxStopreason_setup_time.Checked = True
                Else
                    cbxStopreason_setup_time.Checked = False
                End If
            Else
                cbxStopreason_setup_time.Checked = False
            End If
            If Not IsDBNull(dr("log_book")) Then
                If dr("log_book") Then
                    cbxStopreason_log_book.Checked = True
                Else
                    cbxStopreason_log_book.Checked = False
                End If
            Else
                cbxStopreason_log_book.Checked = False
            End If
            ' Same colon-prefix match as the group list, but the "All" item is skipped because it
            ' has no colon to split on.
            If Not IsDBNull(dr("log_book_category")) Then
                s = Trim(dr("log_book_category"))
                i = cmbStopreason_log_book_category.Items.Count
                If i > 0 Then
                    For j = 0 To i - 1
                        str = cmbStopreason_log_book_category.Items(j).ToString
                        If str <> "All" Then
                            strPosition = InStr(str, ":")
                            intPosition = strPosition - 1
                            str = Microsoft.VisualBasic.Left(str, intPosition)
                            str = Trim(str)
                            If str = s Then
                                cmbStopreason_log_book_category.SelectedIndex = j
                                Exit For
                            End If
                        End If
                    Next j
                End If
            End If


            ' The MTBF, MDT, tool-list, whole-line and cycle-count flags below are Boolean columns
            ' and use the same pattern as setup_time: DBNull clears the box.
            If Not IsDBNull(dr("include_in_mtbf")) Then
                If dr("include_in_mtbf") Then
                    cbxStopreason_include_in_mtbf.Checked = True
                Else
                    cbxStopreason_include_in_mtbf.Checked = False
                End If
            Else
                cbxStopreason_include_in_mtbf.Checked = False
            End If

            If Not IsDBNull(dr("include_in_mdt")) Then
                If dr("include_in_mdt") Then
                    cbxStopreason_include_in_mdt.Checked = True
                Else
                    cbxStopreason_include_in_mdt.Checked = False
                End If
            Else
                cbxStopreason_include_in_mdt.Checked = False
            End If

            If Not IsDBNull(dr("show_consumption_tool_list")) Then
                If dr("show_consumption_tool_list") Then
                    cbxStopreason_consumption_tool_list.Checked = True
                Else
                    cbxStopreason_consumption_tool_list.Checked = False
                End If
            Else
                cbxStopreason_consumption_tool_list.Checked = False
            End If

            ' This flag is text, so it uses the three-character "yes" test rather than a Boolean
            ' cast.
            If Not IsDBNull(dr("count_on_force_stop")) Then
                str = Microsoft.VisualBasic.Left(dr("count_on_force_stop"), 3)
                If str = "yes" Then
                    cbxStopreason_count_on_force_stop.Checked = True
                Else
                    cbxStopreason_count_on_force_stop.Checked = False
                End If
            Else
                cbxStopreason_count_on_force_stop.Checked = False
            End If

            If Not IsDBNull(dr("set_reason_to_whole_line")) Then
                If dr("set_reason_to_whole_line") Then
                    cbxSet_reason_to_whole_line.Checked = True
                Else
                    cbxSet_reason_to_whole_line.Checked = False
                End If
            Else
                cbxSet_reason_to_whole_line.Checked = False
            End If


            If Not IsDBNull(dr("disable_cycle_count")) Then
                If dr("disable_cycle_count") Then
                    cbxStopreason_disable_cycle_count.Checked = True
                Else
                    cbxStopreason_disable_cycle_count.Checked = False
                End If
            Else
                cbxStopreason_disable_cycle_count.Checked = False
            End If

            If Not IsDBNull(dr("enable_cycle_count")) Then
                If dr("enable_cycle_count") Then
                    cbxStopreason_enable_cycle_count.Checked = True
                Else
                    cbxStopreason_enable_cycle_count.Checked = False
                End If
            Else
                cbxStopreason_enable_cycle_count.Checked = False
            End If

            ' This is the one flag here that defaults to checked when the column is DBNull, so
            ' rows without a value appear active.
            If Not IsDBNull(dr("active")) Then
                If dr("active") Then
                    cbxStopreason_active.Checked = True
                Else
                    cbxStopreason_active.Checked = False
                End If
            Else
                cbxStopreason_active.Checked = True
            End If

            ' The literal "Automatic" stored in the row is shown as the localized item returned by
            ' tlFensavo.Tl(1167), and DBNull selects that same item. Any other value goes to
            ' choose_color for matching.
            If Not IsDBNull(dr("stop_reason_color")) Then
                str = dr("stop_reason_color")
                If str = "Automatic" Then
                    cmbStopreason_color.SelectedItem = tlFensavo.Tl(1167)
                Else
                    choose_color(cmbStopreason_color, str)
                End If
            Else
                cmbStopreason_color.SelectedItem = tlFensavo.Tl(1167)
            End If
            If Not IsDBNull(dr("stop_text_color")) Then
                str = dr("stop_text_color")
                If str = "Automatic" Then
                    cmbStop_text_color.SelectedItem = tlFensavo.Tl(1167)
                Else
                    choose_color(cmbStop_text_color, str)
                End If
            Else
                cmbStop_text_color.SelectedItem = tlFensavo.Tl(1167)
            End If

            ' Category matching is delegated to choose_value_in_combobox, and a DBNull category
            ' selects the literal "All" item.
            If Not IsDBNull(dr("category")) Then

                str = dr("category")
                choose_value_in_combobox(cmbStop_reason_category, str)
            Else
                cmbStop_reason_category.SelectedItem = "All"
            End If
            If Not IsDBNull(dr("stop_help_text")) Then
                txtStopreason_stop_help_text.Text = Trim(dr("stop_help_text"))
            End If

            ' For both pager combos, DBNull clears the selection (index -1) instead of picking a
            ' default entry.
            If Not IsDBNull(dr("pager_group_message")) Then
                str = dr("pager_group_message")
                choose_value_in_combobox(cmbStopreason_pager_group_message, str)
            Else
                cmbStopreason_pager_group_message.SelectedIndex = -1
            End If

            If Not IsDBNull(dr("pager_id_message")) Then
                str = dr("pager_id_message")
                choose_value_in_combobox(cmbStopreason_pager_id_message, str)
            Else
                cmbStopreason_pager_id_message.SelectedIndex = -1
            End If
            If Not IsDBNull(dr("pager_message_text")) Then
                txtStopreason_pager_message_text.Text = dr("pager_message_text")
            End If

            If Not IsDBNull(dr("auto_scrap_code_enabled")) Then
                If dr("auto_scrap_code_enabled") Then
                    cbxStopreason_auto_scrap_code_enabled.Checked = True
                Else
                    cbxStopreason_auto_scrap_code_enabled.Checked = False
                End If
            Else
                cbxStopreason_auto_scrap_code_enabled.Checked = False
            End If

            ' The auto-scrap code combo is set apart from its enable check box above, so a code
            ' can be shown even when auto-scrap is unchecked.
            If Not IsDBNull(dr("auto_scrap_code")) Then
                str = dr("auto_scrap_code")
                choose_value_in_combobox(cmbStopreason_auto_scrap_code, str)
            Else
                cmbStopreason_auto_scrap_code.SelectedIndex = -1
            End If
            ' ToString is applied first so a numeric level can be matched against the combo's item
            ' text.
            If Not IsDBNull(dr("availibility_level")) Then
                str = dr("availibility_level").ToString
                choose_value_in_combobox(cmbStopreason_availibility_level, str)
            Else
                cmbStopreason_availibility_level.SelectedIndex = -1
            End If
            ' The numeric fields below show 0 when the column is DBNull, so they are never left
            ' blank after the load.
            If Not IsDBNull(dr("view_order_statistics")) Then
                txtStopreason_view_order_statistics.Text = dr("view_order_statistics")
            Else
                txtStopreason_view_order_statistics.Text = 0
            End If


            If Not IsDBNull(dr("max_stop_duration_seconds")) Then
                txtStopreason_stop_max_duration_seconds.Text = dr("max_stop_duration_seconds")
            Else
                txtStopreason_stop_max_duration_seconds.Text = 0
            End If

            If Not IsDBNull(dr("max_asr_stop_duration_seconds")) Then
                txtMax_time_before_reset_ASR.Text = dr("max_asr_stop_duration_seconds")
            Else
                txtMax_time_before_reset_ASR.Text = 0
            End If

            If Not IsDBNull(dr("remove_stop_reason_on_reset")) Then
                If dr("remove_stop_reason_on_reset") Then
                    chkRemove_stop_reason_on_reset_value.Checked = True
                Else
                    chkRemove_stop_reason_on_reset_value.Checked = False
                End If
            Else
                chkRemove_stop_reason_on_reset_value.Checked = False
            End If

            If Not IsDBNull(dr("countdown_time_seconds")) Then
                txtCountdown_time_seconds.Text = dr("countdown_time_seconds")
            Else
                txtCountdown_time_seconds.Text = 0
            End If

            ' DBNull shows an empty command rather than keeping what was there before.
            If Not IsDBNull(dr("external_command")) Then
                txtExternal_command.Text = dr("external_command")
            Else
                txtExternal_command.Text = ""
            End If

            ' A DBNull value cannot convert to Boolean, and a missing column also throws, so the
            ' local Catch turns either case into an unchecked box without stopping the rest of the
            ' load.
            Try
                cxSetup_up_time.Checked = dr("setup_up_time")
            Catch ex As Exception
                cxSetup_up_time.Checked = False
            End Try

            Try
                cxSetup_down_time.Checked = dr("setup_down_time")
            Catch ex As Exception
                cxSetup_down_time.Checked = False
            End Try


            ' The selection is cleared before the assignment so that a value missing from the list
            ' is detected by the -1 check below. It then falls back to the first entry, and an
            ' exception does the same. An empty list is just cleared.
            If (cmbStopreason_opc_actions.Items.Count > 0) Then

                Try
                    cmbStopreason_opc_actions.SelectedIndex = -1
                    cmbStopreason_opc_actions.SelectedItem = dr("opc_action_record_link")
                    If cmbStopreason_opc_actions.SelectedIndex = -1 Then
                        cmbStopreason_opc_actions.SelectedIndex = 0
                    End If

                Catch ex As Exception

                    cmbStopreason_opc_actions.SelectedIndex = 0
                End Try
            Else
                cmbStopreason_opc_actions.SelectedIndex = -1
            End If

            ' Cleared first like the OPC list, but only an exception falls back to the first
            ' entry. A value that matches no item leaves the selection at -1. An empty list is not
            ' touched at all.
            If (cmbStopreason_reset_code.Items.Count > 0) Then
                Try
                    cmbStopreason_reset_code.SelectedIndex = -1
                    cmbStopreason_reset_code.SelectedItem = dr("reset_code")
                Catch ex As Exception
                    cmbStopreason_reset_code.SelectedIndex = 0
                End Try
            End If


            ' An empty list skips the assignment, so the selection is left unchanged.
            If (cmbStopreason_reset_event.Items.Count > 0) Then
                Try
                    cmbStopreason_reset_event.SelectedIndex = -1
                    cmbStopreason_reset_event.SelectedItem = dr("reset_event")
                Catch ex As Exception
                    ' Here the Catch falls back to the first entry.
                    cmbStopreason_reset_event.SelectedIndex = 0
                End Try
            End If


            ' A DBNull or unconvertible reset_time throws on assignment. The Catch then sets the
            ' picker to the string 1900-01-01 00:00:00, which is converted to a Date.
            Try
                dtpStopreason_reset_time.Value = dr("reset_time")
            Catch ex As Exception
                dtpStopreason_reset_time.Value = "1900-01-01 00:00:00"
            End Try

            ' Both image combos are cleared before assignment, so an unmatched value shows no
            ' image. Only an exception selects the first entry.
            Try
                cmbStop_image1.SelectedIndex = -1
                cmbStop_image1.SelectedItem = dr("stop_image1")
            Catch ex As Exception
                cmbStop_image1.SelectedIndex = 0
            End Try

            Try
                cmbStop_image2.SelectedIndex = -1
                cmbStop_image2.SelectedItem = dr("stop_image2")
            Catch ex As Exception
                cmbStop_image2.SelectedIndex = 0
            End Try


            ' This combo is not cleared first, so a value that matches no item and raises no
            ' exception keeps the selection left from earlier.
            Try
                cmbStopreason_at_reset.SelectedItem = dr("stop_reason_at_reset")
            Catch ex As Exception
                cmbStopreason_at_reset.SelectedIndex = 0
            End Try


            ' Same Boolean-with-fallback pattern as the setup up/down times: DBNull or a missing
            ' column gives unchecked.
            Try
                chkCancel_setup.Checked = dr("cancel_setup")
            Catch ex As Exception
                chkCancel_setup.Checked = False
            End Try

            ' Only an exception selects the first statistic group, and a non-matching value gives
            ' no fallback.
            Try
                cmbStopreason_stop_statistic_group.SelectedItem = dr("stop_statistic_group")
            Catch ex As Exception
                cmbStopreason_stop_statistic_group.SelectedIndex = 0
            End Try

            ' The row's record_no is kept in the form-level field after the controls are filled.
            ' There is no DBNull check, so a null value raises an exception that goes to the outer
            ' Catch.
            intRecord_no = dr("record_no")
            If Not IsDBNull(dr("code_reference")) Then
                txtCode_reference.Text = dr("code_reference")
            Else
                txtCode_reference.Text = ""
            End If

            ' The column value is assigned straight to Checked, so it must be convertible to
            ' Boolean.
            If Not IsDBNull(dr("performance_loss")) Then
                cbxPerformance_loss.Checked = dr("performance_loss")
            Else
                cbxPerformance_loss.Checked = False
            End If

            ' The machine id uses the same pattern as the statistic group: only an exception
            ' selects the first item.
            Try
                cmbStop_reason_machine_id.SelectedItem = dr("stop_reason_machine_id")
            Catch ex As Exception
                cmbStop_reason_machine_id.SelectedIndex = 0
            End Try
        Catch ex As Exception
            ' Reached by any exception not caught by a local Try. Controls filled before the
            ' failure keep their new values, while later ones stay as empty_stopreason left them.
            ' The handler name is logged with the message, a localized error is shown, and a
            ' breadcrumb is left before the exception is sent to Bugsnag.
            modShared.logg("Error btnStopreason_edit_Click, " & ex.Message)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(423))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnStopreason_edit_Click", BreadcrumbType.Log)
            Call bugsnagClient.Notify(ex)
        End Try

    End Sub



End Class
