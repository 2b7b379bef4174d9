<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucScrap_reason
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim WindowsUIButtonImageOptions4 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucScrap_reason))
        Dim WindowsUIButtonImageOptions5 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim WindowsUIButtonImageOptions6 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.wubpButtonPanel = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.wubpExit = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.gcScrapReasons = New DevExpress.XtraGrid.GridControl()
        Me.gvScrapReason = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDot = New DevExpress.XtraEditors.SimpleButton()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.btnScrapHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShowMachineSpecificScrapReasons = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShowAllScrapReasons = New DevExpress.XtraEditors.SimpleButton()
        Me.txtScrapQuantity = New DevExpress.XtraEditors.TextEdit()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcScrapReasons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvScrapReason, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTitle.SuspendLayout()
        CType(Me.txtScrapQuantity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Controls.Add(Me.wubpButtonPanel, 0, 0)
        Me.tlpMain.Controls.Add(Me.wubpExit, 0, 1)
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Right
        Me.tlpMain.Location = New System.Drawing.Point(695, 35)
        Me.tlpMain.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 2
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpMain.Size = New System.Drawing.Size(129, 680)
        Me.tlpMain.TabIndex = 22
        '
        'wubpButtonPanel
        '
        Me.wubpButtonPanel.AppearanceButton.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.wubpButtonPanel.AppearanceButton.Pressed.Options.UseBackColor = True
        Me.wubpButtonPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        WindowsUIButtonImageOptions4.Image = CType(resources.GetObject("WindowsUIButtonImageOptions4.Image"), System.Drawing.Image)
        WindowsUIButtonImageOptions5.Image = CType(resources.GetObject("WindowsUIButtonImageOptions5.Image"), System.Drawing.Image)
        Me.wubpButtonPanel.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("save", True, WindowsUIButtonImageOptions4, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "save", -1, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Save previous to", True, WindowsUIButtonImageOptions5, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "savePreviousTo", -1, False)})
        Me.wubpButtonPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpButtonPanel.EnableImageTransparency = True
        Me.wubpButtonPanel.ForeColor = System.Drawing.Color.White
        Me.wubpButtonPanel.Location = New System.Drawing.Point(0, 0)
        Me.wubpButtonPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpButtonPanel.Name = "wubpButtonPanel"
        Me.wubpButtonPanel.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.wubpButtonPanel.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.wubpButtonPanel.Size = New System.Drawing.Size(129, 608)
        Me.wubpButtonPanel.TabIndex = 24
        Me.wubpButtonPanel.Tag = "Show_stopreason_info"
        Me.wubpButtonPanel.Text = "WindowsUIButtonPanel1"
        '
        'wubpExit
        '
        Me.wubpExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(93, Byte), Integer))
        WindowsUIButtonImageOptions6.EnableTransparency = True
        WindowsUIButtonImageOptions6.Image = CType(resources.GetObject("WindowsUIButtonImageOptions6.Image"), System.Drawing.Image)
        Me.wubpExit.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("close", True, WindowsUIButtonImageOptions6, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.wubpExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wubpExit.EnableImageTransparency = True
        Me.wubpExit.ForeColor = System.Drawing.Color.White
        Me.wubpExit.Location = New System.Drawing.Point(0, 608)
        Me.wubpExit.Margin = New System.Windows.Forms.Padding(0)
        Me.wubpExit.Name = "wubpExit"
        Me.wubpExit.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.wubpExit.Size = New System.Drawing.Size(129, 72)
        Me.wubpExit.TabIndex = 25
        Me.wubpExit.Text = "WindowsUIButtonPanel1"
        '
        'btn7
        '
        Me.btn7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Location = New System.Drawing.Point(446, 135)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(75, 69)
        Me.btn7.TabIndex = 23
        Me.btn7.Text = "7"
        '
        'gcScrapReasons
        '
        Me.gcScrapReasons.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcScrapReasons.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcScrapReasons.Location = New System.Drawing.Point(3, 38)
        Me.gcScrapReasons.MainView = Me.gvScrapReason
        Me.gcScrapReasons.Name = "gcScrapReasons"
        Me.gcScrapReasons.Size = New System.Drawing.Size(429, 605)
        Me.gcScrapReasons.TabIndex = 24
        Me.gcScrapReasons.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvScrapReason})
        '
        'gvScrapReason
        '
        Me.gvScrapReason.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvScrapReason.Appearance.Row.Options.UseFont = True
        Me.gvScrapReason.GridControl = Me.gcScrapReasons
        Me.gvScrapReason.Name = "gvScrapReason"
        Me.gvScrapReason.OptionsBehavior.Editable = False
        Me.gvScrapReason.OptionsView.ShowGroupPanel = False
        '
        'btn8
        '
        Me.btn8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Location = New System.Drawing.Point(527, 135)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(75, 69)
        Me.btn8.TabIndex = 25
        Me.btn8.Text = "8"
        '
        'btn9
        '
        Me.btn9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Location = New System.Drawing.Point(608, 135)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(75, 69)
        Me.btn9.TabIndex = 26
        Me.btn9.Text = "9"
        '
        'btn4
        '
        Me.btn4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Location = New System.Drawing.Point(446, 210)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(75, 69)
        Me.btn4.TabIndex = 27
        Me.btn4.Text = "4"
        '
        'btn5
        '
        Me.btn5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Location = New System.Drawing.Point(527, 210)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(75, 69)
        Me.btn5.TabIndex = 28
        Me.btn5.Text = "5"
        '
        'btn6
        '
        Me.btn6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Location = New System.Drawing.Point(608, 210)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(75, 69)
        Me.btn6.TabIndex = 29
        Me.btn6.Text = "6"
        '
        'btn1
        '
        Me.btn1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Location = New System.Drawing.Point(446, 285)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(75, 69)
        Me.btn1.TabIndex = 30
        Me.btn1.Text = "1"
        '
        'btn2
        '
        Me.btn2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Location = New System.Drawing.Point(527, 285)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(75, 69)
        Me.btn2.TabIndex = 31
        Me.btn2.Text = "2"
        '
        'btn3
        '
        Me.btn3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Location = New System.Drawing.Point(608, 285)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(75, 69)
        Me.btn3.TabIndex = 32
        Me.btn3.Text = "3"
        '
        'btnMinus
        '
        Me.btnMinus.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMinus.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinus.Appearance.Options.UseFont = True
        Me.btnMinus.Location = New System.Drawing.Point(446, 360)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(75, 69)
        Me.btnMinus.TabIndex = 33
        Me.btnMinus.Text = "-"
        '
        'btn0
        '
        Me.btn0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn0.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Location = New System.Drawing.Point(527, 360)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(75, 69)
        Me.btn0.TabIndex = 34
        Me.btn0.Text = "0"
        '
        'btnDot
        '
        Me.btnDot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDot.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDot.Appearance.Options.UseFont = True
        Me.btnDot.Location = New System.Drawing.Point(608, 360)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(75, 69)
        Me.btnDot.TabIndex = 35
        Me.btnDot.Text = "."
        '
        'gcTitle
        '
        Me.gcTitle.AppearanceCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.gcTitle.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.gcTitle.AppearanceCaption.Options.UseBackColor = True
        Me.gcTitle.AppearanceCaption.Options.UseFont = True
        Me.gcTitle.AutoSize = True
        Me.gcTitle.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gcTitle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.gcTitle.Controls.Add(Me.btnScrapHistory)
        Me.gcTitle.Controls.Add(Me.btnShowMachineSpecificScrapReasons)
        Me.gcTitle.Controls.Add(Me.btnShowAllScrapReasons)
        Me.gcTitle.Controls.Add(Me.txtScrapQuantity)
        Me.gcTitle.Controls.Add(Me.btnDot)
        Me.gcTitle.Controls.Add(Me.btn0)
        Me.gcTitle.Controls.Add(Me.btnMinus)
        Me.gcTitle.Controls.Add(Me.btn3)
        Me.gcTitle.Controls.Add(Me.btn2)
        Me.gcTitle.Controls.Add(Me.btn1)
        Me.gcTitle.Controls.Add(Me.btn6)
        Me.gcTitle.Controls.Add(Me.btn5)
        Me.gcTitle.Controls.Add(Me.btn4)
        Me.gcTitle.Controls.Add(Me.btn9)
        Me.gcTitle.Controls.Add(Me.btn8)
        Me.gcTitle.Controls.Add(Me.gcScrapReasons)
        Me.gcTitle.Controls.Add(Me.btn7)
        Me.gcTitle.Controls.Add(Me.tlpMain)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.LookAndFeel.UseDefaultLookAndFeel = False
        Me.gcTitle.Margin = New System.Windows.Forms.Padding(0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(824, 715)
        Me.gcTitle.TabIndex = 1
        Me.gcTitle.Text = "Scrap reason"
        '
        'btnScrapHistory
        '
        Me.btnScrapHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnScrapHistory.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScrapHistory.Appearance.Options.UseFont = True
        Me.btnScrapHistory.Location = New System.Drawing.Point(458, 435)
        Me.btnScrapHistory.Name = "btnScrapHistory"
        Me.btnScrapHistory.Size = New System.Drawing.Size(214, 63)
        Me.btnScrapHistory.TabIndex = 39
        Me.btnScrapHistory.Text = "Historik"
        '
        'btnShowMachineSpecificScrapReasons
        '
        Me.btnShowMachineSpecificScrapReasons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShowMachineSpecificScrapReasons.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowMachineSpecificScrapReasons.Appearance.Options.UseFont = True
        Me.btnShowMachineSpecificScrapReasons.Location = New System.Drawing.Point(218, 649)
        Me.btnShowMachineSpecificScrapReasons.Name = "btnShowMachineSpecificScrapReasons"
        Me.btnShowMachineSpecificScrapReasons.Size = New System.Drawing.Size(214, 63)
        Me.btnShowMachineSpecificScrapReasons.TabIndex = 38
        Me.btnShowMachineSpecificScrapReasons.Text = "Visa Egna"
        '
        'btnShowAllScrapReasons
        '
        Me.btnShowAllScrapReasons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShowAllScrapReasons.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowAllScrapReasons.Appearance.Options.UseFont = True
        Me.btnShowAllScrapReasons.Location = New System.Drawing.Point(3, 649)
        Me.btnShowAllScrapReasons.Name = "btnShowAllScrapReasons"
        Me.btnShowAllScrapReasons.Size = New System.Drawing.Size(209, 63)
        Me.btnShowAllScrapReasons.TabIndex = 37
        Me.btnShowAllScrapReasons.Text = "Visa Alla"
        '
        'txtScrapQuantity
        '
        Me.txtScrapQuantity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtScrapQuantity.Location = New System.Drawing.Point(446, 38)
        Me.txtScrapQuantity.Name = "txtScrapQuantity"
        Me.txtScrapQuantity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScrapQuantity.Properties.Appearance.Options.UseFont = True
        Me.txtScrapQuantity.Size = New System.Drawing.Size(237, 48)
        Me.txtScrapQuantity.TabIndex = 36
        '
        'ucScrap_reason
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Name = "ucScrap_reason"
        Me.Size = New System.Drawing.Size(824, 715)
        Me.tlpMain.ResumeLayout(False)
        CType(Me.gcScrapReasons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvScrapReason, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTitle.ResumeLayout(False)
        CType(Me.txtScrapQuantity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpMain As TableLayoutPanel
    Public WithEvents wubpButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents wubpExit As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcScrapReasons As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvScrapReason As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtScrapQuantity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnShowMachineSpecificScrapReasons As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShowAllScrapReasons As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnScrapHistory As DevExpress.XtraEditors.SimpleButton
End Class
