<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucSql_query_input
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSql_query_input))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tbxName = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cbxGlobal = New System.Windows.Forms.CheckBox()
        Me.cbxQuery = New System.Windows.Forms.ComboBox()
        Me.btnCreate_query = New System.Windows.Forms.Button()
        Me.lblQuery_checkbox = New System.Windows.Forms.Label()
        Me.gcOverview = New DevExpress.XtraGrid.GridControl()
        Me.gvOverview = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.lblQuerry2 = New System.Windows.Forms.Label()
        Me.cbxQuery2 = New System.Windows.Forms.ComboBox()
        Me.lblUpdate_timer = New System.Windows.Forms.Label()
        Me.seUpdate_frequency = New DevExpress.XtraEditors.SpinEdit()
        Me.btnCreate_query2 = New System.Windows.Forms.Button()
        Me.seShowPercentage = New DevExpress.XtraEditors.SpinEdit()
        Me.lblShowpercentage = New System.Windows.Forms.Label()
        Me.btnCopy = New System.Windows.Forms.Button()
        CType(Me.gcOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seUpdate_frequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seShowPercentage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(237, 24)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(12, 9)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(38, 13)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "Name:"
        '
        'tbxName
        '
        Me.tbxName.Location = New System.Drawing.Point(56, 6)
        Me.tbxName.Name = "tbxName"
        Me.tbxName.Size = New System.Drawing.Size(532, 20)
        Me.tbxName.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(513, 436)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbxGlobal
        '
        Me.cbxGlobal.AutoSize = True
        Me.cbxGlobal.Location = New System.Drawing.Point(56, 84)
        Me.cbxGlobal.Name = "cbxGlobal"
        Me.cbxGlobal.Size = New System.Drawing.Size(130, 17)
        Me.cbxGlobal.TabIndex = 6
        Me.cbxGlobal.Text = "Accessible to all users"
        Me.cbxGlobal.UseVisualStyleBackColor = True
        '
        'cbxQuery
        '
        Me.cbxQuery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxQuery.FormattingEnabled = True
        Me.cbxQuery.Location = New System.Drawing.Point(56, 32)
        Me.cbxQuery.Name = "cbxQuery"
        Me.cbxQuery.Size = New System.Drawing.Size(430, 21)
        Me.cbxQuery.TabIndex = 7
        '
        'btnCreate_query
        '
        Me.btnCreate_query.Location = New System.Drawing.Point(492, 30)
        Me.btnCreate_query.Name = "btnCreate_query"
        Me.btnCreate_query.Size = New System.Drawing.Size(96, 23)
        Me.btnCreate_query.TabIndex = 8
        Me.btnCreate_query.Text = "Create new"
        Me.btnCreate_query.UseVisualStyleBackColor = True
        '
        'lblQuery_checkbox
        '
        Me.lblQuery_checkbox.AutoSize = True
        Me.lblQuery_checkbox.Location = New System.Drawing.Point(9, 35)
        Me.lblQuery_checkbox.Name = "lblQuery_checkbox"
        Me.lblQuery_checkbox.Size = New System.Drawing.Size(38, 13)
        Me.lblQuery_checkbox.TabIndex = 9
        Me.lblQuery_checkbox.Text = "Query:"
        '
        'gcOverview
        '
        Me.gcOverview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcOverview.Location = New System.Drawing.Point(12, 132)
        Me.gcOverview.MainView = Me.gvOverview
        Me.gcOverview.Name = "gcOverview"
        Me.gcOverview.Size = New System.Drawing.Size(576, 298)
        Me.gcOverview.TabIndex = 11
        Me.gcOverview.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOverview})
        '
        'gvOverview
        '
        Me.gvOverview.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvOverview.Appearance.OddRow.Options.UseBackColor = True
        Me.gvOverview.GridControl = Me.gcOverview
        Me.gvOverview.Name = "gvOverview"
        Me.gvOverview.OptionsBehavior.Editable = False
        Me.gvOverview.OptionsView.EnableAppearanceOddRow = True
        Me.gvOverview.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(93, 436)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 12
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(174, 436)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 13
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(255, 436)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 14
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(12, 436)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 15
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'lblQuerry2
        '
        Me.lblQuerry2.AutoSize = True
        Me.lblQuerry2.Enabled = False
        Me.lblQuerry2.Location = New System.Drawing.Point(9, 60)
        Me.lblQuerry2.Name = "lblQuerry2"
        Me.lblQuerry2.Size = New System.Drawing.Size(47, 13)
        Me.lblQuerry2.TabIndex = 17
        Me.lblQuerry2.Text = "Query 2:"
        '
        'cbxQuery2
        '
        Me.cbxQuery2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxQuery2.Enabled = False
        Me.cbxQuery2.FormattingEnabled = True
        Me.cbxQuery2.Location = New System.Drawing.Point(56, 57)
        Me.cbxQuery2.Name = "cbxQuery2"
        Me.cbxQuery2.Size = New System.Drawing.Size(430, 21)
        Me.cbxQuery2.TabIndex = 16
        '
        'lblUpdate_timer
        '
        Me.lblUpdate_timer.Location = New System.Drawing.Point(228, 85)
        Me.lblUpdate_timer.Name = "lblUpdate_timer"
        Me.lblUpdate_timer.Size = New System.Drawing.Size(152, 13)
        Me.lblUpdate_timer.TabIndex = 18
        Me.lblUpdate_timer.Text = "update timer (m)"
        Me.lblUpdate_timer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'seUpdate_frequency
        '
        Me.seUpdate_frequency.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seUpdate_frequency.Location = New System.Drawing.Point(386, 82)
        Me.seUpdate_frequency.Name = "seUpdate_frequency"
        Me.seUpdate_frequency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seUpdate_frequency.Properties.IsFloatValue = False
        Me.seUpdate_frequency.Properties.Mask.EditMask = "N00"
        Me.seUpdate_frequency.Properties.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.seUpdate_frequency.Size = New System.Drawing.Size(100, 20)
        Me.seUpdate_frequency.TabIndex = 19
        '
        'btnCreate_query2
        '
        Me.btnCreate_query2.Enabled = False
        Me.btnCreate_query2.Location = New System.Drawing.Point(492, 55)
        Me.btnCreate_query2.Name = "btnCreate_query2"
        Me.btnCreate_query2.Size = New System.Drawing.Size(96, 23)
        Me.btnCreate_query2.TabIndex = 20
        Me.btnCreate_query2.Text = "Create new"
        Me.btnCreate_query2.UseVisualStyleBackColor = True
        '
        'seShowPercentage
        '
        Me.seShowPercentage.EditValue = New Decimal(New Integer() {50, 0, 0, 0})
        Me.seShowPercentage.Enabled = False
        Me.seShowPercentage.Location = New System.Drawing.Point(386, 106)
        Me.seShowPercentage.Name = "seShowPercentage"
        Me.seShowPercentage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seShowPercentage.Properties.IsFloatValue = False
        Me.seShowPercentage.Properties.Mask.EditMask = "N00"
        Me.seShowPercentage.Properties.MaxValue = New Decimal(New Integer() {90, 0, 0, 0})
        Me.seShowPercentage.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        Me.seShowPercentage.Size = New System.Drawing.Size(100, 20)
        Me.seShowPercentage.TabIndex = 22
        '
        'lblShowpercentage
        '
        Me.lblShowpercentage.Location = New System.Drawing.Point(228, 109)
        Me.lblShowpercentage.Name = "lblShowpercentage"
        Me.lblShowpercentage.Size = New System.Drawing.Size(152, 13)
        Me.lblShowpercentage.TabIndex = 21
        Me.lblShowpercentage.Text = "query1, show percentage %"
        Me.lblShowpercentage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.Location = New System.Drawing.Point(336, 436)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 23)
        Me.btnCopy.TabIndex = 23
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'ucSql_query_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 470)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.seShowPercentage)
        Me.Controls.Add(Me.lblShowpercentage)
        Me.Controls.Add(Me.btnCreate_query2)
        Me.Controls.Add(Me.seUpdate_frequency)
        Me.Controls.Add(Me.lblUpdate_timer)
        Me.Controls.Add(Me.lblQuerry2)
        Me.Controls.Add(Me.cbxQuery2)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.gcOverview)
        Me.Controls.Add(Me.lblQuery_checkbox)
        Me.Controls.Add(Me.btnCreate_query)
        Me.Controls.Add(Me.cbxQuery)
        Me.Controls.Add(Me.cbxGlobal)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.tbxName)
        Me.Controls.Add(Me.lblName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(616, 137)
        Me.Name = "ucSql_query_input"
        Me.Text = "SQL overview"
        CType(Me.gcOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seUpdate_frequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seShowPercentage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents lblName As Label
    Friend WithEvents tbxName As TextBox
    Friend WithEvents btnCancel As Button
    Friend WithEvents cbxGlobal As CheckBox
    Friend WithEvents cbxQuery As ComboBox
    Friend WithEvents btnCreate_query As Button
    Friend WithEvents lblQuery_checkbox As Label
    Friend WithEvents gcOverview As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOverview As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnSave_new As Button
    Friend WithEvents btnUpdate As Button
    Friend WithEvents lblQuerry2 As Label
    Friend WithEvents cbxQuery2 As ComboBox
    Friend WithEvents lblUpdate_timer As Label
    Friend WithEvents seUpdate_frequency As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnCreate_query2 As Button
    Friend WithEvents seShowPercentage As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblShowpercentage As Label
    Friend WithEvents btnCopy As Button
End Class
