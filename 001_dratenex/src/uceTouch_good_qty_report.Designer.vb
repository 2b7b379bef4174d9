<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uceTouch_good_qty_report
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
        Dim WindowsUIButtonImageOptions11 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(uceTouch_good_qty_report))
        Dim WindowsUIButtonImageOptions12 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions13 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions14 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions15 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.txtQuantity_to_report = New System.Windows.Forms.TextBox()
        Me.lblEnter_reporting_qty = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btnDot = New System.Windows.Forms.Button()
        Me.btnMinus = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.bpButton_panel_close = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AutoSize = True
        Me.gcTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gcTitle.Controls.Add(Me.txtQuantity_to_report)
        Me.gcTitle.Controls.Add(Me.lblEnter_reporting_qty)
        Me.gcTitle.Controls.Add(Me.TableLayoutPanel1)
        Me.gcTitle.Controls.Add(Me.bpButton_panel_close)
        Me.gcTitle.Controls.Add(Me.wubpButtonPanel)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(1025, 711)
        Me.gcTitle.TabIndex = 0
        Me.gcTitle.Text = "Form_header"
        '
        'txtQuantity_to_report
        '
        Me.txtQuantity_to_report.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuantity_to_report.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.txtQuantity_to_report.Location = New System.Drawing.Point(39, 141)
        Me.txtQuantity_to_report.Name = "txtQuantity_to_report"
        Me.txtQuantity_to_report.Size = New System.Drawing.Size(815, 43)
        Me.txtQuantity_to_report.TabIndex = 24
        '
        'lblEnter_reporting_qty
        '
        Me.lblEnter_reporting_qty.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEnter_reporting_qty.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.lblEnter_reporting_qty.Location = New System.Drawing.Point(41, 53)
        Me.lblEnter_reporting_qty.Name = "lblEnter_reporting_qty"
        Me.lblEnter_reporting_qty.Size = New System.Drawing.Size(813, 85)
        Me.lblEnter_reporting_qty.TabIndex = 23
        Me.lblEnter_reporting_qty.Text = "Enter quantity to report"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btn9, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn8, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn7, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDot, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnMinus, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btn2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btn1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn0, 1, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(39, 219)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(815, 479)
        Me.TableLayoutPanel1.TabIndex = 22
        '
        'btn9
        '
        Me.btn9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn9.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn9.Location = New System.Drawing.Point(409, 3)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(197, 113)
        Me.btn9.TabIndex = 16
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn8.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn8.Location = New System.Drawing.Point(206, 3)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(197, 113)
        Me.btn8.TabIndex = 15
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn7.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn7.Location = New System.Drawing.Point(3, 3)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(197, 113)
        Me.btn7.TabIndex = 14
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn5.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn5.Location = New System.Drawing.Point(206, 122)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(197, 113)
        Me.btn5.TabIndex = 12
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn4.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn4.Location = New System.Drawing.Point(3, 122)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(197, 113)
        Me.btn4.TabIndex = 10
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn3.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn3.Location = New System.Drawing.Point(409, 241)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(197, 113)
        Me.btn3.TabIndex = 7
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btnDot
        '
        Me.btnDot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDot.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btnDot.Location = New System.Drawing.Point(3, 360)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(197, 116)
        Me.btnDot.TabIndex = 9
        Me.btnDot.Text = "."
        Me.btnDot.UseVisualStyleBackColor = True
        '
        'btnMinus
        '
        Me.btnMinus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMinus.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btnMinus.Location = New System.Drawing.Point(409, 360)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(197, 116)
        Me.btnMinus.TabIndex = 4
        Me.btnMinus.Text = "-"
        Me.btnMinus.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn2.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn2.Location = New System.Drawing.Point(206, 241)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(197, 113)
        Me.btn2.TabIndex = 6
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn1.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn1.Location = New System.Drawing.Point(3, 241)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(197, 113)
        Me.btn1.TabIndex = 5
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btnClear.Location = New System.Drawing.Point(621, 12)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(12)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(182, 95)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "C"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn6.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn6.Location = New System.Drawing.Point(409, 122)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(197, 113)
        Me.btn6.TabIndex = 13
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn0
        '
        Me.btn0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn0.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.btn0.Location = New System.Drawing.Point(206, 360)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(197, 116)
        Me.btn0.TabIndex = 8
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'bpButton_panel_close
        '
        Me.bpButton_panel_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bpButton_panel_close.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions11.Image = CType(resources.GetObject("WindowsUIButtonImageOptions11.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions12.EnableTransparency = True
        WindowsUIButtonImageOptions12.Image = CType(resources.GetObject("WindowsUIButtonImageOptions12.Image"), System.Drawing.Image)
        Me.bpButton_panel_close.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Maximize", True, WindowsUIButtonImageOptions11, DevExpress.XtraBars.Docking2010.ButtonStyle.CheckButton, "", -1, True, Nothing, True, False, True, "maximize", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions12, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.bpButton_panel_close.EnableImageTransparency = True
        Me.bpButton_panel_close.ForeColor = System.Drawing.Color.White
        Me.bpButton_panel_close.Location = New System.Drawing.Point(897, 573)
        Me.bpButton_panel_close.Margin = New System.Windows.Forms.Padding(0)
        Me.bpButton_panel_close.Name = "bpButton_panel_close"
        Me.bpButton_panel_close.Orientation = System.Windows.Forms.Orientation.Vertical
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
        WindowsUIButtonImageOptions13.Image = CType(resources.GetObject("WindowsUIButtonImageOptions13.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions14.Image = CType(resources.GetObject("WindowsUIButtonImageOptions14.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions15.Image = CType(resources.GetObject("WindowsUIButtonImageOptions15.Image"), System.Drawing.Image)
        Me.wubpButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Save", True, WindowsUIButtonImageOptions13, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "save", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancel", True, WindowsUIButtonImageOptions14, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "cancel", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUISeparator(), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Historical", True, WindowsUIButtonImageOptions15, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "Historical", -1, False)})
        Me.wubpButtonPanel.EnableImageTransparency = True
        Me.wubpButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpButtonPanel.Location = New System.Drawing.Point(897, 35)
        Me.wubpButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpButtonPanel.Name = "wubpButtonPanel"
        Me.wubpButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpButtonPanel.Size = New System.Drawing.Size(128, 538)
        Me.wubpButtonPanel.TabIndex = 16
        Me.wubpButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'uceTouch_good_qty_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "uceTouch_good_qty_report"
        Me.Size = New System.Drawing.Size(1025, 711)
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        Me.gcTitle.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents bpButton_panel_close As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Public WithEvents wubpButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents txtQuantity_to_report As System.Windows.Forms.TextBox
    Friend WithEvents lblEnter_reporting_qty As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btn0 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents btnDot As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
End Class
