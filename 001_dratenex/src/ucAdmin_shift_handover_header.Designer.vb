<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_shift_handover_header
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_shift_handover_header))
        Dim WindowsUIButtonImageOptions2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions3 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.gcShift_handover_header = New DevExpress.XtraGrid.GridControl()
        Me.gvShift_handover_header = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bpButton_panel_close = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        CType(Me.gcShift_handover_header, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvShift_handover_header, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AutoSize = True
        Me.gcTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.gcTitle.Controls.Add(Me.gcShift_handover_header)
        Me.gcTitle.Controls.Add(Me.bpButton_panel_close)
        Me.gcTitle.Controls.Add(Me.wubpButtonPanel)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(1025, 701)
        Me.gcTitle.TabIndex = 1
        Me.gcTitle.Text = "shift_handover_header"
        '
        'gcShift_handover_header
        '
        Me.gcShift_handover_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcShift_handover_header.Location = New System.Drawing.Point(0, 25)
        Me.gcShift_handover_header.MainView = Me.gvShift_handover_header
        Me.gcShift_handover_header.Name = "gcShift_handover_header"
        Me.gcShift_handover_header.Size = New System.Drawing.Size(894, 676)
        Me.gcShift_handover_header.TabIndex = 0
        Me.gcShift_handover_header.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvShift_handover_header})
        '
        'gvShift_handover_header
        '
        Me.gvShift_handover_header.GridControl = Me.gcShift_handover_header
        Me.gvShift_handover_header.Name = "gvShift_handover_header"
        Me.gvShift_handover_header.OptionsBehavior.Editable = False
        Me.gvShift_handover_header.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvShift_handover_header.OptionsLayout.Columns.StoreAppearance = True
        Me.gvShift_handover_header.OptionsLayout.StoreAllOptions = True
        Me.gvShift_handover_header.OptionsLayout.StoreAppearance = True
        Me.gvShift_handover_header.OptionsLayout.StoreFormatRules = True
        Me.gvShift_handover_header.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvShift_handover_header.OptionsView.ShowGroupPanel = False
        '
        'bpButton_panel_close
        '
        Me.bpButton_panel_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bpButton_panel_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions1.Image = CType(resources.GetObject("WindowsUIButtonImageOptions4.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions2.EnableTransparency = True
        WindowsUIButtonImageOptions2.Image = CType(resources.GetObject("WindowsUIButtonImageOptions5.Image"), System.Drawing.Image)
        Me.bpButton_panel_close.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Maximize", True, WindowsUIButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.bpButton_panel_close.EnableImageTransparency = True
        Me.bpButton_panel_close.ForeColor = System.Drawing.Color.White
        Me.bpButton_panel_close.Location = New System.Drawing.Point(897, 563)
        Me.bpButton_panel_close.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.bpButton_panel_close.Name = "bpButton_panel_close"
        Me.bpButton_panel_close.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.bpButton_panel_close.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.bpButton_panel_close.Size = New System.Drawing.Size(128, 138)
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
        WindowsUIButtonImageOptions3.Image = CType(resources.GetObject("WindowsUIButtonImageOptions6.Image"), System.Drawing.Image)
        Me.wubpButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("show", True, WindowsUIButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "show", -1, False)})
        Me.wubpButtonPanel.EnableImageTransparency = True
        Me.wubpButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpButtonPanel.Location = New System.Drawing.Point(897, 25)
        Me.wubpButtonPanel.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.wubpButtonPanel.Name = "wubpButtonPanel"
        Me.wubpButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpButtonPanel.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.wubpButtonPanel.Size = New System.Drawing.Size(128, 540)
        Me.wubpButtonPanel.TabIndex = 16
        Me.wubpButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'ucAdmin_shift_handover_header
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Name = "ucAdmin_shift_handover_header"
        Me.Size = New System.Drawing.Size(1025, 701)
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        CType(Me.gcShift_handover_header, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvShift_handover_header, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcShift_handover_header As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvShift_handover_header As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bpButton_panel_close As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents wubpButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
