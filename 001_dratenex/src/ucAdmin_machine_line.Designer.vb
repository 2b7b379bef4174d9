<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_machine_line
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_machine_line))
        Me.gcLines = New DevExpress.XtraGrid.GridControl()
        Me.gvLines = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblLine_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblLine_no = New DevExpress.XtraEditors.LabelControl()
        Me.txtLine_no = New DevExpress.XtraEditors.TextEdit()
        Me.txtLine_description = New DevExpress.XtraEditors.TextEdit()
        Me.bgwLoad_lines = New System.ComponentModel.BackgroundWorker()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        CType(Me.gcLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine_description.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcLines
        '
        Me.gcLines.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcLines.Location = New System.Drawing.Point(0, 102)
        Me.gcLines.MainView = Me.gvLines
        Me.gcLines.Name = "gcLines"
        Me.gcLines.Size = New System.Drawing.Size(526, 267)
        Me.gcLines.TabIndex = 0
        Me.gcLines.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLines})
        '
        'gvLines
        '
        Me.gvLines.GridControl = Me.gcLines
        Me.gvLines.Name = "gvLines"
        Me.gvLines.OptionsBehavior.Editable = False
        Me.gvLines.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(286, 375)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 16
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(205, 375)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 17
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(367, 375)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 15
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(448, 375)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 18
        Me.btnCreate.Text = "Create"
        '
        'lblLine_description
        '
        Me.lblLine_description.Location = New System.Drawing.Point(10, 77)
        Me.lblLine_description.Name = "lblLine_description"
        Me.lblLine_description.Size = New System.Drawing.Size(74, 13)
        Me.lblLine_description.TabIndex = 187
        Me.lblLine_description.Text = "Line description"
        '
        'lblLine_no
        '
        Me.lblLine_no.Location = New System.Drawing.Point(10, 53)
        Me.lblLine_no.Name = "lblLine_no"
        Me.lblLine_no.Size = New System.Drawing.Size(34, 13)
        Me.lblLine_no.TabIndex = 186
        Me.lblLine_no.Text = "Line no"
        '
        'txtLine_no
        '
        Me.txtLine_no.Location = New System.Drawing.Point(125, 50)
        Me.txtLine_no.Name = "txtLine_no"
        Me.txtLine_no.Size = New System.Drawing.Size(259, 20)
        Me.txtLine_no.TabIndex = 188
        '
        'txtLine_description
        '
        Me.txtLine_description.Location = New System.Drawing.Point(125, 76)
        Me.txtLine_description.Name = "txtLine_description"
        Me.txtLine_description.Size = New System.Drawing.Size(259, 20)
        Me.txtLine_description.TabIndex = 189
        '
        'bgwLoad_lines
        '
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
        Me.gpbHeader.Size = New System.Drawing.Size(520, 41)
        Me.gpbHeader.TabIndex = 190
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
        Me.lblHeader.Text = "Line"
        '
        'ucAdmin_machine_line
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.txtLine_description)
        Me.Controls.Add(Me.txtLine_no)
        Me.Controls.Add(Me.lblLine_description)
        Me.Controls.Add(Me.lblLine_no)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gcLines)
        Me.Name = "ucAdmin_machine_line"
        Me.Size = New System.Drawing.Size(526, 401)
        CType(Me.gcLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine_description.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcLines As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLines As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblLine_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLine_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLine_no As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLine_description As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bgwLoad_lines As System.ComponentModel.BackgroundWorker
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
End Class
