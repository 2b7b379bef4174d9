<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAssembly_instructor_OPC_items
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblMachine_id = New System.Windows.Forms.Label()
        Me.btnGet_opc = New System.Windows.Forms.Button()
        Me.btnSave_opc_items = New System.Windows.Forms.Button()
        Me.dgvOpc_items = New System.Windows.Forms.DataGridView()
        Me.cbxMachines = New System.Windows.Forms.ComboBox()
        CType(Me.dgvOpc_items, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMachine_id
        '
        Me.lblMachine_id.AutoSize = True
        Me.lblMachine_id.Location = New System.Drawing.Point(4, 6)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(65, 13)
        Me.lblMachine_id.TabIndex = 11
        Me.lblMachine_id.Text = "Machine ID:"
        '
        'btnGet_opc
        '
        Me.btnGet_opc.Location = New System.Drawing.Point(361, 1)
        Me.btnGet_opc.Name = "btnGet_opc"
        Me.btnGet_opc.Size = New System.Drawing.Size(75, 23)
        Me.btnGet_opc.TabIndex = 9
        Me.btnGet_opc.Text = "Get OPC"
        Me.btnGet_opc.UseVisualStyleBackColor = True
        '
        'btnSave_opc_items
        '
        Me.btnSave_opc_items.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_opc_items.Location = New System.Drawing.Point(628, 574)
        Me.btnSave_opc_items.Name = "btnSave_opc_items"
        Me.btnSave_opc_items.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_opc_items.TabIndex = 8
        Me.btnSave_opc_items.Text = "Save"
        Me.btnSave_opc_items.UseVisualStyleBackColor = True
        '
        'dgvOpc_items
        '
        Me.dgvOpc_items.AllowUserToOrderColumns = True
        Me.dgvOpc_items.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOpc_items.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvOpc_items.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOpc_items.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgvOpc_items.Location = New System.Drawing.Point(2, 29)
        Me.dgvOpc_items.Name = "dgvOpc_items"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOpc_items.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvOpc_items.Size = New System.Drawing.Size(701, 539)
        Me.dgvOpc_items.TabIndex = 7
        '
        'cbxMachines
        '
        Me.cbxMachines.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxMachines.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxMachines.FormattingEnabled = True
        Me.cbxMachines.Location = New System.Drawing.Point(75, 3)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Size = New System.Drawing.Size(280, 21)
        Me.cbxMachines.TabIndex = 12
        '
        'ucAssembly_instructor_OPC_items
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cbxMachines)
        Me.Controls.Add(Me.lblMachine_id)
        Me.Controls.Add(Me.btnGet_opc)
        Me.Controls.Add(Me.btnSave_opc_items)
        Me.Controls.Add(Me.dgvOpc_items)
        Me.Name = "ucAssembly_instructor_OPC_items"
        Me.Size = New System.Drawing.Size(706, 600)
        CType(Me.dgvOpc_items, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMachine_id As Label
    Friend WithEvents btnGet_opc As Button
    Friend WithEvents btnSave_opc_items As Button
    Friend WithEvents dgvOpc_items As DataGridView
    Friend WithEvents cbxMachines As ComboBox
End Class
