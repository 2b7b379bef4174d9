<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_keypad
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activities_keypad))
        Me.tbpKeyPad = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOne = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnTwo = New System.Windows.Forms.Button()
        Me.btnThree = New System.Windows.Forms.Button()
        Me.btnFour = New System.Windows.Forms.Button()
        Me.btnFive = New System.Windows.Forms.Button()
        Me.btnSix = New System.Windows.Forms.Button()
        Me.btnSeven = New System.Windows.Forms.Button()
        Me.btnEight = New System.Windows.Forms.Button()
        Me.btnNine = New System.Windows.Forms.Button()
        Me.btnZero = New System.Windows.Forms.Button()
        Me.btnComma = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnEnter = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnDeviation = New System.Windows.Forms.Button()
        Me.btnToggle_negative = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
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
        Me.tbpKeyPad.Controls.Add(Me.btnOne, 0, 2)
        Me.tbpKeyPad.Controls.Add(Me.btnExit, 3, 4)
        Me.tbpKeyPad.Controls.Add(Me.btnTwo, 1, 2)
        Me.tbpKeyPad.Controls.Add(Me.btnThree, 2, 2)
        Me.tbpKeyPad.Controls.Add(Me.btnFour, 0, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnFive, 1, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnSix, 2, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnSeven, 0, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnEight, 1, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnNine, 2, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnZero, 1, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnComma, 0, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnUp, 3, 0)
        Me.tbpKeyPad.Controls.Add(Me.btnDown, 3, 1)
        Me.tbpKeyPad.Controls.Add(Me.btnClear, 3, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnDeviation, 0, 4)
        Me.tbpKeyPad.Controls.Add(Me.btnToggle_negative, 2, 3)
        Me.tbpKeyPad.Controls.Add(Me.btnEnter, 2, 4)
        Me.tbpKeyPad.Controls.Add(Me.btnDisplay_details, 3, 2)
        Me.tbpKeyPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpKeyPad.Location = New System.Drawing.Point(0, 0)
        Me.tbpKeyPad.Name = "tbpKeyPad"
        Me.tbpKeyPad.RowCount = 5
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpKeyPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbpKeyPad.Size = New System.Drawing.Size(677, 532)
        Me.tbpKeyPad.TabIndex = 5
        '
        'btnOne
        '
        Me.btnOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnOne.Location = New System.Drawing.Point(3, 215)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(163, 100)
        Me.btnOne.TabIndex = 4
        Me.btnOne.Text = "1"
        Me.btnOne.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(510, 427)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(164, 102)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnTwo
        '
        Me.btnTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnTwo.Location = New System.Drawing.Point(172, 215)
        Me.btnTwo.Name = "btnTwo"
        Me.btnTwo.Size = New System.Drawing.Size(163, 100)
        Me.btnTwo.TabIndex = 5
        Me.btnTwo.Text = "2"
        Me.btnTwo.UseVisualStyleBackColor = True
        '
        'btnThree
        '
        Me.btnThree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnThree.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnThree.Location = New System.Drawing.Point(341, 215)
        Me.btnThree.Name = "btnThree"
        Me.btnThree.Size = New System.Drawing.Size(163, 100)
        Me.btnThree.TabIndex = 6
        Me.btnThree.Text = "3"
        Me.btnThree.UseVisualStyleBackColor = True
        '
        'btnFour
        '
        Me.btnFour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFour.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnFour.Location = New System.Drawing.Point(3, 109)
        Me.btnFour.Name = "btnFour"
        Me.btnFour.Size = New System.Drawing.Size(163, 100)
        Me.btnFour.TabIndex = 7
        Me.btnFour.Text = "4"
        Me.btnFour.UseVisualStyleBackColor = True
        '
        'btnFive
        '
        Me.btnFive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFive.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnFive.Location = New System.Drawing.Point(172, 109)
        Me.btnFive.Name = "btnFive"
        Me.btnFive.Size = New System.Drawing.Size(163, 100)
        Me.btnFive.TabIndex = 8
        Me.btnFive.Text = "5"
        Me.btnFive.UseVisualStyleBackColor = True
        '
        'btnSix
        '
        Me.btnSix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSix.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnSix.Location = New System.Drawing.Point(341, 109)
        Me.btnSix.Name = "btnSix"
        Me.btnSix.Size = New System.Drawing.Size(163, 100)
        Me.btnSix.TabIndex = 9
        Me.btnSix.Text = "6"
        Me.btnSix.UseVisualStyleBackColor = True
        '
        'btnSeven
        '
        Me.btnSeven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSeven.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnSeven.Location = New System.Drawing.Point(3, 3)
        Me.btnSeven.Name = "btnSeven"
        Me.btnSeven.Size = New System.Drawing.Size(163, 100)
        Me.btnSeven.TabIndex = 10
        Me.btnSeven.Text = "7"
        Me.btnSeven.UseVisualStyleBackColor = True
        '
        'btnEight
        '
        Me.btnEight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnEight.Location = New System.Drawing.Point(172, 3)
        Me.btnEight.Name = "btnEight"
        Me.btnEight.Size = New System.Drawing.Size(163, 100)
        Me.btnEight.TabIndex = 11
        Me.btnEight.Text = "8"
        Me.btnEight.UseVisualStyleBackColor = True
        '
        'btnNine
        '
        Me.btnNine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNine.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnNine.Location = New System.Drawing.Point(341, 3)
        Me.btnNine.Name = "btnNine"
        Me.btnNine.Size = New System.Drawing.Size(163, 100)
        Me.btnNine.TabIndex = 12
        Me.btnNine.Text = "9"
        Me.btnNine.UseVisualStyleBackColor = True
        '
        'btnZero
        '
        Me.btnZero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnZero.Location = New System.Drawing.Point(172, 321)
        Me.btnZero.Name = "btnZero"
        Me.btnZero.Size = New System.Drawing.Size(163, 100)
        Me.btnZero.TabIndex = 13
        Me.btnZero.Text = "0"
        Me.btnZero.UseVisualStyleBackColor = True
        '
        'btnComma
        '
        Me.btnComma.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnComma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnComma.Location = New System.Drawing.Point(3, 321)
        Me.btnComma.Name = "btnComma"
        Me.btnComma.Size = New System.Drawing.Size(163, 100)
        Me.btnComma.TabIndex = 14
        Me.btnComma.Text = ","
        Me.btnComma.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(510, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(164, 100)
        Me.btnUp.TabIndex = 15
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(510, 109)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(164, 100)
        Me.btnDown.TabIndex = 16
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnEnter
        '
        Me.btnEnter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnEnter.Location = New System.Drawing.Point(341, 427)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(163, 102)
        Me.btnEnter.TabIndex = 17
        Me.btnEnter.Text = "Enter"
        Me.btnEnter.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClear.Location = New System.Drawing.Point(510, 321)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(164, 100)
        Me.btnClear.TabIndex = 18
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnDeviation
        '
        Me.tbpKeyPad.SetColumnSpan(Me.btnDeviation, 2)
        Me.btnDeviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDeviation.Location = New System.Drawing.Point(3, 427)
        Me.btnDeviation.Name = "btnDeviation"
        Me.btnDeviation.Size = New System.Drawing.Size(332, 102)
        Me.btnDeviation.TabIndex = 19
        Me.btnDeviation.Text = "Deviation"
        Me.btnDeviation.UseVisualStyleBackColor = True
        '
        'btnToggle_negative
        '
        Me.btnToggle_negative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle_negative.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnToggle_negative.Location = New System.Drawing.Point(341, 321)
        Me.btnToggle_negative.Name = "btnToggle_negative"
        Me.btnToggle_negative.Size = New System.Drawing.Size(163, 100)
        Me.btnToggle_negative.TabIndex = 20
        Me.btnToggle_negative.Text = "-"
        Me.btnToggle_negative.UseVisualStyleBackColor = True
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(510, 215)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(164, 100)
        Me.btnDisplay_details.TabIndex = 21
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = True
        '
        'ucInternal_activities_keypad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpKeyPad)
        Me.Name = "ucInternal_activities_keypad"
        Me.Size = New System.Drawing.Size(677, 532)
        Me.tbpKeyPad.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbpKeyPad As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOne As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnTwo As System.Windows.Forms.Button
    Friend WithEvents btnThree As System.Windows.Forms.Button
    Friend WithEvents btnFour As System.Windows.Forms.Button
    Friend WithEvents btnFive As System.Windows.Forms.Button
    Friend WithEvents btnSix As System.Windows.Forms.Button
    Friend WithEvents btnSeven As System.Windows.Forms.Button
    Friend WithEvents btnEight As System.Windows.Forms.Button
    Friend WithEvents btnNine As System.Windows.Forms.Button
    Friend WithEvents btnZero As System.Windows.Forms.Button
    Friend WithEvents btnComma As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnDeviation As System.Windows.Forms.Button
    Friend WithEvents btnToggle_negative As System.Windows.Forms.Button
    Friend WithEvents btnDisplay_details As System.Windows.Forms.Button
End Class
