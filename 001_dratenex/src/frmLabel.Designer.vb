<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLabel))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.tabLabel = New System.Windows.Forms.TabControl()
        Me.tabpLabel_types = New System.Windows.Forms.TabPage()
        Me.gpbLabel_types = New System.Windows.Forms.GroupBox()
        Me.btnLabel_types_down = New System.Windows.Forms.Button()
        Me.btnLabel_types_up = New System.Windows.Forms.Button()
        Me.btnLabel_types_next = New System.Windows.Forms.Button()
        Me.lblLabel_types = New System.Windows.Forms.Label()
        Me.lstLabel_types = New System.Windows.Forms.ListBox()
        Me.btnLabel_types_cancel = New System.Windows.Forms.Button()
        Me.gpbHistory_head = New System.Windows.Forms.GroupBox()
        Me.picLabel_types = New System.Windows.Forms.PictureBox()
        Me.lblLabel_types_head = New System.Windows.Forms.Label()
        Me.tabpLabel_no = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnLabel_no_clear = New System.Windows.Forms.Button()
        Me.btnLabel_no_0 = New System.Windows.Forms.Button()
        Me.btnLabel_no_3 = New System.Windows.Forms.Button()
        Me.btnLabel_no_2 = New System.Windows.Forms.Button()
        Me.btnLabel_no_1 = New System.Windows.Forms.Button()
        Me.btnLabel_no_6 = New System.Windows.Forms.Button()
        Me.btnLabel_no_5 = New System.Windows.Forms.Button()
        Me.btnLabel_no_4 = New System.Windows.Forms.Button()
        Me.btnLabel_no_9 = New System.Windows.Forms.Button()
        Me.btnLabel_no_8 = New System.Windows.Forms.Button()
        Me.btnLabel_no_7 = New System.Windows.Forms.Button()
        Me.lblLabel_no = New System.Windows.Forms.Label()
        Me.txtLabel_no = New System.Windows.Forms.TextBox()
        Me.btnLabel_no_print = New System.Windows.Forms.Button()
        Me.btnLabel_no_cancel = New System.Windows.Forms.Button()
        Me.gpbLabel_no_head = New System.Windows.Forms.GroupBox()
        Me.picLabel_no = New System.Windows.Forms.PictureBox()
        Me.lblLabel_no_head = New System.Windows.Forms.Label()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLabel.SuspendLayout()
        Me.tabpLabel_types.SuspendLayout()
        Me.gpbLabel_types.SuspendLayout()
        Me.gpbHistory_head.SuspendLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpLabel_no.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbLabel_no_head.SuspendLayout()
        CType(Me.picLabel_no, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(700, 35)
        Me.picTop.TabIndex = 76
        Me.picTop.TabStop = False
        '
        'tabLabel
        '
        Me.tabLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabLabel.Controls.Add(Me.tabpLabel_types)
        Me.tabLabel.Controls.Add(Me.tabpLabel_no)
        Me.tabLabel.Location = New System.Drawing.Point(0, 15)
        Me.tabLabel.Multiline = True
        Me.tabLabel.Name = "tabLabel"
        Me.tabLabel.SelectedIndex = 0
        Me.tabLabel.Size = New System.Drawing.Size(700, 696)
        Me.tabLabel.TabIndex = 77
        Me.tabLabel.TabStop = False
        '
        'tabpLabel_types
        '
        Me.tabpLabel_types.Controls.Add(Me.gpbLabel_types)
        Me.tabpLabel_types.Controls.Add(Me.gpbHistory_head)
        Me.tabpLabel_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpLabel_types.Name = "tabpLabel_types"
        Me.tabpLabel_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLabel_types.Size = New System.Drawing.Size(692, 670)
        Me.tabpLabel_types.TabIndex = 0
        Me.tabpLabel_types.Text = "Label types"
        Me.tabpLabel_types.UseVisualStyleBackColor = True
        '
        'gpbLabel_types
        '
        Me.gpbLabel_types.BackColor = System.Drawing.Color.Transparent
        Me.gpbLabel_types.Controls.Add(Me.btnLabel_types_down)
        Me.gpbLabel_types.Controls.Add(Me.btnLabel_types_up)
        Me.gpbLabel_types.Controls.Add(Me.btnLabel_types_next)
        Me.gpbLabel_types.Controls.Add(Me.lblLabel_types)
        Me.gpbLabel_types.Controls.Add(Me.lstLabel_types)
        Me.gpbLabel_types.Controls.Add(Me.btnLabel_types_cancel)
        Me.gpbLabel_types.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbLabel_types.Location = New System.Drawing.Point(3, 39)
        Me.gpbLabel_types.Name = "gpbLabel_types"
        Me.gpbLabel_types.Size = New System.Drawing.Size(683, 619)
        Me.gpbLabel_types.TabIndex = 70
        Me.gpbLabel_types.TabStop = False
        '
        'btnLabel_types_down
        '
        Me.btnLabel_types_down.Enabled = False
        Me.btnLabel_types_down.Image = CType(resources.GetObject("btnLabel_types_down.Image"), System.Drawing.Image)
        Me.btnLabel_types_down.Location = New System.Drawing.Point(336, 558)
        Me.btnLabel_types_down.Name = "btnLabel_types_down"
        Me.btnLabel_types_down.Size = New System.Drawing.Size(96, 48)
        Me.btnLabel_types_down.TabIndex = 113
        '
        'btnLabel_types_up
        '
        Me.btnLabel_types_up.Image = CType(resources.GetObject("btnLabel_types_up.Image"), System.Drawing.Image)
        Me.btnLabel_types_up.Location = New System.Drawing.Point(336, 56)
        Me.btnLabel_types_up.Name = "btnLabel_types_up"
        Me.btnLabel_types_up.Size = New System.Drawing.Size(96, 48)
        Me.btnLabel_types_up.TabIndex = 112
        '
        'btnLabel_types_next
        '
        Me.btnLabel_types_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_types_next.Location = New System.Drawing.Point(520, 56)
        Me.btnLabel_types_next.Name = "btnLabel_types_next"
        Me.btnLabel_types_next.Size = New System.Drawing.Size(153, 63)
        Me.btnLabel_types_next.TabIndex = 111
        Me.btnLabel_types_next.Text = "Nästa"
        Me.btnLabel_types_next.UseVisualStyleBackColor = True
        '
        'lblLabel_types
        '
        Me.lblLabel_types.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel_types.Location = New System.Drawing.Point(6, 16)
        Me.lblLabel_types.Name = "lblLabel_types"
        Me.lblLabel_types.Size = New System.Drawing.Size(416, 28)
        Me.lblLabel_types.TabIndex = 110
        Me.lblLabel_types.Text = "Välj etikettyp"
        '
        'lstLabel_types
        '
        Me.lstLabel_types.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstLabel_types.ItemHeight = 42
        Me.lstLabel_types.Location = New System.Drawing.Point(8, 56)
        Me.lstLabel_types.Name = "lstLabel_types"
        Me.lstLabel_types.Size = New System.Drawing.Size(424, 550)
        Me.lstLabel_types.TabIndex = 109
        '
        'btnLabel_types_cancel
        '
        Me.btnLabel_types_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_types_cancel.Location = New System.Drawing.Point(520, 543)
        Me.btnLabel_types_cancel.Name = "btnLabel_types_cancel"
        Me.btnLabel_types_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnLabel_types_cancel.TabIndex = 108
        Me.btnLabel_types_cancel.Text = "Avbryt"
        Me.btnLabel_types_cancel.UseVisualStyleBackColor = True
        '
        'gpbHistory_head
        '
        Me.gpbHistory_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbHistory_head.Controls.Add(Me.picLabel_types)
        Me.gpbHistory_head.Controls.Add(Me.lblLabel_types_head)
        Me.gpbHistory_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbHistory_head.Name = "gpbHistory_head"
        Me.gpbHistory_head.Size = New System.Drawing.Size(683, 40)
        Me.gpbHistory_head.TabIndex = 69
        Me.gpbHistory_head.TabStop = False
        '
        'picLabel_types
        '
        Me.picLabel_types.Image = CType(resources.GetObject("picLabel_types.Image"), System.Drawing.Image)
        Me.picLabel_types.Location = New System.Drawing.Point(8, 12)
        Me.picLabel_types.Name = "picLabel_types"
        Me.picLabel_types.Size = New System.Drawing.Size(30, 28)
        Me.picLabel_types.TabIndex = 1
        Me.picLabel_types.TabStop = False
        '
        'lblLabel_types_head
        '
        Me.lblLabel_types_head.AutoSize = True
        Me.lblLabel_types_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel_types_head.Location = New System.Drawing.Point(38, 12)
        Me.lblLabel_types_head.Name = "lblLabel_types_head"
        Me.lblLabel_types_head.Size = New System.Drawing.Size(112, 24)
        Me.lblLabel_types_head.TabIndex = 0
        Me.lblLabel_types_head.Text = "Etiketttyper"
        '
        'tabpLabel_no
        '
        Me.tabpLabel_no.Controls.Add(Me.GroupBox1)
        Me.tabpLabel_no.Controls.Add(Me.gpbLabel_no_head)
        Me.tabpLabel_no.Location = New System.Drawing.Point(4, 22)
        Me.tabpLabel_no.Name = "tabpLabel_no"
        Me.tabpLabel_no.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpLabel_no.Size = New System.Drawing.Size(692, 670)
        Me.tabpLabel_no.TabIndex = 1
        Me.tabpLabel_no.Text = "Label number"
        Me.tabpLabel_no.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_clear)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_0)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_3)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_2)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_1)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_6)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_5)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_4)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_9)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_8)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_7)
        Me.GroupBox1.Controls.Add(Me.lblLabel_no)
        Me.GroupBox1.Controls.Add(Me.txtLabel_no)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_print)
        Me.GroupBox1.Controls.Add(Me.btnLabel_no_cancel)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(683, 619)
        Me.GroupBox1.TabIndex = 71
        Me.GroupBox1.TabStop = False
        '
        'btnLabel_no_clear
        '
        Me.btnLabel_no_clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_clear.Location = New System.Drawing.Point(320, 151)
        Me.btnLabel_no_clear.Name = "btnLabel_no_clear"
        Me.btnLabel_no_clear.Size = New System.Drawing.Size(95, 67)
        Me.btnLabel_no_clear.TabIndex = 125
        Me.btnLabel_no_clear.Text = "C"
        '
        'btnLabel_no_0
        '
        Me.btnLabel_no_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_0.Location = New System.Drawing.Point(113, 416)
        Me.btnLabel_no_0.Name = "btnLabel_no_0"
        Me.btnLabel_no_0.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_0.TabIndex = 124
        Me.btnLabel_no_0.Text = "0"
        '
        'btnLabel_no_3
        '
        Me.btnLabel_no_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_3.Location = New System.Drawing.Point(213, 330)
        Me.btnLabel_no_3.Name = "btnLabel_no_3"
        Me.btnLabel_no_3.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_3.TabIndex = 123
        Me.btnLabel_no_3.Text = "3"
        '
        'btnLabel_no_2
        '
        Me.btnLabel_no_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_2.Location = New System.Drawing.Point(113, 330)
        Me.btnLabel_no_2.Name = "btnLabel_no_2"
        Me.btnLabel_no_2.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_2.TabIndex = 122
        Me.btnLabel_no_2.Text = "2"
        '
        'btnLabel_no_1
        '
        Me.btnLabel_no_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_1.Location = New System.Drawing.Point(11, 330)
        Me.btnLabel_no_1.Name = "btnLabel_no_1"
        Me.btnLabel_no_1.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_1.TabIndex = 121
        Me.btnLabel_no_1.Text = "1"
        '
        'btnLabel_no_6
        '
        Me.btnLabel_no_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_6.Location = New System.Drawing.Point(209, 242)
        Me.btnLabel_no_6.Name = "btnLabel_no_6"
        Me.btnLabel_no_6.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_6.TabIndex = 120
        Me.btnLabel_no_6.Text = "6"
        '
        'btnLabel_no_5
        '
        Me.btnLabel_no_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_5.Location = New System.Drawing.Point(113, 242)
        Me.btnLabel_no_5.Name = "btnLabel_no_5"
        Me.btnLabel_no_5.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_5.TabIndex = 119
        Me.btnLabel_no_5.Text = "5"
        '
        'btnLabel_no_4
        '
        Me.btnLabel_no_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_4.Location = New System.Drawing.Point(11, 242)
        Me.btnLabel_no_4.Name = "btnLabel_no_4"
        Me.btnLabel_no_4.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_4.TabIndex = 118
        Me.btnLabel_no_4.Text = "4"
        '
        'btnLabel_no_9
        '
        Me.btnLabel_no_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_9.Location = New System.Drawing.Point(209, 151)
        Me.btnLabel_no_9.Name = "btnLabel_no_9"
        Me.btnLabel_no_9.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_9.TabIndex = 117
        Me.btnLabel_no_9.Text = "9"
        '
        'btnLabel_no_8
        '
        Me.btnLabel_no_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_8.Location = New System.Drawing.Point(113, 151)
        Me.btnLabel_no_8.Name = "btnLabel_no_8"
        Me.btnLabel_no_8.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_8.TabIndex = 116
        Me.btnLabel_no_8.Text = "8"
        '
        'btnLabel_no_7
        '
        Me.btnLabel_no_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_7.Location = New System.Drawing.Point(11, 151)
        Me.btnLabel_no_7.Name = "btnLabel_no_7"
        Me.btnLabel_no_7.Size = New System.Drawing.Size(90, 67)
        Me.btnLabel_no_7.TabIndex = 115
        Me.btnLabel_no_7.Text = "7"
        '
        'lblLabel_no
        '
        Me.lblLabel_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel_no.Location = New System.Drawing.Point(6, 16)
        Me.lblLabel_no.Name = "lblLabel_no"
        Me.lblLabel_no.Size = New System.Drawing.Size(416, 32)
        Me.lblLabel_no.TabIndex = 114
        Me.lblLabel_no.Text = "Ange antal etiketter"
        '
        'txtLabel_no
        '
        Me.txtLabel_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabel_no.Location = New System.Drawing.Point(11, 51)
        Me.txtLabel_no.Name = "txtLabel_no"
        Me.txtLabel_no.Size = New System.Drawing.Size(404, 62)
        Me.txtLabel_no.TabIndex = 113
        Me.txtLabel_no.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLabel_no_print
        '
        Me.btnLabel_no_print.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_print.Location = New System.Drawing.Point(510, 50)
        Me.btnLabel_no_print.Name = "btnLabel_no_print"
        Me.btnLabel_no_print.Size = New System.Drawing.Size(153, 63)
        Me.btnLabel_no_print.TabIndex = 111
        Me.btnLabel_no_print.Text = "Skriv ut"
        Me.btnLabel_no_print.UseVisualStyleBackColor = True
        '
        'btnLabel_no_cancel
        '
        Me.btnLabel_no_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLabel_no_cancel.Location = New System.Drawing.Point(520, 543)
        Me.btnLabel_no_cancel.Name = "btnLabel_no_cancel"
        Me.btnLabel_no_cancel.Size = New System.Drawing.Size(153, 63)
        Me.btnLabel_no_cancel.TabIndex = 108
        Me.btnLabel_no_cancel.Text = "Avbryt"
        Me.btnLabel_no_cancel.UseVisualStyleBackColor = True
        '
        'gpbLabel_no_head
        '
        Me.gpbLabel_no_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbLabel_no_head.Controls.Add(Me.picLabel_no)
        Me.gpbLabel_no_head.Controls.Add(Me.lblLabel_no_head)
        Me.gpbLabel_no_head.Location = New System.Drawing.Point(3, -1)
        Me.gpbLabel_no_head.Name = "gpbLabel_no_head"
        Me.gpbLabel_no_head.Size = New System.Drawing.Size(683, 40)
        Me.gpbLabel_no_head.TabIndex = 70
        Me.gpbLabel_no_head.TabStop = False
        '
        'picLabel_no
        '
        Me.picLabel_no.Image = CType(resources.GetObject("picLabel_no.Image"), System.Drawing.Image)
        Me.picLabel_no.Location = New System.Drawing.Point(8, 12)
        Me.picLabel_no.Name = "picLabel_no"
        Me.picLabel_no.Size = New System.Drawing.Size(30, 28)
        Me.picLabel_no.TabIndex = 1
        Me.picLabel_no.TabStop = False
        '
        'lblLabel_no_head
        '
        Me.lblLabel_no_head.AutoSize = True
        Me.lblLabel_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabel_no_head.Location = New System.Drawing.Point(39, 12)
        Me.lblLabel_no_head.Name = "lblLabel_no_head"
        Me.lblLabel_no_head.Size = New System.Drawing.Size(136, 24)
        Me.lblLabel_no_head.TabIndex = 0
        Me.lblLabel_no_head.Text = "Antal etiketter"
        '
        'frmLabel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 715)
        Me.Controls.Add(Me.tabLabel)
        Me.Controls.Add(Me.picTop)
        Me.Name = "frmLabel"
        Me.Text = "Etikett"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLabel.ResumeLayout(False)
        Me.tabpLabel_types.ResumeLayout(False)
        Me.gpbLabel_types.ResumeLayout(False)
        Me.gpbHistory_head.ResumeLayout(False)
        Me.gpbHistory_head.PerformLayout()
        CType(Me.picLabel_types, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpLabel_no.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gpbLabel_no_head.ResumeLayout(False)
        Me.gpbLabel_no_head.PerformLayout()
        CType(Me.picLabel_no, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents tabLabel As System.Windows.Forms.TabControl
    Friend WithEvents tabpLabel_types As System.Windows.Forms.TabPage
    Friend WithEvents gpbLabel_types As System.Windows.Forms.GroupBox
    Friend WithEvents btnLabel_types_cancel As System.Windows.Forms.Button
    Friend WithEvents lstLabel_types As System.Windows.Forms.ListBox
    Friend WithEvents lblLabel_types As System.Windows.Forms.Label
    Friend WithEvents btnLabel_types_next As System.Windows.Forms.Button
    Friend WithEvents btnLabel_types_up As System.Windows.Forms.Button
    Friend WithEvents btnLabel_types_down As System.Windows.Forms.Button
    Friend WithEvents tabpLabel_no As System.Windows.Forms.TabPage
    Friend WithEvents gpbHistory_head As System.Windows.Forms.GroupBox
    Friend WithEvents picLabel_types As System.Windows.Forms.PictureBox
    Friend WithEvents lblLabel_types_head As System.Windows.Forms.Label
    Friend WithEvents gpbLabel_no_head As System.Windows.Forms.GroupBox
    Friend WithEvents picLabel_no As System.Windows.Forms.PictureBox
    Friend WithEvents lblLabel_no_head As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnLabel_no_print As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_cancel As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_clear As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_0 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_3 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_2 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_1 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_6 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_5 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_4 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_9 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_8 As System.Windows.Forms.Button
    Friend WithEvents btnLabel_no_7 As System.Windows.Forms.Button
    Friend WithEvents lblLabel_no As System.Windows.Forms.Label
    Friend WithEvents txtLabel_no As System.Windows.Forms.TextBox
End Class
