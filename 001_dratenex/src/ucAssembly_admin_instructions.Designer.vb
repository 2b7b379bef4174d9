<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAssembly_admin_instructions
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cbxMachines = New System.Windows.Forms.ComboBox()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.btnSave_instructions = New System.Windows.Forms.Button()
        Me.btnDelete_assigned_parts = New System.Windows.Forms.Button()
        Me.btnAdd_assigned_parts = New System.Windows.Forms.Button()
        Me.dgvInstructions = New System.Windows.Forms.DataGridView()
        Me.lbxAssigned_parts = New System.Windows.Forms.ListBox()
        Me.btnCopy_and_paste = New System.Windows.Forms.Button()
        Me.btnAdjust_action_order = New System.Windows.Forms.Button()
        Me.btnRemove_row = New System.Windows.Forms.Button()
        Me.tblpBottom_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.scMain = New System.Windows.Forms.SplitContainer()
        Me.tblpList = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.dgvInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpBottom_panel.SuspendLayout()
        CType(Me.scMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scMain.Panel1.SuspendLayout()
        Me.scMain.Panel2.SuspendLayout()
        Me.scMain.SuspendLayout()
        Me.tblpList.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxMachines
        '
        Me.cbxMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMachines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachines.FormattingEnabled = True
        Me.cbxMachines.Location = New System.Drawing.Point(3, 3)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Size = New System.Drawing.Size(206, 21)
        Me.cbxMachines.TabIndex = 18
        '
        'btnSave_new
        '
        Me.btnSave_new.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_new.Location = New System.Drawing.Point(553, 563)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(119, 34)
        Me.btnSave_new.TabIndex = 17
        Me.btnSave_new.Text = "Save as"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnSave_instructions
        '
        Me.btnSave_instructions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_instructions.Location = New System.Drawing.Point(678, 563)
        Me.btnSave_instructions.Name = "btnSave_instructions"
        Me.btnSave_instructions.Size = New System.Drawing.Size(119, 34)
        Me.btnSave_instructions.TabIndex = 16
        Me.btnSave_instructions.Text = "Save instructions"
        Me.btnSave_instructions.UseVisualStyleBackColor = True
        '
        'btnDelete_assigned_parts
        '
        Me.btnDelete_assigned_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete_assigned_parts.Location = New System.Drawing.Point(78, 563)
        Me.btnDelete_assigned_parts.Name = "btnDelete_assigned_parts"
        Me.btnDelete_assigned_parts.Size = New System.Drawing.Size(69, 34)
        Me.btnDelete_assigned_parts.TabIndex = 15
        Me.btnDelete_assigned_parts.Text = "Delete"
        Me.btnDelete_assigned_parts.UseVisualStyleBackColor = True
        '
        'btnAdd_assigned_parts
        '
        Me.btnAdd_assigned_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_assigned_parts.Location = New System.Drawing.Point(3, 563)
        Me.btnAdd_assigned_parts.Name = "btnAdd_assigned_parts"
        Me.btnAdd_assigned_parts.Size = New System.Drawing.Size(69, 34)
        Me.btnAdd_assigned_parts.TabIndex = 14
        Me.btnAdd_assigned_parts.Text = "Add"
        Me.btnAdd_assigned_parts.UseVisualStyleBackColor = True
        '
        'dgvInstructions
        '
        Me.dgvInstructions.AllowDrop = True
        Me.dgvInstructions.AllowUserToOrderColumns = True
        Me.dgvInstructions.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInstructions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvInstructions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInstructions.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvInstructions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInstructions.Location = New System.Drawing.Point(0, 0)
        Me.dgvInstructions.MultiSelect = False
        Me.dgvInstructions.Name = "dgvInstructions"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvInstructions.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvInstructions.Size = New System.Drawing.Size(578, 554)
        Me.dgvInstructions.TabIndex = 13
        '
        'lbxAssigned_parts
        '
        Me.lbxAssigned_parts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbxAssigned_parts.FormattingEnabled = True
        Me.lbxAssigned_parts.Location = New System.Drawing.Point(3, 28)
        Me.lbxAssigned_parts.Name = "lbxAssigned_parts"
        Me.lbxAssigned_parts.Size = New System.Drawing.Size(206, 523)
        Me.lbxAssigned_parts.TabIndex = 12
        '
        'btnCopy_and_paste
        '
        Me.btnCopy_and_paste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCopy_and_paste.Location = New System.Drawing.Point(428, 563)
        Me.btnCopy_and_paste.Name = "btnCopy_and_paste"
        Me.btnCopy_and_paste.Size = New System.Drawing.Size(119, 34)
        Me.btnCopy_and_paste.TabIndex = 19
        Me.btnCopy_and_paste.Text = "Copy to bottom"
        Me.btnCopy_and_paste.UseVisualStyleBackColor = True
        '
        'btnAdjust_action_order
        '
        Me.btnAdjust_action_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdjust_action_order.Location = New System.Drawing.Point(303, 563)
        Me.btnAdjust_action_order.Name = "btnAdjust_action_order"
        Me.btnAdjust_action_order.Size = New System.Drawing.Size(119, 34)
        Me.btnAdjust_action_order.TabIndex = 20
        Me.btnAdjust_action_order.Text = "Korrigera ordning"
        Me.btnAdjust_action_order.UseVisualStyleBackColor = True
        '
        'btnRemove_row
        '
        Me.btnRemove_row.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_row.Location = New System.Drawing.Point(178, 563)
        Me.btnRemove_row.Name = "btnRemove_row"
        Me.btnRemove_row.Size = New System.Drawing.Size(119, 34)
        Me.btnRemove_row.TabIndex = 21
        Me.btnRemove_row.Text = "Ta bort rad"
        Me.btnRemove_row.UseVisualStyleBackColor = True
        '
        'tblpBottom_panel
        '
        Me.tblpBottom_panel.ColumnCount = 8
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpBottom_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.tblpBottom_panel.Controls.Add(Me.scMain, 0, 0)
        Me.tblpBottom_panel.Controls.Add(Me.btnSave_instructions, 7, 1)
        Me.tblpBottom_panel.Controls.Add(Me.btnRemove_row, 3, 1)
        Me.tblpBottom_panel.Controls.Add(Me.btnDelete_assigned_parts, 1, 1)
        Me.tblpBottom_panel.Controls.Add(Me.btnSave_new, 6, 1)
        Me.tblpBottom_panel.Controls.Add(Me.btnAdd_assigned_parts, 0, 1)
        Me.tblpBottom_panel.Controls.Add(Me.btnAdjust_action_order, 4, 1)
        Me.tblpBottom_panel.Controls.Add(Me.btnCopy_and_paste, 5, 1)
        Me.tblpBottom_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpBottom_panel.Location = New System.Drawing.Point(0, 0)
        Me.tblpBottom_panel.Name = "tblpBottom_panel"
        Me.tblpBottom_panel.RowCount = 2
        Me.tblpBottom_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpBottom_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tblpBottom_panel.Size = New System.Drawing.Size(800, 600)
        Me.tblpBottom_panel.TabIndex = 22
        '
        'scMain
        '
        Me.tblpBottom_panel.SetColumnSpan(Me.scMain, 8)
        Me.scMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scMain.Location = New System.Drawing.Point(3, 3)
        Me.scMain.Name = "scMain"
        '
        'scMain.Panel1
        '
        Me.scMain.Panel1.Controls.Add(Me.tblpList)
        '
        'scMain.Panel2
        '
        Me.scMain.Panel2.Controls.Add(Me.dgvInstructions)
        Me.scMain.Size = New System.Drawing.Size(794, 554)
        Me.scMain.SplitterDistance = 212
        Me.scMain.TabIndex = 23
        '
        'tblpList
        '
        Me.tblpList.ColumnCount = 1
        Me.tblpList.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpList.Controls.Add(Me.cbxMachines, 0, 0)
        Me.tblpList.Controls.Add(Me.lbxAssigned_parts, 0, 1)
        Me.tblpList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpList.Location = New System.Drawing.Point(0, 0)
        Me.tblpList.Name = "tblpList"
        Me.tblpList.RowCount = 2
        Me.tblpList.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpList.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpList.Size = New System.Drawing.Size(212, 554)
        Me.tblpList.TabIndex = 0
        '
        'ucAssembly_admin_instructions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpBottom_panel)
        Me.Name = "ucAssembly_admin_instructions"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.dgvInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpBottom_panel.ResumeLayout(False)
        Me.scMain.Panel1.ResumeLayout(False)
        Me.scMain.Panel2.ResumeLayout(False)
        CType(Me.scMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scMain.ResumeLayout(False)
        Me.tblpList.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbxMachines As ComboBox
    Friend WithEvents btnSave_new As Button
    Friend WithEvents btnSave_instructions As Button
    Friend WithEvents btnDelete_assigned_parts As Button
    Friend WithEvents btnAdd_assigned_parts As Button
    Friend WithEvents dgvInstructions As DataGridView
    Friend WithEvents lbxAssigned_parts As ListBox
    Friend WithEvents btnCopy_and_paste As Button
    Friend WithEvents btnAdjust_action_order As Button
    Friend WithEvents btnRemove_row As Button
    Friend WithEvents tblpBottom_panel As TableLayoutPanel
    Friend WithEvents scMain As SplitContainer
    Friend WithEvents tblpList As TableLayoutPanel
End Class
