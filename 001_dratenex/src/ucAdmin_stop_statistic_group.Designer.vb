<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_stop_statistic_group
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_stop_statistic_group))
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHeader_stop_statistic_group = New System.Windows.Forms.Label()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCode = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager(Me.components)
        Me.gcStop_statistic_group = New DevExpress.XtraGrid.GridControl()
        Me.gvStop_statistic_group = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStop_statistic_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvStop_statistic_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(9, 89)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription.TabIndex = 199
        Me.lblDescription.Text = "Description"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(606, 482)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 194
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(687, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 195
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(525, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 193
        Me.btnDelete.Text = "Delete"
        '
        'lblHeader_stop_statistic_group
        '
        Me.lblHeader_stop_statistic_group.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader_stop_statistic_group.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader_stop_statistic_group.Name = "lblHeader_stop_statistic_group"
        Me.lblHeader_stop_statistic_group.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader_stop_statistic_group.TabIndex = 0
        Me.lblHeader_stop_statistic_group.Text = "Stop statistic group"
        '
        'lblCode
        '
        Me.lblCode.Location = New System.Drawing.Point(9, 63)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(25, 13)
        Me.lblCode.TabIndex = 198
        Me.lblCode.Text = "Code"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader_stop_statistic_group)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 197
        Me.gpbHeader.TabStop = False
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(768, 482)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 196
        Me.btnCreate.Text = "Create"
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(123, 60)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Properties.MaxLength = 10
        Me.txtCode.Size = New System.Drawing.Size(253, 20)
        Me.txtCode.TabIndex = 218
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(123, 86)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(253, 20)
        Me.txtDescription.TabIndex = 219
        '
        'gcStop_statistic_group
        '
        Me.gcStop_statistic_group.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStop_statistic_group.Location = New System.Drawing.Point(3, 112)
        Me.gcStop_statistic_group.MainView = Me.gvStop_statistic_group
        Me.gcStop_statistic_group.Name = "gcStop_statistic_group"
        Me.gcStop_statistic_group.Size = New System.Drawing.Size(839, 364)
        Me.gcStop_statistic_group.TabIndex = 220
        Me.gcStop_statistic_group.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStop_statistic_group})
        '
        'gvStop_statistic_group
        '
        Me.gvStop_statistic_group.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvStop_statistic_group.Appearance.OddRow.Options.UseBackColor = True
        Me.gvStop_statistic_group.GridControl = Me.gcStop_statistic_group
        Me.gvStop_statistic_group.Name = "gvStop_statistic_group"
        Me.gvStop_statistic_group.OptionsBehavior.Editable = False
        Me.gvStop_statistic_group.OptionsView.EnableAppearanceOddRow = True
        Me.gvStop_statistic_group.OptionsView.ShowGroupPanel = False
        '
        'ucAdmin_stop_statistic_group
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcStop_statistic_group)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.btnCreate)
        Me.Name = "ucAdmin_stop_statistic_group"
        Me.Size = New System.Drawing.Size(847, 508)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStop_statistic_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvStop_statistic_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHeader_stop_statistic_group As Label
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents gcStop_statistic_group As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStop_statistic_group As DevExpress.XtraGrid.Views.Grid.GridView
End Class
