' Builds and answers the main client form's menus and toolbar buttons: lookup combo boxes are
' filled from cached lookup data, and a timer refreshes that data in the background. The pivot and
' overview menus are rebuilt from the user's saved records on the server, storing each name's
' record number in a dictionary that the click handlers read back to open frmOverviewViewer. Each
' menu's add item is taken out before the menu is cleared and put back at the end, so it stays the
' last entry. The work order tab holds three ucClient_workorders lists; they are rebuilt when the
' chosen machine changes and only reloaded when it has not. Customer-specific admin dialogs check
' the user's security level before opening, and the password handler sends one JSON request and
' shows its outcome.
Imports System.IO
Imports System.Threading
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Windows.Forms
Imports okuma.TooldataSystem.ToolInventorySystem
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler

Partial Public Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

#Region "variables"
    ''' <summary>
    ''' The planned, finished and running lists. They stay Nothing until load_work_order_lists first
    ''' creates them; bolNew_WO_component is set only after that, so code that touches them checks
    ''' that flag first.
    ''' </summary>
    Private WithEvents ucPlanned_wo, ucfinished_wo, ucrunning_wo As ucClient_workorders
    ''' <summary>
    ''' Passed unchanged to ucBundles.Initialize when bundles are created.
    ''' </summary>
    Private dsWork_order As DataSet
#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Its first tick runs after the designer interval; the tick handler then sets an hourly
    ''' interval for every later tick.
    ''' </summary>
    Friend WithEvents tmrLoadBackgroundData As System.Windows.Forms.Timer
    ''' <summary>
    ''' Parent menu that PopulatePivotGrid fills with one item per saved pivot overview.
    ''' PivotGridSelected also uses its Text to recognise those items.
    ''' </summary>
    Friend WithEvents tsmiPivotGrid As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Cleared out of tsmiPivotGrid's drop-down on each rebuild and appended again at the end, only
    ''' for users of type 9 or above.
    ''' </summary>
    Friend WithEvents tsmiPivotGridAdd As System.Windows.Forms.ToolStripMenuItem

#Region "Methods"
    'Inversion of control '
    Private Sub LoadComboBox(data As clsData, ContainerObject As clsDataObjectContainer)
        ' Any failure is logged, left as a breadcrumb, reported through bugsnagClient and
        ' swallowed. A failure after the Clear calls leaves the combo partly filled.
        Try

            Dim ds As DataSet = data.getData()
            If ds IsNot Nothing Then
                If ds.Tables.Count > 0 Then
                    ' The table is looked up by data.dataTableName, not by position. An unknown
                    ' name yields Nothing, so the Rows loop throws and the Catch below handles it,
                    ' leaving only the special entries in the combo.
                    Dim dtDataTable As DataTable = ds.Tables(data.dataTableName)
                    Dim cbTmp = ContainerObject.getContainer()
                    ' Only these two combo types are filled, with the same steps. For any other
                    ' container nothing is added, but the timestamp below is still updated.
                    If TypeOf (cbTmp) Is DevExpress.XtraEditors.ComboBoxEdit Then
                        Dim cbNew As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(cbTmp, DevExpress.XtraEditors.ComboBoxEdit)
                        ' Cleared first so that a reload replaces the entries rather than
                        ' appending to them.
                        cbNew.Properties.Items.Clear()
                        If ContainerObject.AddNone Then
                            ' The NoneValue entry goes first and the AllValue entry second, both
                            ' ahead of the data rows. Index 0 is therefore None when AddNone is
                            ' set, else All when AddAll is set, else the first data row.
                            cbNew.Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                        End If
                        If ContainerObject.AddAll Then
                            cbNew.Properties.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                        End If

                        For Each row As DataRow In dtDataTable.Rows
                            ' Each item's value is the code and its text is code, " - ",
                            ' description. For example, code 10 with description Lathe shows as
                            ' "10 - Lathe" and carries 10 as its value.
                            cbNew.Properties.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                        Next

                        ' With skipSelection set, the combo is left with no selection after the
                        ' refill.
                        If ContainerObject.skipSelection = False Then
                            cbNew.SelectedIndex = 0
                        End If

                    ElseIf TypeOf (cbTmp) Is System.Windows.Forms.ComboBox Then
                        ' Same sequence as the ComboBoxEdit branch, using the WinForms Items
                        ' collection.
                        Dim cbNew As System.Windows.Forms.ComboBox = DirectCast(cbTmp, System.Windows.Forms.ComboBox)
                        cbNew.Items.Clear()
                        If ContainerObject.AddNone Then
                            cbNew.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">"))
                        End If
                        If ContainerObject.AddAll Then
                            cbNew.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">"))
                        End If
                        For Each row As DataRow In dtDataTable.Rows
                            cbNew.Items.Add(New TextToValue(row(data.codeName), row(data.codeName) & " - " & row(data.descriptionName)))
                        Next

                        If ContainerObject.skipSelection = False Then
                            cbNew.SelectedIndex = 0
                        End If
                    End If
                    ' Recorded only when the dataset had tables, so a missing or empty load keeps
                    ' the container's older stamp.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate

                End If
            End If
        Catch ex As Exception
            logg("Exception in frmClient - LoadComboboxes, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - LoadComboboxes")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub tmrLoadBackgroundData_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLoadBackgroundData.Tick
        ' 3600000 ms is one hour. Setting it on every tick is harmless and keeps the interval
        ' hourly after the first tick.
        tmrLoadBackgroundData.Interval = 3600000

        ' The five lookup kinds are all reloaded through the shared DataManager on each tick.
        DataManager.loadData(clsData.enmDataType.Department)
        DataManager.loadData(clsData.enmDataType.Category)
        DataManager.loadData(clsData.enmDataType.Machine)
        DataManager.loadData(clsData.enmDataType.Zone)
        DataManager.loadData(clsData.enmDataType.Shift)

        ' The event listener is created and started once, on the first tick, with the same
        ' DataManager. Later ticks find it set and skip this block.
        If eventListener Is Nothing Then
            eventListener = New clsEventListener(DataManager)
            eventListener.StartListening()
        End If
    End Sub
