<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart_new_cycle
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart_new_cycle))
        Me.btnStart = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lblAmount = New System.Windows.Forms.Label()
        Me.lbxAssigned_parts = New System.Windows.Forms.ListBox()
        Me.gbxRun_settings = New System.Windows.Forms.GroupBox()
        Me.nudAmount = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOne = New System.Windows.Forms.Button()
        Me.btnTwo = New System.Windows.Forms.Button()
        Me.btnThree = New System.Windows.Forms.Button()
        Me.btnFour = New System.Windows.Forms.Button()
        Me.btnFive = New System.Windows.Forms.Button()
        Me.btnSix = New System.Windows.Forms.Button()
        Me.btnSeven = New System.Windows.Forms.Button()
        Me.btnEight = New System.Windows.Forms.Button()
        Me.btnNine = New System.Windows.Forms.Button()
        Me.btnZero = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnBackspace = New System.Windows.Forms.Button()
        Me.btnToggle = New System.Windows.Forms.Button()
        Me.gbxPart = New System.Windows.Forms.GroupBox()
        Me.lblPart_description_text = New System.Windows.Forms.Label()
        Me.lblPart_description = New System.Windows.Forms.Label()
        Me.lblMachine_id_text = New System.Windows.Forms.Label()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.gbxOrder_no = New System.Windows.Forms.GroupBox()
        Me.tbxOrder_number = New System.Windows.Forms.TextBox()
        Me.lblOrder_no = New System.Windows.Forms.Label()
        Me.gbxRun_settings.SuspendLayout()
        CType(Me.nudAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbxPart.SuspendLayout()
        Me.gbxOrder_no.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnStart
        '
        Me.btnStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnStart.Location = New System.Drawing.Point(265, 415)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(127, 99)
        Me.btnStart.TabIndex = 0
        Me.btnStart.Text = "Start"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnCancel.Location = New System.Drawing.Point(3, 415)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(125, 99)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblAmount
        '
        Me.lblAmount.Location = New System.Drawing.Point(6, 25)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(125, 13)
        Me.lblAmount.TabIndex = 3
        Me.lblAmount.Text = "Planned quantity:"
        Me.lblAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbxAssigned_parts
        '
        Me.lbxAssigned_parts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbxAssigned_parts.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.lbxAssigned_parts.FormattingEnabled = True
        Me.lbxAssigned_parts.ItemHeight = 31
        Me.lbxAssigned_parts.Location = New System.Drawing.Point(12, 4)
        Me.lbxAssigned_parts.Name = "lbxAssigned_parts"
        Me.lbxAssigned_parts.Size = New System.Drawing.Size(569, 686)
        Me.lbxAssigned_parts.TabIndex = 0
        '
        'gbxRun_settings
        '
        Me.gbxRun_settings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxRun_settings.Controls.Add(Me.nudAmount)
        Me.gbxRun_settings.Controls.Add(Me.lblAmount)
        Me.gbxRun_settings.Location = New System.Drawing.Point(595, 87)
        Me.gbxRun_settings.Name = "gbxRun_settings"
        Me.gbxRun_settings.Size = New System.Drawing.Size(401, 200)
        Me.gbxRun_settings.TabIndex = 8
        Me.gbxRun_settings.TabStop = False
        Me.gbxRun_settings.Text = "Quantity"
        '
        'nudAmount
        '
        Me.nudAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.nudAmount.Location = New System.Drawing.Point(134, 23)
        Me.nudAmount.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudAmount.Name = "nudAmount"
        Me.nudAmount.Size = New System.Drawing.Size(258, 20)
        Me.nudAmount.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnOne, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnTwo, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnThree, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnStart, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFour, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFive, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSix, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSeven, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnEight, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnNine, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnZero, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnBackspace, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnToggle, 1, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(595, 199)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(395, 517)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'btnOne
        '
        Me.btnOne.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnOne.Location = New System.Drawing.Point(3, 3)
        Me.btnOne.Name = "btnOne"
        Me.btnOne.Size = New System.Drawing.Size(125, 97)
        Me.btnOne.TabIndex = 0
        Me.btnOne.Text = "1"
        Me.btnOne.UseVisualStyleBackColor = True
        '
        'btnTwo
        '
        Me.btnTwo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnTwo.Location = New System.Drawing.Point(134, 3)
        Me.btnTwo.Name = "btnTwo"
        Me.btnTwo.Size = New System.Drawing.Size(125, 97)
        Me.btnTwo.TabIndex = 1
        Me.btnTwo.Text = "2"
        Me.btnTwo.UseVisualStyleBackColor = True
        '
        'btnThree
        '
        Me.btnThree.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnThree.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnThree.Location = New System.Drawing.Point(265, 3)
        Me.btnThree.Name = "btnThree"
        Me.btnThree.Size = New System.Drawing.Size(127, 97)
        Me.btnThree.TabIndex = 2
        Me.btnThree.Text = "3"
        Me.btnThree.UseVisualStyleBackColor = True
        '
        'btnFour
        '
        Me.btnFour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFour.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnFour.Location = New System.Drawing.Point(3, 106)
        Me.btnFour.Name = "btnFour"
        Me.btnFour.Size = New System.Drawing.Size(125, 97)
        Me.btnFour.TabIndex = 3
        Me.btnFour.Text = "4"
        Me.btnFour.UseVisualStyleBackColor = True
        '
        'btnFive
        '
        Me.btnFive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFive.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnFive.Location = New System.Drawing.Point(134, 106)
        Me.btnFive.Name = "btnFive"
        Me.btnFive.Size = New System.Drawing.Size(125, 97)
        Me.btnFive.TabIndex = 4
        Me.btnFive.Text = "5"
        Me.btnFive.UseVisualStyleBackColor = True
        '
        'btnSix
        '
        Me.btnSix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSix.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnSix.Location = New System.Drawing.Point(265, 106)
        Me.btnSix.Name = "btnSix"
        Me.btnSix.Size = New System.Drawing.Size(127, 97)
        Me.btnSix.TabIndex = 5
        Me.btnSix.Text = "6"
        Me.btnSix.UseVisualStyleBackColor = True
        '
        'btnSeven
        '
        Me.btnSeven.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSeven.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnSeven.Location = New System.Drawing.Point(3, 209)
        Me.btnSeven.Name = "btnSeven"
        Me.btnSeven.Size = New System.Drawing.Size(125, 97)
        Me.btnSeven.TabIndex = 6
        Me.btnSeven.Text = "7"
        Me.btnSeven.UseVisualStyleBackColor = True
        '
        'btnEight
        '
        Me.btnEight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEight.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnEight.Location = New System.Drawing.Point(134, 209)
        Me.btnEight.Name = "btnEight"
        Me.btnEight.Size = New System.Drawing.Size(125, 97)
        Me.btnEight.TabIndex = 7
        Me.btnEight.Text = "8"
        Me.btnEight.UseVisualStyleBackColor = True
        '
        'btnNine
        '
        Me.btnNine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNine.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnNine.Location = New System.Drawing.Point(265, 209)
        Me.btnNine.Name = "btnNine"
        Me.btnNine.Size = New System.Drawing.Size(127, 97)
        Me.btnNine.TabIndex = 8
        Me.btnNine.Text = "9"
        Me.btnNine.UseVisualStyleBackColor = True
        '
        'btnZero
        '
        Me.btnZero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZero.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnZero.Location = New System.Drawing.Point(134, 312)
        Me.btnZero.Name = "btnZero"
        Me.btnZero.Size = New System.Drawing.Size(125, 97)
        Me.btnZero.TabIndex = 9
        Me.btnZero.Text = "0"
        Me.btnZero.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnClear.Location = New System.Drawing.Point(3, 312)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(125, 97)
        Me.btnClear.TabIndex = 10
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnBackspace
        '
        Me.btnBackspace.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBackspace.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnBackspace.Location = New System.Drawing.Point(265, 312)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(127, 97)
        Me.btnBackspace.TabIndex = 11
        Me.btnBackspace.Text = "<-"
        Me.btnBackspace.UseVisualStyleBackColor = True
        '
        'btnToggle
        '
        Me.btnToggle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnToggle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnToggle.Location = New System.Drawing.Point(134, 415)
        Me.btnToggle.Name = "btnToggle"
        Me.btnToggle.Size = New System.Drawing.Size(125, 99)
        Me.btnToggle.TabIndex = 12
        Me.btnToggle.Text = "Toggle"
        Me.btnToggle.UseVisualStyleBackColor = True
        '
        'gbxPart
        '
        Me.gbxPart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxPart.Controls.Add(Me.lblPart_description_text)
        Me.gbxPart.Controls.Add(Me.lblPart_description)
        Me.gbxPart.Controls.Add(Me.lblMachine_id_text)
        Me.gbxPart.Controls.Add(Me.lblMachine_id)
        Me.gbxPart.Location = New System.Drawing.Point(595, 4)
        Me.gbxPart.Name = "gbxPart"
        Me.gbxPart.Size = New System.Drawing.Size(401, 77)
        Me.gbxPart.TabIndex = 7
        Me.gbxPart.TabStop = False
        Me.gbxPart.Text = "Part"
        '
        'lblPart_description_text
        '
        Me.lblPart_description_text.AutoSize = True
        Me.lblPart_description_text.Location = New System.Drawing.Point(137, 50)
        Me.lblPart_description_text.Name = "lblPart_description_text"
        Me.lblPart_description_text.Size = New System.Drawing.Size(10, 13)
        Me.lblPart_description_text.TabIndex = 3
        Me.lblPart_description_text.Text = "-"
        '
        'lblPart_description
        '
        Me.lblPart_description.Location = New System.Drawing.Point(12, 50)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(119, 13)
        Me.lblPart_description.TabIndex = 2
        Me.lblPart_description.Text = "Part:"
        Me.lblPart_description.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMachine_id_text
        '
        Me.lblMachine_id_text.AutoSize = True
        Me.lblMachine_id_text.Location = New System.Drawing.Point(137, 25)
        Me.lblMachine_id_text.Name = "lblMachine_id_text"
        Me.lblMachine_id_text.Size = New System.Drawing.Size(10, 13)
        Me.lblMachine_id_text.TabIndex = 1
        Me.lblMachine_id_text.Text = "-"
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Location = New System.Drawing.Point(9, 25)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(122, 13)
        Me.lblMachine_id.TabIndex = 0
        Me.lblMachine_id.Text = "Machine ID:"
        Me.lblMachine_id.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxOrder_no
        '
        Me.gbxOrder_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxOrder_no.Controls.Add(Me.tbxOrder_number)
        Me.gbxOrder_no.Controls.Add(Me.lblOrder_no)
        Me.gbxOrder_no.Location = New System.Drawing.Point(595, 143)
        Me.gbxOrder_no.Name = "gbxOrder_no"
        Me.gbxOrder_no.Size = New System.Drawing.Size(401, 50)
        Me.gbxOrder_no.TabIndex = 9
        Me.gbxOrder_no.TabStop = False
        Me.gbxOrder_no.Text = "Order number"
        '
        'tbxOrder_number
        '
        Me.tbxOrder_number.Location = New System.Drawing.Point(134, 22)
        Me.tbxOrder_number.MaxLength = 50
        Me.tbxOrder_number.Name = "tbxOrder_number"
        Me.tbxOrder_number.Size = New System.Drawing.Size(258, 20)
        Me.tbxOrder_number.TabIndex = 2
        '
        'lblOrder_no
        '
        Me.lblOrder_no.Location = New System.Drawing.Point(9, 25)
        Me.lblOrder_no.Name = "lblOrder_no"
        Me.lblOrder_no.Size = New System.Drawing.Size(122, 13)
        Me.lblOrder_no.TabIndex = 0
        Me.lblOrder_no.Text = "Order number:"
        Me.lblOrder_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmStart_new_cycle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.gbxOrder_no)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.gbxRun_settings)
        Me.Controls.Add(Me.gbxPart)
        Me.Controls.Add(Me.lbxAssigned_parts)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStart_new_cycle"
        Me.Text = "Start"
        Me.gbxRun_settings.ResumeLayout(False)
        CType(Me.nudAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbxPart.ResumeLayout(False)
        Me.gbxPart.PerformLayout()
        Me.gbxOrder_no.ResumeLayout(False)
        Me.gbxOrder_no.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStart As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents lblAmount As Label
    Friend WithEvents lbxAssigned_parts As ListBox
    Friend WithEvents gbxRun_settings As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnOne As Button
    Friend WithEvents btnTwo As Button
    Friend WithEvents btnThree As Button
    Friend WithEvents btnFour As Button
    Friend WithEvents btnFive As Button
    Friend WithEvents btnSix As Button
    Friend WithEvents btnSeven As Button
    Friend WithEvents btnEight As Button
    Friend WithEvents btnNine As Button
    Friend WithEvents btnZero As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents btnBackspace As Button
    Friend WithEvents gbxPart As GroupBox
    Friend WithEvents lblPart_description_text As Label
    Friend WithEvents lblPart_description As Label
    Friend WithEvents lblMachine_id_text As Label
    Friend WithEvents lblMachine_id As Label
    Friend WithEvents gbxOrder_no As GroupBox
    Friend WithEvents tbxOrder_number As TextBox
    Friend WithEvents lblOrder_no As Label
    Friend WithEvents btnToggle As Button
    Friend WithEvents nudAmount As NumericUpDown
End Class
