<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucData_sources_admin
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
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.dgvData_sources = New System.Windows.Forms.DataGridView()
        Me.gbxInput = New System.Windows.Forms.GroupBox()
        Me.tbxOdbc_source_name = New System.Windows.Forms.TextBox()
        Me.tbxOdbc_source_description = New System.Windows.Forms.TextBox()
        Me.lblOdbc_source_name = New System.Windows.Forms.Label()
        Me.lblOdbc_source_description = New System.Windows.Forms.Label()
        Me.btnSave_new = New System.Windows.Forms.Button()
        CType(Me.dgvData_sources, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxInput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(392, 410)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 0
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(311, 410)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(392, 81)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 2
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'dgvData_sources
        '
        Me.dgvData_sources.AllowUserToAddRows = False
        Me.dgvData_sources.AllowUserToDeleteRows = False
        Me.dgvData_sources.AllowUserToResizeRows = False
        Me.dgvData_sources.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvData_sources.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvData_sources.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvData_sources.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvData_sources.Location = New System.Drawing.Point(3, 110)
        Me.dgvData_sources.MultiSelect = False
        Me.dgvData_sources.Name = "dgvData_sources"
        Me.dgvData_sources.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvData_sources.Size = New System.Drawing.Size(464, 294)
        Me.dgvData_sources.TabIndex = 3
        '
        'gbxInput
        '
        Me.gbxInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxInput.Controls.Add(Me.lblOdbc_source_description)
        Me.gbxInput.Controls.Add(Me.lblOdbc_source_name)
        Me.gbxInput.Controls.Add(Me.tbxOdbc_source_description)
        Me.gbxInput.Controls.Add(Me.tbxOdbc_source_name)
        Me.gbxInput.Location = New System.Drawing.Point(3, 3)
        Me.gbxInput.Name = "gbxInput"
        Me.gbxInput.Size = New System.Drawing.Size(464, 72)
        Me.gbxInput.TabIndex = 4
        Me.gbxInput.TabStop = False
        Me.gbxInput.Text = "Data source"
        '
        'tbxOdbc_source_name
        '
        Me.tbxOdbc_source_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxOdbc_source_name.Location = New System.Drawing.Point(166, 18)
        Me.tbxOdbc_source_name.Name = "tbxOdbc_source_name"
        Me.tbxOdbc_source_name.Size = New System.Drawing.Size(292, 20)
        Me.tbxOdbc_source_name.TabIndex = 0
        '
        'tbxOdbc_source_description
        '
        Me.tbxOdbc_source_description.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxOdbc_source_description.Location = New System.Drawing.Point(166, 41)
        Me.tbxOdbc_source_description.Name = "tbxOdbc_source_description"
        Me.tbxOdbc_source_description.Size = New System.Drawing.Size(292, 20)
        Me.tbxOdbc_source_description.TabIndex = 1
        '
        'lblOdbc_source_name
        '
        Me.lblOdbc_source_name.Location = New System.Drawing.Point(22, 16)
        Me.lblOdbc_source_name.Name = "lblOdbc_source_name"
        Me.lblOdbc_source_name.Size = New System.Drawing.Size(138, 23)
        Me.lblOdbc_source_name.TabIndex = 2
        Me.lblOdbc_source_name.Text = "ODBC source name"
        Me.lblOdbc_source_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOdbc_source_description
        '
        Me.lblOdbc_source_description.Location = New System.Drawing.Point(22, 39)
        Me.lblOdbc_source_description.Name = "lblOdbc_source_description"
        Me.lblOdbc_source_description.Size = New System.Drawing.Size(138, 23)
        Me.lblOdbc_source_description.TabIndex = 3
        Me.lblOdbc_source_description.Text = "ODBC Source description"
        Me.lblOdbc_source_description.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(311, 81)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 5
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'ucData_sources_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.gbxInput)
        Me.Controls.Add(Me.dgvData_sources)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Name = "ucData_sources_admin"
        Me.Size = New System.Drawing.Size(470, 436)
        CType(Me.dgvData_sources, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxInput.ResumeLayout(False)
        Me.gbxInput.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnEdit As Button
    Friend WithEvents btnUpdate As Button
    Friend WithEvents dgvData_sources As DataGridView
    Friend WithEvents gbxInput As GroupBox
    Friend WithEvents lblOdbc_source_description As Label
    Friend WithEvents lblOdbc_source_name As Label
    Friend WithEvents tbxOdbc_source_description As TextBox
    Friend WithEvents tbxOdbc_source_name As TextBox
    Friend WithEvents btnSave_new As Button
End Class
