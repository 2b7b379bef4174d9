<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_human_worker_resources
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_human_worker_resources))
        Me.gcUnits = New DevExpress.XtraGrid.GridControl()
        Me.gvUnits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtUnit_description = New DevExpress.XtraEditors.TextEdit()
        Me.txtUnit_code = New DevExpress.XtraEditors.TextEdit()
        Me.lblUnit_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblUnit_code = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_lines = New System.ComponentModel.BackgroundWorker()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSetup = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gcUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcUnits
        '
        Me.gcUnits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcUnits.Location = New System.Drawing.Point(1, 102)
        Me.gcUnits.MainView = Me.gvUnits
        Me.gcUnits.Name = "gcUnits"
        Me.gcUnits.Size = New System.Drawing.Size(479, 273)
        Me.gcUnits.TabIndex = 201
        Me.gcUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvUnits})
        '
        'gvUnits
        '
        Me.gvUnits.GridControl = Me.gcUnits
        Me.gvUnits.Name = "gvUnits"
        Me.gvUnits.OptionsBehavior.Editable = False
        Me.gvUnits.OptionsView.ShowGroupPanel = False
        '
        'txtUnit_description
        '
        Me.txtUnit_description.Location = New System.Drawing.Point(104, 76)
        Me.txtUnit_description.Name = "txtUnit_description"
        Me.txtUnit_description.Properties.MaxLength = 500
        Me.txtUnit_description.Size = New System.Drawing.Size(246, 20)
        Me.txtUnit_description.TabIndex = 209
        '
        'txtUnit_code
        '
        Me.txtUnit_code.Location = New System.Drawing.Point(104, 50)
        Me.txtUnit_code.Name = "txtUnit_code"
        Me.txtUnit_code.Properties.MaxLength = 50
        Me.txtUnit_code.Size = New System.Drawing.Size(246, 20)
        Me.txtUnit_code.TabIndex = 208
        '
        'lblUnit_description
        '
        Me.lblUnit_description.Location = New System.Drawing.Point(11, 77)
        Me.lblUnit_description.Name = "lblUnit_description"
        Me.lblUnit_description.Size = New System.Drawing.Size(52, 13)
        Me.lblUnit_description.TabIndex = 207
        Me.lblUnit_description.Text = "description"
        '
        'lblUnit_code
        '
        Me.lblUnit_code.Location = New System.Drawing.Point(11, 53)
        Me.lblUnit_code.Name = "lblUnit_code"
        Me.lblUnit_code.Size = New System.Drawing.Size(18, 13)
        Me.lblUnit_code.TabIndex = 206
        Me.lblUnit_code.Text = "unit"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(243, 381)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 203
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(162, 381)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 204
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(324, 381)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 202
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(405, 381)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 205
        Me.btnCreate.Text = "Create"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(476, 41)
        Me.gpbHeader.TabIndex = 210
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
        Me.lblHeader.Text = "worker resource"
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(463, 76)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = ""
        Me.CheckEdit2.Size = New System.Drawing.Size(16, 20)
        Me.CheckEdit2.TabIndex = 214
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(463, 52)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Caption = ""
        Me.CheckEdit1.Size = New System.Drawing.Size(16, 20)
        Me.CheckEdit1.TabIndex = 213
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(356, 79)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(87, 13)
        Me.LabelControl1.TabIndex = 212
        Me.LabelControl1.Text = "perform operation"
        '
        'lblSetup
        '
        Me.lblSetup.Location = New System.Drawing.Point(356, 55)
        Me.lblSetup.Name = "lblSetup"
        Me.lblSetup.Size = New System.Drawing.Size(68, 13)
        Me.lblSetup.TabIndex = 211
        Me.lblSetup.Text = "perform setup"
        '
        'ucAdmin_human_worker_resources
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CheckEdit2)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.lblSetup)
        Me.Controls.Add(Me.gcUnits)
        Me.Controls.Add(Me.txtUnit_description)
        Me.Controls.Add(Me.txtUnit_code)
        Me.Controls.Add(Me.lblUnit_description)
        Me.Controls.Add(Me.lblUnit_code)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucAdmin_human_worker_resources"
        Me.Size = New System.Drawing.Size(482, 407)
        CType(Me.gcUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUnits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtUnit_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUnit_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUnit_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUnit_code As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_lines As System.ComponentModel.BackgroundWorker
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSetup As DevExpress.XtraEditors.LabelControl
End Class
