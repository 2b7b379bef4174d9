<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTool_inserts_possible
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
        Me.gpbTool_inserts_possible_header = New System.Windows.Forms.GroupBox()
        Me.gcTool_inserts_possible = New DevExpress.XtraGrid.GridControl()
        Me.gvTool_inserts_possible = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtTool_insert_ID = New System.Windows.Forms.TextBox()
        Me.lblTool_insert_ID_header = New System.Windows.Forms.Label()
        Me.txtTool_id = New System.Windows.Forms.TextBox()
        Me.lblTool_id_header = New System.Windows.Forms.Label()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.gpbTool_inserts_possible_header.SuspendLayout()
        CType(Me.gcTool_inserts_possible, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTool_inserts_possible, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbTool_inserts_possible_header
        '
        Me.gpbTool_inserts_possible_header.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbTool_inserts_possible_header.Controls.Add(Me.gcTool_inserts_possible)
        Me.gpbTool_inserts_possible_header.Controls.Add(Me.txtTool_insert_ID)
        Me.gpbTool_inserts_possible_header.Controls.Add(Me.lblTool_insert_ID_header)
        Me.gpbTool_inserts_possible_header.Controls.Add(Me.txtTool_id)
        Me.gpbTool_inserts_possible_header.Controls.Add(Me.lblTool_id_header)
        Me.gpbTool_inserts_possible_header.Location = New System.Drawing.Point(0, 3)
        Me.gpbTool_inserts_possible_header.Name = "gpbTool_inserts_possible_header"
        Me.gpbTool_inserts_possible_header.Size = New System.Drawing.Size(847, 450)
        Me.gpbTool_inserts_possible_header.TabIndex = 0
        Me.gpbTool_inserts_possible_header.TabStop = False
        Me.gpbTool_inserts_possible_header.Text = "Tool inserts possible"
        '
        'gcTool_inserts_possible
        '
        Me.gcTool_inserts_possible.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTool_inserts_possible.Location = New System.Drawing.Point(9, 154)
        Me.gcTool_inserts_possible.MainView = Me.gvTool_inserts_possible
        Me.gcTool_inserts_possible.Name = "gcTool_inserts_possible"
        Me.gcTool_inserts_possible.Size = New System.Drawing.Size(832, 290)
        Me.gcTool_inserts_possible.TabIndex = 4
        Me.gcTool_inserts_possible.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTool_inserts_possible})
        '
        'gvTool_inserts_possible
        '
        Me.gvTool_inserts_possible.GridControl = Me.gcTool_inserts_possible
        Me.gvTool_inserts_possible.Name = "gvTool_inserts_possible"
        Me.gvTool_inserts_possible.OptionsBehavior.Editable = False
        Me.gvTool_inserts_possible.OptionsView.ShowGroupPanel = False
        '
        'txtTool_insert_ID
        '
        Me.txtTool_insert_ID.Location = New System.Drawing.Point(545, 34)
        Me.txtTool_insert_ID.Name = "txtTool_insert_ID"
        Me.txtTool_insert_ID.Size = New System.Drawing.Size(195, 20)
        Me.txtTool_insert_ID.TabIndex = 3
        '
        'lblTool_insert_ID_header
        '
        Me.lblTool_insert_ID_header.Location = New System.Drawing.Point(404, 37)
        Me.lblTool_insert_ID_header.Name = "lblTool_insert_ID_header"
        Me.lblTool_insert_ID_header.Size = New System.Drawing.Size(135, 17)
        Me.lblTool_insert_ID_header.TabIndex = 2
        Me.lblTool_insert_ID_header.Text = "Tool insert ID"
        '
        'txtTool_id
        '
        Me.txtTool_id.Location = New System.Drawing.Point(147, 34)
        Me.txtTool_id.Name = "txtTool_id"
        Me.txtTool_id.Size = New System.Drawing.Size(195, 20)
        Me.txtTool_id.TabIndex = 1
        '
        'lblTool_id_header
        '
        Me.lblTool_id_header.Location = New System.Drawing.Point(6, 37)
        Me.lblTool_id_header.Name = "lblTool_id_header"
        Me.lblTool_id_header.Size = New System.Drawing.Size(100, 17)
        Me.lblTool_id_header.TabIndex = 0
        Me.lblTool_id_header.Text = "Tool ID"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(763, 459)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 8
        Me.btnSave_new.Text = "Save New"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(682, 459)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(601, 459)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 6
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(520, 459)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 5
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'ucTool_inserts_possible
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.gpbTool_inserts_possible_header)
        Me.Name = "ucTool_inserts_possible"
        Me.Size = New System.Drawing.Size(847, 485)
        Me.gpbTool_inserts_possible_header.ResumeLayout(False)
        Me.gpbTool_inserts_possible_header.PerformLayout()
        CType(Me.gcTool_inserts_possible, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTool_inserts_possible, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbTool_inserts_possible_header As GroupBox
    Friend WithEvents lblTool_id_header As Label
    Friend WithEvents txtTool_id As TextBox
    Friend WithEvents txtTool_insert_ID As TextBox
    Friend WithEvents lblTool_insert_ID_header As Label
    Friend WithEvents gcTool_inserts_possible As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTool_inserts_possible As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSave_new As Button
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnEdit As Button
    Friend WithEvents btnUpdate As Button
End Class
