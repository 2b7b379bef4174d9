<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParts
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvParts = New System.Windows.Forms.DataGridView()
        Me.btnChose = New System.Windows.Forms.Button()
        Me.lblPart = New System.Windows.Forms.Label()
        Me.btnParts_cancel = New System.Windows.Forms.Button()
        CType(Me.dgvParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvParts
        '
        Me.dgvParts.AllowUserToAddRows = False
        Me.dgvParts.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvParts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvParts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvParts.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvParts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvParts.Location = New System.Drawing.Point(10, 63)
        Me.dgvParts.MultiSelect = False
        Me.dgvParts.Name = "dgvParts"
        Me.dgvParts.RowTemplate.Height = 35
        Me.dgvParts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvParts.Size = New System.Drawing.Size(510, 322)
        Me.dgvParts.TabIndex = 24
        Me.dgvParts.TabStop = False
        '
        'btnChose
        '
        Me.btnChose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnChose.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChose.Location = New System.Drawing.Point(526, 181)
        Me.btnChose.Name = "btnChose"
        Me.btnChose.Size = New System.Drawing.Size(147, 52)
        Me.btnChose.TabIndex = 87
        Me.btnChose.Text = "Välj"
        '
        'lblPart
        '
        Me.lblPart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart.Location = New System.Drawing.Point(12, 26)
        Me.lblPart.Name = "lblPart"
        Me.lblPart.Size = New System.Drawing.Size(495, 24)
        Me.lblPart.TabIndex = 88
        Me.lblPart.Text = "Artikelnr"
        '
        'btnParts_cancel
        '
        Me.btnParts_cancel.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnParts_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnParts_cancel.Location = New System.Drawing.Point(526, 388)
        Me.btnParts_cancel.Name = "btnParts_cancel"
        Me.btnParts_cancel.Size = New System.Drawing.Size(147, 52)
        Me.btnParts_cancel.TabIndex = 89
        Me.btnParts_cancel.Text = "Avbryt"
        '
        'frmParts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(682, 450)
        Me.Controls.Add(Me.btnParts_cancel)
        Me.Controls.Add(Me.lblPart)
        Me.Controls.Add(Me.btnChose)
        Me.Controls.Add(Me.dgvParts)
        Me.Name = "frmParts"
        Me.Text = "Artikel"
        CType(Me.dgvParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvParts As DataGridView
    Friend WithEvents btnChose As Button
    Friend WithEvents lblPart As Label
    Friend WithEvents btnParts_cancel As Button
End Class
