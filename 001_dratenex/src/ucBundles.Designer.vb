<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBundles
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        gcOrdersInBundle = New DevExpress.XtraGrid.GridControl()
        gvOrdersInBundle = New DevExpress.XtraGrid.Views.Grid.GridView()
        TableLayoutPanel2 = New TableLayoutPanel()
        lblOrdersInBundle = New DevExpress.XtraEditors.LabelControl()
        gcPlannedOrders = New DevExpress.XtraGrid.GridControl()
        gvPlannedOrders = New DevExpress.XtraGrid.Views.Grid.GridView()
        TableLayoutPanel3 = New TableLayoutPanel()
        btnUpdateRunningOrders = New DevExpress.XtraEditors.SimpleButton()
        btnRemoveFromBundle = New DevExpress.XtraEditors.SimpleButton()
        btnAddToBundle = New DevExpress.XtraEditors.SimpleButton()
        TableLayoutPanel1 = New TableLayoutPanel()
        cbxBundles = New DevExpress.XtraEditors.SearchLookUpEdit()
        GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        btnEditBundle = New DevExpress.XtraEditors.SimpleButton()
        btnDeleteBundle = New DevExpress.XtraEditors.SimpleButton()
        lblBundle = New DevExpress.XtraEditors.LabelControl()
        btnCreateBundle = New DevExpress.XtraEditors.SimpleButton()
        TableLayoutPanel4 = New TableLayoutPanel()
        btnReloadPlannedOrders = New DevExpress.XtraEditors.SimpleButton()
        lblPlannedOrders = New DevExpress.XtraEditors.LabelControl()
        bgwLoadHeaders = New System.ComponentModel.BackgroundWorker()
        bgwLoadBundle = New System.ComponentModel.BackgroundWorker()
        bgwLoadPlannedOrders = New System.ComponentModel.BackgroundWorker()
        bgwPlannedWorkOrderMaterials = New System.ComponentModel.BackgroundWorker()
        CType(gcOrdersInBundle, ComponentModel.ISupportInitialize).BeginInit()
        CType(gvOrdersInBundle, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel2.SuspendLayout()
        CType(gcPlannedOrders, ComponentModel.ISupportInitialize).BeginInit()
        CType(gvPlannedOrders, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel3.SuspendLayout()
        TableLayoutPanel1.SuspendLayout()
        CType(cbxBundles.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView3, ComponentModel.ISupportInitialize).BeginInit()
        TableLayoutPanel4.SuspendLayout()
        SuspendLayout()
        ' 
        ' gcOrdersInBundle
        ' 
        gcOrdersInBundle.Dock = DockStyle.Fill
        gcOrdersInBundle.Location = New Point(3, 56)
        gcOrdersInBundle.MainView = gvOrdersInBundle
        gcOrdersInBundle.Name = "gcOrdersInBundle"
        gcOrdersInBundle.Size = New Size(1081, 235)
        gcOrdersInBundle.TabIndex = 1
        gcOrdersInBundle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {gvOrdersInBundle})
        ' 
        ' gvOrdersInBundle
        ' 
        gvOrdersInBundle.GridControl = gcOrdersInBundle
        gvOrdersInBundle.Name = "gvOrdersInBundle"
        gvOrdersInBundle.OptionsLayout.StoreAllOptions = True
        gvOrdersInBundle.OptionsLayout.StoreAppearance = True
        gvOrdersInBundle.OptionsLayout.StoreFormatRules = True
        gvOrdersInBundle.OptionsView.ShowGroupPanel = False
        ' 
        ' TableLayoutPanel2
        ' 
        TableLayoutPanel2.ColumnCount = 1
        TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel2.Controls.Add(lblOrdersInBundle, 0, 1)
        TableLayoutPanel2.Controls.Add(gcPlannedOrders, 0, 5)
        TableLayoutPanel2.Controls.Add(TableLayoutPanel3, 0, 3)
        TableLayoutPanel2.Controls.Add(gcOrdersInBundle, 0, 2)
        TableLayoutPanel2.Controls.Add(TableLayoutPanel1, 0, 0)
        TableLayoutPanel2.Controls.Add(TableLayoutPanel4, 0, 4)
        TableLayoutPanel2.Dock = DockStyle.Fill
        TableLayoutPanel2.Location = New Point(0, 0)
        TableLayoutPanel2.Name = "TableLayoutPanel2"
        TableLayoutPanel2.RowCount = 6
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Absolute, 33F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Absolute, 20F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 50F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Absolute, 33F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Absolute, 33F))
        TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 50F))
        TableLayoutPanel2.Size = New Size(1087, 602)
        TableLayoutPanel2.TabIndex = 3
        ' 
        ' lblOrdersInBundle
        ' 
        lblOrdersInBundle.Appearance.Options.UseTextOptions = True
        lblOrdersInBundle.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        lblOrdersInBundle.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        lblOrdersInBundle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblOrdersInBundle.Dock = DockStyle.Fill
        lblOrdersInBundle.Location = New Point(3, 36)
        lblOrdersInBundle.Name = "lblOrdersInBundle"
        lblOrdersInBundle.Size = New Size(1081, 14)
        lblOrdersInBundle.TabIndex = 5
        lblOrdersInBundle.Text = "orders in bundle"
        ' 
        ' gcPlannedOrders
        ' 
        gcPlannedOrders.Dock = DockStyle.Fill
        gcPlannedOrders.Location = New Point(3, 363)
        gcPlannedOrders.MainView = gvPlannedOrders
        gcPlannedOrders.Name = "gcPlannedOrders"
        gcPlannedOrders.Size = New Size(1081, 236)
        gcPlannedOrders.TabIndex = 4
        gcPlannedOrders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {gvPlannedOrders})
        ' 
        ' gvPlannedOrders
        ' 
        gvPlannedOrders.GridControl = gcPlannedOrders
        gvPlannedOrders.Name = "gvPlannedOrders"
        gvPlannedOrders.OptionsBehavior.Editable = False
        gvPlannedOrders.OptionsLayout.StoreAllOptions = True
        gvPlannedOrders.OptionsLayout.StoreAppearance = True
        gvPlannedOrders.OptionsLayout.StoreFormatRules = True
        gvPlannedOrders.OptionsView.ShowGroupPanel = False
        ' 
        ' TableLayoutPanel3
        ' 
        TableLayoutPanel3.ColumnCount = 6
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 150F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50F))
        TableLayoutPanel3.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 151F))
        TableLayoutPanel3.Controls.Add(btnUpdateRunningOrders, 5, 0)
        TableLayoutPanel3.Controls.Add(btnRemoveFromBundle, 3, 0)
        TableLayoutPanel3.Controls.Add(btnAddToBundle, 2, 0)
        TableLayoutPanel3.Dock = DockStyle.Fill
        TableLayoutPanel3.Location = New Point(3, 294)
        TableLayoutPanel3.Margin = New Padding(3, 0, 3, 0)
        TableLayoutPanel3.Name = "TableLayoutPanel3"
        TableLayoutPanel3.RowCount = 1
        TableLayoutPanel3.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TableLayoutPanel3.Size = New Size(1081, 33)
        TableLayoutPanel3.TabIndex = 3
        ' 
        ' btnUpdateRunningOrders
        ' 
        btnUpdateRunningOrders.Dock = DockStyle.Fill
        btnUpdateRunningOrders.Location = New Point(933, 3)
        btnUpdateRunningOrders.Name = "btnUpdateRunningOrders"
        btnUpdateRunningOrders.Size = New Size(145, 27)
        btnUpdateRunningOrders.TabIndex = 5
        btnUpdateRunningOrders.Text = "update running orders"
        ' 
        ' btnRemoveFromBundle
        ' 
        btnRemoveFromBundle.Dock = DockStyle.Fill
        btnRemoveFromBundle.Location = New Point(543, 3)
        btnRemoveFromBundle.Name = "btnRemoveFromBundle"
        btnRemoveFromBundle.Size = New Size(114, 27)
        btnRemoveFromBundle.TabIndex = 4
        btnRemoveFromBundle.Text = "remove from bundle"
        ' 
        ' btnAddToBundle
        ' 
        btnAddToBundle.Dock = DockStyle.Fill
        btnAddToBundle.Location = New Point(423, 3)
        btnAddToBundle.Name = "btnAddToBundle"
        btnAddToBundle.Size = New Size(114, 27)
        btnAddToBundle.TabIndex = 3
        btnAddToBundle.Text = "lägg till i bunt"
        ' 
        ' TableLayoutPanel1
        ' 
        TableLayoutPanel1.ColumnCount = 7
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 60F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 300F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 80F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 80F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 80F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 80F))
        TableLayoutPanel1.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel1.Controls.Add(cbxBundles, 1, 0)
        TableLayoutPanel1.Controls.Add(btnEditBundle, 4, 0)
        TableLayoutPanel1.Controls.Add(btnDeleteBundle, 3, 0)
        TableLayoutPanel1.Controls.Add(lblBundle, 0, 0)
        TableLayoutPanel1.Controls.Add(btnCreateBundle, 2, 0)
        TableLayoutPanel1.Dock = DockStyle.Fill
        TableLayoutPanel1.Location = New Point(3, 3)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 1
        TableLayoutPanel1.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TableLayoutPanel1.Size = New Size(1081, 27)
        TableLayoutPanel1.TabIndex = 2
        ' 
        ' cbxBundles
        ' 
        cbxBundles.Location = New Point(63, 3)
        cbxBundles.Name = "cbxBundles"
        cbxBundles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cbxBundles.Properties.NullText = ""
        cbxBundles.Properties.PopupSizeable = False
        cbxBundles.Properties.PopupView = GridView3
        cbxBundles.Size = New Size(294, 20)
        cbxBundles.TabIndex = 41
        ' 
        ' GridView3
        ' 
        GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        GridView3.Name = "GridView3"
        GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView3.OptionsView.ShowGroupPanel = False
        ' 
        ' btnEditBundle
        ' 
        btnEditBundle.Dock = DockStyle.Fill
        btnEditBundle.Location = New Point(523, 3)
        btnEditBundle.Name = "btnEditBundle"
        btnEditBundle.Size = New Size(74, 21)
        btnEditBundle.TabIndex = 4
        btnEditBundle.Text = "redigera"
        ' 
        ' btnDeleteBundle
        ' 
        btnDeleteBundle.Dock = DockStyle.Fill
        btnDeleteBundle.Location = New Point(443, 3)
        btnDeleteBundle.Name = "btnDeleteBundle"
        btnDeleteBundle.Size = New Size(74, 21)
        btnDeleteBundle.TabIndex = 3
        btnDeleteBundle.Text = "radera"
        ' 
        ' lblBundle
        ' 
        lblBundle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblBundle.Dock = DockStyle.Fill
        lblBundle.Location = New Point(3, 3)
        lblBundle.Name = "lblBundle"
        lblBundle.Size = New Size(54, 21)
        lblBundle.TabIndex = 0
        lblBundle.Text = "buntle"
        ' 
        ' btnCreateBundle
        ' 
        btnCreateBundle.Dock = DockStyle.Fill
        btnCreateBundle.Location = New Point(363, 3)
        btnCreateBundle.Name = "btnCreateBundle"
        btnCreateBundle.Size = New Size(74, 21)
        btnCreateBundle.TabIndex = 2
        btnCreateBundle.Text = "skaåa"
        ' 
        ' TableLayoutPanel4
        ' 
        TableLayoutPanel4.ColumnCount = 2
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100F))
        TableLayoutPanel4.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 150F))
        TableLayoutPanel4.Controls.Add(btnReloadPlannedOrders, 1, 0)
        TableLayoutPanel4.Controls.Add(lblPlannedOrders, 0, 0)
        TableLayoutPanel4.Dock = DockStyle.Fill
        TableLayoutPanel4.Location = New Point(3, 327)
        TableLayoutPanel4.Margin = New Padding(3, 0, 3, 0)
        TableLayoutPanel4.Name = "TableLayoutPanel4"
        TableLayoutPanel4.RowCount = 1
        TableLayoutPanel4.RowStyles.Add(New RowStyle(SizeType.Percent, 100F))
        TableLayoutPanel4.Size = New Size(1081, 33)
        TableLayoutPanel4.TabIndex = 6
        ' 
        ' btnReloadPlannedOrders
        ' 
        btnReloadPlannedOrders.Dock = DockStyle.Fill
        btnReloadPlannedOrders.Location = New Point(934, 3)
        btnReloadPlannedOrders.Name = "btnReloadPlannedOrders"
        btnReloadPlannedOrders.Size = New Size(144, 27)
        btnReloadPlannedOrders.TabIndex = 8
        btnReloadPlannedOrders.Text = "ladda om planerade ordrar"
        ' 
        ' lblPlannedOrders
        ' 
        lblPlannedOrders.Appearance.Options.UseTextOptions = True
        lblPlannedOrders.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        lblPlannedOrders.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        lblPlannedOrders.Dock = DockStyle.Fill
        lblPlannedOrders.Location = New Point(3, 3)
        lblPlannedOrders.Name = "lblPlannedOrders"
        lblPlannedOrders.Size = New Size(925, 27)
        lblPlannedOrders.TabIndex = 7
        lblPlannedOrders.Text = "planned orders"
        ' 
        ' ucBundles
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(TableLayoutPanel2)
        Name = "ucBundles"
        Size = New Size(1087, 602)
        CType(gcOrdersInBundle, ComponentModel.ISupportInitialize).EndInit()
        CType(gvOrdersInBundle, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel2.ResumeLayout(False)
        TableLayoutPanel2.PerformLayout()
        CType(gcPlannedOrders, ComponentModel.ISupportInitialize).EndInit()
        CType(gvPlannedOrders, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel3.ResumeLayout(False)
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        CType(cbxBundles.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(GridView3, ComponentModel.ISupportInitialize).EndInit()
        TableLayoutPanel4.ResumeLayout(False)
        TableLayoutPanel4.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents gcOrdersInBundle As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOrdersInBundle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnEditBundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeleteBundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblBundle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreateBundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxBundles As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoadHeaders As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoadBundle As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnRemoveFromBundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddToBundle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcPlannedOrders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvPlannedOrders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblOrdersInBundle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents btnReloadPlannedOrders As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPlannedOrders As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoadPlannedOrders As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwPlannedWorkOrderMaterials As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnUpdateRunningOrders As DevExpress.XtraEditors.SimpleButton

End Class
