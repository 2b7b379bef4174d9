<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrint_dialogue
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrint_dialogue))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.txtPrint_dialogue_copies = New System.Windows.Forms.TextBox()
        Me.btnNumeric_only_key_1 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_2 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_3 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_4 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_5 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_6 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_7 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_8 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_9 = New System.Windows.Forms.Button()
        Me.btnNumeric_only_key_0 = New System.Windows.Forms.Button()
        Me.btnPrint_dialogue_delete = New System.Windows.Forms.Button()
        Me.btnPrint_dialogue_cancel = New System.Windows.Forms.Button()
        Me.btnPrint_dialogue_save = New System.Windows.Forms.Button()
        Me.dgvPrint_dialogue_file_list = New System.Windows.Forms.DataGridView()
        Me.dgvPrint_dialogue_printer_list = New System.Windows.Forms.DataGridView()
        Me.lblPrint_dialogue_header = New System.Windows.Forms.Label()
        Me.btnPrinter_dialogue_file_up = New System.Windows.Forms.Button()
        Me.btnPrinter_dialogue_file_down = New System.Windows.Forms.Button()
        Me.btnPrinter_dialogue_printer_down = New System.Windows.Forms.Button()
        Me.btnPrinter_dialogue_printer_up = New System.Windows.Forms.Button()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrint_dialogue_file_list, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrint_dialogue_printer_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(1, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(989, 35)
        Me.picTop.TabIndex = 74
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(838, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 75
        Me.picLogga.TabStop = False
        '
        'txtPrint_dialogue_copies
        '
        Me.txtPrint_dialogue_copies.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrint_dialogue_copies.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrint_dialogue_copies.Location = New System.Drawing.Point(592, 137)
        Me.txtPrint_dialogue_copies.Name = "txtPrint_dialogue_copies"
        Me.txtPrint_dialogue_copies.Size = New System.Drawing.Size(217, 38)
        Me.txtPrint_dialogue_copies.TabIndex = 153
        Me.txtPrint_dialogue_copies.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnNumeric_only_key_1
        '
        Me.btnNumeric_only_key_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_1.Location = New System.Drawing.Point(592, 191)
        Me.btnNumeric_only_key_1.Name = "btnNumeric_only_key_1"
        Me.btnNumeric_only_key_1.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_1.TabIndex = 143
        Me.btnNumeric_only_key_1.Text = "1"
        Me.btnNumeric_only_key_1.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_2
        '
        Me.btnNumeric_only_key_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_2.Location = New System.Drawing.Point(671, 191)
        Me.btnNumeric_only_key_2.Name = "btnNumeric_only_key_2"
        Me.btnNumeric_only_key_2.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_2.TabIndex = 144
        Me.btnNumeric_only_key_2.Text = "2"
        Me.btnNumeric_only_key_2.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_3
        '
        Me.btnNumeric_only_key_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_3.Location = New System.Drawing.Point(749, 191)
        Me.btnNumeric_only_key_3.Name = "btnNumeric_only_key_3"
        Me.btnNumeric_only_key_3.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_3.TabIndex = 145
        Me.btnNumeric_only_key_3.Text = "3"
        Me.btnNumeric_only_key_3.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_4
        '
        Me.btnNumeric_only_key_4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_4.Location = New System.Drawing.Point(592, 259)
        Me.btnNumeric_only_key_4.Name = "btnNumeric_only_key_4"
        Me.btnNumeric_only_key_4.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_4.TabIndex = 146
        Me.btnNumeric_only_key_4.Text = "4"
        Me.btnNumeric_only_key_4.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_5
        '
        Me.btnNumeric_only_key_5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_5.Location = New System.Drawing.Point(671, 259)
        Me.btnNumeric_only_key_5.Name = "btnNumeric_only_key_5"
        Me.btnNumeric_only_key_5.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_5.TabIndex = 147
        Me.btnNumeric_only_key_5.Text = "5"
        Me.btnNumeric_only_key_5.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_6
        '
        Me.btnNumeric_only_key_6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_6.Location = New System.Drawing.Point(749, 259)
        Me.btnNumeric_only_key_6.Name = "btnNumeric_only_key_6"
        Me.btnNumeric_only_key_6.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_6.TabIndex = 148
        Me.btnNumeric_only_key_6.Text = "6"
        Me.btnNumeric_only_key_6.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_7
        '
        Me.btnNumeric_only_key_7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_7.Location = New System.Drawing.Point(592, 331)
        Me.btnNumeric_only_key_7.Name = "btnNumeric_only_key_7"
        Me.btnNumeric_only_key_7.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_7.TabIndex = 149
        Me.btnNumeric_only_key_7.Text = "7"
        Me.btnNumeric_only_key_7.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_8
        '
        Me.btnNumeric_only_key_8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_8.Location = New System.Drawing.Point(671, 331)
        Me.btnNumeric_only_key_8.Name = "btnNumeric_only_key_8"
        Me.btnNumeric_only_key_8.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_8.TabIndex = 150
        Me.btnNumeric_only_key_8.Text = "8"
        Me.btnNumeric_only_key_8.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_9
        '
        Me.btnNumeric_only_key_9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_9.Location = New System.Drawing.Point(749, 331)
        Me.btnNumeric_only_key_9.Name = "btnNumeric_only_key_9"
        Me.btnNumeric_only_key_9.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_9.TabIndex = 151
        Me.btnNumeric_only_key_9.Text = "9"
        Me.btnNumeric_only_key_9.UseVisualStyleBackColor = True
        '
        'btnNumeric_only_key_0
        '
        Me.btnNumeric_only_key_0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNumeric_only_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNumeric_only_key_0.Location = New System.Drawing.Point(671, 414)
        Me.btnNumeric_only_key_0.Name = "btnNumeric_only_key_0"
        Me.btnNumeric_only_key_0.Size = New System.Drawing.Size(60, 60)
        Me.btnNumeric_only_key_0.TabIndex = 152
        Me.btnNumeric_only_key_0.Text = "0"
        Me.btnNumeric_only_key_0.UseVisualStyleBackColor = True
        '
        'btnPrint_dialogue_delete
        '
        Me.btnPrint_dialogue_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint_dialogue_delete.AutoEllipsis = True
        Me.btnPrint_dialogue_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_dialogue_delete.Location = New System.Drawing.Point(841, 200)
        Me.btnPrint_dialogue_delete.Name = "btnPrint_dialogue_delete"
        Me.btnPrint_dialogue_delete.Size = New System.Drawing.Size(125, 51)
        Me.btnPrint_dialogue_delete.TabIndex = 142
        Me.btnPrint_dialogue_delete.Text = "Delete"
        Me.btnPrint_dialogue_delete.UseVisualStyleBackColor = True
        '
        'btnPrint_dialogue_cancel
        '
        Me.btnPrint_dialogue_cancel.AllowDrop = True
        Me.btnPrint_dialogue_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint_dialogue_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_dialogue_cancel.Location = New System.Drawing.Point(592, 496)
        Me.btnPrint_dialogue_cancel.Name = "btnPrint_dialogue_cancel"
        Me.btnPrint_dialogue_cancel.Size = New System.Drawing.Size(140, 47)
        Me.btnPrint_dialogue_cancel.TabIndex = 141
        Me.btnPrint_dialogue_cancel.Text = "Cancel"
        Me.btnPrint_dialogue_cancel.UseVisualStyleBackColor = True
        '
        'btnPrint_dialogue_save
        '
        Me.btnPrint_dialogue_save.AllowDrop = True
        Me.btnPrint_dialogue_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint_dialogue_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint_dialogue_save.Location = New System.Drawing.Point(826, 496)
        Me.btnPrint_dialogue_save.Name = "btnPrint_dialogue_save"
        Me.btnPrint_dialogue_save.Size = New System.Drawing.Size(140, 47)
        Me.btnPrint_dialogue_save.TabIndex = 140
        Me.btnPrint_dialogue_save.Text = "Save"
        Me.btnPrint_dialogue_save.UseVisualStyleBackColor = True
        '
        'dgvPrint_dialogue_file_list
        '
        Me.dgvPrint_dialogue_file_list.AllowUserToAddRows = False
        Me.dgvPrint_dialogue_file_list.AllowUserToDeleteRows = False
        Me.dgvPrint_dialogue_file_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPrint_dialogue_file_list.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvPrint_dialogue_file_list.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvPrint_dialogue_file_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPrint_dialogue_file_list.ColumnHeadersVisible = False
        Me.dgvPrint_dialogue_file_list.Location = New System.Drawing.Point(12, 51)
        Me.dgvPrint_dialogue_file_list.MultiSelect = False
        Me.dgvPrint_dialogue_file_list.Name = "dgvPrint_dialogue_file_list"
        Me.dgvPrint_dialogue_file_list.ReadOnly = True
        Me.dgvPrint_dialogue_file_list.RowHeadersVisible = False
        Me.dgvPrint_dialogue_file_list.RowTemplate.Height = 40
        Me.dgvPrint_dialogue_file_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPrint_dialogue_file_list.Size = New System.Drawing.Size(460, 219)
        Me.dgvPrint_dialogue_file_list.TabIndex = 177
        '
        'dgvPrint_dialogue_printer_list
        '
        Me.dgvPrint_dialogue_printer_list.AllowUserToAddRows = False
        Me.dgvPrint_dialogue_printer_list.AllowUserToDeleteRows = False
        Me.dgvPrint_dialogue_printer_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvPrint_dialogue_printer_list.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvPrint_dialogue_printer_list.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvPrint_dialogue_printer_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPrint_dialogue_printer_list.ColumnHeadersVisible = False
        Me.dgvPrint_dialogue_printer_list.Location = New System.Drawing.Point(12, 289)
        Me.dgvPrint_dialogue_printer_list.MultiSelect = False
        Me.dgvPrint_dialogue_printer_list.Name = "dgvPrint_dialogue_printer_list"
        Me.dgvPrint_dialogue_printer_list.ReadOnly = True
        Me.dgvPrint_dialogue_printer_list.RowHeadersVisible = False
        Me.dgvPrint_dialogue_printer_list.RowTemplate.Height = 40
        Me.dgvPrint_dialogue_printer_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPrint_dialogue_printer_list.Size = New System.Drawing.Size(460, 254)
        Me.dgvPrint_dialogue_printer_list.TabIndex = 178
        '
        'lblPrint_dialogue_header
        '
        Me.lblPrint_dialogue_header.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrint_dialogue_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrint_dialogue_header.Location = New System.Drawing.Point(588, 81)
        Me.lblPrint_dialogue_header.Name = "lblPrint_dialogue_header"
        Me.lblPrint_dialogue_header.Size = New System.Drawing.Size(378, 24)
        Me.lblPrint_dialogue_header.TabIndex = 179
        Me.lblPrint_dialogue_header.Text = "lblKeyboard_search_header"
        '
        'btnPrinter_dialogue_file_up
        '
        Me.btnPrinter_dialogue_file_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrinter_dialogue_file_up.Image = CType(resources.GetObject("btnPrinter_dialogue_file_up.Image"), System.Drawing.Image)
        Me.btnPrinter_dialogue_file_up.Location = New System.Drawing.Point(480, 51)
        Me.btnPrinter_dialogue_file_up.Name = "btnPrinter_dialogue_file_up"
        Me.btnPrinter_dialogue_file_up.Size = New System.Drawing.Size(70, 38)
        Me.btnPrinter_dialogue_file_up.TabIndex = 180
        '
        'btnPrinter_dialogue_file_down
        '
        Me.btnPrinter_dialogue_file_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrinter_dialogue_file_down.Image = CType(resources.GetObject("btnPrinter_dialogue_file_down.Image"), System.Drawing.Image)
        Me.btnPrinter_dialogue_file_down.Location = New System.Drawing.Point(480, 232)
        Me.btnPrinter_dialogue_file_down.Name = "btnPrinter_dialogue_file_down"
        Me.btnPrinter_dialogue_file_down.Size = New System.Drawing.Size(70, 38)
        Me.btnPrinter_dialogue_file_down.TabIndex = 181
        '
        'btnPrinter_dialogue_printer_down
        '
        Me.btnPrinter_dialogue_printer_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrinter_dialogue_printer_down.Image = CType(resources.GetObject("btnPrinter_dialogue_printer_down.Image"), System.Drawing.Image)
        Me.btnPrinter_dialogue_printer_down.Location = New System.Drawing.Point(480, 505)
        Me.btnPrinter_dialogue_printer_down.Name = "btnPrinter_dialogue_printer_down"
        Me.btnPrinter_dialogue_printer_down.Size = New System.Drawing.Size(70, 38)
        Me.btnPrinter_dialogue_printer_down.TabIndex = 183
        '
        'btnPrinter_dialogue_printer_up
        '
        Me.btnPrinter_dialogue_printer_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrinter_dialogue_printer_up.Image = CType(resources.GetObject("btnPrinter_dialogue_printer_up.Image"), System.Drawing.Image)
        Me.btnPrinter_dialogue_printer_up.Location = New System.Drawing.Point(480, 289)
        Me.btnPrinter_dialogue_printer_up.Name = "btnPrinter_dialogue_printer_up"
        Me.btnPrinter_dialogue_printer_up.Size = New System.Drawing.Size(70, 38)
        Me.btnPrinter_dialogue_printer_up.TabIndex = 182
        '
        'frmPrint_dialogue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 560)
        Me.Controls.Add(Me.btnPrinter_dialogue_printer_down)
        Me.Controls.Add(Me.btnPrinter_dialogue_printer_up)
        Me.Controls.Add(Me.btnPrinter_dialogue_file_down)
        Me.Controls.Add(Me.btnPrinter_dialogue_file_up)
        Me.Controls.Add(Me.lblPrint_dialogue_header)
        Me.Controls.Add(Me.dgvPrint_dialogue_printer_list)
        Me.Controls.Add(Me.dgvPrint_dialogue_file_list)
        Me.Controls.Add(Me.txtPrint_dialogue_copies)
        Me.Controls.Add(Me.btnNumeric_only_key_1)
        Me.Controls.Add(Me.btnNumeric_only_key_2)
        Me.Controls.Add(Me.btnNumeric_only_key_3)
        Me.Controls.Add(Me.btnNumeric_only_key_4)
        Me.Controls.Add(Me.btnNumeric_only_key_5)
        Me.Controls.Add(Me.btnNumeric_only_key_6)
        Me.Controls.Add(Me.btnNumeric_only_key_7)
        Me.Controls.Add(Me.btnNumeric_only_key_8)
        Me.Controls.Add(Me.btnNumeric_only_key_9)
        Me.Controls.Add(Me.btnNumeric_only_key_0)
        Me.Controls.Add(Me.btnPrint_dialogue_delete)
        Me.Controls.Add(Me.btnPrint_dialogue_cancel)
        Me.Controls.Add(Me.btnPrint_dialogue_save)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.MaximumSize = New System.Drawing.Size(5000, 598)
        Me.MinimumSize = New System.Drawing.Size(1006, 598)
        Me.Name = "frmPrint_dialogue"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPrint_dialogue"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrint_dialogue_file_list, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrint_dialogue_printer_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picTop As System.Windows.Forms.PictureBox
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents txtPrint_dialogue_copies As System.Windows.Forms.TextBox
    Friend WithEvents btnNumeric_only_key_1 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_2 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_3 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_4 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_5 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_6 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_7 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_8 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_9 As System.Windows.Forms.Button
    Friend WithEvents btnNumeric_only_key_0 As System.Windows.Forms.Button
    Friend WithEvents btnPrint_dialogue_delete As System.Windows.Forms.Button
    Friend WithEvents btnPrint_dialogue_cancel As System.Windows.Forms.Button
    Friend WithEvents btnPrint_dialogue_save As System.Windows.Forms.Button
    Friend WithEvents dgvPrint_dialogue_file_list As System.Windows.Forms.DataGridView
    Friend WithEvents dgvPrint_dialogue_printer_list As System.Windows.Forms.DataGridView
    Friend WithEvents lblPrint_dialogue_header As System.Windows.Forms.Label

    Friend WithEvents btnPrinter_dialogue_file_up As System.Windows.Forms.Button

    Friend WithEvents btnPrinter_dialogue_file_down As System.Windows.Forms.Button

    Friend WithEvents btnPrinter_dialogue_printer_down As System.Windows.Forms.Button

    Friend WithEvents btnPrinter_dialogue_printer_up As System.Windows.Forms.Button
End Class
