Partial Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim WindowsUIButtonImageOptions1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStopReason))
        Dim WindowsUIButtonImageOptions2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions3 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions4 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions5 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions6 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions7 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions8 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions9 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions10 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions11 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions12 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions13 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions14 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions15 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions16 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions17 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions18 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions19 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions20 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions21 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions22 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions23 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions24 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions25 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions26 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions27 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions28 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions29 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions30 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions31 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions32 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions33 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions34 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.tabStopReason = New DevExpress.XtraTab.XtraTabControl()
        Me.tabpUncodedStops = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcUncodedStops = New DevExpress.XtraGrid.GridControl()
        Me.gvUncodedStops = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.wubpUncodedStopsButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpUncodedStopsButtonPanelClose = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.tabpStopReason = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcStopReason = New DevExpress.XtraGrid.GridControl()
        Me.gvStopReason = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.wubpStopReasonExitButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpStopReasonButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.tabpStopGroup = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcStopGroup = New DevExpress.XtraGrid.GridControl()
        Me.gvStopGroup = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.wubpStopGroupCancelButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpStopGroupButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.tabpHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.gcHistory = New DevExpress.XtraGrid.GridControl()
        Me.gvHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.wubpHistoryButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpHistoryCancelButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.tabpLoading = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.wubpLoading_cancel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.WindowsUIButtonPanel2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.lblLoading = New DevExpress.XtraEditors.LabelControl()
        Me.bgwDownloadStopReasons = New System.ComponentModel.BackgroundWorker()
        Me.bgwDownloadUncodedStops = New System.ComponentModel.BackgroundWorker()
        Me.bgwDownloadShiftCode = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoadHistoricalStops = New System.ComponentModel.BackgroundWorker()
        Me.tmrCloseWindow = New System.Windows.Forms.Timer(Me.components)
        Me.bgwVerifyMachineStatus = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        CType(Me.tabStopReason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabStopReason.SuspendLayout()
        Me.tabpUncodedStops.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.gcUncodedStops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUncodedStops, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStopReason.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.gcStopReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStopReason, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpStopGroup.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.gcStopGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStopGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpHistory.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.gcHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpLoading.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.SuspendLayout()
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
        'gcTitle
        '
        Me.gcTitle.AppearanceCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.gcTitle.AppearanceCaption.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(67, Byte), Integer))
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseBorderColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AutoSize = True
        Me.gcTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.gcTitle.Controls.Add(Me.tabStopReason)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(817, 623)
        Me.gcTitle.TabIndex = 1
        Me.gcTitle.Text = "Stop Reason"
        '
        'tabStopReason
        '
        Me.tabStopReason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabStopReason.Location = New System.Drawing.Point(0, 29)
        Me.tabStopReason.Name = "tabStopReason"
        Me.tabStopReason.SelectedTabPage = Me.tabpUncodedStops
        Me.tabStopReason.Size = New System.Drawing.Size(817, 594)
        Me.tabStopReason.TabIndex = 24
        Me.tabStopReason.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabpUncodedStops, Me.tabpStopReason, Me.tabpStopGroup, Me.tabpHistory, Me.tabpLoading})
        '
        'tabpUncodedStops
        '
        Me.tabpUncodedStops.Controls.Add(Me.TableLayoutPanel1)
        Me.tabpUncodedStops.Name = "tabpUncodedStops"
        Me.tabpUncodedStops.Size = New System.Drawing.Size(815, 569)
        Me.tabpUncodedStops.Text = "tabpUncodedStops"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gcUncodedStops, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.wubpUncodedStopsButtonPanel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.wubpUncodedStopsButtonPanelClose, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 331.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(815, 569)
        Me.TableLayoutPanel1.TabIndex = 23
        '
        'gcUncodedStops
        '
        Me.gcUncodedStops.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcUncodedStops.Location = New System.Drawing.Point(0, 0)
        Me.gcUncodedStops.MainView = Me.gvUncodedStops
        Me.gcUncodedStops.Margin = New System.Windows.Forms.Padding(0)
        Me.gcUncodedStops.Name = "gcUncodedStops"
        Me.TableLayoutPanel1.SetRowSpan(Me.gcUncodedStops, 2)
        Me.gcUncodedStops.Size = New System.Drawing.Size(688, 569)
        Me.gcUncodedStops.TabIndex = 22
        Me.gcUncodedStops.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUncodedStops})
        '
        'gvUncodedStops
        '
        Me.gvUncodedStops.Appearance.FocusedRow.BackColor = System.Drawing.Color.Green
        Me.gvUncodedStops.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvUncodedStops.Appearance.SelectedRow.BackColor = System.Drawing.Color.Green
        Me.gvUncodedStops.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvUncodedStops.GridControl = Me.gcUncodedStops
        Me.gvUncodedStops.Name = "gvUncodedStops"
        Me.gvUncodedStops.OptionsBehavior.Editable = False
        Me.gvUncodedStops.OptionsCustomization.AllowSort = False
        Me.gvUncodedStops.OptionsSelection.MultiSelect = True
        Me.gvUncodedStops.OptionsView.ShowGroupPanel = False
        '
        'wubpUncodedStopsButtonPanel
        '
        Me.wubpUncodedStopsButtonPanel.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpUncodedStopsButtonPanel.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpUncodedStopsButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        WindowsUIButtonImageOptions1.Image = CType(resources.GetObject("WindowsUIButtonImageOptions1.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions2.Image = CType(resources.GetObject("WindowsUIButtonImageOptions2.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions3.Image = CType(resources.GetObject("WindowsUIButtonImageOptions3.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions4.Image = CType(resources.GetObject("WindowsUIButtonImageOptions4.Image"), System.Drawing.Image)
        Me.wubpUncodedStopsButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowUP", True, WindowsUIButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowup", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("edit", True, WindowsUIButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "edit", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("edit text", True, WindowsUIButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "edittext", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowdown", True, WindowsUIButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowdown", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("History", True, WindowsUIButtonImageOptions5, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "History", -1, False)})
        Me.wubpUncodedStopsButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpUncodedStopsButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpUncodedStopsButtonPanel.Location = New System.Drawing.Point(688, 0)
        Me.wubpUncodedStopsButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpUncodedStopsButtonPanel.Name = "wubpUncodedStopsButtonPanel"
        Me.wubpUncodedStopsButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpUncodedStopsButtonPanel.Size = New System.Drawing.Size(127, 238)
        Me.wubpUncodedStopsButtonPanel.TabIndex = 16
        Me.wubpUncodedStopsButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpUncodedStopsButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'wubpUncodedStopsButtonPanelClose
        '
        Me.wubpUncodedStopsButtonPanelClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions6.EnableTransparency = True
        WindowsUIButtonImageOptions6.Image = CType(resources.GetObject("WindowsUIButtonImageOptions6.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions7.Image = CType(resources.GetObject("WindowsUIButtonImageOptions7.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions8.Image = CType(resources.GetObject("WindowsUIButtonImageOptions8.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions9.Image = CType(resources.GetObject("WindowsUIButtonImageOptions9.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions10.Image = CType(resources.GetObject("WindowsUIButtonImageOptions10.Image"), System.Drawing.Image)
        Me.wubpUncodedStopsButtonPanelClose.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("24h", True, WindowsUIButtonImageOptions6, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "24h", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("shift", True, WindowsUIButtonImageOptions7, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "shift", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("shiftminus1", True, WindowsUIButtonImageOptions8, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "shiftminus1", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("maximize", True, WindowsUIButtonImageOptions9, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions10, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.wubpUncodedStopsButtonPanelClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpUncodedStopsButtonPanelClose.EnableImageTransparency = True
        Me.wubpUncodedStopsButtonPanelClose.ForeColor = System.Drawing.Color.White
        Me.wubpUncodedStopsButtonPanelClose.Location = New System.Drawing.Point(688, 238)
        Me.wubpUncodedStopsButtonPanelClose.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpUncodedStopsButtonPanelClose.Name = "wubpUncodedStopsButtonPanelClose"
        Me.wubpUncodedStopsButtonPanelClose.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpUncodedStopsButtonPanelClose.Size = New System.Drawing.Size(127, 331)
        Me.wubpUncodedStopsButtonPanelClose.TabIndex = 21
        Me.wubpUncodedStopsButtonPanelClose.Text = "WindowsUIButtonPanel1"
        '
        'tabpStopReason
        '
        Me.tabpStopReason.Controls.Add(Me.TableLayoutPanel2)
        Me.tabpStopReason.Name = "tabpStopReason"
        Me.tabpStopReason.Size = New System.Drawing.Size(198, 40)
        Me.tabpStopReason.Text = "tabpStopReason"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.gcStopReason, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.wubpStopReasonExitButtonPanel, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.wubpStopReasonButtonPanel, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 129.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(198, 40)
        Me.TableLayoutPanel2.TabIndex = 27
        '
        'gcStopReason
        '
        Me.gcStopReason.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcStopReason.Location = New System.Drawing.Point(0, 0)
        Me.gcStopReason.MainView = Me.gvStopReason
        Me.gcStopReason.Margin = New System.Windows.Forms.Padding(0)
        Me.gcStopReason.Name = "gcStopReason"
        Me.TableLayoutPanel2.SetRowSpan(Me.gcStopReason, 2)
        Me.gcStopReason.Size = New System.Drawing.Size(71, 40)
        Me.gcStopReason.TabIndex = 26
        Me.gcStopReason.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStopReason})
        '
        'gvStopReason
        '
        Me.gvStopReason.Appearance.FocusedRow.BackColor = System.Drawing.Color.Green
        Me.gvStopReason.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvStopReason.Appearance.SelectedRow.BackColor = System.Drawing.Color.Green
        Me.gvStopReason.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvStopReason.GridControl = Me.gcStopReason
        Me.gvStopReason.Name = "gvStopReason"
        Me.gvStopReason.OptionsBehavior.Editable = False
        Me.gvStopReason.OptionsCustomization.AllowSort = False
        Me.gvStopReason.OptionsView.ShowGroupPanel = False
        '
        'wubpStopReasonExitButtonPanel
        '
        Me.wubpStopReasonExitButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions11.Image = CType(resources.GetObject("WindowsUIButtonImageOptions11.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions12.EnableTransparency = True
        WindowsUIButtonImageOptions12.Image = CType(resources.GetObject("WindowsUIButtonImageOptions12.Image"), System.Drawing.Image)
        Me.wubpStopReasonExitButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("maximize", True, WindowsUIButtonImageOptions11, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("cancel", True, WindowsUIButtonImageOptions12, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "cancel", -1, False)})
        Me.wubpStopReasonExitButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpStopReasonExitButtonPanel.EnableImageTransparency = True
        Me.wubpStopReasonExitButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpStopReasonExitButtonPanel.Location = New System.Drawing.Point(71, -89)
        Me.wubpStopReasonExitButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpStopReasonExitButtonPanel.Name = "wubpStopReasonExitButtonPanel"
        Me.wubpStopReasonExitButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpStopReasonExitButtonPanel.Size = New System.Drawing.Size(127, 129)
        Me.wubpStopReasonExitButtonPanel.TabIndex = 25
        Me.wubpStopReasonExitButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'wubpStopReasonButtonPanel
        '
        Me.wubpStopReasonButtonPanel.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpStopReasonButtonPanel.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpStopReasonButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        WindowsUIButtonImageOptions13.Image = CType(resources.GetObject("WindowsUIButtonImageOptions13.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions14.Image = CType(resources.GetObject("WindowsUIButtonImageOptions14.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions15.Image = CType(resources.GetObject("WindowsUIButtonImageOptions15.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions17.Image = CType(resources.GetObject("WindowsUIButtonImageOptions17.Image"), System.Drawing.Image)
        Me.wubpStopReasonButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowup", True, WindowsUIButtonImageOptions13, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowup", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("save", True, WindowsUIButtonImageOptions14, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "save", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("history", True, WindowsUIButtonImageOptions15, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "history", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("helptext", True, WindowsUIButtonImageOptions16, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "helptext", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowdown", True, WindowsUIButtonImageOptions17, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowdown", -1, False)})
        Me.wubpStopReasonButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpStopReasonButtonPanel.EnableImageTransparency = True
        Me.wubpStopReasonButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpStopReasonButtonPanel.Location = New System.Drawing.Point(71, 0)
        Me.wubpStopReasonButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpStopReasonButtonPanel.Name = "wubpStopReasonButtonPanel"
        Me.wubpStopReasonButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpStopReasonButtonPanel.Size = New System.Drawing.Size(127, 1)
        Me.wubpStopReasonButtonPanel.TabIndex = 24
        Me.wubpStopReasonButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpStopReasonButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'tabpStopGroup
        '
        Me.tabpStopGroup.Controls.Add(Me.TableLayoutPanel3)
        Me.tabpStopGroup.Name = "tabpStopGroup"
        Me.tabpStopGroup.Size = New System.Drawing.Size(198, 40)
        Me.tabpStopGroup.Text = "tabpStopGroup"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.gcStopGroup, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.wubpStopGroupCancelButtonPanel, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.wubpStopGroupButtonPanel, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 129.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(198, 40)
        Me.TableLayoutPanel3.TabIndex = 30
        '
        'gcStopGroup
        '
        Me.gcStopGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcStopGroup.Location = New System.Drawing.Point(0, 0)
        Me.gcStopGroup.MainView = Me.gvStopGroup
        Me.gcStopGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.gcStopGroup.Name = "gcStopGroup"
        Me.TableLayoutPanel3.SetRowSpan(Me.gcStopGroup, 2)
        Me.gcStopGroup.Size = New System.Drawing.Size(71, 40)
        Me.gcStopGroup.TabIndex = 29
        Me.gcStopGroup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStopGroup})
        '
        'gvStopGroup
        '
        Me.gvStopGroup.Appearance.FocusedRow.BackColor = System.Drawing.Color.Green
        Me.gvStopGroup.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvStopGroup.Appearance.SelectedRow.BackColor = System.Drawing.Color.Green
        Me.gvStopGroup.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvStopGroup.GridControl = Me.gcStopGroup
        Me.gvStopGroup.Name = "gvStopGroup"
        Me.gvStopGroup.OptionsBehavior.Editable = False
        Me.gvStopGroup.OptionsCustomization.AllowSort = False
        Me.gvStopGroup.OptionsView.ShowGroupPanel = False
        '
        'wubpStopGroupCancelButtonPanel
        '
        Me.wubpStopGroupCancelButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions18.Image = CType(resources.GetObject("WindowsUIButtonImageOptions18.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions19.EnableTransparency = True
        WindowsUIButtonImageOptions19.Image = CType(resources.GetObject("WindowsUIButtonImageOptions19.Image"), System.Drawing.Image)
        Me.wubpStopGroupCancelButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("maximize", True, WindowsUIButtonImageOptions18, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("cancel", True, WindowsUIButtonImageOptions19, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "cancel", -1, False)})
        Me.wubpStopGroupCancelButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpStopGroupCancelButtonPanel.EnableImageTransparency = True
        Me.wubpStopGroupCancelButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpStopGroupCancelButtonPanel.Location = New System.Drawing.Point(71, -89)
        Me.wubpStopGroupCancelButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpStopGroupCancelButtonPanel.Name = "wubpStopGroupCancelButtonPanel"
        Me.wubpStopGroupCancelButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpStopGroupCancelButtonPanel.Size = New System.Drawing.Size(127, 129)
        Me.wubpStopGroupCancelButtonPanel.TabIndex = 28
        Me.wubpStopGroupCancelButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'wubpStopGroupButtonPanel
        '
        Me.wubpStopGroupButtonPanel.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpStopGroupButtonPanel.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpStopGroupButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        WindowsUIButtonImageOptions20.Image = CType(resources.GetObject("WindowsUIButtonImageOptions20.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions21.Image = CType(resources.GetObject("WindowsUIButtonImageOptions21.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions22.Image = CType(resources.GetObject("WindowsUIButtonImageOptions22.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions24.Image = CType(resources.GetObject("WindowsUIButtonImageOptions24.Image"), System.Drawing.Image)
        Me.wubpStopGroupButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowup", True, WindowsUIButtonImageOptions20, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowup", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("select", True, WindowsUIButtonImageOptions21, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "select", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("history", True, WindowsUIButtonImageOptions22, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "history", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("helptext", True, WindowsUIButtonImageOptions23, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "helptext", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowdown", True, WindowsUIButtonImageOptions24, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowdown", -1, False)})
        Me.wubpStopGroupButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpStopGroupButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpStopGroupButtonPanel.Location = New System.Drawing.Point(71, 0)
        Me.wubpStopGroupButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpStopGroupButtonPanel.Name = "wubpStopGroupButtonPanel"
        Me.wubpStopGroupButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpStopGroupButtonPanel.Size = New System.Drawing.Size(127, 1)
        Me.wubpStopGroupButtonPanel.TabIndex = 27
        Me.wubpStopGroupButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpStopGroupButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'tabpHistory
        '
        Me.tabpHistory.Controls.Add(Me.TableLayoutPanel4)
        Me.tabpHistory.Name = "tabpHistory"
        Me.tabpHistory.Size = New System.Drawing.Size(198, 40)
        Me.tabpHistory.Text = "tabpHistory"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.gcHistory, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.wubpHistoryButtonPanel, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.wubpHistoryCancelButtonPanel, 1, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 331.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(198, 40)
        Me.TableLayoutPanel4.TabIndex = 24
        '
        'gcHistory
        '
        Me.gcHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHistory.Location = New System.Drawing.Point(0, 0)
        Me.gcHistory.MainView = Me.gvHistory
        Me.gcHistory.Margin = New System.Windows.Forms.Padding(0)
        Me.gcHistory.Name = "gcHistory"
        Me.TableLayoutPanel4.SetRowSpan(Me.gcHistory, 2)
        Me.gcHistory.Size = New System.Drawing.Size(71, 40)
        Me.gcHistory.TabIndex = 22
        Me.gcHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvHistory})
        '
        'gvHistory
        '
        Me.gvHistory.Appearance.FocusedRow.BackColor = System.Drawing.Color.Green
        Me.gvHistory.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvHistory.Appearance.SelectedRow.BackColor = System.Drawing.Color.Green
        Me.gvHistory.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvHistory.GridControl = Me.gcHistory
        Me.gvHistory.Name = "gvHistory"
        Me.gvHistory.OptionsBehavior.Editable = False
        Me.gvHistory.OptionsCustomization.AllowSort = False
        Me.gvHistory.OptionsSelection.MultiSelect = True
        Me.gvHistory.OptionsView.ShowGroupPanel = False
        '
        'wubpHistoryButtonPanel
        '
        Me.wubpHistoryButtonPanel.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpHistoryButtonPanel.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpHistoryButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        WindowsUIButtonImageOptions25.Image = CType(resources.GetObject("WindowsUIButtonImageOptions25.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions26.Image = CType(resources.GetObject("WindowsUIButtonImageOptions26.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions27.Image = CType(resources.GetObject("WindowsUIButtonImageOptions27.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions28.Image = CType(resources.GetObject("WindowsUIButtonImageOptions28.Image"), System.Drawing.Image)
        Me.wubpHistoryButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowUP", True, WindowsUIButtonImageOptions25, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowup", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("edit", True, WindowsUIButtonImageOptions26, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "edit", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("edit text", True, WindowsUIButtonImageOptions27, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "edittext", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("arrowdown", True, WindowsUIButtonImageOptions28, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "arrowdown", -1, False)})
        Me.wubpHistoryButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpHistoryButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpHistoryButtonPanel.Location = New System.Drawing.Point(71, 0)
        Me.wubpHistoryButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpHistoryButtonPanel.Name = "wubpHistoryButtonPanel"
        Me.wubpHistoryButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpHistoryButtonPanel.Size = New System.Drawing.Size(127, 1)
        Me.wubpHistoryButtonPanel.TabIndex = 16
        Me.wubpHistoryButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpHistoryButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'wubpHistoryCancelButtonPanel
        '
        Me.wubpHistoryCancelButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions29.EnableTransparency = True
        WindowsUIButtonImageOptions29.Image = CType(resources.GetObject("WindowsUIButtonImageOptions29.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions30.Image = CType(resources.GetObject("WindowsUIButtonImageOptions30.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions31.Image = CType(resources.GetObject("WindowsUIButtonImageOptions31.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions32.Image = CType(resources.GetObject("WindowsUIButtonImageOptions32.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions33.Image = CType(resources.GetObject("WindowsUIButtonImageOptions33.Image"), System.Drawing.Image)
        Me.wubpHistoryCancelButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("24h", True, WindowsUIButtonImageOptions29, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "24h", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("shift", True, WindowsUIButtonImageOptions30, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "shift", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("shiftminus1", True, WindowsUIButtonImageOptions31, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "shiftminus1", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("maximize", True, WindowsUIButtonImageOptions32, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions33, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.wubpHistoryCancelButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpHistoryCancelButtonPanel.EnableImageTransparency = True
        Me.wubpHistoryCancelButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpHistoryCancelButtonPanel.Location = New System.Drawing.Point(71, -291)
        Me.wubpHistoryCancelButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpHistoryCancelButtonPanel.Name = "wubpHistoryCancelButtonPanel"
        Me.wubpHistoryCancelButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpHistoryCancelButtonPanel.Size = New System.Drawing.Size(127, 331)
        Me.wubpHistoryCancelButtonPanel.TabIndex = 21
        Me.wubpHistoryCancelButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'tabpLoading
        '
        Me.tabpLoading.Controls.Add(Me.TableLayoutPanel5)
        Me.tabpLoading.Name = "tabpLoading"
        Me.tabpLoading.Size = New System.Drawing.Size(198, 40)
        Me.tabpLoading.Text = "tabpLoading"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 127.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.wubpLoading_cancel, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.WindowsUIButtonPanel2, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.lblLoading, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(198, 40)
        Me.TableLayoutPanel5.TabIndex = 31
        '
        'wubpLoading_cancel
        '
        Me.wubpLoading_cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions34.EnableTransparency = True
        WindowsUIButtonImageOptions34.Image = CType(resources.GetObject("WindowsUIButtonImageOptions34.Image"), System.Drawing.Image)
        Me.wubpLoading_cancel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("cancel", True, WindowsUIButtonImageOptions34, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "cancel", -1, False)})
        Me.wubpLoading_cancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpLoading_cancel.EnableImageTransparency = True
        Me.wubpLoading_cancel.ForeColor = System.Drawing.Color.White
        Me.wubpLoading_cancel.Location = New System.Drawing.Point(71, -40)
        Me.wubpLoading_cancel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpLoading_cancel.Name = "wubpLoading_cancel"
        Me.wubpLoading_cancel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpLoading_cancel.Size = New System.Drawing.Size(127, 80)
        Me.wubpLoading_cancel.TabIndex = 28
        Me.wubpLoading_cancel.Text = "WindowsUIButtonPanel1"
        '
        'WindowsUIButtonPanel2
        '
        Me.WindowsUIButtonPanel2.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.WindowsUIButtonPanel2.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.WindowsUIButtonPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.WindowsUIButtonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowsUIButtonPanel2.ForeColor = System.Drawing.Color.White
        Me.WindowsUIButtonPanel2.Location = New System.Drawing.Point(71, 0)
        Me.WindowsUIButtonPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.WindowsUIButtonPanel2.Name = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.WindowsUIButtonPanel2.Size = New System.Drawing.Size(127, 1)
        Me.WindowsUIButtonPanel2.TabIndex = 27
        Me.WindowsUIButtonPanel2.Tag = "Show_stopreason_info"
        Me.WindowsUIButtonPanel2.Text = "WindowsUIButtonPanel1"
        '
        'lblLoading
        '
        Me.lblLoading.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.Appearance.Options.UseFont = True
        Me.lblLoading.Appearance.Options.UseTextOptions = True
        Me.lblLoading.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLoading.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLoading.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLoading.Location = New System.Drawing.Point(3, 3)
        Me.lblLoading.Name = "lblLoading"
        Me.TableLayoutPanel5.SetRowSpan(Me.lblLoading, 2)
        Me.lblLoading.Size = New System.Drawing.Size(65, 34)
        Me.lblLoading.TabIndex = 29
        Me.lblLoading.Text = "Loading"
        '
        'tmrCloseWindow
        '
        Me.tmrCloseWindow.Interval = 5000
        '
        'ucStopReason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Name = "ucStopReason"
        Me.Size = New System.Drawing.Size(817, 623)
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        CType(Me.tabStopReason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStopReason.ResumeLayout(False)
        Me.tabpUncodedStops.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.gcUncodedStops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUncodedStops, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopReason.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.gcStopReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStopReason, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpStopGroup.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.gcStopGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStopGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpHistory.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.gcHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpLoading.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
