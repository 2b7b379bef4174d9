' Opens the material list for the chosen order and starts good-quantity entry. material_menu_Click
' copies the selected order's identifiers from the running (r_*) or planned (p_*) arrays into the
' selection fields, then calls load_materials, init_ucMaterials and switches to the material tab.
' load_materials reads those fields, asks the web service object objws for material rows and binds
' the first result table to the ucMaterials grid. show_good_qty resets the entry-mode flags, takes
' its label from set_good_qty_header and routes to the employee or quantity tab, optionally asking
' check_cancellationstatus_of_card first. Because load_materials only reads the selection fields,
' they must be filled before it is called.
Imports DevExpress.XtraPrinting
Imports System.Web
Imports DevExpress.Pdf
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.Runtime.InteropServices
Imports DevExpress.XtraBars
Imports DevExpress.Utils.Layout
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.DPI
Imports DevExpress.XtraLayout.DataObjects
Imports System.Web.UI.WebControls
Imports System.Runtime.InteropServices.Marshal
Imports System.Web.UI
Imports DevExpress.XtraEditors
Imports System.Resources
Imports System.Threading
Imports Okuma.ToolDataSystem.ToolInventorySystem.OkumaInventorySystem
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraRichEdit.Model

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Work order of the current selection, set by material_menu_Click and read by load_materials;
    ''' set_good_qty_header falls back to a machine-level header when this or the operation is
    ''' empty.
    ''' </summary>
    Public strLast_wo_selected As String
    ''' <summary>
    ''' Operation of the current selection, taken from r_op_number or p_op_number at the same index
    ''' as the work order.
    ''' </summary>
    Public strLast_op_selected As String
  
    ''' <summary>
    ''' Order line of the current selection, passed on to the generic material service call.
    ''' </summary>
    Public strLast_ManufactOrderLineNo As String
    ''' <summary>
    ''' Card number taken from strLast_card_no_selected when the material menu is opened from one of
    ''' the order-list tabs.
    ''' </summary>
    Private strSF99_selected_card As String

    ''' <summary>
    ''' Last-operation flag of the selected order; the IIf turns a DBNull source value into False.
    ''' </summary>
    Public bolLast_last_op_selected As Boolean
   
    ''' <summary>
    ''' Cleared each time show_good_qty opens the quantity tab directly.
    ''' </summary>
    Private strPallet_flag_good_machine_resp As String


    ''' <summary>
    ''' Card number sent to the generic material service and written into every load_materials log
    ''' line.
    ''' </summary>
    Private strMaterial_card_no As String
    ''' <summary>
    ''' The code treats a special function as on only when its status equals the exact string
    ''' "active"; show_good_qty's running-order check instead runs when special_function245_status
    ''' is the empty string.
    ''' </summary>
    Private special_function99_status As String
    Private special_function162_status As String
    Private special_function165_status As String
    Private special_function209_status As String
    Private special_function245_status As String
    ''' <summary>
    ''' Array index of the first planned order on screen; planned slots 1 to 5 count up from it, so
    ''' with 6 here and selected_planned = 3 the planned order at index 8 is used.
    ''' </summary>
    Private first_planned_order As Integer


    ''' <summary>
    ''' Running-order arrays, read from index 1 and kept parallel to r_cardno, r_op_number and
    ''' r_porder, so position k describes the k-th running order.
    ''' </summary>
    Private r_prod_order() As Double
    Public r_ManufactOrderLineNo() As String
    Public r_tool_id() As String

    Public r_last_op() As Boolean

    ''' <summary>
    ''' Planned-order arrays kept parallel to p_cardno and read at the index computed from
    ''' first_planned_order.
    ''' </summary>
    Private p_last_op() As Boolean
    Private p_ManufactOrderLineNo() As String
    Private p_tool_id() As String

    ''' <summary>
    ''' Picks the order whose materials are shown: the last selected card when coming from an
    ''' order-list tab, otherwise the first or second running order, an order picked through
    ''' intChoose_running_orders, or a planned slot. Any exception, including the one thrown on an
    ''' empty selection, is shown as a message box, and the Finally re-enables back_to_main_tab on
    ''' every exit path.
    ''' </summary>
    Private Sub material_menu_Click(sender As Object, e As EventArgs) Handles material_menu.Click
        Dim n As Integer

        Try


            ' With SF166 on, at least one running order must exist and a planned-only selection is
            ' refused; when nothing is selected but running orders exist, the first running order
            ' is taken.
            If special_function166_status = "active" Then
                'Kontroll att körorder finns

                If intRunningorders = 0 Then
                    MsgBox(tlFensavo.Tl(4052), MsgBoxStyle.Information, StrApp)
                    'Returnera om inga körorder är valda
                    Exit Sub

                End If

                If selected_planned > 0 And selected_running = 0 Then
                    MsgBox(tlFensavo.Tl(4053), MsgBoxStyle.Information, StrApp)
                    'Returnera om inga körorder är valda
                    Exit Sub
                ElseIf selected_planned = 0 And selected_running = 0 And intRunningorders > 0 Then
                    selected_running = 1

                End If

            End If

            ' Disabled while the selection is resolved so the main-tab button cannot be pressed
            ' midway; the Finally turns it back on.
            back_to_main_tab.Enabled = False

            ' Switching the timer off and on again restarts its interval from zero.
            tmrControl.Enabled = False
            tmrControl.Enabled = True

            bolPallet = False

            bolHistory = False

            bolEnter_scrap = False
            bolScrap_history = False
            tmrControl.Enabled = False
            tmrControl.Enabled = True

            bolStopreason_by_group_show = False

            ' From these three list tabs only the card number changes, falling back to the first
            ' running card when none was chosen; the work order and operation fields keep their
            ' earlier values for load_materials.
            If tabeTouch.SelectedTab.Name = "tabpHistorical_orders" Or tabeTouch.SelectedTab.Name = "tabpRunning_orders" Or tabeTouch.SelectedTab.Name = "tabpSF99_planned_orders" Then

                'Denna tab skall inte ha någon inverkan på material ,
                'endast byta tab till material
                If strLast_card_no_selected = "" Then
                    strLast_card_no_selected = r_cardno(1)
                End If
                strSF99_selected_card = strLast_card_no_selected

                strMaterial_card_no = strLast_card_no_selected
                load_materials()
                init_ucMaterials()
                tabeTouch.SelectTab(tabpMaterial)
                tmrUpdate_overview.Enabled = False
                Exit Sub
            End If

            ' With no chooser pick and no running or planned selection the thrown text ends up in
            ' the Catch message box.
            If intChoose_running_orders = 0 And selected_running = 0 And selected_planned = 0 Then
                Throw New Exception(tlFensavo.Tl(1375))
            End If

            If selected_running > 0 Then
                'Running order selected
                If Not IsNothing(r_cardno) Then
                    ' Without multi-order mode only the first running order can apply, so any
                    ' higher slot number is forced back to 1.
                    If Not bolMulti_orders Then
                        selected_running = 1
                    End If
                    If selected_running = 1 Then
                        strLast_op_selected = r_op_number(1)
                        strMaterial_card_no = r_cardno(1)
                        strLast_wo_selected = r_porder(1)
                        strLast_ManufactOrderLineNo = r_ManufactOrderLineNo(1)
                        strlast_tool_id_selected = r_tool_id(1)
                        bolLast_last_op_selected = IIf(IsDBNull(r_last_op(1)), False, r_last_op(1))
                    End If

                    If selected_running = 2 Then
                        strLast_op_selected = r_op_number(2)
                        strMaterial_card_no = r_cardno(2)
                        strLast_wo_selected = r_porder(2)
                        strLast_ManufactOrderLineNo = r_ManufactOrderLineNo(2)
                        strlast_tool_id_selected = r_tool_id(2)
                        bolLast_last_op_selected = IIf(IsDBNull(r_last_op(2)), False, r_last_op(2))
                    End If

                    ' Runs after the slot branches, so an explicit chooser pick overrides
                    ' whichever running order slot 1 or 2 set above.
                    If bolChoose_running_orders Then
                        strLast_op_selected = r_op_number(intChoose_running_orders)
                        strMaterial_card_no = r_cardno(intChoose_running_orders)
                        strLast_wo_selected = r_porder(intChoose_running_orders)
                        strLast_ManufactOrderLineNo = r_ManufactOrderLineNo(intChoose_running_orders)
                        strlast_tool_id_selected = r_tool_id(intChoose_running_orders)
                        bolLast_last_op_selected = IIf(IsDBNull(r_last_op(intChoose_running_orders)), False, r_last_op(intChoose_running_orders))
                    End If

                    ' Kept so load_materials can send this order number when exactly one running
                    ' order is selected.
                    intLast_p_order_selected = p_order_no

                End If

            ElseIf selected_planned > 0 Then

                If Not IsNothing(p_cardno) Then
                    ' Planned slots 1 to 5 map to consecutive indices from first_planned_order;
                    ' any other value leaves n at 0.
                    Select Case selected_planned
                        Case 1
                            n = first_planned_order
                        Case 2
                            n = first_planned_order + 1
                        Case 3
                            n = first_planned_order + 2
                        Case 4
                            n = first_planned_order + 3
                        Case 5
                            n = first_planned_order + 4
                    End Select

                    strMaterial_card_no = p_cardno(n)
                    strLast_wo_selected = p_porder(n)
                    strLast_op_selected = p_op_number(n)
                    strLast_ManufactOrderLineNo = p_ManufactOrderLineNo(n)
                    strlast_tool_id_selected = p_tool_id(n)
                    ' -1 marks that the selection came from the planned list rather than a running
                    ' order.
                    intLast_p_order_selected = -1
                    bolLast_last_op_selected = IIf(IsDBNull(p_last_op(n)), False, p_last_op(n))

                End If

            Else
                ' Both 0 and -1 mean nothing was picked in the chooser, so the same message is
                ' shown and nothing is loaded.
                If intChoose_running_orders = 0 Then
                    MsgBox(tlFensavo.Tl(1224) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(699))
                    Exit Sub
                End If
                If intChoose_running_orders = -1 Then
                    MsgBox(tlFensavo.Tl(1224) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(699))
                    Exit Sub
                End If

                strMaterial_card_no = r_cardno(intChoose_running_orders)
                ' This branch reads the work order from r_prod_order and converts the Double to
                ' text, unlike the r_porder branches above.
                strLast_wo_selected = r_prod_order(intChoose_running_orders)
                strLast_op_selected = r_op_number(intChoose_running_orders).ToString
                strLast_ManufactOrderLineNo = r_ManufactOrderLineNo(intChoose_running_orders)
                strlast_tool_id_selected = r_tool_id(intChoose_running_orders)
                bolLast_last_op_selected = IIf(IsDBNull(r_last_op(intChoose_running_orders)), False, r_last_op(intChoose_running_orders))
            End If

            ' Order matters: the selection fields are filled first, load_materials reads them,
            ' then the control is initialised and the tab shown.
            Call load_materials()
            init_ucMaterials()
            tabeTouch.SelectTab(tabpMaterial)
            ' Overview refresh stays off while the material tab is showing.
            tmrUpdate_overview.Enabled = False


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "eTouch")
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' Fills the material grid for the current selection. Errors are only logged, and the grid is then
    ''' cleared.
    ''' </summary>
    Private Sub load_materials()
        ' Stays "0" and only appears in the error log line.
        Dim strProgress As String
        strProgress = "0"
        Try

            logg("load_materials : StrCompany_id : " & StrCompany_id & _
                 ", strMaterial_card_no : " & strMaterial_card_no & _
                 ", strLast_selected_wo : " & strLast_wo_selected & _
                 ", strErp_connection_type : " & strErp_connection_type)

            ' In proxy mode objws is replaced before any service call so every call below goes
            ' through the proxy.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim intLast_p_order_sel_tmp As Integer

            ' Order-number argument: with SF165 the current p_order_no (0 when Nothing); otherwise
            ' the stored running-order number only when exactly one running order is selected,
            ' else 0.
            If special_function165_status = "active" Then
                If Not IsNothing(p_order_no) Then
                    intLast_p_order_sel_tmp = p_order_no
                Else
                    intLast_p_order_sel_tmp = 0
                End If
            'Om flera körorder är valda
            ElseIf selected_running = 1 Then
                intLast_p_order_sel_tmp = intLast_p_order_selected
            Else
                intLast_p_order_sel_tmp = 0
            End If

            ' SF166 with the ERP value PYRAMID fetches materials by p_order_no alone; if the list
            ' comes back invalid and the connection type is not "0", the operator is asked whether
            ' to refresh the order in the ERP, and the loop retries until a valid list arrives or
            ' the answer is No.
            If special_function166_status = "active" And UCase(Trim(strErp_system_used)) = "PYRAMID" Then

                logg("load_materials : SF166 = active")

                Dim boldo As Boolean = True
                Dim start_and_stop_result As String = ""

                Do While boldo


                    dsMaterials = objws.fensavo_get_SF166_material_list(StrCompany_id, _
                    StrCompany_key, _
                    CInt(strErp_connection_type),
                    p_order_no)

                    If ds_is_valid(dsMaterials) Then
                        boldo = False
                    Else
                        '22. Skapa flerordersnivå i Etouch #319
                        If strErp_connection_type <> "0" Then
                            ' A No answer ends the loop with dsMaterials still invalid, which
                            ' leads to the cleared grid and log entry below.
                            boldo = IIf(MsgBox(tlFensavo.Tl(4450), MsgBoxStyle.Question + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.No, False, True)
                            If boldo Then
                                Dim sw = New Stopwatch()
                                ' The service timeout is raised to 3 * 60 * 1000 = 180000 ms for
                                ' the start-and-stop call and restored in the Finally even when
                                ' the call throws.
                                Dim old_timeout As Integer = objws.Timeout
                                objws.Timeout = 3 * 60 * 1000
                                Try
                                sw.Reset()
                                sw.Start()
                                ' The refresh always uses the first running order's work order,
                                ' operation and card, whatever slot is selected.
                                start_and_stop_result = objws.fensavo_Pyramid_start_and_stop_single_wo(StrCompany_id, _
                                            StrCompany_key, _
                                            strMachine_id, _
                                            r_porder(1), _
                                            r_op_number(1), _
                                            strErp_system_used, _
                                            r_cardno(1),
                                            p_order_no, True)
                                sw.Stop()
                                Finally
                                objws.Timeout = old_timeout
                                End Try
                                ' Builds the elapsed text from parts; for 1 minute, 5 seconds and
                                ' 20 ms it logs "1 minutes, 5 seconds  and 20 milliseconds.", and
                                ' for 20 ms alone just "20 milliseconds.".
                                logg("load_materials : Reloading materials for running orders took " & IIf(sw.Elapsed.Minutes > 0, sw.Elapsed.Minutes.ToString & " minutes, ", "") & IIf(sw.Elapsed.Seconds > 0, sw.Elapsed.Seconds.ToString & " seconds ", "") & IIf(sw.Elapsed.Seconds > 0 Or sw.Elapsed.Minutes > 0, " and ", "") & sw.Elapsed.Milliseconds.ToString & " milliseconds.")
                                logg("load_materials : Call to fensavo_Pyramid_start_and_stop_single_wo resulted in " & start_and_stop_result.ToString())
                            End If
                        Else
                            boldo = False
                        End If
                    End If
                Loop

            Else
                ' Non-SF166 path sends every selection field plus the machine id and the order
                ' number chosen above.
                dsMaterials = objws.fensavo_workorder_materials_generic(StrCompany_id, _
                    StrCompany_key, _
                    strMaterial_card_no,
                    strLast_wo_selected, _
                    strLast_op_selected,
                    strMachine_id, _
                    strLast_ManufactOrderLineNo, intLast_p_order_sel_tmp)
            End If

            ' Only the first table of the returned set is bound to the grid.
            If ds_is_valid(dsMaterials) Then
                ucMaterials.data_source = dsMaterials.Tables(0)

                ' Internal key and trace columns are hidden; ColumnByName gives Nothing for an
                ' absent column, so each Contains test skips columns the service did not return.
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("company_id")) Then
                    ucMaterials.gvGrid_view.Columns("company_id").Visible = False
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("card_no")) Then
                    ucMaterials.gvGrid_view.Columns("card_no").Visible = False
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("line_no")) Then
                    ucMaterials.gvGrid_view.Columns("line_no").Visible = False
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_revision")) Then
                    ucMaterials.gvGrid_view.Columns("material_revision").Visible = False
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_trace")) Then
                    ucMaterials.gvGrid_view.Columns("material_trace").Visible = False
                End If

                ' Visible material columns get translated captions, again only when the service
                ' returned them.
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_no")) Then
                    ucMaterials.gvGrid_view.Columns("material_no").Caption = tlFensavo.Tl(1225)
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_desc")) Then
                    ucMaterials.gvGrid_view.Columns("material_desc").Caption = tlFensavo.Tl(1226)
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_unit")) Then
                    ucMaterials.gvGrid_view.Columns("material_unit").Caption = tlFensavo.Tl(906)
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_planned_qty")) Then
                    ucMaterials.gvGrid_view.Columns("material_planned_qty").Caption = tlFensavo.Tl(1227)
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_used_qty")) Then
                    ucMaterials.gvGrid_view.Columns("material_used_qty").Caption = tlFensavo.Tl(1228)
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("material_balance")) Then
                    ucMaterials.gvGrid_view.Columns("material_balance").Caption = tlFensavo.Tl(1229)
                End If
                If ucMaterials.gvGrid_view.Columns.Contains(ucMaterials.gvGrid_view.Columns.ColumnByName("location")) Then
                    ucMaterials.gvGrid_view.Columns("location").Caption = tlFensavo.Tl(573)
                End If
            Else
                ' An invalid result clears the grid instead of leaving the previous order's rows,
                ' and the selection is logged for tracing.
                ucMaterials.data_source = Nothing
                logg("load_materials : dsMaterials was not valid after calling ws-function to retrieve materialrows. " &
                     "(strcompany_id : " & StrCompany_id &
                     ", strMaterial_card_no : " & strMaterial_card_no &
                     ", strLast_selected_wo : " & strLast_wo_selected &
                     ", strERP_connection_type : " & strErp_connection_type &
                     ", strLast_selected_op : " & strLast_op_selected)
            End If

        Catch ex As Exception

            ucMaterials.data_source = Nothing
            logg("Error load_materials, " & ex.Message & vbCrLf &
                 "strcompany_id : " & StrCompany_id &
                 ", strMaterial_card_no : " & strMaterial_card_no &
                 ", strLast_selected_wo : " & strLast_wo_selected &
                 ", strERP_connection_type : " & strErp_connection_type &
                 ", strLast_selected_op : " & strLast_op_selected & vbCrLf &
                 ", strProgress : " & strProgress)

        End Try

    End Sub
    ''' <summary>
    ''' Reads the material fields of the current dgvMateriel row into locals; a DBNull cell is
    ''' skipped, so that local keeps its default of 0 or Nothing. Errors are only logged, and
    ''' back_to_main_tab is re-enabled in the Finally.
    ''' </summary>
    Private Sub btnGet_material_Click(sender As Object, e As EventArgs) Handles btnGet_material.Click
        'Tar reda på vald artikel
        Dim drw As DataGridViewRow = dgvMateriel.CurrentRow
        Dim card_no As Integer
        Dim material_no As String
        Dim material_desc As String
        Dim material_unit As String
        Dim material_planned_qty As Double
        Dim material_used_qty As Double
        Dim material_balance As Double
        back_to_main_tab.Enabled = False

        Try

            ' No current row shows a message and returns; the Finally still re-enables the button.
            If IsNothing(drw) Then
                MsgBox(tlFensavo.Tl(1230) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(699))
                Exit Sub
            Else

                'Kontrollerar att valt material är angivet
                If Not IsDBNull(drw.Cells("card_no").Value) Then
                    ' card_no is an Integer, so a cell value that cannot convert throws and is
                    ' only logged by the Catch.
                    card_no = drw.Cells("card_no").Value
                End If
                If Not IsDBNull(drw.Cells("material_no").Value) Then
                    material_no = drw.Cells("material_no").Value
                End If
                If Not IsDBNull(drw.Cells("material_description").Value) Then
                    material_desc = drw.Cells("material_description").Value
                End If
                If Not IsDBNull(drw.Cells("material_unit").Value) Then
                    material_unit = drw.Cells("material_unit").Value
                End If
                If Not IsDBNull(drw.Cells("material_planned_qty").Value) Then
                    material_planned_qty = drw.Cells("material_planned_qty").Value
                End If
                If Not IsDBNull(drw.Cells("material_used_qty").Value) Then
                    material_used_qty = drw.Cells("material_used_qty").Value
                End If
                If Not IsDBNull(drw.Cells("material_balance").Value) Then
                    material_balance = drw.Cells("material_balance").Value
                End If

            End If
        Catch ex As Exception
            logg("Error btnGet_material_Click, " & ex.Message)
        Finally
            back_to_main_tab.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' With both work order and operation set the header is a translated prefix plus "order/op",
    ''' e.g. 1234 and 20 give "&lt;text&gt; 1234/20"; otherwise it is a machine-level text ending in
    ''' strMachine_id. An exception leaves the empty string.
    ''' </summary>
    Private Function set_good_qty_header() As String
        Dim strHeader As String = ""
        Try
            If strLast_wo_selected <> "" And strLast_op_selected <> "" Then
                strHeader = tlFensavo.Tl(3754) & " " & strLast_wo_selected & "/" & strLast_op_selected
            Else
                strHeader = tlFensavo.Tl(1181) & " " & tlFensavo.Tl(574) & " - " & strMachine_id
            End If

        Catch ex As Exception
            logg("Errors occurre din set_good_qty_header, message : " & ex.Message)
        End Try
        Return strHeader

    End Function
    ''' <summary>
    ''' Puts the form into good-quantity entry with bolEnter_good as the only active entry flag,
    ''' then routes by intEnter_good: 2 asks for the employee first, any other value opens the
    ''' quantity tab with the employee cleared.
    ''' </summary>
    Private Sub show_good_qty()
        Try
            lblGood_qty.Text = set_good_qty_header()
            bolPallet = False
            bolScrap_history = False
            bolHistory = False
            bolReg_scrap_manuell = False
            bolEnter_scrap = False
            bolEnter_good = True

            ' scrap_card is reset to "0" unless a caller set bolOverride_clearing_scrap_card; that
            ' flag is cleared here, so each override covers one call.
            If Not bolOverride_clearing_scrap_card Then
                scrap_card = "0"
            Else
                bolOverride_clearing_scrap_card = False
            End If

            back_to_main_tab.Enabled = False

            ' SF99 routes straight to the employee or quantity tab, skipping the running-order and
            ' cancellation checks below.
            If special_function99_status = "active" Then
                If intEnter_good = 2 Then
                    txtEmployee.Text = ""
                    tabeTouch.SelectTab(tabpEmployee)
                    txtEmployee.Focus()
                    Exit Sub
                Else
                    txtGood_qty_number.Text = ""
                    tabeTouch.SelectTab(tabpGood_qty)
                    StrEmployee = ""
                    Exit Sub
                End If


            End If

            'Ingen körorder vald
            'Kontroll om det finns körorder
            If Not IsNothing(r_cardno) Or scrap_card <> "" Or special_function245_status = "active" Then

                ' With SF245 status empty and no carried-over card, scrap_card comes from the
                ' selected running order (slot 1 outside multi-order mode), and a lone running
                ' order (UBound 1) always wins; a card still at "0" stops entry with a message.
                If special_function245_status = "" Then
                    If scrap_card = "0" AndAlso Not IsNothing(r_cardno) Then

                        If bolMulti_orders = False Then
                            selected_running = 1
                        End If
                        scrap_card = r_cardno(selected_running)

                        'Ensam körorder är förvald , kontroll av om flera år vald eller förvald
                        'Dimension av cardno = 1
                        If UBound(r_cardno) = 1 Then
                            scrap_card = r_cardno(1)
                            selected_running = 1
                        End If
                    End If

                    'Om ingen körorder är vald och scrap_card = 0 Skicka ett meddelande!
                    If scrap_card = "0" Then
                        MsgBox(tlFensavo.Tl(1231) & "!", MsgBoxStyle.Exclamation, tlFensavo.Tl(581))
                        Exit Sub
                    End If
                End If
                
                ' Om körorder är vald

                If selected_running > 0 Or intChoose_running_orders > 0 Or scrap_card <> "0" Or special_function245_status = "active" Then
                    ' With SF162 the service is asked about strLast_card_no_selected; any
                    ' non-empty answer is shown and entry stops.
                    If special_function162_status = "active" Then
                        Dim strAnswer As String
                        'tjänsten körs endast om company_id och company_key stämmer
                        strAnswer = check_cancellationstatus_of_card(strLast_card_no_selected)
                        If strAnswer <> "" Then
                            MsgBox(strAnswer, MsgBoxStyle.Information, StrApp)
                            Exit Sub
                        End If

                    End If

                    txtEmployee.Text = ""
                    ' 2 means employee first: with SF209 a numeric keypad form collects the
                    ' employee number and a non-empty entry is submitted at once through
                    ' btnEmployee_ok_Click, while an empty entry cancels; without SF209 the
                    ' employee tab is opened.
                    If intEnter_good = 2 Then
                        If special_function209_status = "active" Then
                            Dim commentObj As New frmKeyboard
                            Dim commentTxt As String = ""
                            Dim inputPanelKey As String = "tabpInput_numeric_only"
                            Call commentObj.show_input_form(commentTxt,
                                                           inputPanelKey,
                                                           tlFensavo,
                                                           Nothing,
                                                           Nothing,
                                                           10,
                                                           StrApp,
                                                           tlFensavo.Tl(1495),
                                                           0,
                                                           0,
                                                           Nothing,
                                                           "",
                                                           Nothing,
                                                           Nothing,
                                                           "",
                                                           False,
                                                           False,
                                                           Nothing,
                                                           Nothing,
                                                           False,
                                                           False,
                                                           IIf(special_function209_status = "active", True, False),
                                                           0,
                                                           "",
                                                           False)

                            txtEmployee.Text = commentTxt
                            If commentTxt = "" Then
                                Exit Sub
                            Else
                                btnEmployee_ok_Click(Nothing, Nothing)
                            End If
                        Else
                            tabeTouch.SelectTab(tabpEmployee)
                        End If

                    Else

                        ' Quantity-first path clears the pallet flag and the input fields before
                        ' showing the quantity tab.
                        strPallet_flag_good_machine_resp = ""
                        txtEmployee.Text = ""
                        txtGood_qty_number.Text = ""

                        tabeTouch.SelectTab(tabpGood_qty)
                        StrEmployee = ""

                    End If
                End If

            End If

        Catch ex As Exception
            logg("Errors occurred in show_good_qty, message : " & ex.Message)

        Finally
            back_to_main_tab.Enabled = True
        End Try
        ' Runs only when no Exit Sub was taken inside the Try; the Finally runs on early exits,
        ' but this line does not, so the overview timer then keeps its state.
        tmrUpdate_overview.Enabled = False
    End Sub

    ''' <summary>
    ''' Asks the service whether the card is cancelled and returns the translated archived text when
    ''' it is, otherwise "". A service error is logged and "" is returned, so show_good_qty carries
    ''' on with entry.
    ''' </summary>
    Public Function check_cancellationstatus_of_card(strCard_no As String) As String
        Try

            Dim bolAnswer As Boolean = False

            bolAnswer = objws.fensavo_is_card_cancelled(StrCompany_id, StrCompany_key, strCard_no)

            If bolAnswer Then
                Return tlFensavo.Tl(3867) 'Kortet är arkiverat
            Else
                If IsNothing(bolAnswer) Then
                    Return tlFensavo.Tl(3868) 'Kortet är borttaget
                Else
                    Return ""
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in check_cancellationstatus_of_card, message : " & ex.Message)
        End Try
        Return ""
    End Function

End Class
