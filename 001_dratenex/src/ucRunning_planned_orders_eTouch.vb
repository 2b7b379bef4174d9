' Builds a touch screen panel that shows a machine's running and planned orders in two grids, with
' up/down buttons beside each grid, a toolbar along the bottom, and an optional special-function
' area (SF88 or SF129) that can take over the planned-orders row. The constructor stores the
' machine and ERP settings, loads both grids through objws, places the child controls in tlpMain,
' and then restores each grid's saved layout. Toolbar events drive refreshing, sorting and showing
' SF88. Row clicks are passed on to the owner as running_planned_order_clicked. SF88 dashboard
' values arrive through the frmetouch event that is hooked up on Load.
Imports System.Xml
Imports Newtonsoft.Json.Linq
Imports DevExpress.XtraGrid.Views.BandedGrid

Public Class ucRunning_planned_orders_eTouch
    Inherits UserControl

#Region "Declarations"

    ''' <summary>
    ''' The two grids are separate ucOverviewTable instances; each gets its own band category,
    ''' function name and layout XML file in the constructor.
    ''' </summary>
    Dim WithEvents ucRunning_orders As New ucOverviewTable(1, "eTouch_RO")
    Dim WithEvents ucPlanned_orders As New ucOverviewTable(1, "eTouch_PO")
    Dim WithEvents ucOrder_toolbar_eTouch As New ucPlanned_order_toolbar_eTouch
    Dim WithEvents ucRunning_up_down As New ucUp_down_eTouch
    Dim WithEvents ucPlanned_up_down As New ucUp_down_eTouch

    ''' <summary>
    ''' SF88 and SF129 are created up front but only added to tlpMain row 2 the first time
    ''' activate_special_function_display shows them.
    ''' </summary>
    Public WithEvents ucSF88 As New ucSF88
    Public WithEvents ucSF129 As New ucSF129

    ''' <summary>
    ''' Each load replaces these with a new DataSet from objws, and only Tables(0) is bound to a
    ''' grid.
    ''' </summary>
    Public dsPlanned As New DataSet
    Public dsRunning As New DataSet

    Dim strErp_resource As String
    Dim strSort_order As String
    Dim strAsc_dsc As String
    Dim iErp_connection As Integer
    Dim strMachine_id As String = ""
    ''' <summary>
    ''' Special-function numbers; the constructor treats a planned value of 0 as "no special
    ''' function".
    ''' </summary>
    Dim intSF_running_order As Integer = 0
    Dim intSF_planned_order As Integer = 0
    Public Event show_running_orders_externally()
    Public Event SF88_values_updated(StrCompany_id As String, good_qty As String, target_qty As String, diff_qty As String, current_target_time As String, dashboard_difference_time_value As String, diff_time As Integer)
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    ''' <summary>
    ''' The property has no declared type, so the setter converts with CInt; a value that cannot be
    ''' converted throws InvalidCastException to the caller.
    ''' </summary>
    Public Property erp_connection
        Get
            Return iErp_connection
        End Get
        Set(ByVal value)
            iErp_connection = CInt(value)
        End Set
    End Property
    Public Property asc_dsc() As String
        Get
            Return strAsc_dsc
        End Get
        Set(ByVal value As String)
            strAsc_dsc = value
        End Set
    End Property
    Public Property sort_order() As String
        Get
            Return strSort_order
        End Get
        Set(ByVal value As String)
            strSort_order = value
        End Set
    End Property
    Public Property erp_resource() As String
        Get
            Return strErp_resource
        End Get
        Set(ByVal value As String)
            strErp_resource = value
        End Set
    End Property
    ''' <summary>
    ''' strType is "planned" or "running"; the row object comes from the first selected row, while
    ''' rowindex is the grid row handle from the click arguments.
    ''' </summary>
    Public Event running_planned_order_clicked(strType As String, grRow As DataRowView, rowindex As Integer)

    Public Property sf_planned_order() As Integer
        Get
            Return intSF_planned_order
        End Get
        Set(ByVal value As Integer)
            intSF_planned_order = value
        End Set
    End Property
    Public Property sf_running_order() As Integer
        Get
            Return intSF_running_order
        End Get
        Set(ByVal value As Integer)
            intSF_running_order = value
        End Set
    End Property
    ''' <summary>
    ''' Moves the running-orders selection by focusing that grid and sending an arrow key through
    ''' SendKeys, so the key only lands on the grid if focus actually moves there; it does nothing
    ''' while the grid has no focused column, and any exception is ignored.
    ''' </summary>
    Public Sub running_order_up_clicked()
        Try
#Disable Warning BC42016 ' Conversie van Object naar String.
#Disable Warning BC42016 ' Conversie van Object naar String.
            If Not IsNothing(ucRunning_orders.gvAdvBandedGridView.FocusedColumn) Then
                ucRunning_orders.Focus()
                SendKeys.Send("{UP}")
            End If
#Enable Warning BC42016 ' Conversie van Object naar String.
#Enable Warning BC42016 ' Conversie van Object naar String.
        Catch ex As Exception

        End Try

    End Sub
    Public Sub running_order_down_clicked()
        Try
#Disable Warning BC42016 ' Conversie van Object naar String.
#Disable Warning BC42016 ' Conversie van Object naar String.
            If Not IsNothing(ucRunning_orders.gvAdvBandedGridView.FocusedColumn) Then

                ucRunning_orders.Focus()
                SendKeys.Send("{DOWN}")
            End If
#Enable Warning BC42016 ' Conversie van Object naar String.
#Enable Warning BC42016 ' Conversie van Object naar String.
        Catch ex As Exception

        End Try

    End Sub
    Public Sub planned_order_up_clicked()
        Try
#Disable Warning BC42016 ' Conversie van Object naar String.
#Disable Warning BC42016 ' Conversie van Object naar String.
            If Not IsNothing(ucPlanned_orders.gvAdvBandedGridView.FocusedColumn) Then
                ucPlanned_orders.Focus()
                SendKeys.Send("{UP}")
            End If
#Enable Warning BC42016 ' Conversie van Object naar String.
#Enable Warning BC42016 ' Conversie van Object naar String.
        Catch ex As Exception

        End Try

    End Sub
    Public Sub planned_order_down_clicked()
        Try
#Disable Warning BC42016 ' Conversie van Object naar String.
#Disable Warning BC42016 ' Conversie van Object naar String.
            If Not IsNothing(ucPlanned_orders.gvAdvBandedGridView.FocusedColumn) Then

                ucPlanned_orders.Focus()
                SendKeys.Send("{DOWN}")
            End If
#Enable Warning BC42016 ' Conversie van Object naar String.
#Enable Warning BC42016 ' Conversie van Object naar String.
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Constructor"
    ''' <summary>
    ''' Wires the toolbar, the grid row clicks and both up/down controls to this control's handlers;
    ''' the constructor calls it once, so a second call would make every handler run twice.
    ''' </summary>
    Private Sub add_handlers()

        AddHandler ucOrder_toolbar_eTouch.evtSort_order_changed, AddressOf sort_order_changed
        AddHandler ucPlanned_orders.BandedRowClicked, AddressOf planned_order_row_clicked
        AddHandler ucRunning_orders.BandedRowClicked, AddressOf running_order_row_clicked
        AddHandler ucOrder_toolbar_eTouch.evtRefreshing_eTouch_orders, AddressOf Me.refresh_running_orders
        AddHandler ucOrder_toolbar_eTouch.evtShow_running_orders_list, AddressOf Me.show_running_orders_ext
        AddHandler ucOrder_toolbar_eTouch.evtSF88_planned_order_pressed, AddressOf Me.show_SF88_planned_orders
        AddHandler ucOrder_toolbar_eTouch.evtSF88_show_dashboard_pressed, AddressOf Me.show_SF88_dashboard
        AddHandler ucRunning_up_down.up_clicked, AddressOf Me.running_order_up_clicked
        AddHandler ucRunning_up_down.down_clicked, AddressOf Me.running_order_down_clicked

        AddHandler ucPlanned_up_down.up_clicked, AddressOf Me.planned_order_up_clicked
        AddHandler ucPlanned_up_down.down_clicked, AddressOf Me.planned_order_down_clicked
    End Sub
    ''' <summary>
    ''' Order matters here: InitializeComponent must run first so that tlpMain and
    ''' btnTest_SF88_event exist, and the machine and ERP values must be stored before load_grids,
    ''' because the web service calls read them.
    ''' </summary>
    Public Sub New(machine_id As String, strErp_resource As String, iErp_connection As Integer, Optional intSF_planned_order_active As Integer = 0, Optional intSF_running_order_active As Integer = 0)
        InitializeComponent()

        add_handlers()

        ' The SF88 test button stays visible only when StrCompany_id equals "1001".
        If StrCompany_id <> "1001" Then
            btnTest_SF88_event.Visible = False
        End If

        strMachine_id = machine_id
        Me.sf_planned_order = intSF_planned_order_active
        Me.sf_running_order = intSF_running_order_active
        Me.erp_resource = strErp_resource
        Me.erp_connection = iErp_connection

        Me.ucRunning_orders.band_category = "etouch_running_orders"
        Me.ucRunning_orders.function_name = machine_id & "_etouch_RO"
        Me.ucRunning_orders.functionspecific_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML" & "\" & "etouch_RO" & "_" & machine_id & ".xml"

        Me.ucPlanned_orders.band_category = "etouch_planned_orders"
        Me.ucPlanned_orders.function_name = machine_id & "_etouch_PO"
        Me.ucPlanned_orders.functionspecific_settings_file = IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML" & "\" & "etouch_PO" & "_" & machine_id & ".xml"

        ' sort_order and asc_dsc are not set yet, so this first load passes empty strings for both
        ' to the service.
        load_grids()

        add_controls()

        ' The banded view is switched on and the saved XML layout restored only after data is
        ' bound and the controls are placed in the table.
        Me.ucPlanned_orders.switch_to_banded_view()
        Me.ucRunning_orders.switch_to_banded_view()
        Me.ucPlanned_orders.restore_xml_settings(True)
        Me.ucRunning_orders.restore_xml_settings(True)

        Me.ucPlanned_orders.translate()
        Me.ucRunning_orders.translate()

        ' intSF_planned_order was just set from intSF_planned_order_active through the property,
        ' so any non-zero value shows that special function (88 or 129) at startup and tells the
        ' toolbar which one is active.
        If intSF_planned_order <> 0 Then
            activate_special_function_display(intSF_planned_order_active, False)
            ucOrder_toolbar_eTouch.sf_active = intSF_planned_order
        End If

        ' Raises the toolbar in z-order above any other control in the table.
        ucOrder_toolbar_eTouch.BringToFront()

    End Sub
    ''' <summary>
    ''' Called from the toolbar: passes bolDeactivate True, which hides SF88 and gives the
    ''' planned-orders grid its row back.
    ''' </summary>
    Public Sub show_SF88_planned_orders()
        activate_special_function_display(88, True)



    End Sub

    ''' <summary>
    ''' Called from the toolbar: shows SF88 in place of the planned-orders row.
    ''' </summary>
    Public Sub show_SF88_dashboard()
        activate_special_function_display(88)


    End Sub

    Public Sub show_running_orders_ext()
        RaiseEvent show_running_orders_externally()

    End Sub

    ''' <summary>
    ''' Swaps the heights of tlpMain rows 1 (planned orders) and 2 (special function), so that only
    ''' one of them takes space. If the row being emptied has height 0, the other row gets 45
    ''' instead. Errors are logged, not rethrown.
    ''' </summary>
    Private Sub activate_special_function_display(intSF_to_activate As Integer, Optional bolDeactivate As Boolean = False)
        Try
            Select Case intSF_to_activate
                Case 88
                    If Not bolDeactivate Then
                        'activating SF88
                        Me.tlpMain.RowStyles(2).Height = IIf(Me.tlpMain.RowStyles(1).Height > 0, Me.tlpMain.RowStyles(1).Height, 45)
                        Me.tlpMain.RowStyles(1).Height = 0
                        Me.ucSF88.Dock = DockStyle.Fill
                        If Not Me.tlpMain.Controls.Contains(Me.ucSF88) Then
                            Me.tlpMain.Controls.Add(Me.ucSF88, 0, 2)
                        End If
                        Me.ucSF88.Visible = True
                    Else
                        'deactivating SF88
                        Me.tlpMain.RowStyles(1).Height = IIf(Me.tlpMain.RowStyles(2).Height > 0, Me.tlpMain.RowStyles(2).Height, 45)
                        Me.tlpMain.RowStyles(2).Height = 0
                        Me.ucSF88.Visible = False
                    End If

                ' Case 129 only handles showing; hiding it falls through to the shared block
                ' below, which restores row 1 but leaves ucSF129 visible in the collapsed row.
                Case 129
                    If Not bolDeactivate Then
                        'activating SF129
                        Me.tlpMain.RowStyles(2).Height = IIf(Me.tlpMain.RowStyles(1).Height > 0, Me.tlpMain.RowStyles(1).Height, 45)
                        Me.tlpMain.RowStyles(1).Height = 0
                        If Not Me.tlpMain.Controls.Contains(Me.ucSF129) Then
                            Me.tlpMain.Controls.Add(Me.ucSF129, 0, 2)
                        End If
                        Me.ucSF129.Visible = True
                        Me.ucSF129.Dock = DockStyle.Fill

                    End If
                ' For any other number, row 2 is set to a 0 percent height; on deactivation the
                ' block below then finds row 2 at 0 and gives row 1 a height of 45.
                Case Else
                    Me.tlpMain.RowStyles(2).SizeType = SizeType.Percent
                    Me.tlpMain.RowStyles(2).Height = 0

            End Select


            ' Runs after 129 and all other cases. Case 88 restores row 1 itself.
            If bolDeactivate AndAlso intSF_to_activate <> 88 Then
                ' Example for SF129 shown in a 200-high row 2: deactivating makes row 1 200 and
                ' row 2 0.
                Me.tlpMain.RowStyles(1).Height = IIf(Me.tlpMain.RowStyles(2).Height > 0, Me.tlpMain.RowStyles(2).Height, 45)
                Me.tlpMain.RowStyles(2).Height = 0

            End If
        Catch ex As Exception
            logg("Errors occurred in ucRunning_planned_orders_eTouch, activate_special_function_display, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads both grids; the toolbar's refreshed notification is called once inside
    ''' load_running_work_order and once more here after load_grids returns.
    ''' </summary>
    Public Sub refresh_running_orders()
        Try
            load_grids()
            ucOrder_toolbar_eTouch.eTouch_running_order_refreshed()
        Catch ex As Exception
            logg("Exception occured in ucRunning_planned_orders_eTouch, refresh_running_orders, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The sender is expected to be the AdvBandedGridView itself; if it is not, or nothing is
    ''' selected, the lookup throws and the exception is swallowed, so no event is raised.
    ''' </summary>
    Public Sub planned_order_row_clicked(e As Object, args As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        Dim gv As New AdvBandedGridView

        Try
            ' Reads the first selected row, not necessarily the clicked row, and passes it on only
            ' if it is a DataRowView.
            Dim grRow As DataRowView = TryCast(TryCast(e, AdvBandedGridView).GetRow(TryCast(e, AdvBandedGridView).GetSelectedRows(0)), DataRowView)
            If Not grRow Is Nothing Then
                RaiseEvent running_planned_order_clicked("planned", grRow, args.RowHandle)
            End If

        Catch ex As Exception

        End Try

    End Sub
    Public Sub running_order_row_clicked(e As Object, args As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs)
        Dim gv As New AdvBandedGridView

        Try

            Dim grRow As DataRowView = TryCast(TryCast(e, AdvBandedGridView).GetRow(TryCast(e, AdvBandedGridView).GetSelectedRows(0)), DataRowView)
            If Not grRow Is Nothing Then
                RaiseEvent running_planned_order_clicked("running", grRow, args.RowHandle)
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Only the planned-orders grid is re-sorted. Any strAsc_desc value other than "asc" means
    ''' descending, and each column is sorted only if the current layout contains it.
    ''' </summary>
    Private Sub sort_order_changed(strSort_column As String, strAsc_desc As String)
        Try
            ' Clearing first keeps at most one sort column active after each change.
            Me.ucPlanned_orders.gvAdvBandedGridView.ClearSorting()
            Select Case strSort_column
                Case "coming_order"
                    If Not IsNothing(CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("work_order_no")) Then
                        CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("work_order_no").SortOrder = IIf(strAsc_desc = "asc", DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending)
                    End If
                Case "coming_part"
                    If Not IsNothing(CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("part_no")) Then
                        CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("part_no").SortOrder = IIf(strAsc_desc = "asc", DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending)
                    End If
                Case "coming_planned_start"
                    If Not IsNothing(CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("planned_start_time")) Then
                        CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("planned_start_time").SortOrder = IIf(strAsc_desc = "asc", DevExpress.Data.ColumnSortOrder.Ascending, DevExpress.Data.ColumnSortOrder.Descending)
                    End If
                ' Any unrecognised sort key falls back to priority, always descending, whatever
                ' direction was requested.
                Case Else
                    'all other cases
                    If Not IsNothing(CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("priority")) Then
                        CType(Me.ucPlanned_orders.gvAdvBandedGridView, BandedGridView).Columns("priority").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                    End If
            End Select
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Layout in tlpMain: row 0 holds running orders with their up/down control in column 1, row 1
    ''' holds planned orders with theirs, row 2 is left for a special function, and row 3 holds the
    ''' toolbar across both columns.
    ''' </summary>
    Private Sub add_controls()
        Try
            Me.ucRunning_orders.Dock = DockStyle.Fill
            Me.ucPlanned_orders.Dock = DockStyle.Fill
            Me.ucOrder_toolbar_eTouch.Dock = DockStyle.Fill
            Me.ucRunning_up_down.Dock = DockStyle.Fill
            Me.ucPlanned_up_down.Dock = DockStyle.Fill

            Me.tlpMain.Controls.Add(Me.ucRunning_orders, 0, 0)
            Me.tlpMain.Controls.Add(Me.ucRunning_up_down, 1, 0)

            Me.tlpMain.Controls.Add(Me.ucPlanned_orders, 0, 1)
            Me.tlpMain.Controls.Add(Me.ucPlanned_up_down, 1, 1)

            ' The column span lets the toolbar run under both the grids and the up/down controls.
            Me.tlpMain.Controls.Add(Me.ucOrder_toolbar_eTouch, 0, 3)
            Me.tlpMain.SetColumnSpan(Me.ucOrder_toolbar_eTouch, 2)


        Catch ex As Exception
            logg("Errors occurred in add_controls, ucRunning_planned_orders_eTouch, message : " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Each load has its own Try, so a failure loading planned orders still lets running orders
    ''' load.
    ''' </summary>
    Private Sub load_grids()

        Try
            load_planned_work_order()
        Catch ex As Exception
            logg("Errors occurred in ucRunning_planned_orders_eTouch, load_grids, trying to load planned orders. Message : " & ex.Message)
        End Try
        Try
            load_running_work_order()
        Catch ex As Exception
            logg("Errors occurred in ucRunning_planned_orders_eTouch, load_grids, trying to load running orders. Message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fetches planned orders for this machine and ERP resource with the current sort settings, and
    ''' reports success or failure to the toolbar.
    ''' </summary>
    Private Sub load_planned_work_order()
        Try

            ' Nothing sort settings become empty strings, and erp_connection is sent as its
            ' integer text, e.g. 3 becomes "3".
            dsPlanned = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, strMachine_id, strErp_resource, "", IIf(Me.sort_order Is Nothing, "", Me.sort_order), IIf(Me.asc_dsc Is Nothing, "", Me.asc_dsc), Me.erp_connection.ToString, True)

            ' When the result fails this check, the grid keeps its previous data source and the
            ' toolbar is only told that loading failed.
            If ds_is_valid(dsPlanned) Then
                ucPlanned_orders.data_source = dsPlanned.Tables(0)
                ucOrder_toolbar_eTouch.loading_planned_orders_status(True)
            Else
                ucOrder_toolbar_eTouch.loading_planned_orders_status(False)


            End If


        Catch ex As Exception
            logg("Errors occurred in ucRunning_planned_orders_eTouch, load_planned_work_order, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fetches running orders for the machine; an invalid result leaves the grid bound to its
    ''' previous data.
    ''' </summary>
    Private Sub load_running_work_order()

        Try

            dsRunning = objws.fensavo_get_running_orders_machine_ds_20_0_27(StrCompany_id, StrCompany_key, strMachine_id, False)

            If ds_is_valid(dsRunning) Then
                ucRunning_orders.data_source = dsRunning.Tables(0)


            End If
            ' Called whether or not the data was valid, so the toolbar's refreshed state does not
            ' show whether the load succeeded.
            ucOrder_toolbar_eTouch.eTouch_running_order_refreshed()

        Catch ex As Exception
            logg("Errors occurred in ucRunning_planned_orders_eTouch, load_running_work_order, message " & ex.Message)

        End Try


    End Sub

#End Region

    ''' <summary>
    ''' Test step that cycles 1 → 2 → 3 → 1 on each button click, sending good/target/difference
    ''' quantities of 1/2/-1, 3/2/1 and 3/3/0 to ucSF88.
    ''' </summary>
    Private intTest_case_SF88 As Integer = 1
    Private Sub btnTest_SF88_event_Click(sender As Object, e As EventArgs) Handles btnTest_SF88_event.Click

        Select Case intTest_case_SF88
            Case 1
                ucSF88.values_updated("1001", "1", "2", "-1", Now.ToString, Format(Now, "yyyy-MM-dd HH:mm:ss"))
                intTest_case_SF88 = 2

            Case 2
                ucSF88.values_updated("1001", "3", "2", "1", Now.ToString, Format(Now, "yyyy-MM-dd HH:mm:ss"))
                intTest_case_SF88 = 3

            Case 3
                ucSF88.values_updated("1001", "3", "3", "0", Now.ToString, Format(Now, "yyyy-MM-dd HH:mm:ss"))
                intTest_case_SF88 = 1

        End Select

    End Sub

    ''' <summary>
    ''' The frmetouch subscription is made on Load rather than in the constructor, and it is added
    ''' again each time Load fires.
    ''' </summary>
    Private Sub ucRunning_planned_orders_eTouch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AddHandler frmetouch.SF88_values_updated, AddressOf external_update_of_SF88_values

    End Sub
    ''' <summary>
    ''' Copies the quantity strings straight into the SF88 dashboard labels and formats diff_time,
    ''' in seconds, as a signed hours:minutes value.
    ''' </summary>
    Public Sub external_update_of_SF88_values(company_id As String, good_qty As String, target_qty As String, diff_qty As String, current_target_time As String, dashboard_difference_time_value As String, diff_time As Integer)
        Try
            Me.ucSF88.lblDashboard_good_qty_value.Text = good_qty.ToString
            Me.ucSF88.lblDashboard_target_value_value.Text = target_qty.ToString
            Me.ucSF88.lblDashboard_difference_qty_value.Text = diff_qty.ToString
            Dim intTotal_seconds As Integer = 0
            intTotal_seconds = diff_time

            ' Example: diff_time -75 gives "-" plus SF88_time_format(75, True), which is "00:01",
            ' so the label shows "-00:01"; the seconds are dropped, not rounded.
            Me.ucSF88.lblDashboard_difference_time_value.Text = IIf(intTotal_seconds < 0, "-", "") & SF88_time_format(Math.Abs(intTotal_seconds), True)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Formats a count of seconds through TimeSpan.ToString, e.g. 3725 gives "01:02:05"; a negative
    ''' input gives a leading "-", and 86400 or more gives a day part such as "1.00:00:00".
    ''' </summary>
    Private Function SF88_time_format(intSeconds As Integer, Optional bolHH_MM_format As Boolean = False) As String

        Dim ts As TimeSpan = New TimeSpan(0, 0, intSeconds)
        If Not bolHH_MM_format Then
            Return ts.ToString
        Else
            ' Removing the last three characters (":ss") turns "01:02:05" into "01:02".
            Return ts.ToString.Substring(0, Len(ts.ToString) - 3)
        End If

    End Function


End Class
