<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavoStepperKeypad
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
        Me.tbpKeyPad = New System.Windows.Forms.TableLayoutPanel()
        Me.btnToggle_negative = New DevExpress.XtraEditors.SimpleButton()
        Me.btnComma = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZero = New DevExpress.XtraEditors.SimpleButton()
        Me.btnThree = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTwo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOne = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSix = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFive = New DevExpress.XtraEditors.SimpleButton()
        Me.btnErase = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFour = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNine = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEight = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSeven = New DevExpress.XtraEditors.SimpleButton()
        Me.tbpKeyPad.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbpKeyPad
        '
        Me.tbpKeyPad.ColumnCount = 4
        Me.tbpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.Controls.Add(Me.btnToggle_negative, 2, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnComma, 0, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnZero, 1, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnThree, 2, 2)
        Me.tbpKeyPad.Controls.Add(Me.btnTwo, 1, 2)
        Me.tbpKeyPad.Controls.Add(Me.btnOne, 0, 2)
        Me.tbpKeyPad.Controls.Add(Me.btnClear, 3, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnSix, 2, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnFive, 1, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnErase, 3, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnFour, 0, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnNine, 2, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnEight, 1, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnSeven, 0, 0)
        Me.tbpKeyPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpKeyPad.Location = New System.Drawing.Point(0, 0)
        Me.tbpKeyPad.Name = "tbpKeyPad"
        Me.tbpKeyPad.RowCount = 4
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbpKeyPad.Size = New System.Drawing.Size(452, 349)
        Me.tbpKeyPad.TabIndex = 6
        '
        'btnToggle_negative
        '
        Me.btnToggle_negative.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnToggle_negative.Appearance.Options.UseFont = True
        Me.btnToggle_negative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle_negative.Location = New System.Drawing.Point(229, 264)
        Me.btnToggle_negative.Name = "btnToggle_negative"
        Me.btnToggle_negative.Size = New System.Drawing.Size(107, 82)
        Me.btnToggle_negative.TabIndex = 35
        Me.btnToggle_negative.Text = "-"
        '
        'btnComma
        '
        Me.btnComma.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnComma.Appearance.Options.UseFont = True
        Me.btnComma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnComma.Location = New System.Drawing.Point(3, 264)
        Me.btnComma.Name = "btnComma"
        Me.btnComma.Size = New System.Drawing.Size(107, 82)
        Me.btnComma.TabIndex = 34
        Me.btnComma.Text = ","
        '
        'btnZero
        '
        Me.btnZero.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnZero.Appearance.Options.UseFont = True
        Me.btnZero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZero.Location = New System.Drawing.Point(116, 264)
        Me.btnZero.Name = "btnZero"
        Me.btnZero.Size = New System.Drawing.Size(107, 82)
        Me.btnZero.TabIndex = 33
        Me.btnZero.Text = "0"
        '
        'btnThree
        '
        Me.btnThree.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnThree.Appearance.Options.UseFont = True
        Me.btnThree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnThree.Location = New System.Drawing.Point(229, 177)
        Me.btnThree.Name = "btnThree"
        Me.btnThree.Size = New System.Drawing.Size(107, 81)
        Me.btnThree.TabIndex = 31
        Me.btnThree.Text = "3"
        '
        'btnTwo
        '
        Me.btnTwo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnTwo.Appearance.Options.UseFont = True
        Me.btnTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTwo.Location = New System.Drawing.Point(116, 177)
        Me.btnTwo.Name = "btnTwo"
        Me.btnTwo.Size = New System.Drawing.Size(107, 81)
        Me.btnTwo.TabIndex = 30
        Me.btnTwo.Text = "2"
        '
        'btnOne
        '
        Me.btnOne.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnOne.Appearance.Options.UseFont = True
        Me.btnOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOne.Location = New System.Drawing.Point(3, 177)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(107, 81)
        Me.btnOne.TabIndex = 29
        Me.btnOne.Text = "1"
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Location = New System.Drawing.Point(342, 90)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(107, 81)
        Me.btnClear.TabIndex = 28
        Me.btnClear.Text = "C"
        '
        'btnSix
        '
        Me.btnSix.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnSix.Appearance.Options.UseFont = True
        Me.btnSix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSix.Location = New System.Drawing.Point(229, 90)
        Me.btnSix.Name = "btnSix"
        Me.btnSix.Size = New System.Drawing.Size(107, 81)
        Me.btnSix.TabIndex = 27
        Me.btnSix.Text = "6"
        '
        'btnFive
        '
        Me.btnFive.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnFive.Appearance.Options.UseFont = True
        Me.btnFive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFive.Location = New System.Drawing.Point(116, 90)
        Me.btnFive.Name = "btnFive"
        Me.btnFive.Size = New System.Drawing.Size(107, 81)
        Me.btnFive.TabIndex = 26
        Me.btnFive.Text = "5"
        '
        'btnErase
        '
        Me.btnErase.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnErase.Appearance.Options.UseFont = True
        Me.btnErase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnErase.Location = New System.Drawing.Point(342, 3)
        Me.btnErase.Name = "btnErase"
        Me.btnErase.Size = New System.Drawing.Size(107, 81)
        Me.btnErase.TabIndex = 25
        Me.btnErase.Text = "erase"
        '
        'btnFour
        '
        Me.btnFour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnFour.Appearance.Options.UseFont = True
        Me.btnFour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFour.Location = New System.Drawing.Point(3, 90)
        Me.btnFour.Name = "btnFour"
        Me.btnFour.Size = New System.Drawing.Size(107, 81)
        Me.btnFour.TabIndex = 24
        Me.btnFour.Text = "4"
        '
        'btnNine
        '
        Me.btnNine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnNine.Appearance.Options.UseFont = True
        Me.btnNine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNine.Location = New System.Drawing.Point(229, 3)
        Me.btnNine.Name = "btnNine"
        Me.btnNine.Size = New System.Drawing.Size(107, 81)
        Me.btnNine.TabIndex = 23
        Me.btnNine.Text = "9"
        '
        'btnEight
        '
        Me.btnEight.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnEight.Appearance.Options.UseFont = True
        Me.btnEight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEight.Location = New System.Drawing.Point(116, 3)
        Me.btnEight.Name = "btnEight"
        Me.btnEight.Size = New System.Drawing.Size(107, 81)
        Me.btnEight.TabIndex = 22
        Me.btnEight.Text = "8"
        '
        'btnSeven
        '
        Me.btnSeven.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnSeven.Appearance.Options.UseFont = True
        Me.btnSeven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSeven.Location = New System.Drawing.Point(3, 3)
        Me.btnSeven.Name = "btnSeven"
        Me.btnSeven.Size = New System.Drawing.Size(107, 81)
        Me.btnSeven.TabIndex = 21
        Me.btnSeven.Text = "7"
        '
        'ucFensavoStepperKeypad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpKeyPad)
        Me.Name = "ucFensavoStepperKeypad"
        Me.Size = New System.Drawing.Size(452, 349)
        Me.tbpKeyPad.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tbpKeyPad As TableLayoutPanel
    Friend WithEvents btnToggle_negative As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnComma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZero As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnThree As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTwo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOne As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSix As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnErase As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFour As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEight As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSeven As DevExpress.XtraEditors.SimpleButton

End Class
