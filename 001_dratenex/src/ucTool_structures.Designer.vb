<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTool_structures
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTool_structures))
        Me.gcTool_structures = New DevExpress.XtraGrid.GridControl()
        Me.gvTool_structures = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.cmbMother = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbChild = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMother = New DevExpress.XtraEditors.LabelControl()
        Me.lblChild = New DevExpress.XtraEditors.LabelControl()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoader = New System.ComponentModel.BackgroundWorker()
        Me.cbxShow_selected_mother = New DevExpress.XtraEditors.CheckEdit()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        CType(Me.gcTool_structures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTool_structures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMother.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbChild.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxShow_selected_mother.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcTool_structures
        '
        Me.gcTool_structures.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTool_structures.Location = New System.Drawing.Point(3, 99)
        Me.gcTool_structures.MainView = Me.gvTool_structures
        Me.gcTool_structures.Name = "gcTool_structures"
        Me.gcTool_structures.Size = New System.Drawing.Size(772, 386)
        Me.gcTool_structures.TabIndex = 0
        Me.gcTool_structures.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTool_structures})
        '
        'gvTool_structures
        '
        Me.gvTool_structures.GridControl = Me.gcTool_structures
        Me.gvTool_structures.Name = "gvTool_structures"
        Me.gvTool_structures.OptionsBehavior.Editable = False
        Me.gvTool_structures.OptionsView.ShowGroupPanel = False
        '
        'cmbMother
        '
        Me.cmbMother.Location = New System.Drawing.Point(75, 47)
        Me.cmbMother.Name = "cmbMother"
        Me.cmbMother.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMother.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMother.Size = New System.Drawing.Size(330, 20)
        Me.cmbMother.TabIndex = 1
        '
        'cmbChild
        '
        Me.cmbChild.Location = New System.Drawing.Point(75, 73)
        Me.cmbChild.Name = "cmbChild"
        Me.cmbChild.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbChild.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbChild.Size = New System.Drawing.Size(330, 20)
        Me.cmbChild.TabIndex = 2
        '
        'lblMother
        '
        Me.lblMother.Location = New System.Drawing.Point(3, 50)
        Me.lblMother.Name = "lblMother"
        Me.lblMother.Size = New System.Drawing.Size(34, 13)
        Me.lblMother.TabIndex = 3
        Me.lblMother.Text = "Mother"
        '
        'lblChild
        '
        Me.lblChild.Location = New System.Drawing.Point(3, 76)
        Me.lblChild.Name = "lblChild"
        Me.lblChild.Size = New System.Drawing.Size(23, 13)
        Me.lblChild.TabIndex = 4
        Me.lblChild.Text = "Child"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(700, 491)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 5
        Me.btnCreate.Text = "Create"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(619, 491)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'bgwLoader
        '
        '
        'cbxShow_selected_mother
        '
        Me.cbxShow_selected_mother.Location = New System.Drawing.Point(411, 48)
        Me.cbxShow_selected_mother.Name = "cbxShow_selected_mother"
        Me.cbxShow_selected_mother.Properties.Caption = "show children"
        Me.cbxShow_selected_mother.Size = New System.Drawing.Size(364, 19)
        Me.cbxShow_selected_mother.TabIndex = 7
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(7, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(768, 41)
        Me.gpbHeader.TabIndex = 157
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
        'ucTool_structures
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.cbxShow_selected_mother)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.lblChild)
        Me.Controls.Add(Me.lblMother)
        Me.Controls.Add(Me.cmbChild)
        Me.Controls.Add(Me.cmbMother)
        Me.Controls.Add(Me.gcTool_structures)
        Me.Name = "ucTool_structures"
        Me.Size = New System.Drawing.Size(778, 517)
        CType(Me.gcTool_structures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTool_structures, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMother.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbChild.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxShow_selected_mother.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcTool_structures As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTool_structures As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmbMother As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbChild As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblMother As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblChild As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoader As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbxShow_selected_mother As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblHeader As Label
End Class
