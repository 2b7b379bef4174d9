<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucAdmin_BELVOZA_date_codes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_BELVOZA_date_codes))
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblYear_bosch = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit_bosch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate_bosch = New DevExpress.XtraEditors.SimpleButton()
        Me.gcBELVOZA_date_codes_bosch = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvBELVOZA_date_codes_bosch = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblMonth = New DevExpress.XtraEditors.LabelControl()
        Me.btnCreate_bosch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDel_bosch = New DevExpress.XtraEditors.SimpleButton()
        Me.txtYear_bosch = New DevExpress.XtraEditors.TextEdit()
        Me.txtCode_bosch = New DevExpress.XtraEditors.TextEdit()
        Me.lblCode_bosch = New DevExpress.XtraEditors.LabelControl()
        Me.txtMonth_bosch = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblYear = New DevExpress.XtraEditors.LabelControl()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.gcBELVOZA_date_codes = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gvBELVOZA_data_codes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblCode = New DevExpress.XtraEditors.LabelControl()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.txtYear = New DevExpress.XtraEditors.TextEdit()
        Me.txtCode = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.gcBELVOZA_date_codes_bosch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBELVOZA_date_codes_bosch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear_bosch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode_bosch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonth_bosch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.gcBELVOZA_date_codes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBELVOZA_data_codes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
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
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 243
        Me.gpbHeader.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Date codes"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtMonth_bosch)
        Me.XtraTabPage2.Controls.Add(Me.lblCode_bosch)
        Me.XtraTabPage2.Controls.Add(Me.txtCode_bosch)
        Me.XtraTabPage2.Controls.Add(Me.txtYear_bosch)
        Me.XtraTabPage2.Controls.Add(Me.btnDel_bosch)
        Me.XtraTabPage2.Controls.Add(Me.btnCreate_bosch)
        Me.XtraTabPage2.Controls.Add(Me.lblMonth)
        Me.XtraTabPage2.Controls.Add(Me.gcBELVOZA_date_codes_bosch)
        Me.XtraTabPage2.Controls.Add(Me.btnUpdate_bosch)
        Me.XtraTabPage2.Controls.Add(Me.btnEdit_bosch)
        Me.XtraTabPage2.Controls.Add(Me.lblYear_bosch)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(845, 433)
        Me.XtraTabPage2.Text = "Bosch"
        '
        'lblYear_bosch
        '
        Me.lblYear_bosch.Location = New System.Drawing.Point(20, 17)
        Me.lblYear_bosch.Name = "lblYear_bosch"
        Me.lblYear_bosch.Size = New System.Drawing.Size(22, 13)
        Me.lblYear_bosch.TabIndex = 270
        Me.lblYear_bosch.Text = "Year"
        '
        'btnEdit_bosch
        '
        Me.btnEdit_bosch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit_bosch.Location = New System.Drawing.Point(605, 407)
        Me.btnEdit_bosch.Name = "btnEdit_bosch"
        Me.btnEdit_bosch.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit_bosch.TabIndex = 277
        Me.btnEdit_bosch.Text = "Edit"
        '
        'btnUpdate_bosch
        '
        Me.btnUpdate_bosch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate_bosch.Location = New System.Drawing.Point(686, 407)
        Me.btnUpdate_bosch.Name = "btnUpdate_bosch"
        Me.btnUpdate_bosch.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate_bosch.TabIndex = 278
        Me.btnUpdate_bosch.Text = "Update"
        '
        'gcBELVOZA_date_codes_bosch
        '
        Me.gcBELVOZA_date_codes_bosch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcBELVOZA_date_codes_bosch.Location = New System.Drawing.Point(3, 73)
        Me.gcBELVOZA_date_codes_bosch.MainView = Me.gvBELVOZA_date_codes_bosch
        Me.gcBELVOZA_date_codes_bosch.Name = "gcBELVOZA_date_codes_bosch"
        Me.gcBELVOZA_date_codes_bosch.Size = New System.Drawing.Size(839, 328)
        Me.gcBELVOZA_date_codes_bosch.TabIndex = 275
        Me.gcBELVOZA_date_codes_bosch.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBELVOZA_date_codes_bosch})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gcBELVOZA_date_codes_bosch
        Me.GridView1.Name = "GridView1"
        '
        'gvBELVOZA_date_codes_bosch
        '
        Me.gvBELVOZA_date_codes_bosch.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvBELVOZA_date_codes_bosch.Appearance.OddRow.Options.UseBackColor = True
        Me.gvBELVOZA_date_codes_bosch.GridControl = Me.gcBELVOZA_date_codes_bosch
        Me.gvBELVOZA_date_codes_bosch.Name = "gvBELVOZA_date_codes_bosch"
        Me.gvBELVOZA_date_codes_bosch.OptionsBehavior.Editable = False
        Me.gvBELVOZA_date_codes_bosch.OptionsView.EnableAppearanceOddRow = True
        Me.gvBELVOZA_date_codes_bosch.OptionsView.ShowGroupPanel = False
        '
        'lblMonth
        '
        Me.lblMonth.Location = New System.Drawing.Point(20, 43)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(30, 13)
        Me.lblMonth.TabIndex = 271
        Me.lblMonth.Text = "Month"
        '
        'btnCreate_bosch
        '
        Me.btnCreate_bosch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate_bosch.Location = New System.Drawing.Point(767, 407)
        Me.btnCreate_bosch.Name = "btnCreate_bosch"
        Me.btnCreate_bosch.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate_bosch.TabIndex = 279
        Me.btnCreate_bosch.Text = "Create"
        '
        'btnDel_bosch
        '
        Me.btnDel_bosch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDel_bosch.Location = New System.Drawing.Point(524, 407)
        Me.btnDel_bosch.Name = "btnDel_bosch"
        Me.btnDel_bosch.Size = New System.Drawing.Size(75, 23)
        Me.btnDel_bosch.TabIndex = 276
        Me.btnDel_bosch.Text = "Delete"
        '
        'txtYear_bosch
        '
        Me.txtYear_bosch.Location = New System.Drawing.Point(122, 14)
        Me.txtYear_bosch.Name = "txtYear_bosch"
        Me.txtYear_bosch.Properties.MaxLength = 4
        Me.txtYear_bosch.Size = New System.Drawing.Size(253, 20)
        Me.txtYear_bosch.TabIndex = 273
        '
        'txtCode_bosch
        '
        Me.txtCode_bosch.Location = New System.Drawing.Point(501, 14)
        Me.txtCode_bosch.Name = "txtCode_bosch"
        Me.txtCode_bosch.Size = New System.Drawing.Size(253, 20)
        Me.txtCode_bosch.TabIndex = 272
        '
        'lblCode_bosch
        '
        Me.lblCode_bosch.Location = New System.Drawing.Point(404, 17)
        Me.lblCode_bosch.Name = "lblCode_bosch"
        Me.lblCode_bosch.Size = New System.Drawing.Size(25, 13)
        Me.lblCode_bosch.TabIndex = 274
        Me.lblCode_bosch.Text = "Code"
        '
        'txtMonth_bosch
        '
        Me.txtMonth_bosch.Location = New System.Drawing.Point(122, 40)
        Me.txtMonth_bosch.Name = "txtMonth_bosch"
        Me.txtMonth_bosch.Properties.MaxLength = 2
        Me.txtMonth_bosch.Size = New System.Drawing.Size(253, 20)
        Me.txtMonth_bosch.TabIndex = 280
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.txtCode)
        Me.XtraTabPage1.Controls.Add(Me.txtYear)
        Me.XtraTabPage1.Controls.Add(Me.btnDelete)
        Me.XtraTabPage1.Controls.Add(Me.btnCreate)
        Me.XtraTabPage1.Controls.Add(Me.lblCode)
        Me.XtraTabPage1.Controls.Add(Me.gcBELVOZA_date_codes)
        Me.XtraTabPage1.Controls.Add(Me.btnUpdate)
        Me.XtraTabPage1.Controls.Add(Me.btnEdit)
        Me.XtraTabPage1.Controls.Add(Me.lblYear)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(845, 433)
        Me.XtraTabPage1.Text = "Standard"
        '
        'lblYear
        '
        Me.lblYear.Location = New System.Drawing.Point(20, 17)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(22, 13)
        Me.lblYear.TabIndex = 258
        Me.lblYear.Text = "Year"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(605, 407)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 266
        Me.btnEdit.Text = "Edit"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(686, 407)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 267
        Me.btnUpdate.Text = "Update"
        '
        'gcBELVOZA_date_codes
        '
        Me.gcBELVOZA_date_codes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcBELVOZA_date_codes.Location = New System.Drawing.Point(3, 73)
        Me.gcBELVOZA_date_codes.MainView = Me.gvBELVOZA_data_codes
        Me.gcBELVOZA_date_codes.Name = "gcBELVOZA_date_codes"
        Me.gcBELVOZA_date_codes.Size = New System.Drawing.Size(839, 328)
        Me.gcBELVOZA_date_codes.TabIndex = 264
        Me.gcBELVOZA_date_codes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBELVOZA_data_codes})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcBELVOZA_date_codes
        Me.GridView2.Name = "GridView2"
        '
        'gvBELVOZA_data_codes
        '
        Me.gvBELVOZA_data_codes.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvBELVOZA_data_codes.Appearance.OddRow.Options.UseBackColor = True
        Me.gvBELVOZA_data_codes.GridControl = Me.gcBELVOZA_date_codes
        Me.gvBELVOZA_data_codes.Name = "gvBELVOZA_data_codes"
        Me.gvBELVOZA_data_codes.OptionsBehavior.Editable = False
        Me.gvBELVOZA_data_codes.OptionsView.EnableAppearanceOddRow = True
        Me.gvBELVOZA_data_codes.OptionsView.ShowGroupPanel = False
        '
        'lblCode
        '
        Me.lblCode.Location = New System.Drawing.Point(20, 43)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(25, 13)
        Me.lblCode.TabIndex = 259
        Me.lblCode.Text = "Code"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(767, 407)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 268
        Me.btnCreate.Text = "Create"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(524, 407)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 265
        Me.btnDelete.Text = "Delete"
        '
        'txtYear
        '
        Me.txtYear.Location = New System.Drawing.Point(122, 14)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Properties.MaxLength = 4
        Me.txtYear.Size = New System.Drawing.Size(253, 20)
        Me.txtYear.TabIndex = 261
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(122, 40)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(253, 20)
        Me.txtCode.TabIndex = 269
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(847, 458)
        Me.XtraTabControl1.TabIndex = 257
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'ucAdmin_BELVOZA_date_codes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucAdmin_BELVOZA_date_codes"
        Me.Size = New System.Drawing.Size(847, 508)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.gcBELVOZA_date_codes_bosch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBELVOZA_date_codes_bosch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear_bosch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode_bosch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonth_bosch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.gcBELVOZA_date_codes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBELVOZA_data_codes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picParts As PictureBox
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtMonth_bosch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCode_bosch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCode_bosch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtYear_bosch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnDel_bosch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate_bosch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMonth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcBELVOZA_date_codes_bosch As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBELVOZA_date_codes_bosch As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUpdate_bosch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit_bosch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblYear_bosch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcBELVOZA_date_codes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBELVOZA_data_codes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblYear As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
End Class
