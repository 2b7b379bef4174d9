<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTouch_date_selection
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
        Dim WindowsUIButtonImageOptions1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTouch_date_selection))
        Dim WindowsUIButtonImageOptions2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions3 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions4 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.tblpDate = New System.Windows.Forms.TableLayoutPanel()
        Me.lblYearPart = New DevExpress.XtraEditors.LabelControl()
        Me.lblColumnSeparator1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMonthPart = New DevExpress.XtraEditors.LabelControl()
        Me.lblColumnSeparator2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDayPart = New DevExpress.XtraEditors.LabelControl()
        Me.lblSpaceSeparator = New DevExpress.XtraEditors.LabelControl()
        Me.lblHourPart = New DevExpress.XtraEditors.LabelControl()
        Me.lblColumnSeparator3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinutePart = New DevExpress.XtraEditors.LabelControl()
        Me.lblColumnSeparator4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSecondPart = New DevExpress.XtraEditors.LabelControl()
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bpButton_panel_close = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        Me.tblpMain.SuspendLayout()
        Me.tblpDate.SuspendLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcTitle
        '
        Me.gcTitle.AppearanceCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AutoSize = True
        Me.gcTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gcTitle.Controls.Add(Me.tblpMain)
        Me.gcTitle.Controls.Add(Me.bpButton_panel_close)
        Me.gcTitle.Controls.Add(Me.wubpButtonPanel)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.UltraFlat
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(600, 650)
        Me.gcTitle.TabIndex = 1
        Me.gcTitle.Text = "Form_header"
        '
        'tblpMain
        '
        Me.tblpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpMain.ColumnCount = 1
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.Controls.Add(Me.tblpDate, 0, 0)
        Me.tblpMain.Controls.Add(Me.gcGrid, 0, 1)
        Me.tblpMain.Location = New System.Drawing.Point(0, 35)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.692307!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.30769!))
        Me.tblpMain.Size = New System.Drawing.Size(469, 615)
        Me.tblpMain.TabIndex = 22
        '
        'tblpDate
        '
        Me.tblpDate.ColumnCount = 12
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDate.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tblpDate.Controls.Add(Me.lblYearPart, 0, 0)
        Me.tblpDate.Controls.Add(Me.lblColumnSeparator1, 1, 0)
        Me.tblpDate.Controls.Add(Me.lblMonthPart, 2, 0)
        Me.tblpDate.Controls.Add(Me.lblColumnSeparator2, 3, 0)
        Me.tblpDate.Controls.Add(Me.lblDayPart, 4, 0)
        Me.tblpDate.Controls.Add(Me.lblSpaceSeparator, 5, 0)
        Me.tblpDate.Controls.Add(Me.lblHourPart, 6, 0)
        Me.tblpDate.Controls.Add(Me.lblColumnSeparator3, 7, 0)
        Me.tblpDate.Controls.Add(Me.lblMinutePart, 8, 0)
        Me.tblpDate.Controls.Add(Me.lblColumnSeparator4, 9, 0)
        Me.tblpDate.Controls.Add(Me.lblSecondPart, 10, 0)
        Me.tblpDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpDate.Location = New System.Drawing.Point(3, 3)
        Me.tblpDate.Name = "tblpDate"
        Me.tblpDate.RowCount = 1
        Me.tblpDate.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpDate.Size = New System.Drawing.Size(463, 41)
        Me.tblpDate.TabIndex = 0
        '
        'lblYearPart
        '
        Me.lblYearPart.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYearPart.Appearance.Options.UseFont = True
        Me.lblYearPart.Appearance.Options.UseTextOptions = True
        Me.lblYearPart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblYearPart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblYearPart.Location = New System.Drawing.Point(3, 3)
        Me.lblYearPart.Name = "lblYearPart"
        Me.lblYearPart.Size = New System.Drawing.Size(82, 35)
        Me.lblYearPart.TabIndex = 0
        Me.lblYearPart.Text = "2020"
        '
        'lblColumnSeparator1
        '
        Me.lblColumnSeparator1.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumnSeparator1.Appearance.Options.UseFont = True
        Me.lblColumnSeparator1.Appearance.Options.UseTextOptions = True
        Me.lblColumnSeparator1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblColumnSeparator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnSeparator1.Location = New System.Drawing.Point(91, 3)
        Me.lblColumnSeparator1.Name = "lblColumnSeparator1"
        Me.lblColumnSeparator1.Size = New System.Drawing.Size(16, 35)
        Me.lblColumnSeparator1.TabIndex = 1
        Me.lblColumnSeparator1.Text = ":"
        '
        'lblMonthPart
        '
        Me.lblMonthPart.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMonthPart.Appearance.Options.UseFont = True
        Me.lblMonthPart.Appearance.Options.UseTextOptions = True
        Me.lblMonthPart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMonthPart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMonthPart.Location = New System.Drawing.Point(113, 3)
        Me.lblMonthPart.Name = "lblMonthPart"
        Me.lblMonthPart.Size = New System.Drawing.Size(38, 35)
        Me.lblMonthPart.TabIndex = 2
        Me.lblMonthPart.Text = "10"
        '
        'lblColumnSeparator2
        '
        Me.lblColumnSeparator2.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumnSeparator2.Appearance.Options.UseFont = True
        Me.lblColumnSeparator2.Appearance.Options.UseTextOptions = True
        Me.lblColumnSeparator2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblColumnSeparator2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnSeparator2.Location = New System.Drawing.Point(157, 3)
        Me.lblColumnSeparator2.Name = "lblColumnSeparator2"
        Me.lblColumnSeparator2.Size = New System.Drawing.Size(16, 35)
        Me.lblColumnSeparator2.TabIndex = 3
        Me.lblColumnSeparator2.Text = ":"
        '
        'lblDayPart
        '
        Me.lblDayPart.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDayPart.Appearance.Options.UseFont = True
        Me.lblDayPart.Appearance.Options.UseTextOptions = True
        Me.lblDayPart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDayPart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDayPart.Location = New System.Drawing.Point(179, 3)
        Me.lblDayPart.Name = "lblDayPart"
        Me.lblDayPart.Size = New System.Drawing.Size(38, 35)
        Me.lblDayPart.TabIndex = 4
        Me.lblDayPart.Text = "23"
        '
        'lblSpaceSeparator
        '
        Me.lblSpaceSeparator.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpaceSeparator.Appearance.Options.UseFont = True
        Me.lblSpaceSeparator.Appearance.Options.UseTextOptions = True
        Me.lblSpaceSeparator.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSpaceSeparator.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSpaceSeparator.Location = New System.Drawing.Point(223, 3)
        Me.lblSpaceSeparator.Name = "lblSpaceSeparator"
        Me.lblSpaceSeparator.Size = New System.Drawing.Size(38, 35)
        Me.lblSpaceSeparator.TabIndex = 5
        Me.lblSpaceSeparator.Text = "  "
        '
        'lblHourPart
        '
        Me.lblHourPart.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHourPart.Appearance.Options.UseFont = True
        Me.lblHourPart.Appearance.Options.UseTextOptions = True
        Me.lblHourPart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHourPart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHourPart.Location = New System.Drawing.Point(267, 3)
        Me.lblHourPart.Name = "lblHourPart"
        Me.lblHourPart.Size = New System.Drawing.Size(38, 35)
        Me.lblHourPart.TabIndex = 6
        Me.lblHourPart.Text = "07"
        '
        'lblColumnSeparator3
        '
        Me.lblColumnSeparator3.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumnSeparator3.Appearance.Options.UseFont = True
        Me.lblColumnSeparator3.Appearance.Options.UseTextOptions = True
        Me.lblColumnSeparator3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblColumnSeparator3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnSeparator3.Location = New System.Drawing.Point(311, 3)
        Me.lblColumnSeparator3.Name = "lblColumnSeparator3"
        Me.lblColumnSeparator3.Size = New System.Drawing.Size(16, 35)
        Me.lblColumnSeparator3.TabIndex = 7
        Me.lblColumnSeparator3.Text = ":"
        '
        'lblMinutePart
        '
        Me.lblMinutePart.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinutePart.Appearance.Options.UseFont = True
        Me.lblMinutePart.Appearance.Options.UseTextOptions = True
        Me.lblMinutePart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMinutePart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMinutePart.Location = New System.Drawing.Point(333, 3)
        Me.lblMinutePart.Name = "lblMinutePart"
        Me.lblMinutePart.Size = New System.Drawing.Size(38, 35)
        Me.lblMinutePart.TabIndex = 8
        Me.lblMinutePart.Text = "35"
        '
        'lblColumnSeparator4
        '
        Me.lblColumnSeparator4.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColumnSeparator4.Appearance.Options.UseFont = True
        Me.lblColumnSeparator4.Appearance.Options.UseTextOptions = True
        Me.lblColumnSeparator4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblColumnSeparator4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumnSeparator4.Location = New System.Drawing.Point(377, 3)
        Me.lblColumnSeparator4.Name = "lblColumnSeparator4"
        Me.lblColumnSeparator4.Size = New System.Drawing.Size(16, 35)
        Me.lblColumnSeparator4.TabIndex = 9
        Me.lblColumnSeparator4.Text = ":"
        '
        'lblSecondPart
        '
        Me.lblSecondPart.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondPart.Appearance.Options.UseFont = True
        Me.lblSecondPart.Appearance.Options.UseTextOptions = True
        Me.lblSecondPart.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSecondPart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSecondPart.Location = New System.Drawing.Point(399, 3)
        Me.lblSecondPart.Name = "lblSecondPart"
        Me.lblSecondPart.Size = New System.Drawing.Size(38, 35)
        Me.lblSecondPart.TabIndex = 10
        Me.lblSecondPart.Text = "55"
        '
        'gcGrid
        '
        Me.gcGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid.Location = New System.Drawing.Point(3, 50)
        Me.gcGrid.MainView = Me.gvGrid
        Me.gcGrid.Name = "gcGrid"
        Me.gcGrid.Size = New System.Drawing.Size(463, 562)
        Me.gcGrid.TabIndex = 1
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid})
        '
        'gvGrid
        '
        Me.gvGrid.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvGrid.Appearance.Row.Options.UseFont = True
        Me.gvGrid.GridControl = Me.gcGrid
        Me.gvGrid.Name = "gvGrid"
        Me.gvGrid.OptionsBehavior.Editable = False
        Me.gvGrid.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvGrid.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.gvGrid.OptionsView.ShowColumnHeaders = False
        Me.gvGrid.OptionsView.ShowGroupPanel = False
        '
        'bpButton_panel_close
        '
        Me.bpButton_panel_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bpButton_panel_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions1.EnableTransparency = True
        WindowsUIButtonImageOptions1.Image = CType(resources.GetObject("WindowsUIButtonImageOptions1.Image"), System.Drawing.Image)
        Me.bpButton_panel_close.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CType("close", Object), -1, False)})
        Me.bpButton_panel_close.EnableImageTransparency = True
        Me.bpButton_panel_close.ForeColor = System.Drawing.Color.White
        Me.bpButton_panel_close.Location = New System.Drawing.Point(472, 578)
        Me.bpButton_panel_close.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.bpButton_panel_close.Name = "bpButton_panel_close"
        Me.bpButton_panel_close.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.bpButton_panel_close.Size = New System.Drawing.Size(128, 72)
        Me.bpButton_panel_close.TabIndex = 21
        Me.bpButton_panel_close.Text = "WindowsUIButtonPanel1"
        '
        'wubpButtonPanel
        '
        Me.wubpButtonPanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wubpButtonPanel.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpButtonPanel.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        WindowsUIButtonImageOptions2.SvgImage = CType(resources.GetObject("WindowsUIButtonImageOptions2.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        WindowsUIButtonImageOptions3.SvgImage = CType(resources.GetObject("WindowsUIButtonImageOptions3.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        WindowsUIButtonImageOptions4.SvgImage = CType(resources.GetObject("WindowsUIButtonImageOptions4.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.wubpButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Previous", True, WindowsUIButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CType("previous", Object), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Next", True, WindowsUIButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CType("next", Object), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Save", True, WindowsUIButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CType("save", Object), -1, False)})
        Me.wubpButtonPanel.EnableImageTransparency = True
        Me.wubpButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpButtonPanel.Location = New System.Drawing.Point(472, 35)
        Me.wubpButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpButtonPanel.Name = "wubpButtonPanel"
        Me.wubpButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpButtonPanel.Size = New System.Drawing.Size(128, 549)
        Me.wubpButtonPanel.TabIndex = 16
        Me.wubpButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.Text = "Status bar"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.Text = "Main menu"
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Tools"
        '
        'ucTouch_date_selection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.MaximumSize = New System.Drawing.Size(600, 650)
        Me.MinimumSize = New System.Drawing.Size(600, 650)
        Me.Name = "ucTouch_date_selection"
        Me.Size = New System.Drawing.Size(600, 650)
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpDate.ResumeLayout(False)
        Me.tblpDate.PerformLayout()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents bpButton_panel_close As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents wubpButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents tblpDate As TableLayoutPanel
    Friend WithEvents lblYearPart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblColumnSeparator1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMonthPart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblColumnSeparator2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDayPart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSpaceSeparator As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHourPart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblColumnSeparator3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinutePart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblColumnSeparator4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSecondPart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
End Class
