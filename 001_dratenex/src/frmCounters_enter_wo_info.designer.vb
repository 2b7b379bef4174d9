<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCounters_enter_wo_info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCounters_enter_wo_info))
        Me.txtCounters_enter_wo_info_wo_text = New System.Windows.Forms.TextBox()
        Me.lblCounters_enter_wo_info_wo_text = New System.Windows.Forms.Label()
        Me.lblCounters_enter_wo_info_wo_part = New System.Windows.Forms.Label()
        Me.txtCounters_enter_wo_info_wo_part = New System.Windows.Forms.TextBox()
        Me.lblCounters_enter_wo_info_wo_qty = New System.Windows.Forms.Label()
        Me.txtCounters_enter_wo_info_wo_qty = New System.Windows.Forms.TextBox()
        Me.btnCounters_enter_wo_info_start_order = New System.Windows.Forms.Button()
        Me.btnCounters_enter_wo_info_cancel = New System.Windows.Forms.Button()
        Me.gpbCounters_header = New System.Windows.Forms.GroupBox()
        Me.txtCounters_enter_wo_info_wo_no = New System.Windows.Forms.TextBox()
        Me.lblCounters_enter_wo_info_card_no = New System.Windows.Forms.Label()
        Me.gpbCounters_header.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCounters_enter_wo_info_wo_text
        '
        Me.txtCounters_enter_wo_info_wo_text.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCounters_enter_wo_info_wo_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCounters_enter_wo_info_wo_text.Location = New System.Drawing.Point(6, 120)
        Me.txtCounters_enter_wo_info_wo_text.Multiline = True
        Me.txtCounters_enter_wo_info_wo_text.Name = "txtCounters_enter_wo_info_wo_text"
        Me.txtCounters_enter_wo_info_wo_text.Size = New System.Drawing.Size(375, 76)
        Me.txtCounters_enter_wo_info_wo_text.TabIndex = 94
        '
        'lblCounters_enter_wo_info_wo_text
        '
        Me.lblCounters_enter_wo_info_wo_text.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCounters_enter_wo_info_wo_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_enter_wo_info_wo_text.Location = New System.Drawing.Point(6, 85)
        Me.lblCounters_enter_wo_info_wo_text.Name = "lblCounters_enter_wo_info_wo_text"
        Me.lblCounters_enter_wo_info_wo_text.Size = New System.Drawing.Size(240, 35)
        Me.lblCounters_enter_wo_info_wo_text.TabIndex = 97
        Me.lblCounters_enter_wo_info_wo_text.Text = "Ordertext"
        '
        'lblCounters_enter_wo_info_wo_part
        '
        Me.lblCounters_enter_wo_info_wo_part.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCounters_enter_wo_info_wo_part.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_enter_wo_info_wo_part.Location = New System.Drawing.Point(6, 199)
        Me.lblCounters_enter_wo_info_wo_part.Name = "lblCounters_enter_wo_info_wo_part"
        Me.lblCounters_enter_wo_info_wo_part.Size = New System.Drawing.Size(240, 35)
        Me.lblCounters_enter_wo_info_wo_part.TabIndex = 99
        Me.lblCounters_enter_wo_info_wo_part.Text = "Artikel"
        '
        'txtCounters_enter_wo_info_wo_part
        '
        Me.txtCounters_enter_wo_info_wo_part.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCounters_enter_wo_info_wo_part.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCounters_enter_wo_info_wo_part.Location = New System.Drawing.Point(6, 237)
        Me.txtCounters_enter_wo_info_wo_part.Name = "txtCounters_enter_wo_info_wo_part"
        Me.txtCounters_enter_wo_info_wo_part.Size = New System.Drawing.Size(375, 31)
        Me.txtCounters_enter_wo_info_wo_part.TabIndex = 98
        '
        'lblCounters_enter_wo_info_wo_qty
        '
        Me.lblCounters_enter_wo_info_wo_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCounters_enter_wo_info_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_enter_wo_info_wo_qty.Location = New System.Drawing.Point(6, 271)
        Me.lblCounters_enter_wo_info_wo_qty.Name = "lblCounters_enter_wo_info_wo_qty"
        Me.lblCounters_enter_wo_info_wo_qty.Size = New System.Drawing.Size(375, 35)
        Me.lblCounters_enter_wo_info_wo_qty.TabIndex = 101
        Me.lblCounters_enter_wo_info_wo_qty.Text = "Orderantal meter"
        '
        'txtCounters_enter_wo_info_wo_qty
        '
        Me.txtCounters_enter_wo_info_wo_qty.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCounters_enter_wo_info_wo_qty.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCounters_enter_wo_info_wo_qty.Location = New System.Drawing.Point(6, 309)
        Me.txtCounters_enter_wo_info_wo_qty.Name = "txtCounters_enter_wo_info_wo_qty"
        Me.txtCounters_enter_wo_info_wo_qty.Size = New System.Drawing.Size(375, 31)
        Me.txtCounters_enter_wo_info_wo_qty.TabIndex = 100
        '
        'btnCounters_enter_wo_info_start_order
        '
        Me.btnCounters_enter_wo_info_start_order.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCounters_enter_wo_info_start_order.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounters_enter_wo_info_start_order.Location = New System.Drawing.Point(243, 373)
        Me.btnCounters_enter_wo_info_start_order.Name = "btnCounters_enter_wo_info_start_order"
        Me.btnCounters_enter_wo_info_start_order.Size = New System.Drawing.Size(138, 40)
        Me.btnCounters_enter_wo_info_start_order.TabIndex = 102
        Me.btnCounters_enter_wo_info_start_order.Text = "Starta order"
        Me.btnCounters_enter_wo_info_start_order.UseVisualStyleBackColor = True
        '
        'btnCounters_enter_wo_info_cancel
        '
        Me.btnCounters_enter_wo_info_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCounters_enter_wo_info_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounters_enter_wo_info_cancel.Location = New System.Drawing.Point(6, 373)
        Me.btnCounters_enter_wo_info_cancel.Name = "btnCounters_enter_wo_info_cancel"
        Me.btnCounters_enter_wo_info_cancel.Size = New System.Drawing.Size(138, 40)
        Me.btnCounters_enter_wo_info_cancel.TabIndex = 103
        Me.btnCounters_enter_wo_info_cancel.Text = "Avbryt"
        Me.btnCounters_enter_wo_info_cancel.UseVisualStyleBackColor = True
        '
        'gpbCounters_header
        '
        Me.gpbCounters_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCounters_header.BackColor = System.Drawing.Color.Transparent
        Me.gpbCounters_header.Controls.Add(Me.txtCounters_enter_wo_info_wo_no)
        Me.gpbCounters_header.Controls.Add(Me.lblCounters_enter_wo_info_card_no)
        Me.gpbCounters_header.Controls.Add(Me.lblCounters_enter_wo_info_wo_text)
        Me.gpbCounters_header.Controls.Add(Me.btnCounters_enter_wo_info_cancel)
        Me.gpbCounters_header.Controls.Add(Me.txtCounters_enter_wo_info_wo_text)
        Me.gpbCounters_header.Controls.Add(Me.btnCounters_enter_wo_info_start_order)
        Me.gpbCounters_header.Controls.Add(Me.txtCounters_enter_wo_info_wo_part)
        Me.gpbCounters_header.Controls.Add(Me.lblCounters_enter_wo_info_wo_qty)
        Me.gpbCounters_header.Controls.Add(Me.lblCounters_enter_wo_info_wo_part)
        Me.gpbCounters_header.Controls.Add(Me.txtCounters_enter_wo_info_wo_qty)
        Me.gpbCounters_header.Location = New System.Drawing.Point(12, 12)
        Me.gpbCounters_header.Name = "gpbCounters_header"
        Me.gpbCounters_header.Size = New System.Drawing.Size(392, 428)
        Me.gpbCounters_header.TabIndex = 104
        Me.gpbCounters_header.TabStop = False
        '
        'txtCounters_enter_wo_info_wo_no
        '
        Me.txtCounters_enter_wo_info_wo_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCounters_enter_wo_info_wo_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCounters_enter_wo_info_wo_no.Location = New System.Drawing.Point(6, 51)
        Me.txtCounters_enter_wo_info_wo_no.Name = "txtCounters_enter_wo_info_wo_no"
        Me.txtCounters_enter_wo_info_wo_no.Size = New System.Drawing.Size(375, 31)
        Me.txtCounters_enter_wo_info_wo_no.TabIndex = 104
        '
        'lblCounters_enter_wo_info_card_no
        '
        Me.lblCounters_enter_wo_info_card_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCounters_enter_wo_info_card_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblCounters_enter_wo_info_card_no.Location = New System.Drawing.Point(6, 13)
        Me.lblCounters_enter_wo_info_card_no.Name = "lblCounters_enter_wo_info_card_no"
        Me.lblCounters_enter_wo_info_card_no.Size = New System.Drawing.Size(240, 35)
        Me.lblCounters_enter_wo_info_card_no.TabIndex = 105
        Me.lblCounters_enter_wo_info_card_no.Text = "Ordernummer"
        '
        'frmCounters_enter_wo_info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 451)
        Me.Controls.Add(Me.gpbCounters_header)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCounters_enter_wo_info"
        Me.Text = "frmCounters_enter_wo_info"
        Me.gpbCounters_header.ResumeLayout(False)
        Me.gpbCounters_header.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCounters_enter_wo_info_wo_text As TextBox
    Friend WithEvents lblCounters_enter_wo_info_wo_text As Label
    Friend WithEvents lblCounters_enter_wo_info_wo_part As Label
    Friend WithEvents txtCounters_enter_wo_info_wo_part As TextBox
    Friend WithEvents lblCounters_enter_wo_info_wo_qty As Label
    Friend WithEvents txtCounters_enter_wo_info_wo_qty As TextBox
    Friend WithEvents btnCounters_enter_wo_info_start_order As Button
    Friend WithEvents btnCounters_enter_wo_info_cancel As Button
    Friend WithEvents gpbCounters_header As GroupBox
    Friend WithEvents txtCounters_enter_wo_info_wo_no As TextBox
    Friend WithEvents lblCounters_enter_wo_info_card_no As Label
End Class
