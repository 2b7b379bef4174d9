<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFactory_user_control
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFactory_user_control))
        Dim WindowsUIButtonImageOptions2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.pcMain = New DevExpress.XtraEditors.PanelControl()
        Me.wubpButton_panel_main = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpButton_panel_bottom = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        Me.tblpMain.SuspendLayout()
        CType(Me.pcMain, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AutoSize = True
        Me.gcTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.gcTitle.Controls.Add(Me.tblpMain)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.Default
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(1025, 701)
        Me.gcTitle.TabIndex = 1
        Me.gcTitle.Text = "Form_header"
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.tblpMain.Controls.Add(Me.pcMain, 0, 0)
        Me.tblpMain.Controls.Add(Me.wubpButton_panel_main, 2, 0)
        Me.tblpMain.Controls.Add(Me.wubpButton_panel_bottom, 2, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 29)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1025, 672)
        Me.tblpMain.TabIndex = 23
        '
        'pcMain
        '
        Me.tblpMain.SetColumnSpan(Me.pcMain, 2)
        Me.pcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pcMain.Location = New System.Drawing.Point(3, 3)
        Me.pcMain.Name = "pcMain"
        Me.tblpMain.SetRowSpan(Me.pcMain, 3)
        Me.pcMain.Size = New System.Drawing.Size(904, 666)
        Me.pcMain.TabIndex = 22
        '
        'wubpButton_panel_main
        '
        Me.wubpButton_panel_main.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpButton_panel_main.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpButton_panel_main.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.wubpButton_panel_main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpButton_panel_main.EnableImageTransparency = True
        Me.wubpButton_panel_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wubpButton_panel_main.ForeColor = System.Drawing.Color.White
        Me.wubpButton_panel_main.Location = New System.Drawing.Point(910, 0)
        Me.wubpButton_panel_main.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpButton_panel_main.Name = "wubpButton_panel_main"
        Me.wubpButton_panel_main.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tblpMain.SetRowSpan(Me.wubpButton_panel_main, 2)
        Me.wubpButton_panel_main.Size = New System.Drawing.Size(115, 542)
        Me.wubpButton_panel_main.TabIndex = 16
        Me.wubpButton_panel_main.Tag = "Show_stopreason_info"
        Me.wubpButton_panel_main.Text = "WindowsUIButtonPanel1"
        '
        'wubpButton_panel_bottom
        '
        Me.wubpButton_panel_bottom.AppearanceButton.Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.wubpButton_panel_bottom.AppearanceButton.Normal.Options.UseFont = True
        Me.wubpButton_panel_bottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions1.Image = CType(resources.GetObject("WindowsUIButtonImageOptions1.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions2.EnableTransparency = True
        WindowsUIButtonImageOptions2.Image = CType(resources.GetObject("WindowsUIButtonImageOptions2.Image"), System.Drawing.Image)
        Me.wubpButton_panel_bottom.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Maximize", True, WindowsUIButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions2, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.wubpButton_panel_bottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpButton_panel_bottom.EnableImageTransparency = True
        Me.wubpButton_panel_bottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.wubpButton_panel_bottom.ForeColor = System.Drawing.Color.White
        Me.wubpButton_panel_bottom.Location = New System.Drawing.Point(910, 542)
        Me.wubpButton_panel_bottom.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpButton_panel_bottom.Name = "wubpButton_panel_bottom"
        Me.wubpButton_panel_bottom.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpButton_panel_bottom.Size = New System.Drawing.Size(115, 130)
        Me.wubpButton_panel_bottom.TabIndex = 21
        Me.wubpButton_panel_bottom.Text = "WindowsUIButtonPanel1"
        '
        'ucFactory_user_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Name = "ucFactory_user_control"
        Me.Size = New System.Drawing.Size(1025, 701)
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.pcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents wubpButton_panel_bottom As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents wubpButton_panel_main As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents pcMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tblpMain As TableLayoutPanel
End Class
