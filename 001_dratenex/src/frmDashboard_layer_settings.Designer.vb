<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard_layer_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard_layer_settings))
        Me.ceLayer1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblLayer1 = New DevExpress.XtraEditors.LabelControl()
        Me.speLayer_time1 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLayer_time1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.lblLayer_time2 = New DevExpress.XtraEditors.LabelControl()
        Me.speLayer_time2 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLayer2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceLayer2 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblLayer_time3 = New DevExpress.XtraEditors.LabelControl()
        Me.speLayer_time3 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLayer3 = New DevExpress.XtraEditors.LabelControl()
        Me.ceLayer3 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblLayer_time4 = New DevExpress.XtraEditors.LabelControl()
        Me.speLayer_time4 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLayer4 = New DevExpress.XtraEditors.LabelControl()
        Me.ceLayer4 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblLayer_time5 = New DevExpress.XtraEditors.LabelControl()
        Me.speLayer_time5 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLayer5 = New DevExpress.XtraEditors.LabelControl()
        Me.ceLayer5 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSave_image_5 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSave_image_5 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSave_image_4 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSave_image_4 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSave_image_3 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSave_image_3 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSave_image_2 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSave_image_2 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblSave_image_1 = New DevExpress.XtraEditors.LabelControl()
        Me.ceSave_image_1 = New DevExpress.XtraEditors.CheckEdit()
        Me.txtAddress = New DevExpress.XtraEditors.TextEdit()
        Me.btnBrowse_file = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.ofbBrowser = New System.Windows.Forms.FolderBrowserDialog()
        Me.sleLayer1_sql = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.sleLayer2_sql = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.sleLayer3_sql = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.sleLayer4_sql = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.sleLayer5_sql = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.ceLayer1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLayer_time1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLayer_time2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLayer2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLayer_time3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLayer3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLayer_time4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLayer4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speLayer_time5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceLayer5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSave_image_5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSave_image_4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSave_image_3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSave_image_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSave_image_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sleLayer1_sql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sleLayer2_sql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sleLayer3_sql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sleLayer4_sql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sleLayer5_sql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ceLayer1
        '
        Me.ceLayer1.Location = New System.Drawing.Point(54, 9)
        Me.ceLayer1.Name = "ceLayer1"
        Me.ceLayer1.Properties.Caption = ""
        Me.ceLayer1.Size = New System.Drawing.Size(75, 19)
        Me.ceLayer1.TabIndex = 0
        '
        'lblLayer1
        '
        Me.lblLayer1.Location = New System.Drawing.Point(12, 12)
        Me.lblLayer1.Name = "lblLayer1"
        Me.lblLayer1.Size = New System.Drawing.Size(36, 13)
        Me.lblLayer1.TabIndex = 1
        Me.lblLayer1.Text = "Layer 1"
        '
        'speLayer_time1
        '
        Me.speLayer_time1.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time1.Location = New System.Drawing.Point(172, 9)
        Me.speLayer_time1.Name = "speLayer_time1"
        Me.speLayer_time1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speLayer_time1.Properties.IsFloatValue = False
        Me.speLayer_time1.Properties.Mask.EditMask = "N00"
        Me.speLayer_time1.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.speLayer_time1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time1.Size = New System.Drawing.Size(100, 20)
        Me.speLayer_time1.TabIndex = 2
        '
        'lblLayer_time1
        '
        Me.lblLayer_time1.Location = New System.Drawing.Point(100, 12)
        Me.lblLayer_time1.Name = "lblLayer_time1"
        Me.lblLayer_time1.Size = New System.Drawing.Size(59, 13)
        Me.lblLayer_time1.TabIndex = 3
        Me.lblLayer_time1.Text = "Layer time 1"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(511, 143)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        '
        'lblLayer_time2
        '
        Me.lblLayer_time2.Location = New System.Drawing.Point(100, 38)
        Me.lblLayer_time2.Name = "lblLayer_time2"
        Me.lblLayer_time2.Size = New System.Drawing.Size(59, 13)
        Me.lblLayer_time2.TabIndex = 8
        Me.lblLayer_time2.Text = "Layer time 2"
        '
        'speLayer_time2
        '
        Me.speLayer_time2.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time2.Enabled = False
        Me.speLayer_time2.Location = New System.Drawing.Point(172, 35)
        Me.speLayer_time2.Name = "speLayer_time2"
        Me.speLayer_time2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speLayer_time2.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.speLayer_time2.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time2.Size = New System.Drawing.Size(100, 20)
        Me.speLayer_time2.TabIndex = 7
        '
        'lblLayer2
        '
        Me.lblLayer2.Location = New System.Drawing.Point(12, 38)
        Me.lblLayer2.Name = "lblLayer2"
        Me.lblLayer2.Size = New System.Drawing.Size(36, 13)
        Me.lblLayer2.TabIndex = 6
        Me.lblLayer2.Text = "Layer 2"
        '
        'ceLayer2
        '
        Me.ceLayer2.Location = New System.Drawing.Point(54, 35)
        Me.ceLayer2.Name = "ceLayer2"
        Me.ceLayer2.Properties.Caption = ""
        Me.ceLayer2.Size = New System.Drawing.Size(75, 19)
        Me.ceLayer2.TabIndex = 5
        '
        'lblLayer_time3
        '
        Me.lblLayer_time3.Location = New System.Drawing.Point(100, 64)
        Me.lblLayer_time3.Name = "lblLayer_time3"
        Me.lblLayer_time3.Size = New System.Drawing.Size(59, 13)
        Me.lblLayer_time3.TabIndex = 12
        Me.lblLayer_time3.Text = "Layer time 3"
        '
        'speLayer_time3
        '
        Me.speLayer_time3.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time3.Enabled = False
        Me.speLayer_time3.Location = New System.Drawing.Point(172, 61)
        Me.speLayer_time3.Name = "speLayer_time3"
        Me.speLayer_time3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speLayer_time3.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.speLayer_time3.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time3.Size = New System.Drawing.Size(100, 20)
        Me.speLayer_time3.TabIndex = 11
        '
        'lblLayer3
        '
        Me.lblLayer3.Location = New System.Drawing.Point(12, 64)
        Me.lblLayer3.Name = "lblLayer3"
        Me.lblLayer3.Size = New System.Drawing.Size(36, 13)
        Me.lblLayer3.TabIndex = 10
        Me.lblLayer3.Text = "Layer 3"
        '
        'ceLayer3
        '
        Me.ceLayer3.Location = New System.Drawing.Point(54, 61)
        Me.ceLayer3.Name = "ceLayer3"
        Me.ceLayer3.Properties.Caption = ""
        Me.ceLayer3.Size = New System.Drawing.Size(75, 19)
        Me.ceLayer3.TabIndex = 9
        '
        'lblLayer_time4
        '
        Me.lblLayer_time4.Location = New System.Drawing.Point(100, 90)
        Me.lblLayer_time4.Name = "lblLayer_time4"
        Me.lblLayer_time4.Size = New System.Drawing.Size(59, 13)
        Me.lblLayer_time4.TabIndex = 16
        Me.lblLayer_time4.Text = "Layer time 4"
        '
        'speLayer_time4
        '
        Me.speLayer_time4.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time4.Enabled = False
        Me.speLayer_time4.Location = New System.Drawing.Point(172, 87)
        Me.speLayer_time4.Name = "speLayer_time4"
        Me.speLayer_time4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speLayer_time4.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.speLayer_time4.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time4.Size = New System.Drawing.Size(100, 20)
        Me.speLayer_time4.TabIndex = 15
        '
        'lblLayer4
        '
        Me.lblLayer4.Location = New System.Drawing.Point(12, 90)
        Me.lblLayer4.Name = "lblLayer4"
        Me.lblLayer4.Size = New System.Drawing.Size(36, 13)
        Me.lblLayer4.TabIndex = 14
        Me.lblLayer4.Text = "Layer 4"
        '
        'ceLayer4
        '
        Me.ceLayer4.Location = New System.Drawing.Point(54, 87)
        Me.ceLayer4.Name = "ceLayer4"
        Me.ceLayer4.Properties.Caption = ""
        Me.ceLayer4.Size = New System.Drawing.Size(75, 19)
        Me.ceLayer4.TabIndex = 13
        '
        'lblLayer_time5
        '
        Me.lblLayer_time5.Location = New System.Drawing.Point(99, 116)
        Me.lblLayer_time5.Name = "lblLayer_time5"
        Me.lblLayer_time5.Size = New System.Drawing.Size(59, 13)
        Me.lblLayer_time5.TabIndex = 20
        Me.lblLayer_time5.Text = "Layer time 5"
        '
        'speLayer_time5
        '
        Me.speLayer_time5.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time5.Enabled = False
        Me.speLayer_time5.Location = New System.Drawing.Point(171, 113)
        Me.speLayer_time5.Name = "speLayer_time5"
        Me.speLayer_time5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speLayer_time5.Properties.MaxValue = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.speLayer_time5.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.speLayer_time5.Size = New System.Drawing.Size(100, 20)
        Me.speLayer_time5.TabIndex = 19
        '
        'lblLayer5
        '
        Me.lblLayer5.Location = New System.Drawing.Point(12, 117)
        Me.lblLayer5.Name = "lblLayer5"
        Me.lblLayer5.Size = New System.Drawing.Size(36, 13)
        Me.lblLayer5.TabIndex = 18
        Me.lblLayer5.Text = "Layer 5"
        '
        'ceLayer5
        '
        Me.ceLayer5.Location = New System.Drawing.Point(54, 113)
        Me.ceLayer5.Name = "ceLayer5"
        Me.ceLayer5.Properties.Caption = ""
        Me.ceLayer5.Size = New System.Drawing.Size(75, 19)
        Me.ceLayer5.TabIndex = 17
        '
        'lblSave_image_5
        '
        Me.lblSave_image_5.Location = New System.Drawing.Point(300, 116)
        Me.lblSave_image_5.Name = "lblSave_image_5"
        Me.lblSave_image_5.Size = New System.Drawing.Size(91, 13)
        Me.lblSave_image_5.TabIndex = 30
        Me.lblSave_image_5.Text = "Save layer 5 image"
        '
        'ceSave_image_5
        '
        Me.ceSave_image_5.Location = New System.Drawing.Point(397, 114)
        Me.ceSave_image_5.Name = "ceSave_image_5"
        Me.ceSave_image_5.Properties.Caption = ""
        Me.ceSave_image_5.Size = New System.Drawing.Size(75, 19)
        Me.ceSave_image_5.TabIndex = 29
        '
        'lblSave_image_4
        '
        Me.lblSave_image_4.Location = New System.Drawing.Point(300, 90)
        Me.lblSave_image_4.Name = "lblSave_image_4"
        Me.lblSave_image_4.Size = New System.Drawing.Size(91, 13)
        Me.lblSave_image_4.TabIndex = 28
        Me.lblSave_image_4.Text = "Save layer 4 image"
        '
        'ceSave_image_4
        '
        Me.ceSave_image_4.Location = New System.Drawing.Point(397, 87)
        Me.ceSave_image_4.Name = "ceSave_image_4"
        Me.ceSave_image_4.Properties.Caption = ""
        Me.ceSave_image_4.Size = New System.Drawing.Size(75, 19)
        Me.ceSave_image_4.TabIndex = 27
        '
        'lblSave_image_3
        '
        Me.lblSave_image_3.Location = New System.Drawing.Point(300, 64)
        Me.lblSave_image_3.Name = "lblSave_image_3"
        Me.lblSave_image_3.Size = New System.Drawing.Size(91, 13)
        Me.lblSave_image_3.TabIndex = 26
        Me.lblSave_image_3.Text = "Save layer 3 image"
        '
        'ceSave_image_3
        '
        Me.ceSave_image_3.Location = New System.Drawing.Point(397, 62)
        Me.ceSave_image_3.Name = "ceSave_image_3"
        Me.ceSave_image_3.Properties.Caption = ""
        Me.ceSave_image_3.Size = New System.Drawing.Size(75, 19)
        Me.ceSave_image_3.TabIndex = 25
        '
        'lblSave_image_2
        '
        Me.lblSave_image_2.Location = New System.Drawing.Point(300, 38)
        Me.lblSave_image_2.Name = "lblSave_image_2"
        Me.lblSave_image_2.Size = New System.Drawing.Size(91, 13)
        Me.lblSave_image_2.TabIndex = 24
        Me.lblSave_image_2.Text = "Save layer 2 image"
        '
        'ceSave_image_2
        '
        Me.ceSave_image_2.Location = New System.Drawing.Point(397, 36)
        Me.ceSave_image_2.Name = "ceSave_image_2"
        Me.ceSave_image_2.Properties.Caption = ""
        Me.ceSave_image_2.Size = New System.Drawing.Size(75, 19)
        Me.ceSave_image_2.TabIndex = 23
        '
        'lblSave_image_1
        '
        Me.lblSave_image_1.Location = New System.Drawing.Point(300, 13)
        Me.lblSave_image_1.Name = "lblSave_image_1"
        Me.lblSave_image_1.Size = New System.Drawing.Size(91, 13)
        Me.lblSave_image_1.TabIndex = 22
        Me.lblSave_image_1.Text = "Save layer 1 image"
        '
        'ceSave_image_1
        '
        Me.ceSave_image_1.Location = New System.Drawing.Point(397, 10)
        Me.ceSave_image_1.Name = "ceSave_image_1"
        Me.ceSave_image_1.Properties.Caption = ""
        Me.ceSave_image_1.Size = New System.Drawing.Size(75, 19)
        Me.ceSave_image_1.TabIndex = 21
        '
        'txtAddress
        '
        Me.txtAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddress.Location = New System.Drawing.Point(88, 146)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(336, 20)
        Me.txtAddress.TabIndex = 31
        '
        'btnBrowse_file
        '
        Me.btnBrowse_file.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowse_file.Location = New System.Drawing.Point(430, 143)
        Me.btnBrowse_file.Name = "btnBrowse_file"
        Me.btnBrowse_file.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse_file.TabIndex = 32
        Me.btnBrowse_file.Text = "Browse"
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(12, 148)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(70, 13)
        Me.lblAddress.TabIndex = 33
        Me.lblAddress.Text = "Image location"
        '
        'sleLayer1_sql
        '
        Me.sleLayer1_sql.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sleLayer1_sql.Location = New System.Drawing.Point(417, 9)
        Me.sleLayer1_sql.Name = "sleLayer1_sql"
        Me.sleLayer1_sql.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sleLayer1_sql.Properties.NullText = ""
        Me.sleLayer1_sql.Properties.PopupSizeable = False
        Me.sleLayer1_sql.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.sleLayer1_sql.Size = New System.Drawing.Size(169, 20)
        Me.sleLayer1_sql.TabIndex = 34
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'sleLayer2_sql
        '
        Me.sleLayer2_sql.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sleLayer2_sql.Location = New System.Drawing.Point(416, 35)
        Me.sleLayer2_sql.Name = "sleLayer2_sql"
        Me.sleLayer2_sql.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sleLayer2_sql.Properties.NullText = ""
        Me.sleLayer2_sql.Properties.PopupSizeable = False
        Me.sleLayer2_sql.Properties.PopupView = Me.GridView1
        Me.sleLayer2_sql.Size = New System.Drawing.Size(169, 20)
        Me.sleLayer2_sql.TabIndex = 35
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'sleLayer3_sql
        '
        Me.sleLayer3_sql.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sleLayer3_sql.Location = New System.Drawing.Point(416, 62)
        Me.sleLayer3_sql.Name = "sleLayer3_sql"
        Me.sleLayer3_sql.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sleLayer3_sql.Properties.NullText = ""
        Me.sleLayer3_sql.Properties.PopupSizeable = False
        Me.sleLayer3_sql.Properties.PopupView = Me.GridView2
        Me.sleLayer3_sql.Size = New System.Drawing.Size(169, 20)
        Me.sleLayer3_sql.TabIndex = 36
        '
        'GridView2
        '
        Me.GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'sleLayer4_sql
        '
        Me.sleLayer4_sql.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sleLayer4_sql.Location = New System.Drawing.Point(417, 88)
        Me.sleLayer4_sql.Name = "sleLayer4_sql"
        Me.sleLayer4_sql.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sleLayer4_sql.Properties.NullText = ""
        Me.sleLayer4_sql.Properties.PopupSizeable = False
        Me.sleLayer4_sql.Properties.PopupView = Me.GridView3
        Me.sleLayer4_sql.Size = New System.Drawing.Size(169, 20)
        Me.sleLayer4_sql.TabIndex = 37
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'sleLayer5_sql
        '
        Me.sleLayer5_sql.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sleLayer5_sql.Location = New System.Drawing.Point(417, 114)
        Me.sleLayer5_sql.Name = "sleLayer5_sql"
        Me.sleLayer5_sql.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.sleLayer5_sql.Properties.NullText = ""
        Me.sleLayer5_sql.Properties.PopupSizeable = False
        Me.sleLayer5_sql.Properties.PopupView = Me.GridView4
        Me.sleLayer5_sql.Size = New System.Drawing.Size(169, 20)
        Me.sleLayer5_sql.TabIndex = 38
        '
        'GridView4
        '
        Me.GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'frmDashboard_layer_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 178)
        Me.Controls.Add(Me.sleLayer5_sql)
        Me.Controls.Add(Me.sleLayer4_sql)
        Me.Controls.Add(Me.sleLayer3_sql)
        Me.Controls.Add(Me.sleLayer2_sql)
        Me.Controls.Add(Me.sleLayer1_sql)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.btnBrowse_file)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblSave_image_5)
        Me.Controls.Add(Me.ceSave_image_5)
        Me.Controls.Add(Me.lblSave_image_4)
        Me.Controls.Add(Me.ceSave_image_4)
        Me.Controls.Add(Me.lblSave_image_3)
        Me.Controls.Add(Me.ceSave_image_3)
        Me.Controls.Add(Me.lblSave_image_2)
        Me.Controls.Add(Me.ceSave_image_2)
        Me.Controls.Add(Me.lblSave_image_1)
        Me.Controls.Add(Me.ceSave_image_1)
        Me.Controls.Add(Me.lblLayer_time5)
        Me.Controls.Add(Me.speLayer_time5)
        Me.Controls.Add(Me.lblLayer5)
        Me.Controls.Add(Me.ceLayer5)
        Me.Controls.Add(Me.lblLayer_time4)
        Me.Controls.Add(Me.speLayer_time4)
        Me.Controls.Add(Me.lblLayer4)
        Me.Controls.Add(Me.ceLayer4)
        Me.Controls.Add(Me.lblLayer_time3)
        Me.Controls.Add(Me.speLayer_time3)
        Me.Controls.Add(Me.lblLayer3)
        Me.Controls.Add(Me.ceLayer3)
        Me.Controls.Add(Me.lblLayer_time2)
        Me.Controls.Add(Me.speLayer_time2)
        Me.Controls.Add(Me.lblLayer2)
        Me.Controls.Add(Me.ceLayer2)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblLayer_time1)
        Me.Controls.Add(Me.speLayer_time1)
        Me.Controls.Add(Me.lblLayer1)
        Me.Controls.Add(Me.ceLayer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(800, 217)
        Me.MinimumSize = New System.Drawing.Size(300, 210)
        Me.Name = "frmDashboard_layer_settings"
        Me.Text = "frmDashboard_layer_settings"
        CType(Me.ceLayer1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLayer_time1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLayer_time2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceLayer2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLayer_time3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceLayer3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLayer_time4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceLayer4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speLayer_time5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceLayer5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSave_image_5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSave_image_4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSave_image_3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSave_image_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSave_image_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sleLayer1_sql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sleLayer2_sql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sleLayer3_sql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sleLayer4_sql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sleLayer5_sql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ceLayer1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLayer1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents speLayer_time1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLayer_time1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblLayer_time2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents speLayer_time2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLayer2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceLayer2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLayer_time3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents speLayer_time3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLayer3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceLayer3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLayer_time4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents speLayer_time4 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLayer4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceLayer4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblLayer_time5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents speLayer_time5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblLayer5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceLayer5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSave_image_5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSave_image_5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSave_image_4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSave_image_4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSave_image_3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSave_image_3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSave_image_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSave_image_2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSave_image_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSave_image_1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBrowse_file As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAddress As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ofbBrowser As FolderBrowserDialog
    Friend WithEvents sleLayer1_sql As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents sleLayer2_sql As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents sleLayer3_sql As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents sleLayer4_sql As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents sleLayer5_sql As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
