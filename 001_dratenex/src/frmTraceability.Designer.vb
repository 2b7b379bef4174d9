<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTraceability
    Inherits DevExpress.XtraEditors.XtraForm

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTraceability))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gpbWork_order = New System.Windows.Forms.GroupBox()
        Me.gpbSearch_work_order_no = New System.Windows.Forms.GroupBox()
        Me.txtSearch_work_order_no = New System.Windows.Forms.TextBox()
        Me.btnSearch_work_order_no = New System.Windows.Forms.Button()
        Me.gpbSearch_part_no = New System.Windows.Forms.GroupBox()
        Me.txtSearch_part_no = New System.Windows.Forms.TextBox()
        Me.btnSearch_part_no = New System.Windows.Forms.Button()
        Me.picWork_order = New System.Windows.Forms.PictureBox()
        Me.lblWork_order_head = New System.Windows.Forms.Label()
        Me.dgvWork_order = New System.Windows.Forms.DataGridView()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gpbWork_order.SuspendLayout()
        Me.gpbSearch_work_order_no.SuspendLayout()
        Me.gpbSearch_part_no.SuspendLayout()
        CType(Me.picWork_order, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWork_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbWork_order
        '
        Me.gpbWork_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbWork_order.Controls.Add(Me.gpbSearch_work_order_no)
        Me.gpbWork_order.Controls.Add(Me.gpbSearch_part_no)
        Me.gpbWork_order.Controls.Add(Me.picWork_order)
        Me.gpbWork_order.Controls.Add(Me.lblWork_order_head)
        Me.gpbWork_order.Controls.Add(Me.dgvWork_order)
        Me.gpbWork_order.Location = New System.Drawing.Point(6, 3)
        Me.gpbWork_order.Name = "gpbWork_order"
        Me.gpbWork_order.Size = New System.Drawing.Size(821, 539)
        Me.gpbWork_order.TabIndex = 86
        Me.gpbWork_order.TabStop = False
        '
        'gpbSearch_work_order_no
        '
        Me.gpbSearch_work_order_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSearch_work_order_no.Controls.Add(Me.txtSearch_work_order_no)
        Me.gpbSearch_work_order_no.Controls.Add(Me.btnSearch_work_order_no)
        Me.gpbSearch_work_order_no.Location = New System.Drawing.Point(563, 13)
        Me.gpbSearch_work_order_no.Name = "gpbSearch_work_order_no"
        Me.gpbSearch_work_order_no.Size = New System.Drawing.Size(252, 45)
        Me.gpbSearch_work_order_no.TabIndex = 17
        Me.gpbSearch_work_order_no.TabStop = False
        Me.gpbSearch_work_order_no.Text = "Define Work order no"
        '
        'txtSearch_work_order_no
        '
        Me.txtSearch_work_order_no.Location = New System.Drawing.Point(6, 17)
        Me.txtSearch_work_order_no.Name = "txtSearch_work_order_no"
        Me.txtSearch_work_order_no.Size = New System.Drawing.Size(135, 20)
        Me.txtSearch_work_order_no.TabIndex = 89
        '
        'btnSearch_work_order_no
        '
        Me.btnSearch_work_order_no.Location = New System.Drawing.Point(156, 14)
        Me.btnSearch_work_order_no.Name = "btnSearch_work_order_no"
        Me.btnSearch_work_order_no.Size = New System.Drawing.Size(90, 25)
        Me.btnSearch_work_order_no.TabIndex = 88
        Me.btnSearch_work_order_no.Text = "Show"
        Me.btnSearch_work_order_no.UseVisualStyleBackColor = True
        '
        'gpbSearch_part_no
        '
        Me.gpbSearch_part_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSearch_part_no.Controls.Add(Me.txtSearch_part_no)
        Me.gpbSearch_part_no.Controls.Add(Me.btnSearch_part_no)
        Me.gpbSearch_part_no.Location = New System.Drawing.Point(278, 13)
        Me.gpbSearch_part_no.Name = "gpbSearch_part_no"
        Me.gpbSearch_part_no.Size = New System.Drawing.Size(252, 45)
        Me.gpbSearch_part_no.TabIndex = 16
        Me.gpbSearch_part_no.TabStop = False
        Me.gpbSearch_part_no.Text = "Define Part no"
        '
        'txtSearch_part_no
        '
        Me.txtSearch_part_no.Location = New System.Drawing.Point(6, 17)
        Me.txtSearch_part_no.Name = "txtSearch_part_no"
        Me.txtSearch_part_no.Size = New System.Drawing.Size(135, 20)
        Me.txtSearch_part_no.TabIndex = 89
        '
        'btnSearch_part_no
        '
        Me.btnSearch_part_no.Location = New System.Drawing.Point(156, 14)
        Me.btnSearch_part_no.Name = "btnSearch_part_no"
        Me.btnSearch_part_no.Size = New System.Drawing.Size(90, 25)
        Me.btnSearch_part_no.TabIndex = 88
        Me.btnSearch_part_no.Text = "Show"
        Me.btnSearch_part_no.UseVisualStyleBackColor = True
        '
        'picWork_order
        '
        Me.picWork_order.Image = CType(resources.GetObject("picWork_order.Image"), System.Drawing.Image)
        Me.picWork_order.Location = New System.Drawing.Point(6, 13)
        Me.picWork_order.Name = "picWork_order"
        Me.picWork_order.Size = New System.Drawing.Size(24, 25)
        Me.picWork_order.TabIndex = 1
        Me.picWork_order.TabStop = False
        '
        'lblWork_order_head
        '
        Me.lblWork_order_head.AutoSize = True
        Me.lblWork_order_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWork_order_head.Location = New System.Drawing.Point(36, 16)
        Me.lblWork_order_head.Name = "lblWork_order_head"
        Me.lblWork_order_head.Size = New System.Drawing.Size(92, 20)
        Me.lblWork_order_head.TabIndex = 0
        Me.lblWork_order_head.Text = "Workorder"
        '
        'dgvWork_order
        '
        Me.dgvWork_order.AllowUserToAddRows = False
        Me.dgvWork_order.AllowUserToDeleteRows = False
        Me.dgvWork_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWork_order.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvWork_order.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvWork_order.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgvWork_order.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvWork_order.Location = New System.Drawing.Point(10, 64)
        Me.dgvWork_order.Name = "dgvWork_order"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvWork_order.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvWork_order.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvWork_order.Size = New System.Drawing.Size(805, 466)
        Me.dgvWork_order.TabIndex = 15
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(737, 548)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 87
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmTraceability
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(833, 585)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gpbWork_order)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTraceability"
        Me.Text = "Traceability"
        Me.gpbWork_order.ResumeLayout(False)
        Me.gpbWork_order.PerformLayout()
        Me.gpbSearch_work_order_no.ResumeLayout(False)
        Me.gpbSearch_work_order_no.PerformLayout()
        Me.gpbSearch_part_no.ResumeLayout(False)
        Me.gpbSearch_part_no.PerformLayout()
        CType(Me.picWork_order, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvWork_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbWork_order As GroupBox
    Friend WithEvents dgvWork_order As DataGridView
    Friend WithEvents picWork_order As PictureBox
    Friend WithEvents lblWork_order_head As Label
    Friend WithEvents btnCancel As Button
    Friend WithEvents gpbSearch_part_no As GroupBox
    Friend WithEvents txtSearch_part_no As TextBox
    Friend WithEvents btnSearch_part_no As Button
    Friend WithEvents gpbSearch_work_order_no As GroupBox
    Friend WithEvents txtSearch_work_order_no As TextBox
    Friend WithEvents btnSearch_work_order_no As Button
End Class
