<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDBFiles
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDBFiles))
        Me.tabcDBFiles = New System.Windows.Forms.TabControl()
        Me.tabpDBFile_categories = New System.Windows.Forms.TabPage()
        Me.gcDBFiles_categories = New DevExpress.XtraGrid.GridControl()
        Me.gvDBFiles_categories = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblDBFile_category_description = New System.Windows.Forms.Label()
        Me.txtDBFile_category_description = New System.Windows.Forms.TextBox()
        Me.lblDBFile_category_id = New System.Windows.Forms.Label()
        Me.txtDBFile_category_id = New System.Windows.Forms.TextBox()
        Me.tabpDBFile_files = New System.Windows.Forms.TabPage()
        Me.gcDBFiles_files = New DevExpress.XtraGrid.GridControl()
        Me.gvDBFiles_files = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cbxSynch_files_to_application = New System.Windows.Forms.CheckBox()
        Me.lblSynch_files_to_application = New System.Windows.Forms.Label()
        Me.lblDBFiles_ID = New System.Windows.Forms.Label()
        Me.txtDBFiles_ID = New System.Windows.Forms.TextBox()
        Me.btnDBFiles_file_dialogue = New System.Windows.Forms.Button()
        Me.cbxDBFiles_category = New System.Windows.Forms.ComboBox()
        Me.lblDBFiles_category = New System.Windows.Forms.Label()
        Me.lblDBFiles_full_path = New System.Windows.Forms.Label()
        Me.txtDBFiles_full_path = New System.Windows.Forms.TextBox()
        Me.lblDBFiles_name = New System.Windows.Forms.Label()
        Me.txtDBFiles_name = New System.Windows.Forms.TextBox()
        Me.btnDBFiles_update = New System.Windows.Forms.Button()
        Me.btnDBFiles_edit = New System.Windows.Forms.Button()
        Me.btnDBFiles_delete = New System.Windows.Forms.Button()
        Me.btnDBFiles_save_new = New System.Windows.Forms.Button()
        Me.btnDBFiles_cancel = New System.Windows.Forms.Button()
        Me.gpbDBFiles_head = New System.Windows.Forms.GroupBox()
        Me.lblDBFiles_header = New System.Windows.Forms.Label()
        Me.picDBFiles_header = New System.Windows.Forms.PictureBox()
        Me.tabcDBFiles.SuspendLayout()
        Me.tabpDBFile_categories.SuspendLayout()
        CType(Me.gcDBFiles_categories, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDBFiles_categories, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpDBFile_files.SuspendLayout()
        CType(Me.gcDBFiles_files, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDBFiles_files, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDBFiles_head.SuspendLayout()
        CType(Me.picDBFiles_header, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabcDBFiles
        '
        Me.tabcDBFiles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabcDBFiles.Controls.Add(Me.tabpDBFile_categories)
        Me.tabcDBFiles.Controls.Add(Me.tabpDBFile_files)
        Me.tabcDBFiles.Location = New System.Drawing.Point(9, 55)
        Me.tabcDBFiles.Name = "tabcDBFiles"
        Me.tabcDBFiles.SelectedIndex = 0
        Me.tabcDBFiles.Size = New System.Drawing.Size(989, 633)
        Me.tabcDBFiles.TabIndex = 0
        Me.tabcDBFiles.TabStop = False
        '
        'tabpDBFile_categories
        '
        Me.tabpDBFile_categories.Controls.Add(Me.gcDBFiles_categories)
        Me.tabpDBFile_categories.Controls.Add(Me.lblDBFile_category_description)
        Me.tabpDBFile_categories.Controls.Add(Me.txtDBFile_category_description)
        Me.tabpDBFile_categories.Controls.Add(Me.lblDBFile_category_id)
        Me.tabpDBFile_categories.Controls.Add(Me.txtDBFile_category_id)
        Me.tabpDBFile_categories.Location = New System.Drawing.Point(4, 22)
        Me.tabpDBFile_categories.Name = "tabpDBFile_categories"
        Me.tabpDBFile_categories.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDBFile_categories.Size = New System.Drawing.Size(981, 607)
        Me.tabpDBFile_categories.TabIndex = 0
        Me.tabpDBFile_categories.Text = "tabpDBFile_categories"
        Me.tabpDBFile_categories.UseVisualStyleBackColor = True
        '
        'gcDBFiles_categories
        '
        Me.gcDBFiles_categories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDBFiles_categories.Location = New System.Drawing.Point(6, 154)
        Me.gcDBFiles_categories.MainView = Me.gvDBFiles_categories
        Me.gcDBFiles_categories.Name = "gcDBFiles_categories"
        Me.gcDBFiles_categories.Size = New System.Drawing.Size(969, 447)
        Me.gcDBFiles_categories.TabIndex = 5
        Me.gcDBFiles_categories.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDBFiles_categories})
        '
        'gvDBFiles_categories
        '
        Me.gvDBFiles_categories.GridControl = Me.gcDBFiles_categories
        Me.gvDBFiles_categories.Name = "gvDBFiles_categories"
        Me.gvDBFiles_categories.OptionsBehavior.Editable = False
        '
        'lblDBFile_category_description
        '
        Me.lblDBFile_category_description.Location = New System.Drawing.Point(6, 50)
        Me.lblDBFile_category_description.Name = "lblDBFile_category_description"
        Me.lblDBFile_category_description.Size = New System.Drawing.Size(129, 17)
        Me.lblDBFile_category_description.TabIndex = 4
        Me.lblDBFile_category_description.Text = "Category"
        '
        'txtDBFile_category_description
        '
        Me.txtDBFile_category_description.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDBFile_category_description.Location = New System.Drawing.Point(141, 47)
        Me.txtDBFile_category_description.Name = "txtDBFile_category_description"
        Me.txtDBFile_category_description.Size = New System.Drawing.Size(824, 21)
        Me.txtDBFile_category_description.TabIndex = 3
        '
        'lblDBFile_category_id
        '
        Me.lblDBFile_category_id.Location = New System.Drawing.Point(6, 20)
        Me.lblDBFile_category_id.Name = "lblDBFile_category_id"
        Me.lblDBFile_category_id.Size = New System.Drawing.Size(129, 17)
        Me.lblDBFile_category_id.TabIndex = 2
        Me.lblDBFile_category_id.Text = "Category ID"
        '
        'txtDBFile_category_id
        '
        Me.txtDBFile_category_id.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDBFile_category_id.Location = New System.Drawing.Point(141, 17)
        Me.txtDBFile_category_id.Name = "txtDBFile_category_id"
        Me.txtDBFile_category_id.Size = New System.Drawing.Size(824, 21)
        Me.txtDBFile_category_id.TabIndex = 1
        '
        'tabpDBFile_files
        '
        Me.tabpDBFile_files.Controls.Add(Me.gcDBFiles_files)
        Me.tabpDBFile_files.Controls.Add(Me.cbxSynch_files_to_application)
        Me.tabpDBFile_files.Controls.Add(Me.lblSynch_files_to_application)
        Me.tabpDBFile_files.Controls.Add(Me.lblDBFiles_ID)
        Me.tabpDBFile_files.Controls.Add(Me.txtDBFiles_ID)
        Me.tabpDBFile_files.Controls.Add(Me.btnDBFiles_file_dialogue)
        Me.tabpDBFile_files.Controls.Add(Me.cbxDBFiles_category)
        Me.tabpDBFile_files.Controls.Add(Me.lblDBFiles_category)
        Me.tabpDBFile_files.Controls.Add(Me.lblDBFiles_full_path)
        Me.tabpDBFile_files.Controls.Add(Me.txtDBFiles_full_path)
        Me.tabpDBFile_files.Controls.Add(Me.lblDBFiles_name)
        Me.tabpDBFile_files.Controls.Add(Me.txtDBFiles_name)
        Me.tabpDBFile_files.Location = New System.Drawing.Point(4, 22)
        Me.tabpDBFile_files.Name = "tabpDBFile_files"
        Me.tabpDBFile_files.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDBFile_files.Size = New System.Drawing.Size(981, 607)
        Me.tabpDBFile_files.TabIndex = 1
        Me.tabpDBFile_files.Text = "tabpDBFile_files"
        Me.tabpDBFile_files.UseVisualStyleBackColor = True
        '
        'gcDBFiles_files
        '
        Me.gcDBFiles_files.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcDBFiles_files.Location = New System.Drawing.Point(6, 154)
        Me.gcDBFiles_files.MainView = Me.gvDBFiles_files
        Me.gcDBFiles_files.Name = "gcDBFiles_files"
        Me.gcDBFiles_files.Size = New System.Drawing.Size(969, 447)
        Me.gcDBFiles_files.TabIndex = 268
        Me.gcDBFiles_files.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDBFiles_files})
        '
        'gvDBFiles_files
        '
        Me.gvDBFiles_files.GridControl = Me.gcDBFiles_files
        Me.gvDBFiles_files.Name = "gvDBFiles_files"
        Me.gvDBFiles_files.OptionsBehavior.Editable = False
        '
        'cbxSynch_files_to_application
        '
        Me.cbxSynch_files_to_application.AutoSize = True
        Me.cbxSynch_files_to_application.Location = New System.Drawing.Point(141, 137)
        Me.cbxSynch_files_to_application.Name = "cbxSynch_files_to_application"
        Me.cbxSynch_files_to_application.Size = New System.Drawing.Size(15, 14)
        Me.cbxSynch_files_to_application.TabIndex = 267
        Me.cbxSynch_files_to_application.UseVisualStyleBackColor = True
        '
        'lblSynch_files_to_application
        '
        Me.lblSynch_files_to_application.Location = New System.Drawing.Point(6, 134)
        Me.lblSynch_files_to_application.Name = "lblSynch_files_to_application"
        Me.lblSynch_files_to_application.Size = New System.Drawing.Size(129, 17)
        Me.lblSynch_files_to_application.TabIndex = 266
        Me.lblSynch_files_to_application.Text = "Synch_files_to_eTouch"
        '
        'lblDBFiles_ID
        '
        Me.lblDBFiles_ID.Location = New System.Drawing.Point(6, 16)
        Me.lblDBFiles_ID.Name = "lblDBFiles_ID"
        Me.lblDBFiles_ID.Size = New System.Drawing.Size(129, 17)
        Me.lblDBFiles_ID.TabIndex = 265
        Me.lblDBFiles_ID.Text = "ID"
        '
        'txtDBFiles_ID
        '
        Me.txtDBFiles_ID.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDBFiles_ID.Location = New System.Drawing.Point(141, 13)
        Me.txtDBFiles_ID.Name = "txtDBFiles_ID"
        Me.txtDBFiles_ID.Size = New System.Drawing.Size(834, 21)
        Me.txtDBFiles_ID.TabIndex = 264
        '
        'btnDBFiles_file_dialogue
        '
        Me.btnDBFiles_file_dialogue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBFiles_file_dialogue.Location = New System.Drawing.Point(934, 71)
        Me.btnDBFiles_file_dialogue.Name = "btnDBFiles_file_dialogue"
        Me.btnDBFiles_file_dialogue.Size = New System.Drawing.Size(40, 25)
        Me.btnDBFiles_file_dialogue.TabIndex = 263
        Me.btnDBFiles_file_dialogue.Text = "..."
        Me.btnDBFiles_file_dialogue.UseVisualStyleBackColor = True
        '
        'cbxDBFiles_category
        '
        Me.cbxDBFiles_category.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxDBFiles_category.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxDBFiles_category.FormattingEnabled = True
        Me.cbxDBFiles_category.Location = New System.Drawing.Point(141, 106)
        Me.cbxDBFiles_category.Name = "cbxDBFiles_category"
        Me.cbxDBFiles_category.Size = New System.Drawing.Size(834, 21)
        Me.cbxDBFiles_category.TabIndex = 13
        '
        'lblDBFiles_category
        '
        Me.lblDBFiles_category.Location = New System.Drawing.Point(6, 106)
        Me.lblDBFiles_category.Name = "lblDBFiles_category"
        Me.lblDBFiles_category.Size = New System.Drawing.Size(129, 17)
        Me.lblDBFiles_category.TabIndex = 12
        Me.lblDBFiles_category.Text = "Category"
        '
        'lblDBFiles_full_path
        '
        Me.lblDBFiles_full_path.Location = New System.Drawing.Point(6, 77)
        Me.lblDBFiles_full_path.Name = "lblDBFiles_full_path"
        Me.lblDBFiles_full_path.Size = New System.Drawing.Size(129, 17)
        Me.lblDBFiles_full_path.TabIndex = 8
        Me.lblDBFiles_full_path.Text = "Full path"
        '
        'txtDBFiles_full_path
        '
        Me.txtDBFiles_full_path.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDBFiles_full_path.Location = New System.Drawing.Point(141, 74)
        Me.txtDBFiles_full_path.Name = "txtDBFiles_full_path"
        Me.txtDBFiles_full_path.ReadOnly = True
        Me.txtDBFiles_full_path.Size = New System.Drawing.Size(787, 21)
        Me.txtDBFiles_full_path.TabIndex = 7
        '
        'lblDBFiles_name
        '
        Me.lblDBFiles_name.Location = New System.Drawing.Point(6, 47)
        Me.lblDBFiles_name.Name = "lblDBFiles_name"
        Me.lblDBFiles_name.Size = New System.Drawing.Size(129, 17)
        Me.lblDBFiles_name.TabIndex = 6
        Me.lblDBFiles_name.Text = "Name"
        '
        'txtDBFiles_name
        '
        Me.txtDBFiles_name.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDBFiles_name.Location = New System.Drawing.Point(141, 44)
        Me.txtDBFiles_name.Name = "txtDBFiles_name"
        Me.txtDBFiles_name.Size = New System.Drawing.Size(834, 21)
        Me.txtDBFiles_name.TabIndex = 5
        '
        'btnDBFiles_update
        '
        Me.btnDBFiles_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBFiles_update.Location = New System.Drawing.Point(520, 694)
        Me.btnDBFiles_update.Name = "btnDBFiles_update"
        Me.btnDBFiles_update.Size = New System.Drawing.Size(90, 25)
        Me.btnDBFiles_update.TabIndex = 258
        Me.btnDBFiles_update.Text = "Update"
        Me.btnDBFiles_update.UseVisualStyleBackColor = True
        '
        'btnDBFiles_edit
        '
        Me.btnDBFiles_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBFiles_edit.Location = New System.Drawing.Point(616, 694)
        Me.btnDBFiles_edit.Name = "btnDBFiles_edit"
        Me.btnDBFiles_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnDBFiles_edit.TabIndex = 259
        Me.btnDBFiles_edit.Text = "Edit"
        Me.btnDBFiles_edit.UseVisualStyleBackColor = True
        '
        'btnDBFiles_delete
        '
        Me.btnDBFiles_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBFiles_delete.Location = New System.Drawing.Point(712, 694)
        Me.btnDBFiles_delete.Name = "btnDBFiles_delete"
        Me.btnDBFiles_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnDBFiles_delete.TabIndex = 260
        Me.btnDBFiles_delete.Text = "Delete"
        Me.btnDBFiles_delete.UseVisualStyleBackColor = True
        '
        'btnDBFiles_save_new
        '
        Me.btnDBFiles_save_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBFiles_save_new.Location = New System.Drawing.Point(808, 694)
        Me.btnDBFiles_save_new.Name = "btnDBFiles_save_new"
        Me.btnDBFiles_save_new.Size = New System.Drawing.Size(90, 25)
        Me.btnDBFiles_save_new.TabIndex = 261
        Me.btnDBFiles_save_new.Text = "Save new"
        Me.btnDBFiles_save_new.UseVisualStyleBackColor = True
        '
        'btnDBFiles_cancel
        '
        Me.btnDBFiles_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBFiles_cancel.Location = New System.Drawing.Point(904, 694)
        Me.btnDBFiles_cancel.Name = "btnDBFiles_cancel"
        Me.btnDBFiles_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnDBFiles_cancel.TabIndex = 262
        Me.btnDBFiles_cancel.Text = "Cancel"
        Me.btnDBFiles_cancel.UseVisualStyleBackColor = True
        '
        'gpbDBFiles_head
        '
        Me.gpbDBFiles_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDBFiles_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbDBFiles_head.Controls.Add(Me.lblDBFiles_header)
        Me.gpbDBFiles_head.Controls.Add(Me.picDBFiles_header)
        Me.gpbDBFiles_head.Location = New System.Drawing.Point(9, 12)
        Me.gpbDBFiles_head.Name = "gpbDBFiles_head"
        Me.gpbDBFiles_head.Size = New System.Drawing.Size(985, 35)
        Me.gpbDBFiles_head.TabIndex = 263
        Me.gpbDBFiles_head.TabStop = False
        '
        'lblDBFiles_header
        '
        Me.lblDBFiles_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDBFiles_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBFiles_header.Location = New System.Drawing.Point(38, 12)
        Me.lblDBFiles_header.Name = "lblDBFiles_header"
        Me.lblDBFiles_header.Size = New System.Drawing.Size(941, 20)
        Me.lblDBFiles_header.TabIndex = 2
        Me.lblDBFiles_header.Text = "DBFiles - header"
        '
        'picDBFiles_header
        '
        Me.picDBFiles_header.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.picDBFiles_header.Image = CType(resources.GetObject("picDBFiles_header.Image"), System.Drawing.Image)
        Me.picDBFiles_header.Location = New System.Drawing.Point(8, 8)
        Me.picDBFiles_header.Name = "picDBFiles_header"
        Me.picDBFiles_header.Size = New System.Drawing.Size(24, 25)
        Me.picDBFiles_header.TabIndex = 1
        Me.picDBFiles_header.TabStop = False
        '
        'frmDBFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.gpbDBFiles_head)
        Me.Controls.Add(Me.btnDBFiles_update)
        Me.Controls.Add(Me.btnDBFiles_edit)
        Me.Controls.Add(Me.btnDBFiles_delete)
        Me.Controls.Add(Me.btnDBFiles_save_new)
        Me.Controls.Add(Me.btnDBFiles_cancel)
        Me.Controls.Add(Me.tabcDBFiles)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDBFiles.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(500, 500)
        Me.Name = "frmDBFiles"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmDBFiles"
        Me.tabcDBFiles.ResumeLayout(False)
        Me.tabpDBFile_categories.ResumeLayout(False)
        Me.tabpDBFile_categories.PerformLayout()
        CType(Me.gcDBFiles_categories, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDBFiles_categories, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpDBFile_files.ResumeLayout(False)
        Me.tabpDBFile_files.PerformLayout()
        CType(Me.gcDBFiles_files, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDBFiles_files, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDBFiles_head.ResumeLayout(False)
        CType(Me.picDBFiles_header, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabcDBFiles As TabControl
    Friend WithEvents tabpDBFile_categories As TabPage
    Friend WithEvents tabpDBFile_files As TabPage
    Friend WithEvents btnDBFiles_update As Button
    Friend WithEvents btnDBFiles_edit As Button
    Friend WithEvents btnDBFiles_delete As Button
    Friend WithEvents btnDBFiles_save_new As Button
    Friend WithEvents btnDBFiles_cancel As Button
    Friend WithEvents lblDBFile_category_description As Label
    Friend WithEvents txtDBFile_category_description As TextBox
    Friend WithEvents lblDBFile_category_id As Label
    Friend WithEvents txtDBFile_category_id As TextBox
    Friend WithEvents gpbDBFiles_head As GroupBox
    Friend WithEvents picDBFiles_header As PictureBox
    Friend WithEvents lblDBFiles_header As Label
    Friend WithEvents cbxDBFiles_category As ComboBox
    Friend WithEvents lblDBFiles_category As Label
    Friend WithEvents lblDBFiles_full_path As Label
    Friend WithEvents txtDBFiles_full_path As TextBox
    Friend WithEvents lblDBFiles_name As Label
    Friend WithEvents txtDBFiles_name As TextBox
    Friend WithEvents btnDBFiles_file_dialogue As Button
    Friend WithEvents lblDBFiles_ID As Label
    Friend WithEvents txtDBFiles_ID As TextBox
    Friend WithEvents cbxSynch_files_to_application As CheckBox
    Friend WithEvents lblSynch_files_to_application As Label
    Friend WithEvents gcDBFiles_categories As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDBFiles_categories As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcDBFiles_files As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDBFiles_files As DevExpress.XtraGrid.Views.Grid.GridView
End Class
