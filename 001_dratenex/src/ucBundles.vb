' A user control for managing bundles of planned orders on one machine: the user picks a bundle
' from a lookup, sees its lines, adds planned orders to it, removes lines, edits line quantities
' and pushes quantities to running orders. All server reads run on BackgroundWorkers that store
' results in fields; their completion handlers then rebind controls on the UI thread. Bundle
' headers fill cbxBundles, and choosing a bundle loads its lines. Planned orders and work-order
' materials load separately, and SetOrderList merges them: it copies all planned orders, adds
' material columns, fills materials in, hides orders already in the bundle and binds both grids.
' Initialize must run before the parent form is shown, because the Shown handler loads headers for
' strMachineID.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Public Class ucBundles
    ''' <summary>
    ''' Set by Initialize and used for the header load, the planned-order load, both dialogs and the
    ''' parent form's title.
    ''' </summary>
    Private strMachineID As String

    ''' <summary>
    ''' Filled by bgwLoadHeaders. Rows of table 0 carry record_no, name, planned_start_date,
    ''' create_date and last_update, and are the source for cbxBundles and the edit dialog.
    ''' </summary>
    Private dsHeaders As DataSet
    ''' <summary>
    ''' Lines of the bundle in selectedBundleID, or Nothing after a failed load. Their card_no
    ''' values decide which planned orders are hidden.
    ''' </summary>
    Private dsBundle As DataSet
    ''' <summary>
    ''' Unfiltered planned orders, from Initialize or bgwLoadPlannedOrders. SetOrderList only reads
    ''' a copy of it, so the column additions and filtering never reach this set.
    ''' </summary>
    Private dsAllPlannedOrders As DataSet
    ''' <summary>
    ''' All work-order materials, matched to planned orders by work_order_no and to_op_no in
    ''' loadMaterialIntoOrderRow.
    ''' </summary>
    Private dsPlannedWorkOrderMaterials As DataSet
    ''' <summary>
    ''' -1 means no bundle chosen. The edit button does nothing while it is -1.
    ''' </summary>
    Private selectedBundleID As Integer = -1
    Private dmDataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Declared WithEvents so ucBundle_shown can handle the hosting form's Shown event. It is
    ''' assigned in OnParentChanged.
    ''' </summary>
    Friend WithEvents parent As Form
    Private strErpResource As String
    Private strErpConnectionType As String

    Private lhPlannedOrdersLayoutHandler As Layout_Handler
    Private lhOrdersInBundleLayoutHandler As Layout_Handler

    Private ttTranslate As Translate_Tables

    ''' <summary>
    ''' Working copy bound to gcPlannedOrders, rebuilt on every SetOrderList call, with material
    ''' columns added and bundle orders filtered out.
    ''' </summary>
    Private dsPlannedOrders As DataSet
    ''' <summary>
    ''' These flags make each grid restore its saved layout only on its first binding, so later
    ''' rebinds keep the user's column changes.
    ''' </summary>
    Private layout_orders_loaded As Boolean = False
    Private layout_orders_in_bundle_loaded As Boolean = False

    ''' <summary>
    ''' Each grid gets its own Layout_Handler, with the current user as Owner and a distinct
    ''' function_name. The translation tables are loaded here so column captions can be translated
    ''' when the layouts are restored.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        Me.lhPlannedOrdersLayoutHandler = New Layout_Handler(gcPlannedOrders)
        Me.lhPlannedOrdersLayoutHandler.Owner = usFensavo.Username
        Me.lhPlannedOrdersLayoutHandler.function_name = "bundle_planned_orders"
        Me.lhPlannedOrdersLayoutHandler.custom_overview_menu_name = "table"

        Me.lhOrdersInBundleLayoutHandler = New Layout_Handler(gcOrdersInBundle)
        Me.lhOrdersInBundleLayoutHandler.Owner = usFensavo.Username
        Me.lhOrdersInBundleLayoutHandler.function_name = "bundle_orders_in_bundle"
        Me.lhOrdersInBundleLayoutHandler.custom_overview_menu_name = "table"

        Me.ttTranslate = New Translate_Tables()
        Me.ttTranslate.load_translation()

    End Sub

    ''' <summary>
    ''' ParentForm is only known once the control sits on a form. Assigning it to the WithEvents
    ''' field attaches the Shown handler to that form.
    ''' </summary>
    Protected Overrides Sub OnParentChanged(e As EventArgs)
        Me.parent = Me.ParentForm
        MyBase.OnParentChanged(e)
    End Sub

    ''' <summary>
    ''' Only stores values and starts no loads. A Nothing planned-order set is allowed, because
    ''' SetOrderList then triggers a reload itself.
    ''' </summary>
    Public Sub Initialize(strMachineID As String, dsPlannedOrders As DataSet, ErpResource As String, ErpConnectionType As String)
        Me.strMachineID = strMachineID
        Me.dsAllPlannedOrders = dsPlannedOrders
        Me.strErpResource = ErpResource
        Me.strErpConnectionType = ErpConnectionType
    End Sub

    Private Sub usBundles_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.TranslateForm()
    End Sub

    ''' <summary>
    ''' Starts the header and material loads side by side. Planned orders are not fetched here; they
    ''' are shown through SetOrderList once a bundle is chosen.
    ''' </summary>
    Private Sub ucBundle_shown(sender As Object, e As EventArgs) Handles parent.Shown
        Me.LoadHeaders()
        Me.LoadMaterials()
    End Sub

    ''' <summary>
    ''' A request made while the worker is running is dropped, not queued.
    ''' </summary>
    Private Sub LoadMaterials()
        If Not Me.bgwPlannedWorkOrderMaterials.IsBusy Then
            Me.bgwPlannedWorkOrderMaterials.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' All captions come from tlFensavo.Tl. An exception, for example from ParentForm, skips the
    ''' remaining assignments and is only logged.
    ''' </summary>
    Private Sub TranslateForm()
        Try
            Me.lblBundle.Text = tlFensavo.Tl(6210)
            Me.btnCreateBundle.Text = tlFensavo.Tl(515)
            Me.btnDeleteBundle.Text = tlFensavo.Tl(281)
            Me.btnEditBundle.Text = tlFensavo.Tl(506)

            Me.btnAddToBundle.Text = tlFensavo.Tl(6211)
            Me.btnRemoveFromBundle.Text = tlFensavo.Tl(6212)

            Me.ParentForm.Text = tlFensavo.Tl(6217) + " " + strMachineID

            Me.lblOrdersInBundle.Text = tlFensavo.Tl(6213)

            Me.lblPlannedOrders.Text = tlFensavo.Tl(2568)
            Me.btnReloadPlannedOrders.Text = tlFensavo.Tl(2569)

            Me.btnUpdateRunningOrders.Text = tlFensavo.Tl(6231)

        Catch ex As Exception
            logg("Exception occured in ucBundle - TranslateForm, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCreateBundle_Click(sender As Object, e As EventArgs) Handles btnCreateBundle.Click

        Try
            ' A bundle ID of -1 with an empty name and date opens the dialog for a new bundle.
            ' Headers reload after the modal dialog closes, whatever the user did in it.
            Dim frm As New frmCreateBundle
            frm.Initialize(-1, strMachineID, "", "")
            frm.ShowDialog(Me)
            LoadHeaders()
        Catch ex As Exception
            logg("Exception occured in ucBundle - btnCreateBundle_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnEditBundle_Click(sender As Object, e As EventArgs) Handles btnEditBundle.Click
        Try
            If Me.selectedBundleID <> -1 Then
                Dim bundleName As String
                Dim bundlePlannedStartDate As String = ""
                ' Finds the header row of the selected bundle to pass its planned start date to
                ' the dialog. The date becomes an empty string when it is DBNull or no row
                ' matches.
                For Each row As DataRow In Me.dsHeaders.Tables(0).Rows
                    If row("record_no") = Me.selectedBundleID Then
                        bundleName = IIf(IsDBNull(row("name")), "", row("name"))
                        bundlePlannedStartDate = IIf(IsDBNull(row("planned_start_date")), "", row("planned_start_date"))
                    End If
                Next

                Dim frm As New frmCreateBundle
                ' The name passed to the dialog is the lookup's display text, not the value read
                ' from the row.
                frm.Initialize(Me.selectedBundleID, strMachineID, Me.cbxBundles.Text, bundlePlannedStartDate)
                frm.ShowDialog(Me)
                LoadHeaders()
            End If

        Catch ex As Exception
            logg("Exception occured in ucBundle - btnEditBundle_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub LoadHeaders()
        Try
            If Not Me.bgwLoadHeaders.IsBusy Then
                Me.bgwLoadHeaders.RunWorkerAsync()
            End If

        Catch ex As Exception
            logg("Exception occured in ucBundle - LoadHeaders, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Runs off the UI thread. On failure dsHeaders keeps its previous value, so the completion
    ''' handler rebinds the older headers.
    ''' </summary>
    Private Sub bgwLoadHeaders_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadHeaders.DoWork
        Try
            Me.dsHeaders = objws.fensavo_get_bundle_headers(StrCompany_id, StrCompany_key, Me.strMachineID)
        Catch ex As Exception
            logg("Exception occured in ucBundle - bgwLoadHeaders_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoadHeaders_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadHeaders.RunWorkerCompleted
        Try
            If Me.dsHeaders IsNot Nothing AndAlso Me.dsHeaders.Tables.Count > 0 Then
                ' The DataSource is cleared and AutoPopulateColumns turned off first, so the popup
                ' shows only the four columns added below, in the order given by VisibleIndex.
                Me.cbxBundles.Properties.DataSource = Nothing
                Me.cbxBundles.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
                Me.cbxBundles.Properties.DataSource = New DataView(Me.dsHeaders.Tables(0))
                Me.cbxBundles.Properties.DisplayMember = "name"
                Me.cbxBundles.Properties.ValueMember = "record_no"

                Me.cbxBundles.Properties.PopupView.Columns.Clear()

                Dim colName As DevExpress.XtraGrid.Columns.GridColumn = Me.cbxBundles.Properties.PopupView.Columns.AddField("name")
                colName.VisibleIndex = 0
                colName.Caption = tlFensavo.Tl(37)

                Dim colOrderDate As DevExpress.XtraGrid.Columns.GridColumn = Me.cbxBundles.Properties.PopupView.Columns.AddField("planned_start_date")
                colOrderDate.VisibleIndex = 1
                colOrderDate.Caption = tlFensavo.Tl(2692)

                Dim colCreateDate As DevExpress.XtraGrid.Columns.GridColumn = Me.cbxBundles.Properties.PopupView.Columns.AddField("create_date")
                colCreateDate.VisibleIndex = 2
                colCreateDate.Caption = tlFensavo.Tl(2263)

                Dim colLastUpdate As DevExpress.XtraGrid.Columns.GridColumn = Me.cbxBundles.Properties.PopupView.Columns.AddField("last_update")
                colLastUpdate.VisibleIndex = 3
                colLastUpdate.Caption = tlFensavo.Tl(716)

                Me.cbxBundles.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
                ' The popup width is twice the editor's width, capped at the control's width. For
                ' example, an editor 200 wide in a control 350 wide gives 350.
                Me.cbxBundles.Properties.PopupFormWidth = Math.Min(cbxBundles.Width * 2, Me.Width)

            End If

        Catch ex As Exception
            logg("Exception occured in ucBundle - bgwLoadHeaders_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub cbxBundles_EditValueChanged(sender As Object, e As EventArgs) Handles cbxBundles.EditValueChanged

        Try
            Dim edit As SearchLookUpEdit
            edit = TryCast(sender, SearchLookUpEdit)
            ' An empty EditValue converts to 0, which counts as a new selection and starts a load
            ' for bundle 0.
            Dim currentSelectedBundleID As Integer = CInt(edit.EditValue)

            ' While bgwLoadBundle is busy the new ID is only stored; the completion handler then
            ' starts a load for it.
            If currentSelectedBundleID <> Me.selectedBundleID Then
                Me.selectedBundleID = currentSelectedBundleID
                If Not Me.bgwLoadBundle.IsBusy Then
                    Me.bgwLoadBundle.RunWorkerAsync()
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucBundle - cbxBundles_EditValueChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoadBundle_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadBundle.DoWork
        ' The loaded ID is passed on, so the completion handler can see a newer selection.
        Dim bundleID As Integer = Me.selectedBundleID
        e.Result = bundleID
        Try
            Me.dsBundle = objws.fensavo_get_bundle_lines(StrCompany_id, StrCompany_key, bundleID)

        Catch ex As Exception
            ' Setting Nothing on failure makes the completion handler clear the bundle grid
            ' instead of showing the previous bundle's lines.
            Me.dsBundle = Nothing
            logg("Exception occured in ucBundle - bgwLoadBundle_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoadBundle_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadBundle.RunWorkerCompleted
        Try
            ' If the user picked another bundle while this load ran, the result is discarded and a
            ' load for the newest ID starts. For example, if bundle 5 was loaded but the selection
            ' is now 7, the lines of 7 are fetched, so only the last selection is ever bound.
            If CInt(e.Result) <> Me.selectedBundleID Then
                Me.bgwLoadBundle.RunWorkerAsync()
                Return
            End If
            If Me.dsBundle Is Nothing Then
                Me.gcOrdersInBundle.DataSource = Nothing
            End If
            ' SetOrderList still runs after a failed load, so the planned-order list is refreshed
            ' without any bundle filter.
            Me.SetOrderList()
        Catch ex As Exception
            logg("Exception occured in ucBundle - bgwLoadBundle_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub

    Private Sub SetOrderList()
        Try
            ' PerformClick only starts the asynchronous load, so dsAllPlannedOrders is usually
            ' still Nothing below. The Else branch then clears the bundle grid, and
            ' bgwLoadPlannedOrders' completion calls SetOrderList again with the data.
            If Me.dsAllPlannedOrders Is Nothing Then
                Me.btnReloadPlannedOrders.PerformClick()
            End If

            If Me.dsAllPlannedOrders IsNot Nothing Then
                ' Each call starts from a fresh copy, so the two material columns are never added
                ' twice and earlier filtering is undone.
                Me.dsPlannedOrders = dsAllPlannedOrders.Copy

                If dsPlannedOrders IsNot Nothing AndAlso dsPlannedOrders.Tables.Count > 0 Then
                    Dim materialColumn As DataColumn = New DataColumn("material_no", GetType(String))
                    ' With a default of "", orders that get no matching material show an empty
                    ' string.
                    materialColumn.DefaultValue = ""

                    Dim materialDescColumn As DataColumn = New DataColumn("material_desc", GetType(String))
                    materialDescColumn.DefaultValue = ""

                    dsPlannedOrders.Tables(0).Columns.Add(materialColumn)
                    dsPlannedOrders.Tables(0).Columns.Add(materialDescColumn)
                End If

                ' Fills materials now if they are already loaded. If they arrive later,
                ' bgwPlannedWorkOrderMaterials' completion fills them into the current
                ' dsPlannedOrders.
                loadMaterialIntoOrderRow()

                If dsBundle IsNot Nothing AndAlso dsBundle.Tables.Count > 0 AndAlso dsBundle.Tables(0).Rows.Count > 0 Then
                    Dim view As DataView = New DataView(Me.dsPlannedOrders.Tables(0))
                    Dim filter As String


                    ' Builds a DataView expression listing every card_no in the bundle, with
                    ' single quotes doubled. Lines with card_no A1 and O'B give "card_no not in
                    ' ('A1', 'O''B')". The list is built only when the bundle has at least one
                    ' line, so it is never empty.
                    filter = "card_no not in ("

                    For Each row As DataRow In dsBundle.Tables(0).Rows
                        filter += "'" & row("card_no").ToString().Replace("'", "''") & "', "
                    Next

                    ' Strips the trailing ", " left after the last value.
                    filter = filter.Remove(filter.Length - 2)

                    filter += ")"

                    view.RowFilter = filter

                    ' The filtered copy replaces the table, so Tables(0) now holds only orders
                    ' outside the bundle. ToTable keeps the material columns and values.
                    dsPlannedOrders.Tables.Clear()
                    dsPlannedOrders.Tables.Add(view.ToTable)
                End If

                If Me.dsPlannedOrders IsNot Nothing Then
                    gcPlannedOrders.DataSource = Me.dsPlannedOrders.Tables(0)

                    If Me.layout_orders_loaded = False Then
                        Me.restorePlannedOrderXmlSettings()
                        Me.layout_orders_loaded = True
                    End If

                End If

                If Me.dsBundle IsNot Nothing Then
                    gcOrdersInBundle.DataSource = Me.dsBundle.Tables(0)

                    If Me.layout_orders_in_bundle_loaded = False Then
                        Me.restoreOrdersInBundleXmlSettings()
                        Me.layout_orders_in_bundle_loaded = True
                    End If
                End If

            Else
                Me.gcOrdersInBundle.DataSource = Nothing
            End If


        Catch ex As Exception
            logg("Exception occured in ucBundle - SetOrderList, message: " & ex.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Loads the handler's settings, then restores the layout from usFensavo.Overview_xml_filename
    ''' if that file exists, or otherwise best-fits the columns without auto width. Captions are set
    ''' from the translation tables afterwards, so they override any caption stored in a layout.
    ''' </summary>
    Private Sub restorePlannedOrderXmlSettings()
        Try
            If (Not Me.gcPlannedOrders Is Nothing) AndAlso (Not Me.lhPlannedOrdersLayoutHandler Is Nothing) Then
                Me.lhPlannedOrdersLayoutHandler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Me.gcPlannedOrders.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Me.gvPlannedOrders.BestFitColumns()
                Me.gvPlannedOrders.OptionsView.ColumnAutoWidth = False
            End If

            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvPlannedOrders.Columns
                col.Caption = Me.ttTranslate.translate(col.FieldName)
            Next

        Catch e As Exception
            logg("Errors occurred in ucBundle - restorePlannedOrderXmlSettings message : " + e.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same restore steps as the planned-order grid, but on the bundle-line grid and its
    ''' own handler.
    ''' </summary>
    Private Sub restoreOrdersInBundleXmlSettings()
        Try
            If (Not Me.gcOrdersInBundle Is Nothing) AndAlso (Not Me.lhOrdersInBundleLayoutHandler Is Nothing) Then
                Me.lhOrdersInBundleLayoutHandler.load_settings()
            End If

            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                Me.gcOrdersInBundle.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                Me.gvOrdersInBundle.BestFitColumns()
                Me.gvOrdersInBundle.OptionsView.ColumnAutoWidth = False
            End If

            ' The view is editable, but every column except planned_qty is locked, so the only
            ' cell edits that reach gvOrdersInBundle_CellValueChanged are quantity changes.
            Me.gvOrdersInBundle.OptionsBehavior.Editable = True
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In Me.gvOrdersInBundle.Columns
                col.OptionsColumn.AllowEdit = False
                If col.FieldName = "planned_qty" Then
                    col.OptionsColumn.AllowEdit = True
                End If

                col.Caption = Me.ttTranslate.translate(col.FieldName)
            Next

        Catch e As Exception
            logg("Errors occurred in ucBundle - restoreOrdersInBundleXmlSettings message : " + e.Message)
        End Try
    End Sub

    Private Sub btnAddToBundle_Click(sender As Object, e As EventArgs) Handles btnAddToBundle.Click

        Try
            ' Needs a chosen bundle and exactly one selected planned order. With none or several
            ' rows selected, nothing happens and no message is shown.
            If Me.cbxBundles.EditValue IsNot Nothing Then
                If Me.gvPlannedOrders.SelectedRowsCount = 1 Then
                    Dim row = Me.gvPlannedOrders.GetDataRow(Me.gvPlannedOrders.GetSelectedRows()(0))

                    ' These values come from the row through implicit conversions. A DBNull in any
                    ' of them throws, and the exception is only logged.
                    Dim cardNo As String = row("card_no")
                    Dim workOrderNo As String = row("work_order_no")
                    Dim opNumber As Integer = row("op_number")
                    Dim plannedQty As Double = row("planned_op_qty")

                    Dim frm As New frmBundleQuantity
                    frm.Initialize(cardNo, workOrderNo, opNumber, plannedQty, Me.selectedBundleID, Me.strMachineID)
                    frm.ShowDialog(Me)

                    ' The bundle lines are reloaded only when the dialog reports a saved row. The
                    ' reload's SetOrderList then hides the added order from the planned list.
                    If frm.bolSaveRow AndAlso Not Me.bgwLoadBundle.IsBusy Then
                        Me.bgwLoadBundle.RunWorkerAsync()
                    End If

                End If
            Else
                MsgBox(tlFensavo.Tl(6303))
            End If
        Catch ex As Exception
            logg("Errors occurred in ucBundle - btnAddToBundle_Click message : " + ex.Message)
        End Try

    End Sub

    Private Sub btnRemoveFromBundle_Click(sender As Object, e As EventArgs) Handles btnRemoveFromBundle.Click

        Try
            If Me.gvOrdersInBundle.SelectedRowsCount = 1 Then
                ' Removes the single selected line. A record_no of -1 is skipped. The delete call
                ' gets the current local time formatted as yyyy-MM-dd HH:mm:ss, and the following
                ' reload makes the removed order visible again in the planned list.
                Dim recordNo As Integer = Me.gvOrdersInBundle.GetDataRow(Me.gvOrdersInBundle.GetSelectedRows()(0))("record_no")

                If recordNo <> -1 Then
                    objws.fensavo_delete_bundle_line(StrCompany_id, StrCompany_key, Me.selectedBundleID, recordNo, Now.ToString("yyyy-MM-dd HH:mm:ss"))

                    If Not Me.bgwLoadBundle.IsBusy Then
                        Me.bgwLoadBundle.RunWorkerAsync()
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Errors occurred in ucBundle - btnRemoveFromBundle_Click message : " + ex.Message)
        End Try

    End Sub


    Private Sub bgwLoadPlannedOrders_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadPlannedOrders.DoWork
        Try
            ' Result is stored in dsAllPlannedOrders. On failure the previous set is kept and only
            ' the error is logged.
            Me.dsAllPlannedOrders = objws.fensavo_get_planned_orders_machine_16_1_62(StrCompany_id, StrCompany_key, Me.strMachineID, Me.strErpResource, "", "",
                                                                                         "", Me.strErpConnectionType, True)
        Catch ex As Exception
            logg("Errors occurred in ucBundle - bgwLoadPlannedOrders_DoWork message : " + ex.Message)
        End Try

    End Sub

    Private Sub bgwLoadPlannedOrders_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadPlannedOrders.RunWorkerCompleted
        Try
            ' Rebuilds both grids from the new data, then hides the loading panel shown by the
            ' reload button.
            Me.SetOrderList()
            Me.gvPlannedOrders.HideLoadingPanel()
        Catch ex As Exception
            logg("Errors occurred in ucBundle - bgwLoadPlannedOrders_RunWorkerCompleted message : " + ex.Message)
        End Try

    End Sub

    Private Sub btnReload_planned_orders_Click(sender As Object, e As EventArgs) Handles btnReloadPlannedOrders.Click

        Try
            ' The loading panel is shown only when a load actually starts, so a click during a
            ' load does not show it twice.
            If Not Me.bgwLoadPlannedOrders.IsBusy Then
                Me.gvPlannedOrders.ShowLoadingPanel()
                Me.bgwLoadPlannedOrders.RunWorkerAsync()
            End If

            ' Materials are refreshed too, so the new order rows can be matched against current
            ' material data.
            Me.LoadMaterials()

        Catch ex As Exception
            logg("Errors occurred in ucBundle - btnReload_planned_orders_Click message : " + ex.Message)
        End Try

    End Sub

    Private Sub bgwPlannedWorkOrderMaterials_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwPlannedWorkOrderMaterials.DoWork
        Try
            Me.dsPlannedWorkOrderMaterials = objws.fensavo_get_all_planned_work_order_materials(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Errors occurred in ucBundle - bgwPlannedWorkOrderMaterials_DoWork message : " + ex.Message)
        End Try

    End Sub

    Private Sub bgwPlannedWorkOrderMaterials_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwPlannedWorkOrderMaterials.RunWorkerCompleted
        Try
            Me.loadMaterialIntoOrderRow()
        Catch ex As Exception
            logg("Errors occurred in ucBundle - bgwPlannedWorkOrderMaterials_RunWorkerCompleted message : " + ex.Message)
        End Try
    End Sub

    Private Sub loadMaterialIntoOrderRow()
        Try
            logg("entered loadMaterialIntoOrderRow")
            ' Runs only when both sets have rows; otherwise the material columns keep their empty
            ' defaults.
            If Me.dsPlannedWorkOrderMaterials IsNot Nothing AndAlso Me.dsPlannedWorkOrderMaterials.Tables.Count > 0 AndAlso Me.dsPlannedWorkOrderMaterials.Tables(0).Rows.Count > 0 AndAlso
                Me.dsPlannedOrders IsNot Nothing AndAlso Me.dsPlannedOrders.Tables.Count > 0 AndAlso Me.dsPlannedOrders.Tables(0).Rows.Count > 0 Then
                ' For each order, the first material row with the same work_order_no and a
                ' to_op_no equal to the order's op_number wins. Exit For leaves only the inner
                ' loop. For example, an order WO1 with op 20 takes the first material row WO1 with
                ' to_op_no 20. The cost grows as orders times materials.
                For Each orderRow As DataRow In Me.dsPlannedOrders.Tables(0).Rows
                    For Each materialRow As DataRow In Me.dsPlannedWorkOrderMaterials.Tables(0).Rows
                        If orderRow.Item("work_order_no") = materialRow.Item("work_order_no") AndAlso orderRow.Item("op_number") = materialRow.Item("to_op_no") Then
                            orderRow.Item("material_no") = materialRow.Item("material_no")
                            orderRow.Item("material_desc") = materialRow.Item("material_desc")
                            Exit For
                        End If
                    Next
                Next
            End If
        Catch e As Exception
            logg("Errors occurred in ucBundle - loadMaterialIntoOrderRow message : " + e.Message)
        End Try


    End Sub


    ''' <summary>
    ''' Sends the edited row's planned_qty to the server at once. Rows with a negative record_no are
    ''' not sent.
    ''' </summary>
    Private Sub gvOrdersInBundle_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles gvOrdersInBundle.CellValueChanged
        Try
            Dim rowhandle = e.RowHandle
            Dim row As DataRow = Me.gvOrdersInBundle.GetDataRow(rowhandle)
            Dim recordNo As Integer = row("record_no")
            Dim plannedQty As Double = row("planned_qty")
            If recordNo >= 0 Then
                objws.fensavo_update_quantity_on_bundle_line(StrCompany_id, StrCompany_key, recordNo, plannedQty)
            End If
        Catch ex As Exception
            logg("Errors occurred in ucBundle - gvOrdersInBundle_CellValueChanged, message : " + ex.Message)
        End Try

    End Sub


    Private Sub btnUpdateRunningOrders_Click(sender As Object, e As EventArgs) Handles btnUpdateRunningOrders.Click
        Try
            ' The bundle comes from the lookup's current value, not from selectedBundleID. Nothing
            ' happens for an ID of 0 or less or when the grid is empty.
            Dim bundleId As Integer = Me.cbxBundles.EditValue
            If bundleId > 0 AndAlso Me.gvOrdersInBundle.RowCount > 0 Then
                Dim nrUpdated As Integer = 0
                Dim nrNotUpdated As Integer = 0
                Dim updatedOrders As List(Of String) = New List(Of String)
                Dim notUpdatedOrders As List(Of String) = New List(Of String)

                ' Walks the grid's data rows in view order. Rows missing a work order or op
                ' number, or with a quantity of 0, count as not updated without a server call.
                For index = 0 To Me.gvOrdersInBundle.DataRowCount - 1
                    Dim row = Me.gvOrdersInBundle.GetDataRow(index)
                    Dim workOrder As String = IIf(IsDBNull(row("work_order_no")), "", row("work_order_no"))
                    Dim opNumber As String = IIf(IsDBNull(row("op_number")), "", row("op_number"))
                    Dim plannedQty As Double = IIf(IsDBNull(row("planned_qty")), 0, row("planned_qty"))

                    If workOrder <> "" AndAlso opNumber <> "" AndAlso plannedQty <> 0 Then
                        Dim bolUpdated As Boolean
                        bolUpdated = objws.fensavo_update_running_work_order_in_bundle_quantity(StrCompany_id, StrCompany_key, bundleId, workOrder, opNumber, plannedQty)

                        If bolUpdated Then
                            nrUpdated += 1
                            updatedOrders.Add(workOrder)
                        Else
                            nrNotUpdated += 1
                            notUpdatedOrders.Add(workOrder)
                        End If
                    Else
                        nrNotUpdated += 1
                        notUpdatedOrders.Add(workOrder)
                    End If
                Next

                ' All updated gives one message, some updated gives a second one followed by the
                ' work orders that failed, and none updated gives a third. For example, 3 rows
                ' with 2 successes list the single failed work order.
                If updatedOrders.Count <> 0 AndAlso notUpdatedOrders.Count = 0 Then
                    MsgBox(tlFensavo.Tl(6233))
                ElseIf updatedOrders.Count <> 0 AndAlso notUpdatedOrders.Count <> 0 Then
                    Dim strNotUpdated As String = ""
                    For Each Str As String In notUpdatedOrders
                        strNotUpdated += Str + vbCrLf
                    Next
                    MsgBox(tlFensavo.Tl(6234) + vbCrLf + strNotUpdated)
                Else
                    MsgBox(tlFensavo.Tl(6235))
                End If

            End If
        Catch ex As Exception
            logg("Errors occurred in ucBundle - btnUpdateRunningOrders_Click, message : " + ex.Message)
        End Try

    End Sub

    Private Sub btnDeleteBundle_Click(sender As Object, e As EventArgs) Handles btnDeleteBundle.Click
        If Me.cbxBundles.EditValue IsNot Nothing Then
            Dim bundleNo As Integer = CInt(Me.cbxBundles.EditValue)
            ' Cancels the bundle after a Yes/No confirmation. The request runs synchronously on
            ' the UI thread with a 600000 ms timeout (1000 × 60 × 10).
            Dim response = MsgBox(tlFensavo.Tl(6302), MsgBoxStyle.YesNo)
            If response = MsgBoxResult.Yes Then
                Dim mSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.bundles) With {
                        .company_id = StrCompany_id,
                        .company_key = StrCompany_key,
                        .Timeout = 1000 * 60 * 10
                    }

                mSendData.AddValue("feature", "cancel")
                mSendData.AddValue("bundle_no", bundleNo)

                Dim mrec As FensavoReturnData = mSendData.Execute

                ' A call_code of 0 means success, and the header list is then reloaded. Any other
                ' code is only logged, and the lookup keeps its current data.
                If (mrec.call_code = 0) Then
                    logg("frmScheduler - bgwCalculateTarget_DoWork, target calculated, message: " & mrec.call_message)
                    Me.LoadHeaders()
                Else
                    logg("frmScheduler - bgwCalculateTarget_DoWork, failed to calulated, call code: " & CStr(mrec.call_code) & "message: " & mrec.call_message)
                End If
            End If
        End If
    End Sub

End Class
