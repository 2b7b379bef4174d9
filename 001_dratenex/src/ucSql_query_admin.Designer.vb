<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSql_query_admin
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSql_query_admin))
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.tmrUpdate_text = New System.Windows.Forms.Timer(Me.components)
        Me.gcSql_queries = New DevExpress.XtraGrid.GridControl()
        Me.gvSql_queries = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnTest_query = New System.Windows.Forms.Button()
        Me.lblName = New System.Windows.Forms.Label()
        Me.btnSave_new_query = New System.Windows.Forms.Button()
        Me.tbxName = New System.Windows.Forms.TextBox()
        Me.lblQuery = New System.Windows.Forms.Label()
        Me.tbxQuery_box = New System.Windows.Forms.RichTextBox()
        Me.btnSave_query = New System.Windows.Forms.Button()
        Me.lblType = New System.Windows.Forms.Label()
        Me.cbxType = New System.Windows.Forms.ComboBox()
        Me.cbxEnable_color = New System.Windows.Forms.CheckBox()
        Me.tbxQuery_information = New System.Windows.Forms.TextBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.btnAdd_tag = New System.Windows.Forms.Button()
        Me.cbxTags = New System.Windows.Forms.ComboBox()
        Me.lblQuery_target = New System.Windows.Forms.Label()
        Me.cmbQuery_target = New System.Windows.Forms.ComboBox()
        Me.gbxQuery = New System.Windows.Forms.GroupBox()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnDelete = New System.Windows.Forms.Button()
        CType(Me.gcSql_queries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSql_queries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxQuery.SuspendLayout()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(520, 240)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(89, 23)
        Me.btnEdit.TabIndex = 5
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(428, 240)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 23)
        Me.btnClose.TabIndex = 15
        Me.btnClose.Text = "Close window"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'tmrUpdate_text
        '
        '
        'gcSql_queries
        '
        Me.gcSql_queries.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcSql_queries.Location = New System.Drawing.Point(0, 3)
        Me.gcSql_queries.MainView = Me.gvSql_queries
        Me.gcSql_queries.Name = "gcSql_queries"
        Me.gcSql_queries.Size = New System.Drawing.Size(711, 232)
        Me.gcSql_queries.TabIndex = 16
        Me.gcSql_queries.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSql_queries})
        '
        'gvSql_queries
        '
        Me.gvSql_queries.GridControl = Me.gcSql_queries
        Me.gvSql_queries.Name = "gvSql_queries"
        Me.gvSql_queries.OptionsBehavior.Editable = False
        Me.gvSql_queries.OptionsView.ShowGroupPanel = False
        '
        'btnTest_query
        '
        Me.btnTest_query.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest_query.Location = New System.Drawing.Point(615, 329)
        Me.btnTest_query.Name = "btnTest_query"
        Me.btnTest_query.Size = New System.Drawing.Size(86, 23)
        Me.btnTest_query.TabIndex = 4
        Me.btnTest_query.Text = "Test"
        Me.btnTest_query.UseVisualStyleBackColor = True
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(13, 43)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(35, 13)
        Me.lblName.TabIndex = 9
        Me.lblName.Text = "Name"
        '
        'btnSave_new_query
        '
        Me.btnSave_new_query.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new_query.Location = New System.Drawing.Point(520, 329)
        Me.btnSave_new_query.Name = "btnSave_new_query"
        Me.btnSave_new_query.Size = New System.Drawing.Size(89, 23)
        Me.btnSave_new_query.TabIndex = 3
        Me.btnSave_new_query.Text = "Save New"
        Me.btnSave_new_query.UseVisualStyleBackColor = True
        '
        'tbxName
        '
        Me.tbxName.Location = New System.Drawing.Point(16, 59)
        Me.tbxName.Name = "tbxName"
        Me.tbxName.Size = New System.Drawing.Size(413, 20)
        Me.tbxName.TabIndex = 0
        '
        'lblQuery
        '
        Me.lblQuery.AutoSize = True
        Me.lblQuery.Location = New System.Drawing.Point(13, 82)
        Me.lblQuery.Name = "lblQuery"
        Me.lblQuery.Size = New System.Drawing.Size(35, 13)
        Me.lblQuery.TabIndex = 12
        Me.lblQuery.Text = "Query"
        '
        'tbxQuery_box
        '
        Me.tbxQuery_box.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxQuery_box.Location = New System.Drawing.Point(16, 98)
        Me.tbxQuery_box.Name = "tbxQuery_box"
        Me.tbxQuery_box.Size = New System.Drawing.Size(679, 186)
        Me.tbxQuery_box.TabIndex = 1
        Me.tbxQuery_box.Text = ""
        '
        'btnSave_query
        '
        Me.btnSave_query.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_query.Location = New System.Drawing.Point(428, 329)
        Me.btnSave_query.Name = "btnSave_query"
        Me.btnSave_query.Size = New System.Drawing.Size(86, 23)
        Me.btnSave_query.TabIndex = 2
        Me.btnSave_query.Text = "Save"
        Me.btnSave_query.UseVisualStyleBackColor = True
        '
        'lblType
        '
        Me.lblType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblType.AutoSize = True
        Me.lblType.Location = New System.Drawing.Point(575, 43)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(34, 13)
        Me.lblType.TabIndex = 13
        Me.lblType.Text = "Type:"
        '
        'cbxType
        '
        Me.cbxType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxType.FormattingEnabled = True
        Me.cbxType.Items.AddRange(New Object() {"Fensavo", "ERP"})
        Me.cbxType.Location = New System.Drawing.Point(575, 58)
        Me.cbxType.Name = "cbxType"
        Me.cbxType.Size = New System.Drawing.Size(120, 21)
        Me.cbxType.TabIndex = 14
        '
        'cbxEnable_color
        '
        Me.cbxEnable_color.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxEnable_color.AutoSize = True
        Me.cbxEnable_color.Location = New System.Drawing.Point(16, 333)
        Me.cbxEnable_color.Name = "cbxEnable_color"
        Me.cbxEnable_color.Size = New System.Drawing.Size(105, 17)
        Me.cbxEnable_color.TabIndex = 15
        Me.cbxEnable_color.Text = "Enable text color"
        Me.cbxEnable_color.UseVisualStyleBackColor = True
        '
        'tbxQuery_information
        '
        Me.tbxQuery_information.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbxQuery_information.Location = New System.Drawing.Point(16, 305)
        Me.tbxQuery_information.Name = "tbxQuery_information"
        Me.tbxQuery_information.Size = New System.Drawing.Size(413, 20)
        Me.tbxQuery_information.TabIndex = 16
        '
        'lblNote
        '
        Me.lblNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(13, 287)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(30, 13)
        Me.lblNote.TabIndex = 17
        Me.lblNote.Text = "Note"
        '
        'btnAdd_tag
        '
        Me.btnAdd_tag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd_tag.Location = New System.Drawing.Point(336, 329)
        Me.btnAdd_tag.Name = "btnAdd_tag"
        Me.btnAdd_tag.Size = New System.Drawing.Size(86, 23)
        Me.btnAdd_tag.TabIndex = 18
        Me.btnAdd_tag.Text = "Add tag"
        Me.btnAdd_tag.UseVisualStyleBackColor = True
        '
        'cbxTags
        '
        Me.cbxTags.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxTags.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxTags.FormattingEnabled = True
        Me.cbxTags.Items.AddRange(New Object() {"Fensavo", "ERP"})
        Me.cbxTags.Location = New System.Drawing.Point(163, 331)
        Me.cbxTags.Name = "cbxTags"
        Me.cbxTags.Size = New System.Drawing.Size(167, 21)
        Me.cbxTags.TabIndex = 19
        '
        'lblQuery_target
        '
        Me.lblQuery_target.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblQuery_target.AutoSize = True
        Me.lblQuery_target.Location = New System.Drawing.Point(527, 307)
        Me.lblQuery_target.Name = "lblQuery_target"
        Me.lblQuery_target.Size = New System.Drawing.Size(48, 13)
        Me.lblQuery_target.TabIndex = 20
        Me.lblQuery_target.Text = "Frågetyp"
        '
        'cmbQuery_target
        '
        Me.cmbQuery_target.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbQuery_target.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbQuery_target.FormattingEnabled = True
        Me.cmbQuery_target.Items.AddRange(New Object() {"Fensavo", "ERP"})
        Me.cmbQuery_target.Location = New System.Drawing.Point(581, 304)
        Me.cmbQuery_target.Name = "cmbQuery_target"
        Me.cmbQuery_target.Size = New System.Drawing.Size(120, 21)
        Me.cmbQuery_target.TabIndex = 21
        '
        'gbxQuery
        '
        Me.gbxQuery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxQuery.Controls.Add(Me.gpbHeader)
        Me.gbxQuery.Controls.Add(Me.cmbQuery_target)
        Me.gbxQuery.Controls.Add(Me.lblQuery_target)
        Me.gbxQuery.Controls.Add(Me.cbxTags)
        Me.gbxQuery.Controls.Add(Me.btnAdd_tag)
        Me.gbxQuery.Controls.Add(Me.lblNote)
        Me.gbxQuery.Controls.Add(Me.tbxQuery_information)
        Me.gbxQuery.Controls.Add(Me.cbxEnable_color)
        Me.gbxQuery.Controls.Add(Me.cbxType)
        Me.gbxQuery.Controls.Add(Me.lblType)
        Me.gbxQuery.Controls.Add(Me.btnSave_query)
        Me.gbxQuery.Controls.Add(Me.tbxQuery_box)
        Me.gbxQuery.Controls.Add(Me.lblQuery)
        Me.gbxQuery.Controls.Add(Me.tbxName)
        Me.gbxQuery.Controls.Add(Me.btnSave_new_query)
        Me.gbxQuery.Controls.Add(Me.lblName)
        Me.gbxQuery.Controls.Add(Me.btnTest_query)
        Me.gbxQuery.Location = New System.Drawing.Point(0, 0)
        Me.gbxQuery.Name = "gbxQuery"
        Me.gbxQuery.Size = New System.Drawing.Size(708, 364)
        Me.gbxQuery.TabIndex = 14
        Me.gbxQuery.TabStop = False
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(0, 0)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(711, 41)
        Me.gpbHeader.TabIndex = 162
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.gbxQuery)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.gcSql_queries)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnClose)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnDelete)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnEdit)
        Me.SplitContainer1.Size = New System.Drawing.Size(711, 634)
        Me.SplitContainer1.SplitterDistance = 364
        Me.SplitContainer1.TabIndex = 17
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(615, 240)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'ucSql_query_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MinimumSize = New System.Drawing.Size(711, 634)
        Me.Name = "ucSql_query_admin"
        Me.Size = New System.Drawing.Size(711, 634)
        CType(Me.gcSql_queries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSql_queries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxQuery.ResumeLayout(False)
        Me.gbxQuery.PerformLayout()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnEdit As Button
    Friend WithEvents btnClose As Button
    Friend WithEvents tmrUpdate_text As Timer
    Friend WithEvents gcSql_queries As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSql_queries As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnTest_query As Button
    Friend WithEvents lblName As Label
    Friend WithEvents btnSave_new_query As Button
    Friend WithEvents tbxName As TextBox
    Friend WithEvents lblQuery As Label
    Friend WithEvents tbxQuery_box As RichTextBox
    Friend WithEvents btnSave_query As Button
    Friend WithEvents lblType As Label
    Friend WithEvents cbxType As ComboBox
    Friend WithEvents cbxEnable_color As CheckBox
    Friend WithEvents tbxQuery_information As TextBox
    Friend WithEvents lblNote As Label
    Friend WithEvents btnAdd_tag As Button
    Friend WithEvents cbxTags As ComboBox
    Friend WithEvents lblQuery_target As Label
    Friend WithEvents cmbQuery_target As ComboBox
    Friend WithEvents gbxQuery As GroupBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
End Class