#End Region

#Region "tsmi_save_works_here"


    Private Sub tsmiGraphical_history_machinegroup_Click(sender As Object, e As EventArgs) Handles tsmiGraphical_history_machinegroup.Click


    End Sub

#End Region

#Region "tsmiSyncGraphicsBeratning"

#End Region

#Region "tsmiAdmin_5054_card"

    Private Sub tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no_Click(sender As Object, e As EventArgs) Handles tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no.Click
        ' The user type must reach the level that check_security returns for this key. Below it,
        ' only a message is shown, with [X] replaced by the user's type and the required level.
        If usFensavo.Usertype < check_security("5054_company_specific_card_change") Then
            show_three_second_message(
                tlFensavo.Tl(6192).Replace("[X]", "[" & usFensavo.Usertype.ToString() & "<" & check_security("5054_company_specific_card_change").ToString()) & "]" _
                    , ParentForm, New Point(300, 150), 6)
        Else
            ' Created outside the Try so that the Finally block can always dispose the form.
            Dim formtest As New frmEmpty_user_control_form
            Dim editor As New uc5054_SF90_change_card_no
            Try
                ' Size, minimum and maximum are all the same, so the dialog cannot be resized from
                ' 200 by 375.
                formtest.Size = New Point(200, 375)
                formtest.MinimumSize = formtest.Size
                formtest.MaximumSize = formtest.Size
                formtest.Text = tlFensavo.Tl(6186) 'Byt kortnummer
                ' The title bar shows no control box for this dialog.
                formtest.ControlBox = False
                editor.Dock = DockStyle.Fill
                formtest.Controls.Add(editor)
                editor.Visible = True
                ' ShowDialog blocks until the dialog closes. Disposing the form in Finally then
                ' also disposes the editor it contains.
                formtest.ShowDialog()
            Catch ex As Exception
                logg("Exception in frmClient - tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no_Click, message: " & ex.Message)
                LeaveBreadCrumbs("Errors occurred in frmClient - tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no_Click")
                bugsnagClient.Notify(ex)
            Finally
                formtest.Dispose()
            End Try

        End If
    End Sub

