<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF89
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF89))
        Me.btnSF89_card_counter_1 = New System.Windows.Forms.Button()
        Me.btnSF89_card_counter_2 = New System.Windows.Forms.Button()
        Me.btnSF89_save = New System.Windows.Forms.Button()
        Me.gpbSF1_head = New System.Windows.Forms.GroupBox()
        Me.lblCounter_header = New System.Windows.Forms.Label()
        Me.picSF1 = New System.Windows.Forms.PictureBox()
        Me.gpbSF1_head.SuspendLayout()
        CType(Me.picSF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSF89_card_counter_1
        '
        Me.btnSF89_card_counter_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSF89_card_counter_1.Location = New System.Drawing.Point(20, 71)
        Me.btnSF89_card_counter_1.Name = "btnSF89_card_counter_1"
        Me.btnSF89_card_counter_1.Size = New System.Drawing.Size(117, 40)
        Me.btnSF89_card_counter_1.TabIndex = 48
        Me.btnSF89_card_counter_1.Text = "1"
        Me.btnSF89_card_counter_1.UseVisualStyleBackColor = True
        '
        'btnSF89_card_counter_2
        '
        Me.btnSF89_card_counter_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSF89_card_counter_2.Location = New System.Drawing.Point(309, 71)
        Me.btnSF89_card_counter_2.Name = "btnSF89_card_counter_2"
        Me.btnSF89_card_counter_2.Size = New System.Drawing.Size(117, 40)
        Me.btnSF89_card_counter_2.TabIndex = 49
        Me.btnSF89_card_counter_2.Text = "2"
        Me.btnSF89_card_counter_2.UseVisualStyleBackColor = True
        '
        'btnSF89_save
        '
        Me.btnSF89_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSF89_save.Location = New System.Drawing.Point(172, 129)
        Me.btnSF89_save.Name = "btnSF89_save"
        Me.btnSF89_save.Size = New System.Drawing.Size(117, 40)
        Me.btnSF89_save.TabIndex = 50
        Me.btnSF89_save.Text = "Spara"
        Me.btnSF89_save.UseVisualStyleBackColor = True
        '
        'gpbSF1_head
        '
        Me.gpbSF1_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbSF1_head.Controls.Add(Me.lblCounter_header)
        Me.gpbSF1_head.Controls.Add(Me.picSF1)
        Me.gpbSF1_head.Location = New System.Drawing.Point(12, 12)
        Me.gpbSF1_head.Name = "gpbSF1_head"
        Me.gpbSF1_head.Size = New System.Drawing.Size(449, 40)
        Me.gpbSF1_head.TabIndex = 91
        Me.gpbSF1_head.TabStop = False
        '
        'lblCounter_header
        '
        Me.lblCounter_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCounter_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCounter_header.Location = New System.Drawing.Point(39, 12)
        Me.lblCounter_header.Name = "lblCounter_header"
        Me.lblCounter_header.Size = New System.Drawing.Size(404, 24)
        Me.lblCounter_header.TabIndex = 2
        Me.lblCounter_header.Text = "SF 89 - Välj räknare"
        '
        'picSF1
        '
        Me.picSF1.Image = CType(resources.GetObject("picSF1.Image"), System.Drawing.Image)
        Me.picSF1.Location = New System.Drawing.Point(5, 8)
        Me.picSF1.Name = "picSF1"
        Me.picSF1.Size = New System.Drawing.Size(28, 28)
        Me.picSF1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSF1.TabIndex = 1
        Me.picSF1.TabStop = False
        '
        'frmSF89
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 181)
        Me.Controls.Add(Me.gpbSF1_head)
        Me.Controls.Add(Me.btnSF89_save)
        Me.Controls.Add(Me.btnSF89_card_counter_2)
        Me.Controls.Add(Me.btnSF89_card_counter_1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(489, 219)
        Me.MinimumSize = New System.Drawing.Size(489, 219)
        Me.Name = "frmSF89"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Välj räknare"
        Me.gpbSF1_head.ResumeLayout(False)
        CType(Me.picSF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSF89_card_counter_1 As Button
    Friend WithEvents btnSF89_card_counter_2 As Button
    Friend WithEvents btnSF89_save As Button
    Friend WithEvents gpbSF1_head As GroupBox
    Friend WithEvents picSF1 As PictureBox
    Friend WithEvents lblCounter_header As Label
End Class
