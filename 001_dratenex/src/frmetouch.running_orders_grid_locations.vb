' Sets up part of the touch form. It fills the approved column list for the running-orders grid
' and fixes the left-to-right order of its main columns. It shows as many location rows as
' intLocations asks for, and it puts the special-function flags, menu items, labels, timers and
' selections back to their off state. The private fields declared here hold special-function
' state, and empty_special_functions clears them along with related fields held elsewhere in the
' class. The grid columns are reordered only while the running-orders view holds rows.
Imports System.Drawing.Imaging
Imports System.IO.Ports
Imports System.Management
Imports System.Net.Mail
Imports System.Runtime.InteropServices
Imports System.Threading
Imports DevExpress.Charts.Model
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraBars.Docking2010.ViewInfo
Imports DevExpress.XtraBars.Frames
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports MQTTnet.Protocol
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports dorvario.WService
Imports System.Web.Script.Serialization
Imports dratenex.clsService

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Special-function state for this form: the selected row, employee, unit, recalc-factor choice
    ''' and status strings. empty_special_functions resets all of these fields to Nothing, an empty
    ''' string or False.
    ''' </summary>
    Private sf114_selected_row As DataRow
    Private strSF120_employee As String
    Private strSF116_unit As String
    Private bolSF116_use_alternate_recalc_factor As Boolean
    Private special_function2_status As String
    Private special_function4_status As String
    Private special_function5_status As String
    Private special_function6_status As String
    Private special_function7_status As String

    Private Sub init_running_orders_grid()
        Try
            ' The list is cleared before it is refilled, so repeated calls do not pile up names;
            ' some names are added more than once within one call.
            arlApproved_column_names_running_orders.Clear()
            arlApproved_column_names_running_orders.Add("work_order_no")
            arlApproved_column_names_running_orders.Add("op_number")
            arlApproved_column_names_running_orders.Add("tot_scrap_qty")
            arlApproved_column_names_running_orders.Add("part_no")
            arlApproved_column_names_running_orders.Add("part_description")
            arlApproved_column_names_running_orders.Add("plan_qty")
            arlApproved_column_names_running_orders.Add("rem_qty")
            arlApproved_column_names_running_orders.Add("scrap_op_qty")
            arlApproved_column_names_running_orders.Add("location")
            arlApproved_column_names_running_orders.Add("work_order_qty")
            arlApproved_column_names_running_orders.Add("produced_op_qty")
            arlApproved_column_names_running_orders.Add("scrap_op_qty")
            arlApproved_column_names_running_orders.Add("locations")
            arlApproved_column_names_running_orders.Add("remaining_op_qty")

            ' If the view has no rows yet, no column is moved; only the approved list is rebuilt.
            If ucRunning_orders.gvGrid_view.RowCount > 0 Then

                ' ColumnByName gives no column when the name is absent, so Contains is False and a
                ' column the grid lacks is skipped rather than raising an error.
                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("locations")) Then
                    ' Indexes are assigned from 9 down to 0, ending with work_order_no at 0, so
                    ' the last assignments settle the leftmost columns; the column names in the
                    ' approved list that are not placed here get no fixed position.
                    ucRunning_orders.gvGrid_view.Columns("locations").VisibleIndex = 9
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("tot_scrap_qty")) Then
                    ucRunning_orders.gvGrid_view.Columns("tot_scrap_qty").VisibleIndex = 8
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("scrap_op_qty")) Then
                    ucRunning_orders.gvGrid_view.Columns("scrap_op_qty").VisibleIndex = 7
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("remaining_op_qty")) Then
                    ucRunning_orders.gvGrid_view.Columns("remaining_op_qty").VisibleIndex = 6
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("produced_op_qty")) Then
                    ucRunning_orders.gvGrid_view.Columns("produced_op_qty").VisibleIndex = 5
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("plan_qty")) Then
                    ucRunning_orders.gvGrid_view.Columns("plan_qty").VisibleIndex = 4
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("part_description")) Then
                    ucRunning_orders.gvGrid_view.Columns("part_description").VisibleIndex = 3
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("part_no")) Then
                    ucRunning_orders.gvGrid_view.Columns("part_no").VisibleIndex = 2
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("op_number")) Then
                    ucRunning_orders.gvGrid_view.Columns("op_number").VisibleIndex = 1
                End If

                If ucRunning_orders.gvGrid_view.Columns.Contains(ucRunning_orders.gvGrid_view.Columns.ColumnByName("work_order_no")) Then
                    ucRunning_orders.gvGrid_view.Columns("work_order_no").VisibleIndex = 0
                End If

            End If

        Catch ex As Exception
            ' Any failure while building the list or moving columns is logged with its message and
            ' does not stop the form.
            logg("Errors occurred in init_approved_running_orders_columns, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Shows the first intLocations location rows and hides the rest, out to index 14. For example,
    ''' intLocations = 3 hides items 3 through 14 and shows items 0, 1 and 2.
    ''' </summary>
    Private Sub check_locations()


        ' With fewer than two locations the manual setup time menu is turned off and row
        ' visibility is left as it was.
        If intLocations >= 2 Then
            other_menu_man_setup_time.Enabled = True

            ' Items from intLocations up to index 14 are hidden first; with intLocations = 15 this
            ' loop does not run.
            For i = intLocations To 14
                AlLocations.Item(i).Visible = False 'Hide the row
            Next

            For i = 0 To intLocations - 1
                AlLocations.Item(i).visible = True ' intVis
            Next
        Else
            other_menu_man_setup_time.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Returns each special function to its disabled default: empty status strings, hidden or
    ''' disabled menus, buttons and labels, stopped timers, zero selections, and cleared
    ''' per-function rows, units and flags.
    ''' </summary>
    Private Sub empty_special_functions()

        special_function1_status = ""
        SF1_menu.Enabled = False
        SF1_menu.Visible = False
        special_function2_status = ""
        SF2_menu.Enabled = False
        lblSF2_time.Visible = False
        SF2_menu.Visible = False
        lblSF2_location.Visible = False
        lblSF2_details.Visible = False
        lblHead1.Visible = False
        lblHead2.Visible = False

        special_function3_status = ""
        ' The shown tab falls back to "Order" and the overview refresh timer stops with it.
        strShow_tab = "Order"
        tmrUpdate_overview.Enabled = False

        special_function4_status = ""
        other_menu_reset_cycle.Enabled = False
        other_menu_reset_cycle.Visible = False

        special_function5_status = ""
        ' The start-order panel goes back to a height of 190 with its standard caption once the
        ' parts button is hidden.
        start_torder.Height = 190
        btnStart_order_parts.Visible = False
        start_torder.Text = tlFensavo.Tl(611) 'Start order

        special_function6_status = ""
        special_function7_status = ""
        btnStart_order_by_code.Visible = False

        special_function8_status = ""
        ' Both group captions are rebuilt from translated text, which replaces any caption set
        ' while special function 8 was active.
        gpbOrder_number_today.Text = tlFensavo.Tl(80) & " " & tlFensavo.Tl(447) 'Work order Setups today
        gpbOrder_TAK_today.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(447) 'T-card Setups today
        tmrSpecial_function8.Enabled = False

        ' Both grid selection counters go back to zero so that no earlier planned or running
        ' choice carries over.
        selected_planned = 0
        selected_running = 0
        ''SF 120
        strSF120_employee = ""
        bolSF120_qty_from_menu = False

        ''SF 114
        sf114_selected_row = Nothing
        strSF114_selected_card = ""
        ''SF 99
        sf99_selected_row = Nothing

        ''para used by sf 99
        clear_sf99_variables()

        'SF116
        strSF116_unit = ""
        ' The SF115 unit and its alternate recalc flag are cleared here too, alongside the SF116
        ' values.
        strSF115_unit = ""
        bolSF115_use_alternate_recalc_factor = False
        bolSF116_use_alternate_recalc_factor = False

    End Sub
End Class
