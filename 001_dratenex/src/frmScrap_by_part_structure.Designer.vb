<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScrap_by_part_structure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScrap_by_part_structure))
        Me.dgvScrap_by_structure = New System.Windows.Forms.DataGridView()
        Me.gpbScrap_by_structure_head = New System.Windows.Forms.GroupBox()
        Me.picPallet_flag_history = New System.Windows.Forms.PictureBox()
        Me.lblScrap_by_structure_header = New System.Windows.Forms.Label()
        Me.gpbScrap_by_structure_main = New System.Windows.Forms.GroupBox()
        Me.btnScrap_by_structure_mark_all = New System.Windows.Forms.Button()
        Me.btnScrap_by_structure_restock = New System.Windows.Forms.Button()
        Me.btnScrap_by_structure_cancel = New System.Windows.Forms.Button()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        CType(Me.dgvScrap_by_structure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbScrap_by_structure_head.SuspendLayout()
        CType(Me.picPallet_flag_history, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbScrap_by_structure_main.SuspendLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvScrap_by_structure
        '
        Me.dgvScrap_by_structure.AllowUserToAddRows = False
        Me.dgvScrap_by_structure.AllowUserToDeleteRows = False
        Me.dgvScrap_by_structure.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvScrap_by_structure.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvScrap_by_structure.Location = New System.Drawing.Point(3, 36)
        Me.dgvScrap_by_structure.Name = "dgvScrap_by_structure"
        Me.dgvScrap_by_structure.ReadOnly = True
        Me.dgvScrap_by_structure.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvScrap_by_structure.Size = New System.Drawing.Size(823, 504)
        Me.dgvScrap_by_structure.TabIndex = 0
        '
        'gpbScrap_by_structure_head
        '
        Me.gpbScrap_by_structure_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap_by_structure_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbScrap_by_structure_head.Controls.Add(Me.picPallet_flag_history)
        Me.gpbScrap_by_structure_head.Controls.Add(Me.lblScrap_by_structure_header)
        Me.gpbScrap_by_structure_head.Location = New System.Drawing.Point(0, 42)
        Me.gpbScrap_by_structure_head.Name = "gpbScrap_by_structure_head"
        Me.gpbScrap_by_structure_head.Size = New System.Drawing.Size(1011, 40)
        Me.gpbScrap_by_structure_head.TabIndex = 70
        Me.gpbScrap_by_structure_head.TabStop = False
        '
        'picPallet_flag_history
        '
        Me.picPallet_flag_history.Image = CType(resources.GetObject("picPallet_flag_history.Image"), System.Drawing.Image)
        Me.picPallet_flag_history.Location = New System.Drawing.Point(8, 12)
        Me.picPallet_flag_history.Name = "picPallet_flag_history"
        Me.picPallet_flag_history.Size = New System.Drawing.Size(30, 28)
        Me.picPallet_flag_history.TabIndex = 1
        Me.picPallet_flag_history.TabStop = False
        '
        'lblScrap_by_structure_header
        '
        Me.lblScrap_by_structure_header.AutoSize = True
        Me.lblScrap_by_structure_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScrap_by_structure_header.Location = New System.Drawing.Point(34, 12)
        Me.lblScrap_by_structure_header.Name = "lblScrap_by_structure_header"
        Me.lblScrap_by_structure_header.Size = New System.Drawing.Size(291, 24)
        Me.lblScrap_by_structure_header.TabIndex = 0
        Me.lblScrap_by_structure_header.Text = "Inleverans till lager via struktur"
        '
        'gpbScrap_by_structure_main
        '
        Me.gpbScrap_by_structure_main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScrap_by_structure_main.Controls.Add(Me.btnScrap_by_structure_mark_all)
        Me.gpbScrap_by_structure_main.Controls.Add(Me.btnScrap_by_structure_restock)
        Me.gpbScrap_by_structure_main.Controls.Add(Me.btnScrap_by_structure_cancel)
        Me.gpbScrap_by_structure_main.Controls.Add(Me.dgvScrap_by_structure)
        Me.gpbScrap_by_structure_main.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!)
        Me.gpbScrap_by_structure_main.Location = New System.Drawing.Point(0, 100)
        Me.gpbScrap_by_structure_main.Name = "gpbScrap_by_structure_main"
        Me.gpbScrap_by_structure_main.Size = New System.Drawing.Size(1008, 546)
        Me.gpbScrap_by_structure_main.TabIndex = 71
        Me.gpbScrap_by_structure_main.TabStop = False
        Me.gpbScrap_by_structure_main.Text = "Ingående material"
        '
        'btnScrap_by_structure_mark_all
        '
        Me.btnScrap_by_structure_mark_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_by_structure_mark_all.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScrap_by_structure_mark_all.Location = New System.Drawing.Point(832, 36)
        Me.btnScrap_by_structure_mark_all.Name = "btnScrap_by_structure_mark_all"
        Me.btnScrap_by_structure_mark_all.Size = New System.Drawing.Size(165, 70)
        Me.btnScrap_by_structure_mark_all.TabIndex = 177
        Me.btnScrap_by_structure_mark_all.Text = "Markera alla"
        '
        'btnScrap_by_structure_restock
        '
        Me.btnScrap_by_structure_restock.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_by_structure_restock.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScrap_by_structure_restock.Location = New System.Drawing.Point(832, 128)
        Me.btnScrap_by_structure_restock.Name = "btnScrap_by_structure_restock"
        Me.btnScrap_by_structure_restock.Size = New System.Drawing.Size(165, 70)
        Me.btnScrap_by_structure_restock.TabIndex = 176
        Me.btnScrap_by_structure_restock.Text = "Återför"
        '
        'btnScrap_by_structure_cancel
        '
        Me.btnScrap_by_structure_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnScrap_by_structure_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScrap_by_structure_cancel.Location = New System.Drawing.Point(832, 470)
        Me.btnScrap_by_structure_cancel.Name = "btnScrap_by_structure_cancel"
        Me.btnScrap_by_structure_cancel.Size = New System.Drawing.Size(170, 70)
        Me.btnScrap_by_structure_cancel.TabIndex = 175
        Me.btnScrap_by_structure_cancel.Text = "Skrota allt"
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 1)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(932, 35)
        Me.picTop.TabIndex = 74
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(860, -14)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(151, 50)
        Me.picLogga.TabIndex = 75
        Me.picLogga.TabStop = False
        '
        'frmScrap_by_part_structure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1011, 677)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.gpbScrap_by_structure_main)
        Me.Controls.Add(Me.gpbScrap_by_structure_head)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmScrap_by_part_structure"
        Me.Text = "frmScrap_by_part_structure"
        CType(Me.dgvScrap_by_structure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbScrap_by_structure_head.ResumeLayout(False)
        Me.gpbScrap_by_structure_head.PerformLayout()
        CType(Me.picPallet_flag_history, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbScrap_by_structure_main.ResumeLayout(False)
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvScrap_by_structure As DataGridView
    Friend WithEvents gpbScrap_by_structure_head As GroupBox
    Friend WithEvents picPallet_flag_history As PictureBox
    Friend WithEvents lblScrap_by_structure_header As Label
    Friend WithEvents gpbScrap_by_structure_main As GroupBox
    Friend WithEvents btnScrap_by_structure_mark_all As Button
    Friend WithEvents btnScrap_by_structure_restock As Button
    Friend WithEvents btnScrap_by_structure_cancel As Button
    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
End Class
