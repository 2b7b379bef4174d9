<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLog_book_small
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLog_book_small))
        Me.gpbLog_book = New System.Windows.Forms.GroupBox()
        Me.lblLogbook_list_head = New System.Windows.Forms.Label()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.cmbCategory = New System.Windows.Forms.ComboBox()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.txtEmployee = New System.Windows.Forms.TextBox()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.lblMachine = New System.Windows.Forms.Label()
        Me.cmbLocation_detail = New System.Windows.Forms.ComboBox()
        Me.lblLocation_detail = New System.Windows.Forms.Label()
        Me.lblProblem_description = New System.Windows.Forms.Label()
        Me.txtProblem_description = New System.Windows.Forms.TextBox()
        Me.cmbLocation = New System.Windows.Forms.ComboBox()
        Me.lblLocation = New System.Windows.Forms.Label()
        Me.dgvLog_book = New System.Windows.Forms.DataGridView()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.gpbLog_book.SuspendLayout()
        CType(Me.dgvLog_book, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbLog_book
        '
        Me.gpbLog_book.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLog_book.Controls.Add(Me.lblLogbook_list_head)
        Me.gpbLog_book.Controls.Add(Me.btnSave_new)
        Me.gpbLog_book.Controls.Add(Me.cmbCategory)
        Me.gpbLog_book.Controls.Add(Me.lblCategory)
        Me.gpbLog_book.Controls.Add(Me.txtEmployee)
        Me.gpbLog_book.Controls.Add(Me.lblEmployee)
        Me.gpbLog_book.Controls.Add(Me.lblMachine)
        Me.gpbLog_book.Controls.Add(Me.cmbLocation_detail)
        Me.gpbLog_book.Controls.Add(Me.lblLocation_detail)
        Me.gpbLog_book.Controls.Add(Me.lblProblem_description)
        Me.gpbLog_book.Controls.Add(Me.txtProblem_description)
        Me.gpbLog_book.Controls.Add(Me.cmbLocation)
        Me.gpbLog_book.Controls.Add(Me.lblLocation)
        Me.gpbLog_book.Controls.Add(Me.dgvLog_book)
        Me.gpbLog_book.Controls.Add(Me.btnUpdate)
        Me.gpbLog_book.Location = New System.Drawing.Point(6, 8)
        Me.gpbLog_book.Name = "gpbLog_book"
        Me.gpbLog_book.Size = New System.Drawing.Size(531, 473)
        Me.gpbLog_book.TabIndex = 85
        Me.gpbLog_book.TabStop = False
        '
        'lblLogbook_list_head
        '
        Me.lblLogbook_list_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogbook_list_head.Location = New System.Drawing.Point(6, 236)
        Me.lblLogbook_list_head.Name = "lblLogbook_list_head"
        Me.lblLogbook_list_head.Size = New System.Drawing.Size(423, 19)
        Me.lblLogbook_list_head.TabIndex = 202
        Me.lblLogbook_list_head.Text = "Logbook item without description"
        '
        'btnSave_new
        '
        Me.btnSave_new.Location = New System.Drawing.Point(437, 42)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(90, 25)
        Me.btnSave_new.TabIndex = 7
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'cmbCategory
        '
        Me.cmbCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCategory.FormattingEnabled = True
        Me.cmbCategory.Location = New System.Drawing.Point(211, 45)
        Me.cmbCategory.Name = "cmbCategory"
        Me.cmbCategory.Size = New System.Drawing.Size(218, 21)
        Me.cmbCategory.TabIndex = 1
        '
        'lblCategory
        '
        Me.lblCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(5, 46)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(183, 19)
        Me.lblCategory.TabIndex = 201
        Me.lblCategory.Text = "Category"
        '
        'txtEmployee
        '
        Me.txtEmployee.Location = New System.Drawing.Point(211, 72)
        Me.txtEmployee.MaxLength = 20
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Size = New System.Drawing.Size(218, 20)
        Me.txtEmployee.TabIndex = 2
        '
        'lblEmployee
        '
        Me.lblEmployee.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmployee.Location = New System.Drawing.Point(6, 73)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(183, 19)
        Me.lblEmployee.TabIndex = 198
        Me.lblEmployee.Text = "Employee"
        '
        'lblMachine
        '
        Me.lblMachine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMachine.Location = New System.Drawing.Point(6, 16)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(465, 26)
        Me.lblMachine.TabIndex = 197
        Me.lblMachine.Text = "Machine xx"
        '
        'cmbLocation_detail
        '
        Me.cmbLocation_detail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLocation_detail.FormattingEnabled = True
        Me.cmbLocation_detail.Location = New System.Drawing.Point(211, 125)
        Me.cmbLocation_detail.Name = "cmbLocation_detail"
        Me.cmbLocation_detail.Size = New System.Drawing.Size(218, 21)
        Me.cmbLocation_detail.TabIndex = 4
        '
        'lblLocation_detail
        '
        Me.lblLocation_detail.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation_detail.Location = New System.Drawing.Point(5, 126)
        Me.lblLocation_detail.Name = "lblLocation_detail"
        Me.lblLocation_detail.Size = New System.Drawing.Size(183, 19)
        Me.lblLocation_detail.TabIndex = 196
        Me.lblLocation_detail.Text = "Location detail"
        '
        'lblProblem_description
        '
        Me.lblProblem_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProblem_description.Location = New System.Drawing.Point(5, 164)
        Me.lblProblem_description.Name = "lblProblem_description"
        Me.lblProblem_description.Size = New System.Drawing.Size(170, 19)
        Me.lblProblem_description.TabIndex = 195
        Me.lblProblem_description.Text = "Problem description"
        '
        'txtProblem_description
        '
        Me.txtProblem_description.Location = New System.Drawing.Point(211, 163)
        Me.txtProblem_description.MaxLength = 500
        Me.txtProblem_description.Multiline = True
        Me.txtProblem_description.Name = "txtProblem_description"
        Me.txtProblem_description.Size = New System.Drawing.Size(218, 58)
        Me.txtProblem_description.TabIndex = 5
        Me.txtProblem_description.Text = "text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "text"
        '
        'cmbLocation
        '
        Me.cmbLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLocation.FormattingEnabled = True
        Me.cmbLocation.Location = New System.Drawing.Point(211, 98)
        Me.cmbLocation.Name = "cmbLocation"
        Me.cmbLocation.Size = New System.Drawing.Size(218, 21)
        Me.cmbLocation.TabIndex = 3
        '
        'lblLocation
        '
        Me.lblLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocation.Location = New System.Drawing.Point(5, 99)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(183, 19)
        Me.lblLocation.TabIndex = 194
        Me.lblLocation.Text = "Location"
        '
        'dgvLog_book
        '
        Me.dgvLog_book.AllowUserToAddRows = False
        Me.dgvLog_book.AllowUserToDeleteRows = False
        Me.dgvLog_book.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvLog_book.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLog_book.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvLog_book.Location = New System.Drawing.Point(8, 256)
        Me.dgvLog_book.MultiSelect = False
        Me.dgvLog_book.Name = "dgvLog_book"
        Me.dgvLog_book.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvLog_book.Size = New System.Drawing.Size(519, 211)
        Me.dgvLog_book.TabIndex = 87
        Me.dgvLog_book.TabStop = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(435, 196)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(90, 25)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(447, 487)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmLog_book_small
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(543, 524)
        Me.Controls.Add(Me.gpbLog_book)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLog_book_small"
        Me.Text = "Log book"
        Me.gpbLog_book.ResumeLayout(False)
        Me.gpbLog_book.PerformLayout()
        CType(Me.dgvLog_book, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbLog_book As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents dgvLog_book As System.Windows.Forms.DataGridView
    Friend WithEvents cmbLocation_detail As System.Windows.Forms.ComboBox
    Friend WithEvents lblLocation_detail As System.Windows.Forms.Label
    Friend WithEvents lblProblem_description As System.Windows.Forms.Label
    Friend WithEvents txtProblem_description As System.Windows.Forms.TextBox
    Friend WithEvents cmbLocation As System.Windows.Forms.ComboBox
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblMachine As System.Windows.Forms.Label
    Friend WithEvents lblEmployee As System.Windows.Forms.Label
    Friend WithEvents txtEmployee As System.Windows.Forms.TextBox
    Friend WithEvents btnSave_new As System.Windows.Forms.Button
    Friend WithEvents cmbCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblLogbook_list_head As System.Windows.Forms.Label
End Class
