<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_unit_types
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_unit_types))
        Me.gcUnits = New DevExpress.XtraGrid.GridControl()
        Me.gvUnits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtUnit_description = New DevExpress.XtraEditors.TextEdit()
        Me.txtUnit_code = New DevExpress.XtraEditors.TextEdit()
        Me.lblResource_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblResourceID = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_lines = New System.ComponentModel.BackgroundWorker()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.ceIs_integer = New DevExpress.XtraEditors.CheckEdit()
        Me.lblIs_integer = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gcUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit_code.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIs_integer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcUnits
        '
        Me.gcUnits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcUnits.Location = New System.Drawing.Point(0, 127)
        Me.gcUnits.MainView = Me.gvUnits
        Me.gcUnits.Name = "gcUnits"
        Me.gcUnits.Size = New System.Drawing.Size(392, 248)
        Me.gcUnits.TabIndex = 191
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
        Me.txtUnit_description.Location = New System.Drawing.Point(88, 76)
        Me.txtUnit_description.Name = "txtUnit_description"
        Me.txtUnit_description.Properties.MaxLength = 500
        Me.txtUnit_description.Size = New System.Drawing.Size(294, 20)
        Me.txtUnit_description.TabIndex = 199
        '
        'txtUnit_code
        '
        Me.txtUnit_code.Location = New System.Drawing.Point(88, 50)
        Me.txtUnit_code.Name = "txtUnit_code"
        Me.txtUnit_code.Properties.MaxLength = 50
        Me.txtUnit_code.Size = New System.Drawing.Size(294, 20)
        Me.txtUnit_code.TabIndex = 198
        '
        'lblResource_description
        '
        Me.lblResource_description.Location = New System.Drawing.Point(10, 77)
        Me.lblResource_description.Name = "lblResource_description"
        Me.lblResource_description.Size = New System.Drawing.Size(52, 13)
        Me.lblResource_description.TabIndex = 197
        Me.lblResource_description.Text = "description"
        '
        'lblResourceID
        '
        Me.lblResourceID.Location = New System.Drawing.Point(10, 53)
        Me.lblResourceID.Name = "lblResourceID"
        Me.lblResourceID.Size = New System.Drawing.Size(53, 13)
        Me.lblResourceID.TabIndex = 196
        Me.lblResourceID.Text = "resource id"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(155, 381)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 193
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(74, 381)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 194
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(236, 381)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 192
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(317, 381)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 195
        Me.btnCreate.Text = "Create"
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
        Me.gpbHeader.Size = New System.Drawing.Size(389, 41)
        Me.gpbHeader.TabIndex = 200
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
        Me.lblHeader.Text = "enheter"
        '
        'ceIs_integer
        '
        Me.ceIs_integer.Location = New System.Drawing.Point(88, 101)
        Me.ceIs_integer.Name = "ceIs_integer"
        Me.ceIs_integer.Properties.Caption = ""
        Me.ceIs_integer.Size = New System.Drawing.Size(75, 20)
        Me.ceIs_integer.TabIndex = 201
        '
        'lblIs_integer
        '
        Me.lblIs_integer.Location = New System.Drawing.Point(11, 104)
        Me.lblIs_integer.Name = "lblIs_integer"
        Me.lblIs_integer.Size = New System.Drawing.Size(52, 13)
        Me.lblIs_integer.TabIndex = 202
        Me.lblIs_integer.Text = "description"
        '
        'ucAdmin_unit_types
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblIs_integer)
        Me.Controls.Add(Me.ceIs_integer)
        Me.Controls.Add(Me.gcUnits)
        Me.Controls.Add(Me.txtUnit_description)
        Me.Controls.Add(Me.txtUnit_code)
        Me.Controls.Add(Me.lblResource_description)
        Me.Controls.Add(Me.lblResourceID)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucAdmin_unit_types"
        Me.Size = New System.Drawing.Size(395, 407)
        CType(Me.gcUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit_code.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIs_integer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents gcUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUnits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtUnit_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUnit_code As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblResource_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblResourceID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_lines As System.ComponentModel.BackgroundWorker
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents ceIs_integer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblIs_integer As DevExpress.XtraEditors.LabelControl
End Class