#End Region
#Region "tsmiOwnPivotGrids"

    ''' <summary>
    ''' Skapar upp en ny Overview / Pivot +  pivot graf för Sql 
    ''' </summary>
    Private Sub tsmiPivotGridAdd_Click(sender As Object, e As EventArgs) Handles tsmiPivotGridAdd.Click
        Try
            'en ny grafisk översikt / pivot grid + pivotgraf
            Dim x As New ucSql_query_input(-1, "pivot_pivot_graph")
            x.show_copy = True
            x.ShowDialog()
            ' The menu is rebuilt after the dialog closes, whatever the user did in it, so a newly
            ' saved pivot appears at once.
            PopulatePivotGrid()
        Catch ex As Exception
            logg("Exception in frmClient - tsmiPivotGridAdd_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsmiPivotGridAdd_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub



    Private Sub PopulatePivotGrid()
        Try
            ' When bolSql_overview is off, the menu is hidden and its items and dictionary are
            ' left untouched.
            If bolSql_overview = True Then
                tsmiPivotGrid.Visible = True
                ' The dictionary and the drop-down are cleared together so they stay in step;
                ' PivotGridSelected finds a record by the clicked item's text.
                dictOwnPivotPivotGraphMap.Clear()

                tsmiPivotGrid.DropDownItems.Clear()
                ' Fetched for this company and user; the result's times go through
                ' convertFromLocalToDBTime before use.
                Dim ds As DataSet = objwsAdmin.fensavo_get_pivot_plus_pivot_graph_overview(StrCompany_id, StrCompany_key, usClient.Username)
                convertFromLocalToDBTime(ds)

                ' An invalid result leaves the menu without overview items, though the add item
                ' can still be appended below.
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        ' Every row gets a menu item. With duplicate names, only the first row's
                        ' record_no is kept, so all items with that name open the same record.
                        tsmiPivotGrid.DropDownItems.Add(CType(row("overview_name"), String), Nothing, AddressOf PivotGridSelected)
                        If Not dictOwnPivotPivotGraphMap.ContainsKey(CType(row("overview_name"), String)) Then
                            dictOwnPivotPivotGraphMap.Add(CType(row("overview_name"), String), CType(row("record_no"), Integer))
                        End If
                    Next
                End If
                ' Clear removed tsmiPivotGridAdd from the drop-down, so users of type 9 or above
                ' get it back after a separator, as the last entry.
                If usClient.Usertype >= 9 Then
                    tsmiPivotGrid.DropDownItems.Add(New ToolStripSeparator)
                    tsmiPivotGrid.DropDownItems.Add(tsmiPivotGridAdd)
                End If
            Else
                tsmiPivotGrid.Visible = False
            End If
        Catch ex As Exception
            logg("Exception in frmClient - PopulatePivotGrid, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmClient - PopulatePivotGrid")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Private Sub PivotGridSelected(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' A Nothing sender, a non-menu sender, or an item outside tsmiPivotGrid opens nothing.
            ' A sender that is not a ToolStripMenuItem throws on the cast, and the Catch handles
            ' it.
            If sender IsNot Nothing Then
                Dim x As New frmOverviewViewer
                Dim smiMenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
                If (smiMenu IsNot Nothing) Then
                    If smiMenu.OwnerItem IsNot Nothing Then
                        ' Items are recognised by their owner's text matching tsmiPivotGrid's
                        ' text, not by reference.
                        If smiMenu.OwnerItem.Text.Equals(tsmiPivotGrid.Text) Then
                            ' An item whose name is no longer in the map opens nothing.
                            If (dictOwnPivotPivotGraphMap.ContainsKey(smiMenu.Text)) Then
                                x.Initialize(frmOverviewViewer.OverviewType.PivotPlusGraphOverview, dictOwnPivotPivotGraphMap.Item(smiMenu.Text), smiMenu.Text, 0)
                                ' Sized to 90% of this form. For example, an 1200 by 800 client
                                ' gives a 1080 by 720 viewer.
                                x.Size = New Point(Me.Width * 0.9, Me.Height * 0.9)
                                ' Shown non-modally and owned by this form, so several viewers can
                                ' be open at once.
                                x.Show(Me)

                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error occured in frmClient - PivotGridSelected, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - PivotGridSelected")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The user's saved machine, finished orders, running orders and scrap overviews (as
    ''' frmNameAndDaysInput lists them) and own overviews and own pivot graphs (as
    ''' ucSql_query_input lists them): each one a menu item, by name, before its kind's add item.
    ''' </summary>
    Private Sub PopulateOverviews()
        Try
            ' All six maps are cleared together, because each menu below is rebuilt from scratch.
            dictOverview_machine_map.Clear()
            dictOverview_finished_orders_map.Clear()
            dictOverview_running_orders_map.Clear()
            dictOverview_scrap_map.Clear()
            dictOwn_overview_map.Clear()
            dictOwn_pivot_graph_map.Clear()
            ' The six menus share one loop. Each branch later picks its data source and target map
            ' by comparing the menu's reference.
            For Each tsmiKind As ToolStripMenuItem In New ToolStripMenuItem() {tsmiOverview_machine, tsmiOverview_finished_orders, tsmiOverview_running_orders, tsmiOverview_scrap, tsmiOwn_overview, tsmiOwn_pivot_graph}
                Dim tsmiAdd As ToolStripItem = tsmiKind.DropDownItems(tsmiKind.DropDownItems.Count - 1)
                tsmiKind.DropDownItems.Clear()
                Dim ds As DataSet
                If tsmiKind Is tsmiOwn_overview Then
                    ' Own overviews and own pivot graphs come from direct web service calls; the
                    ' other four kinds come from one JSON request each.
                    ds = objwsAdmin.fensavo_get_sql_overview_16_1_0(StrCompany_id, StrCompany_key, usClient.Username)
                ElseIf tsmiKind Is tsmiOwn_pivot_graph Then
                    ds = objwsAdmin.fensavo_get_pivot_graph_overview_16_1_0(StrCompany_id, StrCompany_key, usClient.Username)
                Else
                    Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.overview_information)
                    js.AddValue("username", usClient.Username)
                    js.AddValue("feature", "get")
                    ' system_function is command_suffix of the menu, with the "tsmiOverview_"
                    ' prefix passed, followed by "_overview".
                    js.AddValue("system_function", command_suffix(tsmiKind, "tsmiOverview_") & "_overview")
                    js.AddValue("function_variable", "user_overview_menu")
                    Dim rd As FensavoReturnData = js.Execute
                    ' IIf evaluates both arguments, so GetReturnValue runs even on a failed call,
                    ' but its value is kept only when call_code is 0.
                    ds = IIf(rd.call_code = 0, rd.GetReturnValue, Nothing)
                End If
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        ' The name comes from overview_name when that column exists, else from
                        ' string_value, so both kinds of result are handled.
                        Dim strName As String = row(IIf(ds.Tables(0).Columns.Contains("overview_name"), "overview_name", "string_value")).ToString
                        Dim intRecord_no As Integer = CInt(row("record_no"))
                        Dim intDays As Integer = 0
                        ' days defaults to 0 when the column is missing or the value is null. Only
                        ' the finished-order and scrap maps store it.
                        If ds.Tables(0).Columns.Contains("days") AndAlso Not IsDBNull(row("days")) Then intDays = CInt(row("days"))
                        ' Indexer assignment means a later row with the same name overwrites an
                        ' earlier one. This differs from PivotGridSelected's map, which keeps the
                        ' first.
                        If tsmiKind Is tsmiOverview_machine Then
                            dictOverview_machine_map(strName) = intRecord_no
                        ElseIf tsmiKind Is tsmiOverview_finished_orders Then
                            dictOverview_finished_orders_map(strName) = New OverviewRecordNoDays(intRecord_no, intDays)
                        ElseIf tsmiKind Is tsmiOverview_running_orders Then
                            dictOverview_running_orders_map(strName) = intRecord_no
                        ElseIf tsmiKind Is tsmiOverview_scrap Then
                            dictOverview_scrap_map(strName) = New OverviewRecordNoDays(intRecord_no, intDays)
                        ElseIf tsmiKind Is tsmiOwn_overview Then
                            dictOwn_overview_map(strName) = intRecord_no
                        Else
                            dictOwn_pivot_graph_map(strName) = intRecord_no
                        End If
                        ' All items route to OverviewSelected, which uses the owning menu to
                        ' choose the map.
                        tsmiKind.DropDownItems.Add(strName, Nothing, AddressOf OverviewSelected)
                    Next
                    ' The separator is added only when the result was valid, so a menu with no
                    ' saved overviews shows just its add item.
                    tsmiKind.DropDownItems.Add(New ToolStripSeparator)
                End If
                tsmiKind.DropDownItems.Add(tsmiAdd)
            Next
        Catch ex As Exception
            ' Failures here are only logged, with no breadcrumb or bugsnagClient report.
            logg("Exception in frmClient - PopulateOverviews, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A saved overview chosen from its menu opens in frmOverviewViewer, as PivotGridSelected
    ''' opens a pivot.
    ''' </summary>
    Private Sub OverviewSelected(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim smiMenu As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
            Dim strName As String = smiMenu.Text
            Dim x As New frmOverviewViewer
            ' The owning menu's reference picks the overview type and map; any other owner falls
            ' through to the own pivot graph branch.
            If smiMenu.OwnerItem Is tsmiOverview_machine Then
                ' Dictionary indexers throw on an unknown name; the Catch below then logs the
                ' error and no viewer opens.
                x.Initialize(frmOverviewViewer.OverviewType.MyMachines, dictOverview_machine_map(strName), strName, 0)
            ElseIf smiMenu.OwnerItem Is tsmiOverview_finished_orders Then
                ' Finished orders and scrap pass their stored days; the other kinds pass 0.
                x.Initialize(frmOverviewViewer.OverviewType.FinishedOrders, dictOverview_finished_orders_map(strName).record_no, strName, dictOverview_finished_orders_map(strName).days)
            ElseIf smiMenu.OwnerItem Is tsmiOverview_running_orders Then
                x.Initialize(frmOverviewViewer.OverviewType.RunningOrders, dictOverview_running_orders_map(strName), strName, 0)
            ElseIf smiMenu.OwnerItem Is tsmiOverview_scrap Then
                x.Initialize(frmOverviewViewer.OverviewType.Scrap, dictOverview_scrap_map(strName).record_no, strName, dictOverview_scrap_map(strName).days)
            ElseIf smiMenu.OwnerItem Is tsmiOwn_overview Then
                x.Initialize(frmOverviewViewer.OverviewType.OwnOverview, dictOwn_overview_map(strName), strName, 0)
            Else
                x.Initialize(frmOverviewViewer.OverviewType.PivotOverview, dictOwn_pivot_graph_map(strName), strName, 0)
            End If
            ' Same 90% sizing and non-modal owned display as PivotGridSelected.
            x.Size = New Point(Me.Width * 0.9, Me.Height * 0.9)
            x.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - OverviewSelected, message: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Orders"
#Region "work_orders_header_tab"
    Private Sub tsbtnCreate_bundles_Click(sender As Object, e As EventArgs) Handles tsbtnCreate_bundle.Click
        Try
            Dim fr As New frmEmpty_user_control_form

            Dim uc As New ucBundles
            uc.Dock = DockStyle.Fill
            ' The bundle control gets the chosen machine, dsWork_order, and the chosen ERP
            ' resource and connection type from usClient.
            uc.Initialize(usClient.Chosen_machine_id, dsWork_order, usClient.Chosen_erp_resource, usClient.Chosen_erp_connection_type)
            fr.Controls.Add(uc)
            fr.Size = New Point(Me.Width * 0.9, Me.Height * 0.9)
            ' Shown non-modally at 90% of this form's size.
            fr.Show(Me)
        Catch ex As Exception
            logg("Error occured in frmClient - tsbtnCreate_bundles_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnCreate_bundles_Click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub


#End Region


    Private Sub loadWorkOrderDetails(ByVal card_no As String, ByVal machine_id As String, ByVal reload_card_history As Boolean)
        Try
            logg("frmClient - loadWorkOrderMaterials entered")
            ' FormFactory builds the details form from the company credentials, machine, card
            ' number and the reload-history flag.
            Dim frmOrder = FormFactory.Create(New FensavoFacroyWorkOrderDetails(StrCompany_id, StrCompany_key, machine_id, card_no, reload_card_history))
            logg("frmClient - loadWorkOrderMaterials form created")
            ' Shown non-modally and owned by this form.
            frmOrder.Show(Me)
            logg("frmClient - loadWorkOrderMaterials form shown")
        Catch ex As Exception
            logg("Error occured in frmClient - loadWorkOrderMaterials, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - loadWorkOrderMaterials")
            bugsnagClient.Notify(ex)
        End Try

    End Sub
#Region "MyRegion"

    ''' <summary>
    ''' ordertype picks the list. bolNew_WO_component picks between the user control's selected row
    ''' and the matching DataGridView's first selected row.
    ''' </summary>
    Private Function get_new_or_old_workorder_value(ByVal ordertype As ordertypes, strColumn_name As String, old_value As DataGridViewRow, new_value As DataRow) As Object
        Try
            Dim dr As DataRow
            Select Case ordertype
                Case ordertypes.planned
                    If bolNew_WO_component Then
                        ' A Nothing row falls out of the Select and returns "".
                        dr = ucPlanned_wo.get_selected_row()
                        If dr IsNot Nothing Then
                            Return dr(strColumn_name)
                        End If

                    Else
                        ' With no selected grid row, SelectedRows(0) throws; the Catch handles it
                        ' and "" is returned.
                        Return dgvWork_order_p_r_f_planned.SelectedRows(0).Cells(strColumn_name).Value
                    End If
                Case ordertypes.finished
                    If bolNew_WO_component Then
                        dr = ucfinished_wo.get_selected_row()
                        If dr IsNot Nothing Then
                            Return dr(strColumn_name)
                        End If
                    Else
                        Return dgvWork_order_p_r_f_finished.SelectedRows(0).Cells(strColumn_name).Value
                    End If
                Case ordertypes.running
                    If bolNew_WO_component Then
                        dr = ucrunning_wo.get_selected_row()
                        If dr IsNot Nothing Then
                            Return dr(strColumn_name)
                        End If
                    Else
                        Return dgvWork_order_p_r_f_running.SelectedRows(0).Cells(strColumn_name).Value
                    End If
            End Select
        Catch ex As Exception
            logg("Exception occurred in get_new_or_old_workorder_value, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - get_new_or_old_workorder_value")
            bugsnagClient.Notify(ex)
        End Try
        ' Reached for no selection, an unmatched ordertype or any error. Callers cannot tell this
        ' from a cell that really holds "".
        Return ""
    End Function
#End Region

#Region "Updatera header"
    ''' <summary>
    ''' Uppdaterar de menyer i topen av Fensavo som baseras på vald maskin.
    ''' Menyerna kan vara dolda och visbara beroende på vad det är för maskin som är vald.
    ''' </summary>
    Private Sub setup_new_header()
        Try
            ' The new header takes the place of picLogga and picBackground, which are hidden. The
            ' Catch shows them again if setup fails.
            Dim newHeader As New ucForm_header
            ' Clicks on the header's logo are sent to the old logo's click handler.
            AddHandler newHeader.logo_clicked, AddressOf logo_clicked
            picLogga.Visible = False
            picBackground.Visible = False
            With newHeader
                ' Full form width and 32 high at (-1, 23). The anchors make it stretch with the
                ' form's width.
                .Size = New Size(Me.Size.Width, 32)
                .Location = New System.Drawing.Point(-1, 23)
                .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
            End With
            Me.Controls.Add(newHeader)
            newHeader.Visible = True
            ' Both are sent to the back in turn, so tabClient ends behind the header.
            newHeader.SendToBack()
            tabClient.SendToBack()
        Catch ex As Exception
            picLogga.Visible = True
            picBackground.Visible = True
            logg("Exception in frmClient - setup_new_header, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - setup_new_header")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub logo_clicked()
        ' Reuses the picLogga click behaviour, passing Nothing for sender and event args.
        Me.picLogga_Click(Nothing, Nothing)
    End Sub

#End Region

    Private Sub frmClient_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown is raised once per form, so the header is built only once.
        If bolNew_header Then
            setup_new_header()
        End If

        Try
            ' A failure to center is ignored, and the form keeps its position.
            center_on_active_screen(Me)
        Catch ex As Exception

        End Try

    End Sub


    Private Sub tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag_Click(sender As Object, e As EventArgs) Handles tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag.Click
        If usFensavo.Usertype < check_security("5054_company_specific_card_change") Then
            show_three_second_message(
                tlFensavo.Tl(6192).Replace("[X]", "[" & usFensavo.Usertype.ToString() & "<" & check_security("5054_company_specific_card_change").ToString()) & "]" _
                    , ParentForm, New Point(300, 150), 6)
        Else
            Dim formtest As New frmEmpty_user_control_form
            ' This editor is given the current usFensavo username.
            Dim editor As New uc5054_SF90_edit_pallet_flag(usFensavo.Username)
            Try
                ' 799 by 300 at start. The maximum limits only the height, so the dialog can grow
                ' wider but not taller.
                formtest.Size = New Point(799, 300)
                formtest.MaximumSize = New Point(9999999, formtest.Size.Height)
                formtest.Text = tlFensavo.Tl(6763)
                editor.Dock = DockStyle.Fill
                formtest.Controls.Add(editor)
                editor.Visible = True
                formtest.ShowDialog()
            Catch ex As Exception
                logg("Exception in frmClient - tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag_Click, message: " & ex.Message)
                LeaveBreadCrumbs("Errors occurred in frmClient - tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag_Click")
                bugsnagClient.Notify(ex)
            Finally
                formtest.Dispose()
            End Try

        End If
    End Sub

#End Region


#Region "work_order_excel"

    Private Sub tsbtnImport_work_order_from_excel_click(sender As Object, e As EventArgs) Handles tsbtnImport_work_order_from_excel.Click
        Try
            ' The import dialog shares this form's DataManager and is shown modally, centered on
            ' this form.
            Dim frmImport As New frmImportOrdersFromFileSelection(DataManager)
            CenterForm(frmImport, Me)
            frmImport.ShowDialog(Me)
        Catch ex As Exception
            logg("exception occured in frmClient - tsbtnImport_work_order_from_excel_click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmClient - tsbtnImport_work_order_from_excel_click")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Function ShowProgressPanel() As DevExpress.XtraSplashScreen.IOverlaySplashScreenHandle
        ' Covers this form with an overlay; the returned handle must later be passed to
        ' CloseProgressPanel.
        Return DevExpress.XtraSplashScreen.SplashScreenManager.ShowOverlayForm(Me)
    End Function

    Private Sub CloseProgressPanel(ByVal handle As DevExpress.XtraSplashScreen.IOverlaySplashScreenHandle)
        ' A Nothing handle is ignored, so callers can close unconditionally.
        If handle IsNot Nothing Then
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseOverlayForm(handle)
        End If
    End Sub
#End Region

#Region "tsmiPlannedOverview"

    Private Sub tsmiView_overview_Click(sender As Object, e As EventArgs) Handles tsmiView_overview.Click


    End Sub

#End Region

#Region "Toolbar_click"

    ''' <summary>
    ''' Called directly rather than through a Handles clause. It needs all three lists to exist,
    ''' which load_work_order_lists ensures before calling it.
    ''' </summary>
    Private Sub btnRefresh_orders_Click(sender As Object, e As EventArgs)
        ucPlanned_wo.load_data()
        ucrunning_wo.load_data()
        ucfinished_wo.load_data()
    End Sub

    ''' <summary>
    ''' The planned, running and finished work orders of the chosen machine, each list in its group
    ''' box of the work order tab (ucClient_workorders loads its orders as it is created); for
    ''' the machine the lists already show, they are reloaded.
    ''' </summary>
    Private Sub load_work_order_lists()
        ' AndAlso matters here: ucPlanned_wo is Nothing until the first build, so machine_id is
        ' read only once the flag is set. The planned list's machine stands for all three, since
        ' they are always created together.
        If bolNew_WO_component AndAlso ucPlanned_wo.machine_id = usClient.Chosen_machine_id Then
            btnRefresh_orders_Click(Nothing, Nothing)
            Return
        End If
        If bolNew_WO_component Then
            ' Disposing each old control also removes it from its group box before the
            ' replacements are added.
            ucPlanned_wo.Dispose()
            ucrunning_wo.Dispose()
            ucfinished_wo.Dispose()
        End If
        ucPlanned_wo = New ucClient_workorders(usClient.Chosen_machine_id, ucClient_workorders.WO_type.planned_workorder)
        ucrunning_wo = New ucClient_workorders(usClient.Chosen_machine_id, ucClient_workorders.WO_type.running_work_order)
        ucfinished_wo = New ucClient_workorders(usClient.Chosen_machine_id, ucClient_workorders.WO_type.finished_workorder)
        ' The group boxes and lists are paired by index, so both arrays must keep the planned,
        ' running, finished order.
        Dim gpbLists() As GroupBox = {gpbWork_order_p_r_f_planned, gpbWork_order_p_r_f_running, gpbWork_order_p_r_f_finished}
        Dim ucLists() As ucClient_workorders = {ucPlanned_wo, ucrunning_wo, ucfinished_wo}
        For i As Integer = 0 To 2
            ucLists(i).Dock = DockStyle.Fill
            gpbLists(i).Controls.Add(ucLists(i))
            gpbLists(i).Visible = True
        Next
        ' Set last, so that a later call for the same machine takes the reload path at the top.
        bolNew_WO_component = True
    End Sub

    ''' <summary>
    ''' frmPlanned_order has closed after creating, changing or deleting orders: the planned list
    ''' shows them.
    ''' </summary>
    Private Sub frmPlanned_wo_evtWO_created() Handles frmPlanned_wo.evtWO_created
        ' The flag check avoids touching a planned list that has not been created yet.
        If bolNew_WO_component Then ucPlanned_wo.load_data()
    End Sub

#End Region

#Region "tsmi_fensavo_overview_sql"


    Private Sub tsmiOwn_overview_Click(sender As Object, e As EventArgs) Handles tsmiOwn_overview.Click


    End Sub

#End Region


    Private Sub tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify_Click(sender As Object, e As EventArgs) Handles tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify.Click
        If usFensavo.Usertype < check_security("5054_company_specific_card_change") Then
            show_three_second_message(
                tlFensavo.Tl(6192).Replace("[X]", "[" & usFensavo.Usertype.ToString() & "<" & check_security("5054_company_specific_card_change").ToString()) & "]" _
                    , ParentForm, New Point(300, 150), 6)
        Else
            Dim formtest As New frmEmpty_user_control_form
            Dim editor As New uc5054_edit_SF90_box
            Try
                ' Minimum and maximum both equal 799 by 210, so this dialog has a fixed size.
                formtest.Size = New Point(799, 210)
                formtest.MaximumSize = New Point(799, formtest.Size.Height)
                formtest.MinimumSize = formtest.MaximumSize
                formtest.Text = tlFensavo.Tl(7217) 'Rediger pall label

                editor.Dock = DockStyle.Fill
                formtest.Controls.Add(editor)
                editor.Visible = True
                formtest.ShowDialog()
            Catch ex As Exception
                ' Unlike the other two 5054 handlers, this one only logs the error.
                logg("Exception in frmClient.tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify_Click, message : " & ex.Message)
            Finally
                formtest.Dispose()
            End Try
        End If
    End Sub

    Private Sub SetOwnPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiSetOwnPassword.Click
        Try
            ' Using disposes the password dialog when the block ends, even if the request throws.
            Using frmPassword As New frmPassword_input
            frmPassword.init_form(True)
            frmPassword.ShowDialog(Me)
            ' If the dialog is cancelled, nothing is sent to the server.
            If frmPassword.Ok Then
                Dim new_password As String = frmPassword.Password
                Dim username As String = usClient.Username
                Dim previous_password As String = frmPassword.previous_password
                ' One admin request carries the username with both the new and previous passwords;
                ' the server decides whether the change is accepted.
                Dim data2Json = New FensavoJsonSendData(FensavoJsonFunctions.Functions.admin)
                data2Json.AddValue("source", "users")
                data2Json.AddValue("feature", "set_own_password")
                data2Json.AddValue("username", username)
                data2Json.AddValue("password", new_password)
                data2Json.AddValue("previous_password", previous_password)
                Dim bal_ret_data = data2Json.Execute()
                If Not bal_ret_data.ValidReturnData() Then
                    ' A non-zero translation id from the server is shown as that text. Otherwise a
                    ' fixed message is shown in a message box.
                    If bal_ret_data.call_message_translation <> 0 Then
                        show_three_second_message(tlFensavo.Tl(bal_ret_data.call_message_translation), ParentForm)
                    Else
                        MsgBox(tlFensavo.Tl(6827))
                    End If
                Else
                    ' The success message is shown only when ValidReturnData is true.
                    show_three_second_message(tlFensavo.Tl(7306), ParentForm)
                End If


            End If
            End Using
        Catch ex As Exception
            logg("Exception in SetOwnPasswordToolStripMenuItem_Click, message : " & ex.Message)
        End Try
    End Sub

    'Formuläröverskrivning borttagen för att rensa komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Standard designer pattern: the components container is disposed only on an explicit
        ' dispose, before the base class disposes the form.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
