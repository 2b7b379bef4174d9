<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_message_group
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_message_group))
        Me.btnLeft_selected = New DevExpress.XtraEditors.SimpleButton()
        Me.gcLeft = New DevExpress.XtraGrid.GridControl()
        Me.gvLeft = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRight_selected = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLeft_all = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHeader_message_groups = New System.Windows.Forms.Label()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.lblGroup_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblGroup_description = New DevExpress.XtraEditors.LabelControl()
        Me.txtGroup_id = New DevExpress.XtraEditors.TextEdit()
        Me.txtGroup_description = New DevExpress.XtraEditors.TextEdit()
        Me.gvGroup = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcGroup = New DevExpress.XtraGrid.GridControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGroup_members = New DevExpress.XtraEditors.LabelControl()
        Me.lblNo_group = New DevExpress.XtraEditors.LabelControl()
        Me.gcRight = New DevExpress.XtraGrid.GridControl()
        Me.gvRight = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.txtGroup_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroup_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnLeft_selected
        '
        Me.btnLeft_selected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLeft_selected.Location = New System.Drawing.Point(388, 83)
        Me.btnLeft_selected.Name = "btnLeft_selected"
        Me.btnLeft_selected.Size = New System.Drawing.Size(44, 44)
        Me.btnLeft_selected.TabIndex = 165
        Me.btnLeft_selected.Text = "<"
        '
        'gcLeft
        '
        Me.gcLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcLeft.Location = New System.Drawing.Point(3, 33)
        Me.gcLeft.MainView = Me.gvLeft
        Me.gcLeft.Name = "gcLeft"
        Me.TableLayoutPanel1.SetRowSpan(Me.gcLeft, 5)
        Me.gcLeft.Size = New System.Drawing.Size(379, 300)
        Me.gcLeft.TabIndex = 162
        Me.gcLeft.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLeft, Me.GridView1})
        '
        'gvLeft
        '
        Me.gvLeft.GridControl = Me.gcLeft
        Me.gvLeft.Name = "gvLeft"
        Me.gvLeft.OptionsBehavior.Editable = False
        Me.gvLeft.OptionsSelection.MultiSelect = True
        Me.gvLeft.OptionsView.ShowGroupPanel = False
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcLeft
        Me.GridView1.Name = "GridView1"
        '
        'btnRight_selected
        '
        Me.btnRight_selected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRight_selected.Location = New System.Drawing.Point(388, 33)
        Me.btnRight_selected.Name = "btnRight_selected"
        Me.btnRight_selected.Size = New System.Drawing.Size(44, 44)
        Me.btnRight_selected.TabIndex = 164
        Me.btnRight_selected.Text = ">"
        '
        'btnLeft_all
        '
        Me.btnLeft_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLeft_all.Location = New System.Drawing.Point(388, 289)
        Me.btnLeft_all.Name = "btnLeft_all"
        Me.btnLeft_all.Size = New System.Drawing.Size(44, 44)
        Me.btnLeft_all.TabIndex = 166
        Me.btnLeft_all.Text = "<<"
        '
        'lblHeader_message_groups
        '
        Me.lblHeader_message_groups.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader_message_groups.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader_message_groups.Name = "lblHeader_message_groups"
        Me.lblHeader_message_groups.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader_message_groups.TabIndex = 0
        Me.lblHeader_message_groups.Text = "Header"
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
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader_message_groups)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(771, 41)
        Me.gpbHeader.TabIndex = 161
        Me.gpbHeader.TabStop = False
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(699, 4)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(72, 23)
        Me.btnCreate.TabIndex = 200
        Me.btnCreate.Text = "Create"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(525, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(71, 23)
        Me.btnDelete.TabIndex = 197
        Me.btnDelete.Text = "Delete"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(612, 4)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(71, 23)
        Me.btnUpdate.TabIndex = 199
        Me.btnUpdate.Text = "Update"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(534, 323)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 198
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.Visible = False
        '
        'lblGroup_id
        '
        Me.lblGroup_id.Location = New System.Drawing.Point(9, 53)
        Me.lblGroup_id.Name = "lblGroup_id"
        Me.lblGroup_id.Size = New System.Drawing.Size(40, 13)
        Me.lblGroup_id.TabIndex = 220
        Me.lblGroup_id.Text = "Group id"
        '
        'lblGroup_description
        '
        Me.lblGroup_description.Location = New System.Drawing.Point(9, 79)
        Me.lblGroup_description.Name = "lblGroup_description"
        Me.lblGroup_description.Size = New System.Drawing.Size(84, 13)
        Me.lblGroup_description.TabIndex = 221
        Me.lblGroup_description.Text = "Group description"
        '
        'txtGroup_id
        '
        Me.txtGroup_id.Location = New System.Drawing.Point(123, 50)
        Me.txtGroup_id.Name = "txtGroup_id"
        Me.txtGroup_id.Properties.MaxLength = 50
        Me.txtGroup_id.Size = New System.Drawing.Size(253, 20)
        Me.txtGroup_id.TabIndex = 222
        '
        'txtGroup_description
        '
        Me.txtGroup_description.Location = New System.Drawing.Point(123, 76)
        Me.txtGroup_description.Name = "txtGroup_description"
        Me.txtGroup_description.Properties.MaxLength = 500
        Me.txtGroup_description.Size = New System.Drawing.Size(253, 20)
        Me.txtGroup_description.TabIndex = 223
        '
        'gvGroup
        '
        Me.gvGroup.GridControl = Me.gcGroup
        Me.gvGroup.Name = "gvGroup"
        Me.gvGroup.OptionsBehavior.Editable = False
        Me.gvGroup.OptionsFind.Behavior = DevExpress.XtraEditors.FindPanelBehavior.Search
        Me.gvGroup.OptionsFind.SearchInPreview = True
        Me.gvGroup.OptionsSelection.MultiSelect = True
        Me.gvGroup.OptionsView.ShowGroupPanel = False
        '
        'gcGroup
        '
        Me.gcGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcGroup.Location = New System.Drawing.Point(0, 102)
        Me.gcGroup.MainView = Me.gvGroup
        Me.gcGroup.Name = "gcGroup"
        Me.gcGroup.Size = New System.Drawing.Size(771, 215)
        Me.gcGroup.TabIndex = 224
        Me.gcGroup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGroup})
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.56!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 11.11!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblGroup_members, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gcLeft, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNo_group, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gcRight, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRight_selected, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLeft_selected, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLeft_all, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCreate, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUpdate, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDelete, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 347)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(774, 336)
        Me.TableLayoutPanel1.TabIndex = 225
        '
        'lblGroup_members
        '
        Me.lblGroup_members.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblGroup_members.Location = New System.Drawing.Point(438, 14)
        Me.lblGroup_members.Name = "lblGroup_members"
        Me.lblGroup_members.Size = New System.Drawing.Size(79, 13)
        Me.lblGroup_members.TabIndex = 227
        Me.lblGroup_members.Text = "Group members:"
        '
        'lblNo_group
        '
        Me.lblNo_group.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNo_group.Location = New System.Drawing.Point(3, 14)
        Me.lblNo_group.Name = "lblNo_group"
        Me.lblNo_group.Size = New System.Drawing.Size(98, 13)
        Me.lblNo_group.TabIndex = 226
        Me.lblNo_group.Text = "Not group members:"
        '
        'gcRight
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gcRight, 7)
        Me.gcRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRight.Location = New System.Drawing.Point(438, 33)
        Me.gcRight.MainView = Me.gvRight
        Me.gcRight.Name = "gcRight"
        Me.TableLayoutPanel1.SetRowSpan(Me.gcRight, 5)
        Me.gcRight.Size = New System.Drawing.Size(333, 300)
        Me.gcRight.TabIndex = 167
        Me.gcRight.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRight, Me.GridView2})
        '
        'gvRight
        '
        Me.gvRight.GridControl = Me.gcRight
        Me.gvRight.Name = "gvRight"
        Me.gvRight.OptionsSelection.MultiSelect = True
        Me.gvRight.OptionsView.ShowGroupPanel = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcRight
        Me.GridView2.Name = "GridView2"
        '
        'ucAdmin_message_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.gcGroup)
        Me.Controls.Add(Me.txtGroup_description)
        Me.Controls.Add(Me.txtGroup_id)
        Me.Controls.Add(Me.lblGroup_description)
        Me.Controls.Add(Me.lblGroup_id)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucAdmin_message_group"
        Me.Size = New System.Drawing.Size(774, 683)
        CType(Me.gcLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.txtGroup_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroup_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.gcRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents btnLeft_selected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcLeft As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLeft As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents gcRight As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvRight As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRight_selected As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeft_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblHeader_message_groups As Label
    Friend WithEvents picParts As PictureBox
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblGroup_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroup_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGroup_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGroup_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gvGroup As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcGroup As DevExpress.XtraGrid.GridControl
    Friend WithEvents lblNo_group As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroup_members As DevExpress.XtraEditors.LabelControl
End Class
