<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_process_group_values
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_process_group_values))
        Me.txtGroup_id = New DevExpress.XtraEditors.TextEdit()
        Me.txtGroup_description = New DevExpress.XtraEditors.TextEdit()
        Me.gcGroups = New DevExpress.XtraGrid.GridControl()
        Me.gvGroups = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblGroup_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblGroup_description = New DevExpress.XtraEditors.LabelControl()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave_new = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        CType(Me.txtGroup_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroup_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtGroup_id
        '
        Me.txtGroup_id.Location = New System.Drawing.Point(75, 50)
        Me.txtGroup_id.Name = "txtGroup_id"
        Me.txtGroup_id.Properties.MaxLength = 10
        Me.txtGroup_id.Size = New System.Drawing.Size(190, 20)
        Me.txtGroup_id.TabIndex = 0
        '
        'txtGroup_description
        '
        Me.txtGroup_description.Location = New System.Drawing.Point(75, 76)
        Me.txtGroup_description.Name = "txtGroup_description"
        Me.txtGroup_description.Properties.MaxLength = 200
        Me.txtGroup_description.Size = New System.Drawing.Size(190, 20)
        Me.txtGroup_description.TabIndex = 1
        '
        'gcGroups
        '
        Me.gcGroups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcGroups.Location = New System.Drawing.Point(3, 102)
        Me.gcGroups.MainView = Me.gvGroups
        Me.gcGroups.Name = "gcGroups"
        Me.gcGroups.Size = New System.Drawing.Size(399, 256)
        Me.gcGroups.TabIndex = 2
        Me.gcGroups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGroups})
        '
        'gvGroups
        '
        Me.gvGroups.GridControl = Me.gcGroups
        Me.gvGroups.Name = "gvGroups"
        Me.gvGroups.OptionsBehavior.Editable = False
        Me.gvGroups.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvGroups.OptionsLayout.Columns.StoreAppearance = True
        Me.gvGroups.OptionsLayout.StoreAllOptions = True
        Me.gvGroups.OptionsLayout.StoreAppearance = True
        Me.gvGroups.OptionsLayout.StoreFormatRules = True
        Me.gvGroups.OptionsView.ShowGroupPanel = False
        '
        'lblGroup_id
        '
        Me.lblGroup_id.Location = New System.Drawing.Point(3, 53)
        Me.lblGroup_id.Name = "lblGroup_id"
        Me.lblGroup_id.Size = New System.Drawing.Size(43, 13)
        Me.lblGroup_id.TabIndex = 3
        Me.lblGroup_id.Text = "Group ID"
        '
        'lblGroup_description
        '
        Me.lblGroup_description.Location = New System.Drawing.Point(3, 79)
        Me.lblGroup_description.Name = "lblGroup_description"
        Me.lblGroup_description.Size = New System.Drawing.Size(52, 13)
        Me.lblGroup_description.TabIndex = 4
        Me.lblGroup_description.Text = "description"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(328, 364)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(247, 364)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(166, 364)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "update"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(85, 364)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 9
        Me.btnSave_new.Text = "save new"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(399, 41)
        Me.gpbHeader.TabIndex = 156
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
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
        'ucProcess_group_values
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblGroup_description)
        Me.Controls.Add(Me.lblGroup_id)
        Me.Controls.Add(Me.gcGroups)
        Me.Controls.Add(Me.txtGroup_description)
        Me.Controls.Add(Me.txtGroup_id)
        Me.Name = "ucProcess_group_values"
        Me.Size = New System.Drawing.Size(406, 390)
        CType(Me.txtGroup_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroup_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtGroup_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGroup_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcGroups As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGroups As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblGroup_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroup_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave_new As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblHeader As Label
End Class
