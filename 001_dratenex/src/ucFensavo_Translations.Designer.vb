<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavo_Translations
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
        Me.gpbeTouch_printers_head = New System.Windows.Forms.GroupBox()
        Me.picTitle = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.cmbLanguage_from = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblFrom_language = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo_language = New DevExpress.XtraEditors.LabelControl()
        Me.cmbLanguage_to = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.gcTranslations = New DevExpress.XtraGrid.GridControl()
        Me.gvTranslations = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTranslate_all = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLanguages = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_grid = New System.ComponentModel.BackgroundWorker()
        Me.cbxFilter_translated = New DevExpress.XtraEditors.CheckEdit()
        Me.tmrUpdate_translation = New System.Windows.Forms.Timer(Me.components)
        Me.gpbeTouch_printers_head.SuspendLayout()
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLanguage_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLanguage_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcTranslations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTranslations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFilter_translated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbeTouch_printers_head
        '
        Me.gpbeTouch_printers_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbeTouch_printers_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbeTouch_printers_head.Controls.Add(Me.picTitle)
        Me.gpbeTouch_printers_head.Controls.Add(Me.lblTitle)
        Me.gpbeTouch_printers_head.Location = New System.Drawing.Point(3, 3)
        Me.gpbeTouch_printers_head.Name = "gpbeTouch_printers_head"
        Me.gpbeTouch_printers_head.Size = New System.Drawing.Size(633, 35)
        Me.gpbeTouch_printers_head.TabIndex = 76
        Me.gpbeTouch_printers_head.TabStop = False
        '
        'picTitle
        '
        Me.picTitle.Image = My.Resources.Resources.symbol_questionmark
        Me.picTitle.Location = New System.Drawing.Point(4, 10)
        Me.picTitle.Name = "picTitle"
        Me.picTitle.Size = New System.Drawing.Size(24, 25)
        Me.picTitle.TabIndex = 1
        Me.picTitle.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(34, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(460, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Translations"
        '
        'cmbLanguage_from
        '
        Me.cmbLanguage_from.Location = New System.Drawing.Point(88, 44)
        Me.cmbLanguage_from.Name = "cmbLanguage_from"
        Me.cmbLanguage_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLanguage_from.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLanguage_from.Size = New System.Drawing.Size(152, 20)
        Me.cmbLanguage_from.TabIndex = 77
        '
        'lblFrom_language
        '
        Me.lblFrom_language.Location = New System.Drawing.Point(11, 47)
        Me.lblFrom_language.Name = "lblFrom_language"
        Me.lblFrom_language.Size = New System.Drawing.Size(71, 13)
        Me.lblFrom_language.TabIndex = 78
        Me.lblFrom_language.Text = "From language"
        '
        'lblTo_language
        '
        Me.lblTo_language.Location = New System.Drawing.Point(258, 47)
        Me.lblTo_language.Name = "lblTo_language"
        Me.lblTo_language.Size = New System.Drawing.Size(59, 13)
        Me.lblTo_language.TabIndex = 80
        Me.lblTo_language.Text = "To language"
        '
        'cmbLanguage_to
        '
        Me.cmbLanguage_to.Location = New System.Drawing.Point(323, 44)
        Me.cmbLanguage_to.Name = "cmbLanguage_to"
        Me.cmbLanguage_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbLanguage_to.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLanguage_to.Size = New System.Drawing.Size(152, 20)
        Me.cmbLanguage_to.TabIndex = 79
        '
        'gcTranslations
        '
        Me.gcTranslations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTranslations.Location = New System.Drawing.Point(3, 70)
        Me.gcTranslations.MainView = Me.gvTranslations
        Me.gcTranslations.Name = "gcTranslations"
        Me.gcTranslations.Size = New System.Drawing.Size(633, 283)
        Me.gcTranslations.TabIndex = 81
        Me.gcTranslations.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTranslations})
        '
        'gvTranslations
        '
        Me.gvTranslations.GridControl = Me.gcTranslations
        Me.gvTranslations.Name = "gvTranslations"
        Me.gvTranslations.OptionsView.ShowGroupPanel = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(561, 359)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 82
        Me.btnUpdate.Text = "Update"
        '
        'btnTranslate_all
        '
        Me.btnTranslate_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTranslate_all.Location = New System.Drawing.Point(480, 359)
        Me.btnTranslate_all.Name = "btnTranslate_all"
        Me.btnTranslate_all.Size = New System.Drawing.Size(75, 23)
        Me.btnTranslate_all.TabIndex = 83
        Me.btnTranslate_all.Text = "Translate all"
        '
        'bgwLanguages
        '
        '
        'bgwLoad_grid
        '
        '
        'cbxFilter_translated
        '
        Me.cbxFilter_translated.Location = New System.Drawing.Point(481, 44)
        Me.cbxFilter_translated.Name = "cbxFilter_translated"
        Me.cbxFilter_translated.Properties.Caption = ""
        Me.cbxFilter_translated.Size = New System.Drawing.Size(18, 19)
        Me.cbxFilter_translated.TabIndex = 84
        '
        'tmrUpdate_translation
        '
        Me.tmrUpdate_translation.Interval = 500
        '
        'ucFensavo_Translations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cbxFilter_translated)
        Me.Controls.Add(Me.btnTranslate_all)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.gcTranslations)
        Me.Controls.Add(Me.lblTo_language)
        Me.Controls.Add(Me.cmbLanguage_to)
        Me.Controls.Add(Me.lblFrom_language)
        Me.Controls.Add(Me.cmbLanguage_from)
        Me.Controls.Add(Me.gpbeTouch_printers_head)
        Me.Name = "ucFensavo_Translations"
        Me.Size = New System.Drawing.Size(639, 385)
        Me.gpbeTouch_printers_head.ResumeLayout(False)
        CType(Me.picTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLanguage_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLanguage_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcTranslations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTranslations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFilter_translated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gpbeTouch_printers_head As GroupBox
    Friend WithEvents picTitle As PictureBox
    Friend WithEvents lblTitle As Label
    Friend WithEvents cmbLanguage_from As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFrom_language As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo_language As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbLanguage_to As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents gcTranslations As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTranslations As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTranslate_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLanguages As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwLoad_grid As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbxFilter_translated As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tmrUpdate_translation As Timer
End Class
