<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAssembly_instructor_parts
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnEdit_article = New System.Windows.Forms.Button()
        Me.gbxArticle = New System.Windows.Forms.GroupBox()
        Me.tbxPart_description = New System.Windows.Forms.TextBox()
        Me.lblPart_description = New System.Windows.Forms.Label()
        Me.tbxArticle_no = New System.Windows.Forms.TextBox()
        Me.lblArticle_no = New System.Windows.Forms.Label()
        Me.btnSave_new_article = New System.Windows.Forms.Button()
        Me.btnSave_article = New System.Windows.Forms.Button()
        Me.dgvArticles = New System.Windows.Forms.DataGridView()
        Me.btnDelete_article = New System.Windows.Forms.Button()
        Me.lblRecord_no_text = New System.Windows.Forms.Label()
        Me.lblRecord_no = New System.Windows.Forms.Label()
        Me.gbxArticle.SuspendLayout()
        CType(Me.dgvArticles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnEdit_article
        '
        Me.btnEdit_article.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_article.Location = New System.Drawing.Point(650, 574)
        Me.btnEdit_article.Name = "btnEdit_article"
        Me.btnEdit_article.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_article.TabIndex = 14
        Me.btnEdit_article.Text = "Edit"
        Me.btnEdit_article.UseVisualStyleBackColor = True
        '
        'gbxArticle
        '
        Me.gbxArticle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxArticle.Controls.Add(Me.tbxPart_description)
        Me.gbxArticle.Controls.Add(Me.lblPart_description)
        Me.gbxArticle.Controls.Add(Me.tbxArticle_no)
        Me.gbxArticle.Controls.Add(Me.lblArticle_no)
        Me.gbxArticle.Controls.Add(Me.lblRecord_no_text)
        Me.gbxArticle.Controls.Add(Me.lblRecord_no)
        Me.gbxArticle.Location = New System.Drawing.Point(3, 3)
        Me.gbxArticle.Name = "gbxArticle"
        Me.gbxArticle.Size = New System.Drawing.Size(722, 87)
        Me.gbxArticle.TabIndex = 17
        Me.gbxArticle.TabStop = False
        Me.gbxArticle.Text = "Part"
        '
        'tbxPart_description
        '
        Me.tbxPart_description.Location = New System.Drawing.Point(141, 58)
        Me.tbxPart_description.Name = "tbxPart_description"
        Me.tbxPart_description.Size = New System.Drawing.Size(150, 20)
        Me.tbxPart_description.TabIndex = 11
        '
        'lblPart_description
        '
        Me.lblPart_description.Location = New System.Drawing.Point(6, 61)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(128, 13)
        Me.lblPart_description.TabIndex = 10
        Me.lblPart_description.Text = "Part description:"
        Me.lblPart_description.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxArticle_no
        '
        Me.tbxArticle_no.Location = New System.Drawing.Point(141, 32)
        Me.tbxArticle_no.Name = "tbxArticle_no"
        Me.tbxArticle_no.Size = New System.Drawing.Size(150, 20)
        Me.tbxArticle_no.TabIndex = 9
        '
        'lblArticle_no
        '
        Me.lblArticle_no.Location = New System.Drawing.Point(9, 35)
        Me.lblArticle_no.Name = "lblArticle_no"
        Me.lblArticle_no.Size = New System.Drawing.Size(125, 13)
        Me.lblArticle_no.TabIndex = 3
        Me.lblArticle_no.Text = "Part number:"
        Me.lblArticle_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSave_new_article
        '
        Me.btnSave_new_article.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new_article.Location = New System.Drawing.Point(650, 96)
        Me.btnSave_new_article.Name = "btnSave_new_article"
        Me.btnSave_new_article.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new_article.TabIndex = 16
        Me.btnSave_new_article.Text = "Save new"
        Me.btnSave_new_article.UseVisualStyleBackColor = True
        '
        'btnSave_article
        '
        Me.btnSave_article.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_article.Enabled = False
        Me.btnSave_article.Location = New System.Drawing.Point(569, 96)
        Me.btnSave_article.Name = "btnSave_article"
        Me.btnSave_article.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_article.TabIndex = 15
        Me.btnSave_article.Text = "Save"
        Me.btnSave_article.UseVisualStyleBackColor = True
        '
        'dgvArticles
        '
        Me.dgvArticles.AllowUserToAddRows = False
        Me.dgvArticles.AllowUserToDeleteRows = False
        Me.dgvArticles.AllowUserToOrderColumns = True
        Me.dgvArticles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvArticles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvArticles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvArticles.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvArticles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvArticles.Location = New System.Drawing.Point(3, 125)
        Me.dgvArticles.MultiSelect = False
        Me.dgvArticles.Name = "dgvArticles"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvArticles.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvArticles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvArticles.Size = New System.Drawing.Size(722, 443)
        Me.dgvArticles.TabIndex = 12
        '
        'btnDelete_article
        '
        Me.btnDelete_article.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete_article.Location = New System.Drawing.Point(569, 574)
        Me.btnDelete_article.Name = "btnDelete_article"
        Me.btnDelete_article.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete_article.TabIndex = 13
        Me.btnDelete_article.Text = "Delete"
        Me.btnDelete_article.UseVisualStyleBackColor = True
        '
        'lblRecord_no_text
        '
        Me.lblRecord_no_text.AutoSize = True
        Me.lblRecord_no_text.Location = New System.Drawing.Point(140, 16)
        Me.lblRecord_no_text.Name = "lblRecord_no_text"
        Me.lblRecord_no_text.Size = New System.Drawing.Size(10, 13)
        Me.lblRecord_no_text.TabIndex = 1
        Me.lblRecord_no_text.Text = "-"
        '
        'lblRecord_no
        '
        Me.lblRecord_no.Location = New System.Drawing.Point(9, 16)
        Me.lblRecord_no.Name = "lblRecord_no"
        Me.lblRecord_no.Size = New System.Drawing.Size(125, 13)
        Me.lblRecord_no.TabIndex = 0
        Me.lblRecord_no.Text = "Record number:"
        Me.lblRecord_no.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucAssembly_instructor_parts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnEdit_article)
        Me.Controls.Add(Me.gbxArticle)
        Me.Controls.Add(Me.btnSave_new_article)
        Me.Controls.Add(Me.btnSave_article)
        Me.Controls.Add(Me.dgvArticles)
        Me.Controls.Add(Me.btnDelete_article)
        Me.Name = "ucAssembly_instructor_parts"
        Me.Size = New System.Drawing.Size(728, 600)
        Me.gbxArticle.ResumeLayout(False)
        Me.gbxArticle.PerformLayout()
        CType(Me.dgvArticles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnEdit_article As Button
    Friend WithEvents gbxArticle As GroupBox
    Friend WithEvents tbxPart_description As TextBox
    Friend WithEvents lblPart_description As Label
    Friend WithEvents tbxArticle_no As TextBox
    Friend WithEvents lblArticle_no As Label
    Friend WithEvents btnSave_new_article As Button
    Friend WithEvents btnSave_article As Button
    Friend WithEvents dgvArticles As DataGridView
    Friend WithEvents btnDelete_article As Button
    Friend WithEvents lblRecord_no_text As Label
    Friend WithEvents lblRecord_no As Label
End Class
