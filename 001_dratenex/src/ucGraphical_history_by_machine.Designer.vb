<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGraphical_history_by_machine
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGraphical_history_by_machine))
        Dim WindowsUIButtonImageOptions1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions3 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions4 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions5 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions6 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions7 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions8 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.icClient = New DevExpress.Utils.ImageCollection(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.icEtouch = New DevExpress.Utils.ImageCollection(Me.components)
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.bpButton_panel_close = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.icClient, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icEtouch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'icClient
        '
        Me.icClient.ImageSize = New System.Drawing.Size(32, 32)
        Me.icClient.ImageStream = CType(resources.GetObject("icClient.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.icClient.Images.SetKeyName(0, "close_32x32.png")
        Me.icClient.Images.SetKeyName(1, "previewchart_32x32.png")
        Me.icClient.Images.SetKeyName(2, "label_32x32.png")
        Me.icClient.Images.SetKeyName(3, "recurrence_32x32.png")
        Me.icClient.Images.SetKeyName(4, "switchtimescalesto_32x32.png")
        Me.icClient.Images.SetKeyName(5, "next_32x32.png")
        Me.icClient.Images.SetKeyName(6, "prev_32x32.png")
        Me.icClient.Images.SetKeyName(7, "info_32x32.png")
        Me.icClient.Images.SetKeyName(8, "customization_32x32.png")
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
        'icEtouch
        '
        Me.icEtouch.ImageSize = New System.Drawing.Size(64, 64)
        Me.icEtouch.ImageStream = CType(resources.GetObject("icEtouch.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.icEtouch.Images.SetKeyName(0, "close_32x32.png")
        Me.icEtouch.Images.SetKeyName(1, "previewchart_32x32.png")
        Me.icEtouch.Images.SetKeyName(2, "label_32x32.png")
        Me.icEtouch.Images.SetKeyName(3, "recurrence_32x32.png")
        Me.icEtouch.Images.SetKeyName(4, "timelineview_32x32.png")
        Me.icEtouch.Images.SetKeyName(5, "next_32x32.png")
        Me.icEtouch.Images.SetKeyName(6, "prev_32x32.png")
        Me.icEtouch.Images.SetKeyName(7, "info_32x32.png")
        '
        'gcTitle
        '
        Me.gcTitle.AppearanceCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AppearanceCaption.Options.UseImage = True
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gcTitle.CaptionImageOptions.Image = CType(resources.GetObject("gcTitle.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.gcTitle.Controls.Add(Me.tlpMain)
        Me.gcTitle.Controls.Add(Me.bpButton_panel_close)
        Me.gcTitle.Controls.Add(Me.wubpButtonPanel)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(1025, 701)
        Me.gcTitle.TabIndex = 0
        Me.gcTitle.Text = "Grafisk timhistorik per maskin"
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Location = New System.Drawing.Point(3, 41)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 1
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 657.0!))
        Me.tlpMain.Size = New System.Drawing.Size(891, 657)
        Me.tlpMain.TabIndex = 22
        '
        'bpButton_panel_close
        '
        Me.bpButton_panel_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bpButton_panel_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions1.EnableTransparency = True
        WindowsUIButtonImageOptions1.Image = CType(resources.GetObject("WindowsUIButtonImageOptions1.Image"), System.Drawing.Image)
        Me.bpButton_panel_close.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CObj("close"), -1, False)})
        Me.bpButton_panel_close.EnableImageTransparency = True
        Me.bpButton_panel_close.ForeColor = System.Drawing.Color.White
        Me.bpButton_panel_close.Location = New System.Drawing.Point(897, 629)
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
        Me.wubpButtonPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.wubpButtonPanel.ButtonBackgroundImages = Me.icClient
        WindowsUIButtonImageOptions2.EnableTransparency = True
        WindowsUIButtonImageOptions3.EnableTransparency = True
        WindowsUIButtonImageOptions4.EnableTransparency = True
        WindowsUIButtonImageOptions5.EnableTransparency = True
        WindowsUIButtonImageOptions6.EnableTransparency = True
        WindowsUIButtonImageOptions7.EnableTransparency = True
        WindowsUIButtonImageOptions8.EnableTransparency = True
        Me.wubpButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Reset zoom", True, WindowsUIButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CObj("RESET_ZOOM"), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(), New DevExpress.XtraBars.Docking2010.WindowsUIButton("supertips", True, WindowsUIButtonImageOptions3, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, False, CObj("SUPERTIPS"), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(Nothing, False, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("show_stopinfo", True, WindowsUIButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, False, CObj("SHOW_STOPINFO"), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(Nothing, False, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("refresh", True, WindowsUIButtonImageOptions5, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CObj("REFRESH"), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Forward", True, WindowsUIButtonImageOptions6, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CObj("FORWARD"), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Back", True, WindowsUIButtonImageOptions7, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CObj("BACK"), -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(), New DevExpress.XtraBars.Docking2010.WindowsUIButton("New interval", True, WindowsUIButtonImageOptions8, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, CObj("NEW_INTERVAL"), -1, False)})
        Me.wubpButtonPanel.EnableImageTransparency = True
        Me.wubpButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpButtonPanel.Images = Me.icClient
        Me.wubpButtonPanel.Location = New System.Drawing.Point(897, 38)
        Me.wubpButtonPanel.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.wubpButtonPanel.Name = "wubpButtonPanel"
        Me.wubpButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpButtonPanel.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.wubpButtonPanel.Size = New System.Drawing.Size(128, 597)
        Me.wubpButtonPanel.TabIndex = 16
        Me.wubpButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpButtonPanel.Text = "WindowsUIButtonPanel1"
        Me.wubpButtonPanel.UseButtonBackgroundImages = False
        '
        'ucGraphical_history_by_machine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ucGraphical_history_by_machine"
        Me.Size = New System.Drawing.Size(1025, 701)
        CType(Me.icClient, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icEtouch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents bpButton_panel_close As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Public WithEvents wubpButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents icEtouch As DevExpress.Utils.ImageCollection
    Friend WithEvents icClient As DevExpress.Utils.ImageCollection
End Class
