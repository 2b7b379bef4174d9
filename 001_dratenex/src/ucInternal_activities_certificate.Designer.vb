<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_certificate
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Component overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activities_certificate))
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.gvCertificate = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcCertificate = New DevExpress.XtraGrid.GridControl()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.txtCertificate_id = New DevExpress.XtraEditors.TextEdit()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblCertificate_id = New DevExpress.XtraEditors.LabelControl()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.lblHeader_certificate = New System.Windows.Forms.Label()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblDescription = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatafield1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDatafield3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDatafield2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatafield1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatafield2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatafield3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblDatafield4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatafield4 = New DevExpress.XtraEditors.TextEdit()
        Me.cmbPart_no = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPart_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtDatafield5 = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatafield5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gvCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCertificate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCertificate_id.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.txtDatafield1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatafield3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatafield2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatafield4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPart_no.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPart_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatafield5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(606, 482)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 11
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(525, 482)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 10
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(687, 482)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "Delete"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(768, 482)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 13
        Me.btnCreate.Text = "Create"
        '
        'gvCertificate
        '
        Me.gvCertificate.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvCertificate.Appearance.OddRow.Options.UseBackColor = True
        Me.gvCertificate.GridControl = Me.gcCertificate
        Me.gvCertificate.Name = "gvCertificate"
        Me.gvCertificate.OptionsBehavior.Editable = False
        Me.gvCertificate.OptionsView.EnableAppearanceOddRow = True
        Me.gvCertificate.OptionsView.ShowGroupPanel = False
        '
        'gcCertificate
        '
        Me.gcCertificate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcCertificate.Location = New System.Drawing.Point(3, 190)
        Me.gcCertificate.MainView = Me.gvCertificate
        Me.gcCertificate.Name = "gcCertificate"
        Me.gcCertificate.Size = New System.Drawing.Size(839, 286)
        Me.gcCertificate.TabIndex = 250
        Me.gcCertificate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvCertificate})
        '
        'lblPart_type
        '
        Me.lblPart_type.Location = New System.Drawing.Point(18, 141)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(45, 13)
        Me.lblPart_type.TabIndex = 249
        Me.lblPart_type.Text = "Part type"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(123, 86)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(253, 20)
        Me.txtDescription.TabIndex = 2
        '
        'txtCertificate_id
        '
        Me.txtCertificate_id.Location = New System.Drawing.Point(123, 60)
        Me.txtCertificate_id.Name = "txtCertificate_id"
        Me.txtCertificate_id.Size = New System.Drawing.Size(253, 20)
        Me.txtCertificate_id.TabIndex = 1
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
        'lblCertificate_id
        '
        Me.lblCertificate_id.Location = New System.Drawing.Point(18, 63)
        Me.lblCertificate_id.Name = "lblCertificate_id"
        Me.lblCertificate_id.Size = New System.Drawing.Size(61, 13)
        Me.lblCertificate_id.TabIndex = 244
        Me.lblCertificate_id.Text = "Certificate id"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader_certificate)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 243
        Me.gpbHeader.TabStop = False
        '
        'lblHeader_certificate
        '
        Me.lblHeader_certificate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader_certificate.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader_certificate.Name = "lblHeader_certificate"
        Me.lblHeader_certificate.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader_certificate.TabIndex = 0
        Me.lblHeader_certificate.Text = "Certificate"
        '
        'lblPart_no
        '
        Me.lblPart_no.Location = New System.Drawing.Point(18, 115)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(35, 13)
        Me.lblPart_no.TabIndex = 248
        Me.lblPart_no.Text = "Part no"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(18, 89)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(53, 13)
        Me.lblDescription.TabIndex = 245
        Me.lblDescription.Text = "Description"
        '
        'txtDatafield1
        '
        Me.txtDatafield1.Location = New System.Drawing.Point(502, 60)
        Me.txtDatafield1.Name = "txtDatafield1"
        Me.txtDatafield1.Properties.MaxLength = 30
        Me.txtDatafield1.Size = New System.Drawing.Size(253, 20)
        Me.txtDatafield1.TabIndex = 5
        '
        'txtDatafield3
        '
        Me.txtDatafield3.Location = New System.Drawing.Point(502, 112)
        Me.txtDatafield3.Name = "txtDatafield3"
        Me.txtDatafield3.Properties.MaxLength = 30
        Me.txtDatafield3.Size = New System.Drawing.Size(253, 20)
        Me.txtDatafield3.TabIndex = 7
        '
        'txtDatafield2
        '
        Me.txtDatafield2.Location = New System.Drawing.Point(502, 86)
        Me.txtDatafield2.Name = "txtDatafield2"
        Me.txtDatafield2.Properties.MaxLength = 30
        Me.txtDatafield2.Size = New System.Drawing.Size(253, 20)
        Me.txtDatafield2.TabIndex = 6
        '
        'lblDatafield1
        '
        Me.lblDatafield1.Location = New System.Drawing.Point(404, 63)
        Me.lblDatafield1.Name = "lblDatafield1"
        Me.lblDatafield1.Size = New System.Drawing.Size(39, 13)
        Me.lblDatafield1.TabIndex = 256
        Me.lblDatafield1.Text = "Övrigt 1"
        '
        'lblDatafield2
        '
        Me.lblDatafield2.Location = New System.Drawing.Point(404, 89)
        Me.lblDatafield2.Name = "lblDatafield2"
        Me.lblDatafield2.Size = New System.Drawing.Size(39, 13)
        Me.lblDatafield2.TabIndex = 257
        Me.lblDatafield2.Text = "Övrigt 2"
        '
        'lblDatafield3
        '
        Me.lblDatafield3.Location = New System.Drawing.Point(404, 115)
        Me.lblDatafield3.Name = "lblDatafield3"
        Me.lblDatafield3.Size = New System.Drawing.Size(39, 13)
        Me.lblDatafield3.TabIndex = 258
        Me.lblDatafield3.Text = "Övrigt 3"
        '
        'lblDatafield4
        '
        Me.lblDatafield4.Location = New System.Drawing.Point(404, 141)
        Me.lblDatafield4.Name = "lblDatafield4"
        Me.lblDatafield4.Size = New System.Drawing.Size(39, 13)
        Me.lblDatafield4.TabIndex = 259
        Me.lblDatafield4.Text = "Övrigt 4"
        '
        'txtDatafield4
        '
        Me.txtDatafield4.Location = New System.Drawing.Point(502, 138)
        Me.txtDatafield4.Name = "txtDatafield4"
        Me.txtDatafield4.Properties.MaxLength = 30
        Me.txtDatafield4.Size = New System.Drawing.Size(253, 20)
        Me.txtDatafield4.TabIndex = 8
        '
        'cmbPart_no
        '
        Me.cmbPart_no.Location = New System.Drawing.Point(123, 112)
        Me.cmbPart_no.Name = "cmbPart_no"
        Me.cmbPart_no.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPart_no.Size = New System.Drawing.Size(253, 20)
        Me.cmbPart_no.TabIndex = 3
        '
        'cmbPart_type
        '
        Me.cmbPart_type.Location = New System.Drawing.Point(123, 138)
        Me.cmbPart_type.Name = "cmbPart_type"
        Me.cmbPart_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPart_type.Size = New System.Drawing.Size(253, 20)
        Me.cmbPart_type.TabIndex = 4
        '
        'txtDatafield5
        '
        Me.txtDatafield5.Location = New System.Drawing.Point(502, 164)
        Me.txtDatafield5.Name = "txtDatafield5"
        Me.txtDatafield5.Properties.MaxLength = 30
        Me.txtDatafield5.Size = New System.Drawing.Size(253, 20)
        Me.txtDatafield5.TabIndex = 9
        '
        'lblDatafield5
        '
        Me.lblDatafield5.Location = New System.Drawing.Point(404, 167)
        Me.lblDatafield5.Name = "lblDatafield5"
        Me.lblDatafield5.Size = New System.Drawing.Size(39, 13)
        Me.lblDatafield5.TabIndex = 261
        Me.lblDatafield5.Text = "Övrigt 5"
        '
        'ucInternal_activities_certificate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtDatafield5)
        Me.Controls.Add(Me.lblDatafield5)
        Me.Controls.Add(Me.cmbPart_type)
        Me.Controls.Add(Me.cmbPart_no)
        Me.Controls.Add(Me.txtDatafield4)
        Me.Controls.Add(Me.lblDatafield4)
        Me.Controls.Add(Me.lblDatafield3)
        Me.Controls.Add(Me.lblDatafield2)
        Me.Controls.Add(Me.lblDatafield1)
        Me.Controls.Add(Me.txtDatafield2)
        Me.Controls.Add(Me.txtDatafield3)
        Me.Controls.Add(Me.txtDatafield1)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gcCertificate)
        Me.Controls.Add(Me.lblPart_type)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtCertificate_id)
        Me.Controls.Add(Me.lblCertificate_id)
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.lblPart_no)
        Me.Controls.Add(Me.lblDescription)
        Me.Name = "ucInternal_activities_certificate"
        Me.Size = New System.Drawing.Size(847, 508)
        CType(Me.gvCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCertificate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertificate_id.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.txtDatafield1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatafield3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatafield2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatafield4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPart_no.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPart_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatafield5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvCertificate As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcCertificate As DevExpress.XtraGrid.GridControl
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCertificate_id As DevExpress.XtraEditors.TextEdit
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblCertificate_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents lblHeader_certificate As System.Windows.Forms.Label
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatafield1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDatafield3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDatafield2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatafield1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatafield2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatafield3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDatafield4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDatafield4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbPart_no As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPart_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtDatafield5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatafield5 As DevExpress.XtraEditors.LabelControl

End Class
