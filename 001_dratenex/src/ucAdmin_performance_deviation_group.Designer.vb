<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_performance_deviation_group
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_performance_deviation_group))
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
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNotes = New DevExpress.XtraEditors.LabelControl()
        Me.lblCode_order = New DevExpress.XtraEditors.LabelControl()
        Me.txtCode_order = New DevExpress.XtraEditors.TextEdit()
        Me.meNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.lblView_order_statistics = New DevExpress.XtraEditors.LabelControl()
        Me.teView_order_statistics = New DevExpress.XtraEditors.TextEdit()
        Me.cbxGroup_color = New System.Windows.Forms.ComboBox()
        Me.lblGroup_color = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        CType(Me.txtGroup_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroup_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode_order.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.meNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teView_order_statistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtGroup_id
        '
        Me.txtGroup_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGroup_id.Location = New System.Drawing.Point(185, 3)
        Me.txtGroup_id.Name = "txtGroup_id"
        Me.txtGroup_id.Properties.MaxLength = 10
        Me.txtGroup_id.Size = New System.Drawing.Size(267, 20)
        Me.txtGroup_id.TabIndex = 0
        '
        'txtGroup_description
        '
        Me.txtGroup_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGroup_description.Location = New System.Drawing.Point(185, 33)
        Me.txtGroup_description.Name = "txtGroup_description"
        Me.txtGroup_description.Properties.MaxLength = 200
        Me.txtGroup_description.Size = New System.Drawing.Size(267, 20)
        Me.txtGroup_description.TabIndex = 1
        '
        'gcGroups
        '
        Me.gcGroups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcGroups.Location = New System.Drawing.Point(3, 200)
        Me.gcGroups.MainView = Me.gvGroups
        Me.gcGroups.Name = "gcGroups"
        Me.gcGroups.Size = New System.Drawing.Size(913, 367)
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
        Me.lblGroup_id.Location = New System.Drawing.Point(3, 3)
        Me.lblGroup_id.Name = "lblGroup_id"
        Me.lblGroup_id.Size = New System.Drawing.Size(43, 13)
        Me.lblGroup_id.TabIndex = 3
        Me.lblGroup_id.Text = "Group ID"
        '
        'lblGroup_description
        '
        Me.lblGroup_description.Location = New System.Drawing.Point(3, 33)
        Me.lblGroup_description.Name = "lblGroup_description"
        Me.lblGroup_description.Size = New System.Drawing.Size(52, 13)
        Me.lblGroup_description.TabIndex = 4
        Me.lblGroup_description.Text = "description"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(731, 573)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(650, 573)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 7
        Me.btnEdit.Text = "edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(569, 573)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 8
        Me.btnUpdate.Text = "update"
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(488, 573)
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
        Me.gpbHeader.Size = New System.Drawing.Size(913, 41)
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
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(841, 573)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 157
        Me.btnClose.Text = "Cancel"
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(3, 63)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblNotes.TabIndex = 159
        Me.lblNotes.Text = "Notes"
        '
        'lblCode_order
        '
        Me.lblCode_order.Location = New System.Drawing.Point(458, 3)
        Me.lblCode_order.Name = "lblCode_order"
        Me.lblCode_order.Size = New System.Drawing.Size(54, 13)
        Me.lblCode_order.TabIndex = 161
        Me.lblCode_order.Text = "Code order"
        '
        'txtCode_order
        '
        Me.txtCode_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCode_order.Location = New System.Drawing.Point(640, 3)
        Me.txtCode_order.Name = "txtCode_order"
        Me.txtCode_order.Properties.MaxLength = 200
        Me.txtCode_order.Size = New System.Drawing.Size(270, 20)
        Me.txtCode_order.TabIndex = 160
        '
        'meNotes
        '
        Me.meNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.meNotes.Location = New System.Drawing.Point(185, 63)
        Me.meNotes.Name = "meNotes"
        Me.meNotes.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TableLayoutPanel1.SetRowSpan(Me.meNotes, 2)
        Me.meNotes.Size = New System.Drawing.Size(267, 54)
        Me.meNotes.TabIndex = 162
        '
        'lblView_order_statistics
        '
        Me.lblView_order_statistics.Location = New System.Drawing.Point(458, 33)
        Me.lblView_order_statistics.Name = "lblView_order_statistics"
        Me.lblView_order_statistics.Size = New System.Drawing.Size(48, 13)
        Me.lblView_order_statistics.TabIndex = 164
        Me.lblView_order_statistics.Text = "Vieworder"
        '
        'teView_order_statistics
        '
        Me.teView_order_statistics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teView_order_statistics.Location = New System.Drawing.Point(640, 33)
        Me.teView_order_statistics.Name = "teView_order_statistics"
        Me.teView_order_statistics.Properties.MaxLength = 200
        Me.teView_order_statistics.Size = New System.Drawing.Size(270, 20)
        Me.teView_order_statistics.TabIndex = 163
        '
        'cbxGroup_color
        '
        Me.cbxGroup_color.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxGroup_color.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbxGroup_color.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxGroup_color.FormattingEnabled = True
        Me.cbxGroup_color.Location = New System.Drawing.Point(640, 63)
        Me.cbxGroup_color.Name = "cbxGroup_color"
        Me.cbxGroup_color.Size = New System.Drawing.Size(270, 21)
        Me.cbxGroup_color.TabIndex = 165
        '
        'lblGroup_color
        '
        Me.lblGroup_color.Location = New System.Drawing.Point(458, 63)
        Me.lblGroup_color.Name = "lblGroup_color"
        Me.lblGroup_color.Size = New System.Drawing.Size(52, 13)
        Me.lblGroup_color.TabIndex = 166
        Me.lblGroup_color.Text = "Groupcolor"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblGroup_id, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxGroup_color, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGroup_color, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtGroup_id, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCode_order, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.meNotes, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.teView_order_statistics, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNotes, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblView_order_statistics, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCode_order, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGroup_description, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtGroup_description, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(913, 147)
        Me.TableLayoutPanel1.TabIndex = 167
        '
        'ucAdmin_performance_deviation_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.gcGroups)
        Me.Name = "ucAdmin_performance_deviation_group"
        Me.Size = New System.Drawing.Size(920, 599)
        CType(Me.txtGroup_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroup_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode_order.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.meNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teView_order_statistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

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
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCode_order As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCode_order As DevExpress.XtraEditors.TextEdit
    Friend WithEvents meNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblView_order_statistics As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teView_order_statistics As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxGroup_color As System.Windows.Forms.ComboBox
    Friend WithEvents lblGroup_color As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
