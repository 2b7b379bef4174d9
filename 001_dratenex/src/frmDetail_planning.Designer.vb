<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetail_planning
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetail_planning))
        Me.tblpMain_layout = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAdd_to_detail_planning = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove_from_detail_planning = New DevExpress.XtraEditors.SimpleButton()
        Me.groupControlDetailPlanning = New DevExpress.XtraEditors.GroupControl()
        Me.gcDetail_planning = New DevExpress.XtraGrid.GridControl()
        Me.gvDetail_planning = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.groupControlPlannedOrders = New DevExpress.XtraEditors.GroupControl()
        Me.gcPlanned_orders = New DevExpress.XtraGrid.GridControl()
        Me.gvPlanned_orders = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCreate_bundle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSplit_bundle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSplit_order = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShow_hide_planned_orders = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReload_planned_orders = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIncrease_priority = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDecrease_priority = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMachine_booking = New DevExpress.XtraEditors.SimpleButton()
        Me.btnChange_machine = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwGet_detail_planning = New System.ComponentModel.BackgroundWorker()
        Me.bgwGet_planned_orders = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain_layout.SuspendLayout()
        CType(Me.groupControlDetailPlanning, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupControlDetailPlanning.SuspendLayout()
        CType(Me.gcDetail_planning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDetail_planning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupControlPlannedOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupControlPlannedOrders.SuspendLayout()
        CType(Me.gcPlanned_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvPlanned_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain_layout
        '
        Me.tblpMain_layout.ColumnCount = 13
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_layout.Controls.Add(Me.btnAdd_to_detail_planning, 1, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnRemove_from_detail_planning, 2, 1)
        Me.tblpMain_layout.Controls.Add(Me.groupControlDetailPlanning, 0, 0)
        Me.tblpMain_layout.Controls.Add(Me.groupControlPlannedOrders, 0, 2)
        Me.tblpMain_layout.Controls.Add(Me.btnCreate_bundle, 3, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnSplit_bundle, 4, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnSplit_order, 5, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnShow_hide_planned_orders, 6, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnReload_planned_orders, 7, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnIncrease_priority, 8, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnDecrease_priority, 9, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnMachine_booking, 10, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnChange_machine, 11, 1)
        Me.tblpMain_layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain_layout.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain_layout.Name = "tblpMain_layout"
        Me.tblpMain_layout.RowCount = 4
        Me.tblpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tblpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMain_layout.Size = New System.Drawing.Size(1113, 726)
        Me.tblpMain_layout.TabIndex = 0
        '
        'btnAdd_to_detail_planning
        '
        Me.btnAdd_to_detail_planning.Appearance.Image = CType(resources.GetObject("btnAdd_to_detail_planning.Appearance.Image"), System.Drawing.Image)
        Me.btnAdd_to_detail_planning.Appearance.Options.UseImage = True
        Me.btnAdd_to_detail_planning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_to_detail_planning.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAdd_to_detail_planning.Location = New System.Drawing.Point(9, 338)
        Me.btnAdd_to_detail_planning.Name = "btnAdd_to_detail_planning"
        Me.btnAdd_to_detail_planning.Size = New System.Drawing.Size(94, 29)
        Me.btnAdd_to_detail_planning.TabIndex = 2
        Me.btnAdd_to_detail_planning.Text = "Lägg till..."
        '
        'btnRemove_from_detail_planning
        '
        Me.btnRemove_from_detail_planning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_from_detail_planning.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnRemove_from_detail_planning.Location = New System.Drawing.Point(109, 338)
        Me.btnRemove_from_detail_planning.Name = "btnRemove_from_detail_planning"
        Me.btnRemove_from_detail_planning.Size = New System.Drawing.Size(94, 29)
        Me.btnRemove_from_detail_planning.TabIndex = 3
        Me.btnRemove_from_detail_planning.Text = "Ta bort..."
        '
        'groupControlDetailPlanning
        '
        Me.tblpMain_layout.SetColumnSpan(Me.groupControlDetailPlanning, 13)
        Me.groupControlDetailPlanning.Controls.Add(Me.gcDetail_planning)
        Me.groupControlDetailPlanning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupControlDetailPlanning.Location = New System.Drawing.Point(3, 3)
        Me.groupControlDetailPlanning.Name = "groupControlDetailPlanning"
        Me.groupControlDetailPlanning.Size = New System.Drawing.Size(1107, 329)
        Me.groupControlDetailPlanning.TabIndex = 4
        Me.groupControlDetailPlanning.Text = "Detaljplanering"
        '
        'gcDetail_planning
        '
        Me.gcDetail_planning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDetail_planning.Location = New System.Drawing.Point(2, 23)
        Me.gcDetail_planning.MainView = Me.gvDetail_planning
        Me.gcDetail_planning.Name = "gcDetail_planning"
        Me.gcDetail_planning.Size = New System.Drawing.Size(1103, 304)
        Me.gcDetail_planning.TabIndex = 1
        Me.gcDetail_planning.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDetail_planning})
        '
        'gvDetail_planning
        '
        Me.gvDetail_planning.ActiveFilterEnabled = False
        Me.gvDetail_planning.GridControl = Me.gcDetail_planning
        Me.gvDetail_planning.Name = "gvDetail_planning"
        Me.gvDetail_planning.OptionsBehavior.Editable = False
        Me.gvDetail_planning.OptionsCustomization.AllowFilter = False
        Me.gvDetail_planning.OptionsCustomization.AllowGroup = False
        Me.gvDetail_planning.OptionsCustomization.AllowSort = False
        Me.gvDetail_planning.OptionsLayout.StoreAllOptions = True
        Me.gvDetail_planning.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvDetail_planning.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.gvDetail_planning.OptionsSelection.MultiSelect = True
        Me.gvDetail_planning.OptionsView.ColumnAutoWidth = False
        Me.gvDetail_planning.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.Hidden
        Me.gvDetail_planning.OptionsView.ShowGroupPanel = False
        '
        'groupControlPlannedOrders
        '
        Me.tblpMain_layout.SetColumnSpan(Me.groupControlPlannedOrders, 13)
        Me.groupControlPlannedOrders.Controls.Add(Me.gcPlanned_orders)
        Me.groupControlPlannedOrders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.groupControlPlannedOrders.Location = New System.Drawing.Point(3, 373)
        Me.groupControlPlannedOrders.Name = "groupControlPlannedOrders"
        Me.groupControlPlannedOrders.Size = New System.Drawing.Size(1107, 329)
        Me.groupControlPlannedOrders.TabIndex = 5
        Me.groupControlPlannedOrders.Text = "Plannerade ordrar"
        '
        'gcPlanned_orders
        '
        Me.gcPlanned_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPlanned_orders.Location = New System.Drawing.Point(2, 23)
        Me.gcPlanned_orders.MainView = Me.gvPlanned_orders
        Me.gcPlanned_orders.Name = "gcPlanned_orders"
        Me.gcPlanned_orders.Size = New System.Drawing.Size(1103, 304)
        Me.gcPlanned_orders.TabIndex = 0
        Me.gcPlanned_orders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPlanned_orders})
        '
        'gvPlanned_orders
        '
        Me.gvPlanned_orders.GridControl = Me.gcPlanned_orders
        Me.gvPlanned_orders.Name = "gvPlanned_orders"
        Me.gvPlanned_orders.OptionsBehavior.Editable = False
        Me.gvPlanned_orders.OptionsLayout.StoreAllOptions = True
        Me.gvPlanned_orders.OptionsSelection.MultiSelect = True
        Me.gvPlanned_orders.OptionsView.ColumnAutoWidth = False
        Me.gvPlanned_orders.OptionsView.ShowGroupPanel = False
        '
        'btnCreate_bundle
        '
        Me.btnCreate_bundle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCreate_bundle.Location = New System.Drawing.Point(209, 338)
        Me.btnCreate_bundle.Name = "btnCreate_bundle"
        Me.btnCreate_bundle.Size = New System.Drawing.Size(94, 29)
        Me.btnCreate_bundle.TabIndex = 6
        Me.btnCreate_bundle.Text = "Skapa bunt"
        '
        'btnSplit_bundle
        '
        Me.btnSplit_bundle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSplit_bundle.Location = New System.Drawing.Point(309, 338)
        Me.btnSplit_bundle.Name = "btnSplit_bundle"
        Me.btnSplit_bundle.Size = New System.Drawing.Size(94, 29)
        Me.btnSplit_bundle.TabIndex = 7
        Me.btnSplit_bundle.Text = "Dela bunt"
        '
        'btnSplit_order
        '
        Me.btnSplit_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSplit_order.Location = New System.Drawing.Point(409, 338)
        Me.btnSplit_order.Name = "btnSplit_order"
        Me.btnSplit_order.Size = New System.Drawing.Size(94, 29)
        Me.btnSplit_order.TabIndex = 8
        Me.btnSplit_order.Text = "Dela order"
        '
        'btnShow_hide_planned_orders
        '
        Me.btnShow_hide_planned_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow_hide_planned_orders.Location = New System.Drawing.Point(509, 338)
        Me.btnShow_hide_planned_orders.Name = "btnShow_hide_planned_orders"
        Me.btnShow_hide_planned_orders.Size = New System.Drawing.Size(94, 29)
        Me.btnShow_hide_planned_orders.TabIndex = 9
        Me.btnShow_hide_planned_orders.Text = "Dölj planering"
        '
        'btnReload_planned_orders
        '
        Me.btnReload_planned_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReload_planned_orders.Location = New System.Drawing.Point(609, 338)
        Me.btnReload_planned_orders.Name = "btnReload_planned_orders"
        Me.btnReload_planned_orders.Size = New System.Drawing.Size(94, 29)
        Me.btnReload_planned_orders.TabIndex = 10
        Me.btnReload_planned_orders.Text = "Ladda planering"
        '
        'btnIncrease_priority
        '
        Me.btnIncrease_priority.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnIncrease_priority.Location = New System.Drawing.Point(709, 338)
        Me.btnIncrease_priority.Name = "btnIncrease_priority"
        Me.btnIncrease_priority.Size = New System.Drawing.Size(94, 29)
        Me.btnIncrease_priority.TabIndex = 11
        Me.btnIncrease_priority.Text = "Öka körordning"
        '
        'btnDecrease_priority
        '
        Me.btnDecrease_priority.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDecrease_priority.Location = New System.Drawing.Point(809, 338)
        Me.btnDecrease_priority.Name = "btnDecrease_priority"
        Me.btnDecrease_priority.Size = New System.Drawing.Size(94, 29)
        Me.btnDecrease_priority.TabIndex = 12
        Me.btnDecrease_priority.Text = "Minska körordning"
        '
        'btnMachine_booking
        '
        Me.btnMachine_booking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMachine_booking.Location = New System.Drawing.Point(909, 338)
        Me.btnMachine_booking.Name = "btnMachine_booking"
        Me.btnMachine_booking.Size = New System.Drawing.Size(94, 29)
        Me.btnMachine_booking.TabIndex = 13
        Me.btnMachine_booking.Text = "Maskinbokning"
        '
        'btnChange_machine
        '
        Me.btnChange_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnChange_machine.Location = New System.Drawing.Point(1009, 338)
        Me.btnChange_machine.Name = "btnChange_machine"
        Me.btnChange_machine.Size = New System.Drawing.Size(94, 29)
        Me.btnChange_machine.TabIndex = 14
        Me.btnChange_machine.Text = "Ändra maskin"
        '
        'frmDetail_planning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1113, 726)
        Me.Controls.Add(Me.tblpMain_layout)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDetail_planning.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDetail_planning"
        Me.Text = "Detail planning"
        Me.tblpMain_layout.ResumeLayout(False)
        CType(Me.groupControlDetailPlanning, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupControlDetailPlanning.ResumeLayout(False)
        CType(Me.gcDetail_planning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDetail_planning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupControlPlannedOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupControlPlannedOrders.ResumeLayout(False)
        CType(Me.gcPlanned_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvPlanned_orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain_layout As TableLayoutPanel
    Friend WithEvents gcPlanned_orders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPlanned_orders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcDetail_planning As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDetail_planning As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAdd_to_detail_planning As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove_from_detail_planning As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwGet_detail_planning As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwGet_planned_orders As System.ComponentModel.BackgroundWorker
    Friend WithEvents groupControlDetailPlanning As DevExpress.XtraEditors.GroupControl
    Friend WithEvents groupControlPlannedOrders As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnCreate_bundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSplit_bundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSplit_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShow_hide_planned_orders As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReload_planned_orders As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIncrease_priority As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDecrease_priority As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMachine_booking As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnChange_machine As DevExpress.XtraEditors.SimpleButton
End Class
