<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImprovements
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImprovements))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.lblImprovements_header = New DevExpress.XtraEditors.LabelControl()
        Me.pnlSelection = New DevExpress.XtraEditors.PanelControl()
        Me.memDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.cbxCategory = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPart_no = New DevExpress.XtraEditors.TextEdit()
        Me.lblCategory = New DevExpress.XtraEditors.LabelControl()
        Me.cbxTools = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxMachines = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxZone = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxDepartment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxQuality_improvement = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxPerformance_improvement = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxAvailability_improvement = New DevExpress.XtraEditors.CheckEdit()
        Me.lblQuality_improvement = New DevExpress.XtraEditors.LabelControl()
        Me.lblPerformance_improvement = New DevExpress.XtraEditors.LabelControl()
        Me.lblAvailability_improvement = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblZone = New DevExpress.XtraEditors.LabelControl()
        Me.lblDepartment = New DevExpress.XtraEditors.LabelControl()
        Me.deDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_improvements = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_input_data = New System.ComponentModel.BackgroundWorker()
        Me.tabpMain = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpPlanned = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtPlanned_time = New DevExpress.XtraEditors.TextEdit()
        Me.txtPlanned_cost = New DevExpress.XtraEditors.TextEdit()
        Me.cmbOwner = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblOwner = New DevExpress.XtraEditors.LabelControl()
        Me.dePlanned_finished = New DevExpress.XtraEditors.DateEdit()
        Me.memPlanned_comment = New DevExpress.XtraEditors.MemoEdit()
        Me.lblPlanned_comment = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_finished = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_cost = New DevExpress.XtraEditors.LabelControl()
        Me.lblPlanned_time = New DevExpress.XtraEditors.LabelControl()
        Me.tabpFinished = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cbxFinished = New DevExpress.XtraEditors.CheckEdit()
        Me.lblFinished = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.tbcStatus = New DevExpress.XtraEditors.TrackBarControl()
        Me.txtReal_time = New DevExpress.XtraEditors.TextEdit()
        Me.txtReal_cost = New DevExpress.XtraEditors.TextEdit()
        Me.deFinished_date = New DevExpress.XtraEditors.DateEdit()
        Me.memFinished_comment = New DevExpress.XtraEditors.MemoEdit()
        Me.lblFinished_comment = New DevExpress.XtraEditors.LabelControl()
        Me.lblFinished_date = New DevExpress.XtraEditors.LabelControl()
        Me.lblReal_cost = New DevExpress.XtraEditors.LabelControl()
        Me.lblReal_time = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pnlGrid = New DevExpress.XtraEditors.PanelControl()
        Me.gcImprovements = New DevExpress.XtraGrid.GridControl()
        Me.gvImprovements = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSelection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSelection.SuspendLayout()
        CType(Me.memDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTools.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxZone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDepartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxQuality_improvement.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxPerformance_improvement.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxAvailability_improvement.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpMain.SuspendLayout()
        Me.tabpDetails.SuspendLayout()
        Me.tabpPlanned.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtPlanned_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlanned_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePlanned_finished.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dePlanned_finished.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memPlanned_comment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpFinished.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cbxFinished.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReal_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReal_cost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFinished_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFinished_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memFinished_comment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGrid.SuspendLayout()
        CType(Me.gcImprovements, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvImprovements, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(1, -1)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(855, 35)
        Me.picTop.TabIndex = 77
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(856, -16)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 78
        Me.picLogga.TabStop = False
        '
        'lblImprovements_header
        '
        Me.lblImprovements_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblImprovements_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblImprovements_header.Appearance.Image = CType(resources.GetObject("lblImprovements_header.Appearance.Image"), System.Drawing.Image)
        Me.lblImprovements_header.Appearance.Options.UseFont = True
        Me.lblImprovements_header.Appearance.Options.UseImage = True
        Me.lblImprovements_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblImprovements_header.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblImprovements_header.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.lblImprovements_header.Location = New System.Drawing.Point(1, 40)
        Me.lblImprovements_header.Name = "lblImprovements_header"
        Me.lblImprovements_header.Size = New System.Drawing.Size(1007, 40)
        Me.lblImprovements_header.TabIndex = 81
        Me.lblImprovements_header.Text = "lblImprovements_header"
        '
        'pnlSelection
        '
        Me.pnlSelection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSelection.Controls.Add(Me.memDescription)
        Me.pnlSelection.Controls.Add(Me.cbxCategory)
        Me.pnlSelection.Controls.Add(Me.txtPart_no)
        Me.pnlSelection.Controls.Add(Me.lblCategory)
        Me.pnlSelection.Controls.Add(Me.cbxTools)
        Me.pnlSelection.Controls.Add(Me.cbxMachines)
        Me.pnlSelection.Controls.Add(Me.cbxZone)
        Me.pnlSelection.Controls.Add(Me.cbxDepartment)
        Me.pnlSelection.Controls.Add(Me.cbxQuality_improvement)
        Me.pnlSelection.Controls.Add(Me.cbxPerformance_improvement)
        Me.pnlSelection.Controls.Add(Me.cbxAvailability_improvement)
        Me.pnlSelection.Controls.Add(Me.lblQuality_improvement)
        Me.pnlSelection.Controls.Add(Me.lblPerformance_improvement)
        Me.pnlSelection.Controls.Add(Me.lblAvailability_improvement)
        Me.pnlSelection.Controls.Add(Me.lblPart_no)
        Me.pnlSelection.Controls.Add(Me.lblTool_id)
        Me.pnlSelection.Controls.Add(Me.lblMachine_id)
        Me.pnlSelection.Controls.Add(Me.lblZone)
        Me.pnlSelection.Controls.Add(Me.lblDepartment)
        Me.pnlSelection.Controls.Add(Me.deDate)
        Me.pnlSelection.Controls.Add(Me.lblDate)
        Me.pnlSelection.Controls.Add(Me.lblDescription)
        Me.pnlSelection.Location = New System.Drawing.Point(3, 3)
        Me.pnlSelection.Name = "pnlSelection"
        Me.pnlSelection.Size = New System.Drawing.Size(997, 160)
        Me.pnlSelection.TabIndex = 83
        '
        'memDescription
        '
        Me.memDescription.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memDescription.Location = New System.Drawing.Point(95, 26)
        Me.memDescription.Name = "memDescription"
        Me.memDescription.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.memDescription.Size = New System.Drawing.Size(202, 125)
        Me.memDescription.TabIndex = 0
        '
        'cbxCategory
        '
        Me.cbxCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxCategory.Location = New System.Drawing.Point(428, 77)
        Me.cbxCategory.Name = "cbxCategory"
        Me.cbxCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxCategory.Size = New System.Drawing.Size(200, 20)
        Me.cbxCategory.TabIndex = 3
        '
        'txtPart_no
        '
        Me.txtPart_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPart_no.Location = New System.Drawing.Point(762, 25)
        Me.txtPart_no.Name = "txtPart_no"
        Me.txtPart_no.Size = New System.Drawing.Size(200, 20)
        Me.txtPart_no.TabIndex = 6
        '
        'lblCategory
        '
        Me.lblCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCategory.Appearance.Options.UseTextOptions = True
        Me.lblCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCategory.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCategory.Location = New System.Drawing.Point(360, 79)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(49, 13)
        Me.lblCategory.TabIndex = 7
        Me.lblCategory.Text = "Category:"
        '
        'cbxTools
        '
        Me.cbxTools.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxTools.Location = New System.Drawing.Point(428, 51)
        Me.cbxTools.Name = "cbxTools"
        Me.cbxTools.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTools.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxTools.Size = New System.Drawing.Size(200, 20)
        Me.cbxTools.TabIndex = 2
        '
        'cbxMachines
        '
        Me.cbxMachines.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxMachines.Location = New System.Drawing.Point(428, 25)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachines.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxMachines.Size = New System.Drawing.Size(200, 20)
        Me.cbxMachines.TabIndex = 1
        '
        'cbxZone
        '
        Me.cbxZone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxZone.Location = New System.Drawing.Point(428, 129)
        Me.cbxZone.Name = "cbxZone"
        Me.cbxZone.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxZone.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxZone.Size = New System.Drawing.Size(200, 20)
        Me.cbxZone.TabIndex = 5
        '
        'cbxDepartment
        '
        Me.cbxDepartment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxDepartment.Location = New System.Drawing.Point(428, 103)
        Me.cbxDepartment.Name = "cbxDepartment"
        Me.cbxDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDepartment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxDepartment.Size = New System.Drawing.Size(200, 20)
        Me.cbxDepartment.TabIndex = 4
        '
        'cbxQuality_improvement
        '
        Me.cbxQuality_improvement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxQuality_improvement.Location = New System.Drawing.Point(947, 128)
        Me.cbxQuality_improvement.Name = "cbxQuality_improvement"
        Me.cbxQuality_improvement.Properties.Caption = ""
        Me.cbxQuality_improvement.Size = New System.Drawing.Size(16, 20)
        Me.cbxQuality_improvement.TabIndex = 10
        '
        'cbxPerformance_improvement
        '
        Me.cbxPerformance_improvement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxPerformance_improvement.Location = New System.Drawing.Point(947, 103)
        Me.cbxPerformance_improvement.Name = "cbxPerformance_improvement"
        Me.cbxPerformance_improvement.Properties.Caption = ""
        Me.cbxPerformance_improvement.Size = New System.Drawing.Size(17, 20)
        Me.cbxPerformance_improvement.TabIndex = 9
        '
        'cbxAvailability_improvement
        '
        Me.cbxAvailability_improvement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxAvailability_improvement.Location = New System.Drawing.Point(947, 77)
        Me.cbxAvailability_improvement.Name = "cbxAvailability_improvement"
        Me.cbxAvailability_improvement.Properties.Caption = ""
        Me.cbxAvailability_improvement.Size = New System.Drawing.Size(16, 20)
        Me.cbxAvailability_improvement.TabIndex = 8
        '
        'lblQuality_improvement
        '
        Me.lblQuality_improvement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuality_improvement.Appearance.Options.UseTextOptions = True
        Me.lblQuality_improvement.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblQuality_improvement.Location = New System.Drawing.Point(692, 131)
        Me.lblQuality_improvement.Name = "lblQuality_improvement"
        Me.lblQuality_improvement.Size = New System.Drawing.Size(103, 13)
        Me.lblQuality_improvement.TabIndex = 14
        Me.lblQuality_improvement.Text = "Quality improvement:"
        '
        'lblPerformance_improvement
        '
        Me.lblPerformance_improvement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPerformance_improvement.Appearance.Options.UseTextOptions = True
        Me.lblPerformance_improvement.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPerformance_improvement.Location = New System.Drawing.Point(692, 106)
        Me.lblPerformance_improvement.Name = "lblPerformance_improvement"
        Me.lblPerformance_improvement.Size = New System.Drawing.Size(130, 13)
        Me.lblPerformance_improvement.TabIndex = 13
        Me.lblPerformance_improvement.Text = "Performance improvement:"
        '
        'lblAvailability_improvement
        '
        Me.lblAvailability_improvement.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAvailability_improvement.Appearance.Options.UseTextOptions = True
        Me.lblAvailability_improvement.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAvailability_improvement.Location = New System.Drawing.Point(692, 80)
        Me.lblAvailability_improvement.Name = "lblAvailability_improvement"
        Me.lblAvailability_improvement.Size = New System.Drawing.Size(120, 13)
        Me.lblAvailability_improvement.TabIndex = 12
        Me.lblAvailability_improvement.Text = "Availability improvement:"
        '
        'lblPart_no
        '
        Me.lblPart_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPart_no.Appearance.Options.UseTextOptions = True
        Me.lblPart_no.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no.Location = New System.Drawing.Point(692, 28)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(24, 13)
        Me.lblPart_no.TabIndex = 10
        Me.lblPart_no.Text = "Part:"
        '
        'lblTool_id
        '
        Me.lblTool_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTool_id.Appearance.Options.UseTextOptions = True
        Me.lblTool_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTool_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTool_id.Location = New System.Drawing.Point(360, 53)
        Me.lblTool_id.Name = "lblTool_id"
        Me.lblTool_id.Size = New System.Drawing.Size(24, 13)
        Me.lblTool_id.TabIndex = 9
        Me.lblTool_id.Text = "Tool:"
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMachine_id.Appearance.Options.UseTextOptions = True
        Me.lblMachine_id.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_id.Location = New System.Drawing.Point(360, 28)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(43, 13)
        Me.lblMachine_id.TabIndex = 8
        Me.lblMachine_id.Text = "Machine:"
        '
        'lblZone
        '
        Me.lblZone.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblZone.Appearance.Options.UseTextOptions = True
        Me.lblZone.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblZone.Location = New System.Drawing.Point(360, 131)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(28, 13)
        Me.lblZone.TabIndex = 6
        Me.lblZone.Text = "Zone:"
        '
        'lblDepartment
        '
        Me.lblDepartment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDepartment.Appearance.Options.UseTextOptions = True
        Me.lblDepartment.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDepartment.Location = New System.Drawing.Point(360, 105)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(61, 13)
        Me.lblDepartment.TabIndex = 5
        Me.lblDepartment.Text = "Department:"
        '
        'deDate
        '
        Me.deDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deDate.EditValue = Nothing
        Me.deDate.Location = New System.Drawing.Point(762, 51)
        Me.deDate.Name = "deDate"
        Me.deDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate.Properties.DisplayFormat.FormatString = "g"
        Me.deDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate.Properties.EditFormat.FormatString = "g"
        Me.deDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate.Properties.Mask.EditMask = "g"
        Me.deDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.deDate.Size = New System.Drawing.Size(200, 20)
        Me.deDate.TabIndex = 7
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDate.Appearance.Options.UseTextOptions = True
        Me.lblDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDate.Location = New System.Drawing.Point(692, 54)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(27, 13)
        Me.lblDate.TabIndex = 2
        Me.lblDate.Text = "Date:"
        '
        'lblDescription
        '
        Me.lblDescription.Appearance.Options.UseTextOptions = True
        Me.lblDescription.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDescription.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDescription.Location = New System.Drawing.Point(32, 28)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(57, 13)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "Description:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(921, 626)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 15
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(840, 626)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(597, 626)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 13
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(759, 626)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Delete"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(678, 626)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "Edit"
        '
        'bgwLoad_improvements
        '
        '
        'bgwLoad_input_data
        '
        '
        'tabpMain
        '
        Me.tabpMain.AccessibleName = ""
        Me.tabpMain.Location = New System.Drawing.Point(3, 86)
        Me.tabpMain.Name = "tabpMain"
        Me.tabpMain.SelectedTabPage = Me.tabpDetails
        Me.tabpMain.Size = New System.Drawing.Size(1003, 192)
        Me.tabpMain.TabIndex = 84
        Me.tabpMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpDetails, Me.tabpPlanned, Me.tabpFinished})
        '
        'tabpDetails
        '
        Me.tabpDetails.Controls.Add(Me.pnlSelection)
        Me.tabpDetails.Name = "tabpDetails"
        Me.tabpDetails.Size = New System.Drawing.Size(1001, 167)
        Me.tabpDetails.Text = "Details"
        '
        'tabpPlanned
        '
        Me.tabpPlanned.Controls.Add(Me.PanelControl1)
        Me.tabpPlanned.Name = "tabpPlanned"
        Me.tabpPlanned.Size = New System.Drawing.Size(1001, 167)
        Me.tabpPlanned.Text = "Planned"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.txtPlanned_time)
        Me.PanelControl1.Controls.Add(Me.txtPlanned_cost)
        Me.PanelControl1.Controls.Add(Me.cmbOwner)
        Me.PanelControl1.Controls.Add(Me.lblOwner)
        Me.PanelControl1.Controls.Add(Me.dePlanned_finished)
        Me.PanelControl1.Controls.Add(Me.memPlanned_comment)
        Me.PanelControl1.Controls.Add(Me.lblPlanned_comment)
        Me.PanelControl1.Controls.Add(Me.lblPlanned_finished)
        Me.PanelControl1.Controls.Add(Me.lblPlanned_cost)
        Me.PanelControl1.Controls.Add(Me.lblPlanned_time)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(997, 160)
        Me.PanelControl1.TabIndex = 84
        '
        'txtPlanned_time
        '
        Me.txtPlanned_time.Location = New System.Drawing.Point(116, 51)
        Me.txtPlanned_time.Name = "txtPlanned_time"
        Me.txtPlanned_time.Size = New System.Drawing.Size(200, 20)
        Me.txtPlanned_time.TabIndex = 93
        '
        'txtPlanned_cost
        '
        Me.txtPlanned_cost.Location = New System.Drawing.Point(116, 76)
        Me.txtPlanned_cost.Name = "txtPlanned_cost"
        Me.txtPlanned_cost.Size = New System.Drawing.Size(200, 20)
        Me.txtPlanned_cost.TabIndex = 92
        '
        'cmbOwner
        '
        Me.cmbOwner.Location = New System.Drawing.Point(116, 102)
        Me.cmbOwner.Name = "cmbOwner"
        Me.cmbOwner.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOwner.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOwner.Size = New System.Drawing.Size(200, 20)
        Me.cmbOwner.TabIndex = 91
        '
        'lblOwner
        '
        Me.lblOwner.Location = New System.Drawing.Point(28, 105)
        Me.lblOwner.Name = "lblOwner"
        Me.lblOwner.Size = New System.Drawing.Size(32, 13)
        Me.lblOwner.TabIndex = 90
        Me.lblOwner.Text = "Owner"
        '
        'dePlanned_finished
        '
        Me.dePlanned_finished.EditValue = Nothing
        Me.dePlanned_finished.Location = New System.Drawing.Point(116, 25)
        Me.dePlanned_finished.Name = "dePlanned_finished"
        Me.dePlanned_finished.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.dePlanned_finished.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dePlanned_finished.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dePlanned_finished.Properties.MinValue = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.dePlanned_finished.Size = New System.Drawing.Size(200, 20)
        Me.dePlanned_finished.TabIndex = 89
        '
        'memPlanned_comment
        '
        Me.memPlanned_comment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memPlanned_comment.Location = New System.Drawing.Point(411, 26)
        Me.memPlanned_comment.Name = "memPlanned_comment"
        Me.memPlanned_comment.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.memPlanned_comment.Size = New System.Drawing.Size(578, 125)
        Me.memPlanned_comment.TabIndex = 0
        '
        'lblPlanned_comment
        '
        Me.lblPlanned_comment.Location = New System.Drawing.Point(349, 28)
        Me.lblPlanned_comment.Name = "lblPlanned_comment"
        Me.lblPlanned_comment.Size = New System.Drawing.Size(45, 13)
        Me.lblPlanned_comment.TabIndex = 88
        Me.lblPlanned_comment.Text = "Comment"
        '
        'lblPlanned_finished
        '
        Me.lblPlanned_finished.Location = New System.Drawing.Point(28, 28)
        Me.lblPlanned_finished.Name = "lblPlanned_finished"
        Me.lblPlanned_finished.Size = New System.Drawing.Size(78, 13)
        Me.lblPlanned_finished.TabIndex = 87
        Me.lblPlanned_finished.Text = "Planned finished"
        '
        'lblPlanned_cost
        '
        Me.lblPlanned_cost.Location = New System.Drawing.Point(28, 79)
        Me.lblPlanned_cost.Name = "lblPlanned_cost"
        Me.lblPlanned_cost.Size = New System.Drawing.Size(61, 13)
        Me.lblPlanned_cost.TabIndex = 86
        Me.lblPlanned_cost.Text = "Planned cost"
        '
        'lblPlanned_time
        '
        Me.lblPlanned_time.Location = New System.Drawing.Point(28, 54)
        Me.lblPlanned_time.Name = "lblPlanned_time"
        Me.lblPlanned_time.Size = New System.Drawing.Size(78, 13)
        Me.lblPlanned_time.TabIndex = 85
        Me.lblPlanned_time.Text = "Planned time (h)"
        '
        'tabpFinished
        '
        Me.tabpFinished.Controls.Add(Me.PanelControl2)
        Me.tabpFinished.Name = "tabpFinished"
        Me.tabpFinished.Size = New System.Drawing.Size(1001, 167)
        Me.tabpFinished.Text = "Finished"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.cbxFinished)
        Me.PanelControl2.Controls.Add(Me.lblFinished)
        Me.PanelControl2.Controls.Add(Me.LabelControl8)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.lblStatus)
        Me.PanelControl2.Controls.Add(Me.tbcStatus)
        Me.PanelControl2.Controls.Add(Me.txtReal_time)
        Me.PanelControl2.Controls.Add(Me.txtReal_cost)
        Me.PanelControl2.Controls.Add(Me.deFinished_date)
        Me.PanelControl2.Controls.Add(Me.memFinished_comment)
        Me.PanelControl2.Controls.Add(Me.lblFinished_comment)
        Me.PanelControl2.Controls.Add(Me.lblFinished_date)
        Me.PanelControl2.Controls.Add(Me.lblReal_cost)
        Me.PanelControl2.Controls.Add(Me.lblReal_time)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(997, 160)
        Me.PanelControl2.TabIndex = 85
        '
        'cbxFinished
        '
        Me.cbxFinished.Location = New System.Drawing.Point(299, 133)
        Me.cbxFinished.Name = "cbxFinished"
        Me.cbxFinished.Properties.Caption = ""
        Me.cbxFinished.Size = New System.Drawing.Size(17, 20)
        Me.cbxFinished.TabIndex = 105
        '
        'lblFinished
        '
        Me.lblFinished.Location = New System.Drawing.Point(32, 136)
        Me.lblFinished.Name = "lblFinished"
        Me.lblFinished.Size = New System.Drawing.Size(39, 13)
        Me.lblFinished.TabIndex = 104
        Me.lblFinished.Text = "Finished"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(298, 110)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl8.TabIndex = 103
        Me.LabelControl8.Text = "100"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(116, 110)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl7.TabIndex = 102
        Me.LabelControl7.Text = "0"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(32, 110)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(53, 13)
        Me.lblStatus.TabIndex = 101
        Me.lblStatus.Text = "Status (%)"
        '
        'tbcStatus
        '
        Me.tbcStatus.EditValue = Nothing
        Me.tbcStatus.Location = New System.Drawing.Point(123, 106)
        Me.tbcStatus.Name = "tbcStatus"
        Me.tbcStatus.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.tbcStatus.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.tbcStatus.Properties.Maximum = 100
        Me.tbcStatus.Properties.SmallChange = 25
        Me.tbcStatus.Properties.SmallChangeUseMode = DevExpress.XtraEditors.Repository.SmallChangeUseMode.ArrowKeysAndMouse
        Me.tbcStatus.Properties.TickFrequency = 25
        Me.tbcStatus.Size = New System.Drawing.Size(176, 45)
        Me.tbcStatus.TabIndex = 100
        '
        'txtReal_time
        '
        Me.txtReal_time.Location = New System.Drawing.Point(116, 51)
        Me.txtReal_time.Name = "txtReal_time"
        Me.txtReal_time.Size = New System.Drawing.Size(200, 20)
        Me.txtReal_time.TabIndex = 94
        '
        'txtReal_cost
        '
        Me.txtReal_cost.Location = New System.Drawing.Point(116, 77)
        Me.txtReal_cost.Name = "txtReal_cost"
        Me.txtReal_cost.Size = New System.Drawing.Size(200, 20)
        Me.txtReal_cost.TabIndex = 92
        '
        'deFinished_date
        '
        Me.deFinished_date.EditValue = Nothing
        Me.deFinished_date.Location = New System.Drawing.Point(116, 25)
        Me.deFinished_date.Name = "deFinished_date"
        Me.deFinished_date.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFinished_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFinished_date.Properties.CalendarTimeProperties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.deFinished_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFinished_date.Properties.MinValue = New Date(1990, 1, 1, 0, 0, 0, 0)
        Me.deFinished_date.Size = New System.Drawing.Size(200, 20)
        Me.deFinished_date.TabIndex = 89
        '
        'memFinished_comment
        '
        Me.memFinished_comment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memFinished_comment.Location = New System.Drawing.Point(411, 26)
        Me.memFinished_comment.Name = "memFinished_comment"
        Me.memFinished_comment.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.memFinished_comment.Size = New System.Drawing.Size(578, 125)
        Me.memFinished_comment.TabIndex = 0
        '
        'lblFinished_comment
        '
        Me.lblFinished_comment.Location = New System.Drawing.Point(349, 28)
        Me.lblFinished_comment.Name = "lblFinished_comment"
        Me.lblFinished_comment.Size = New System.Drawing.Size(45, 13)
        Me.lblFinished_comment.TabIndex = 88
        Me.lblFinished_comment.Text = "Comment"
        '
        'lblFinished_date
        '
        Me.lblFinished_date.Location = New System.Drawing.Point(32, 28)
        Me.lblFinished_date.Name = "lblFinished_date"
        Me.lblFinished_date.Size = New System.Drawing.Size(64, 13)
        Me.lblFinished_date.TabIndex = 87
        Me.lblFinished_date.Text = "Finished date"
        '
        'lblReal_cost
        '
        Me.lblReal_cost.Location = New System.Drawing.Point(32, 80)
        Me.lblReal_cost.Name = "lblReal_cost"
        Me.lblReal_cost.Size = New System.Drawing.Size(44, 13)
        Me.lblReal_cost.TabIndex = 86
        Me.lblReal_cost.Text = "Real cost"
        '
        'lblReal_time
        '
        Me.lblReal_time.Location = New System.Drawing.Point(32, 54)
        Me.lblReal_time.Name = "lblReal_time"
        Me.lblReal_time.Size = New System.Drawing.Size(61, 13)
        Me.lblReal_time.TabIndex = 85
        Me.lblReal_time.Text = "Real time (h)"
        '
        'GridView1
        '
        Me.GridView1.Name = "GridView1"
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        '
        'pnlGrid
        '
        Me.pnlGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGrid.Controls.Add(Me.gcImprovements)
        Me.pnlGrid.Location = New System.Drawing.Point(3, 279)
        Me.pnlGrid.Name = "pnlGrid"
        Me.pnlGrid.Size = New System.Drawing.Size(1003, 341)
        Me.pnlGrid.TabIndex = 85
        '
        'gcImprovements
        '
        Me.gcImprovements.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcImprovements.Location = New System.Drawing.Point(2, 2)
        Me.gcImprovements.MainView = Me.gvImprovements
        Me.gcImprovements.Name = "gcImprovements"
        Me.gcImprovements.Size = New System.Drawing.Size(999, 337)
        Me.gcImprovements.TabIndex = 0
        Me.gcImprovements.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvImprovements})
        '
        'gvImprovements
        '
        Me.gvImprovements.GridControl = Me.gcImprovements
        Me.gvImprovements.Name = "gvImprovements"
        Me.gvImprovements.OptionsBehavior.Editable = False
        Me.gvImprovements.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvImprovements.OptionsLayout.Columns.StoreAppearance = True
        Me.gvImprovements.OptionsLayout.StoreAllOptions = True
        Me.gvImprovements.OptionsLayout.StoreAppearance = True
        Me.gvImprovements.OptionsLayout.StoreFormatRules = True
        Me.gvImprovements.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvImprovements.OptionsView.ShowGroupPanel = False
        '
        'frmImprovements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.pnlGrid)
        Me.Controls.Add(Me.tabpMain)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblImprovements_header)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.IconOptions.Image = CType(resources.GetObject("frmImprovements.IconOptions.Image"), System.Drawing.Image)
        Me.MinimumSize = New System.Drawing.Size(1010, 693)
        Me.Name = "frmImprovements"
        Me.Text = "frmImprovements"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSelection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSelection.ResumeLayout(False)
        Me.pnlSelection.PerformLayout()
        CType(Me.memDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTools.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxZone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxQuality_improvement.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxPerformance_improvement.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxAvailability_improvement.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabpMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpMain.ResumeLayout(False)
        Me.tabpDetails.ResumeLayout(False)
        Me.tabpPlanned.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtPlanned_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlanned_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePlanned_finished.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dePlanned_finished.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memPlanned_comment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpFinished.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cbxFinished.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReal_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReal_cost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFinished_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFinished_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memFinished_comment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGrid.ResumeLayout(False)
        CType(Me.gcImprovements, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvImprovements, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents lblImprovements_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlSelection As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblQuality_improvement As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPerformance_improvement As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAvailability_improvement As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblZone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDepartment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxQuality_improvement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbxPerformance_improvement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbxAvailability_improvement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbxTools As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxMachines As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxCategory As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxZone As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbxDepartment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPart_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents memDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents bgwLoad_improvements As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_input_data As System.ComponentModel.BackgroundWorker
    Friend WithEvents tabpMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpPlanned As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpFinished As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents memPlanned_comment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cmbOwner As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblOwner As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dePlanned_finished As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPlanned_comment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_finished As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_cost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPlanned_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPlanned_cost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtReal_cost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents deFinished_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents memFinished_comment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblFinished_comment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFinished_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReal_cost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReal_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pnlGrid As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcImprovements As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvImprovements As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtPlanned_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbcStatus As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents txtReal_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxFinished As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblFinished As DevExpress.XtraEditors.LabelControl
End Class
