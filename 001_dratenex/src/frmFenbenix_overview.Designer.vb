<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFenbenix_overview
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFenbenix_overview))
        Me.gpcSearch_group = New DevExpress.XtraEditors.GroupControl()
        Me.tblpSearch = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.deFrom_date = New DevExpress.XtraEditors.DateEdit()
        Me.deTo_date = New DevExpress.XtraEditors.DateEdit()
        Me.cbxMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblFrom_date = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo_date = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.rgRadio = New DevExpress.XtraEditors.RadioGroup()
        Me.bgwLoad_machines = New System.ComponentModel.BackgroundWorker()
        Me.bgwSearch = New System.ComponentModel.BackgroundWorker()
        Me.gpcResult = New DevExpress.XtraEditors.GroupControl()
        Me.gcResult = New DevExpress.XtraGrid.GridControl()
        Me.gvResult = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gpcSearch_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcSearch_group.SuspendLayout()
        Me.tblpSearch.SuspendLayout()
        CType(Me.deFrom_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFrom_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTo_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTo_date.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgRadio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpcResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpcResult.SuspendLayout()
        CType(Me.gcResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpcSearch_group
        '
        Me.gpcSearch_group.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpcSearch_group.Controls.Add(Me.tblpSearch)
        Me.gpcSearch_group.Location = New System.Drawing.Point(12, 12)
        Me.gpcSearch_group.Name = "gpcSearch_group"
        Me.gpcSearch_group.Size = New System.Drawing.Size(984, 90)
        Me.gpcSearch_group.TabIndex = 0
        Me.gpcSearch_group.Text = "Sök"
        '
        'tblpSearch
        '
        Me.tblpSearch.ColumnCount = 7
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpSearch.Controls.Add(Me.btnSearch, 6, 0)
        Me.tblpSearch.Controls.Add(Me.deFrom_date, 1, 0)
        Me.tblpSearch.Controls.Add(Me.deTo_date, 3, 0)
        Me.tblpSearch.Controls.Add(Me.cbxMachine, 5, 0)
        Me.tblpSearch.Controls.Add(Me.lblFrom_date, 0, 0)
        Me.tblpSearch.Controls.Add(Me.lblTo_date, 2, 0)
        Me.tblpSearch.Controls.Add(Me.lblMachine, 4, 0)
        Me.tblpSearch.Controls.Add(Me.rgRadio, 0, 1)
        Me.tblpSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSearch.Location = New System.Drawing.Point(2, 23)
        Me.tblpSearch.Name = "tblpSearch"
        Me.tblpSearch.RowCount = 3
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch.Size = New System.Drawing.Size(980, 65)
        Me.tblpSearch.TabIndex = 1
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnSearch.Location = New System.Drawing.Point(902, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 4
        Me.btnSearch.Text = "Sök"
        '
        'deFrom_date
        '
        Me.deFrom_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deFrom_date.EditValue = Nothing
        Me.deFrom_date.Location = New System.Drawing.Point(103, 5)
        Me.deFrom_date.Name = "deFrom_date"
        Me.deFrom_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFrom_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFrom_date.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deFrom_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFrom_date.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deFrom_date.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deFrom_date.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.deFrom_date.Size = New System.Drawing.Size(164, 20)
        Me.deFrom_date.TabIndex = 1
        '
        'deTo_date
        '
        Me.deTo_date.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.deTo_date.EditValue = Nothing
        Me.deTo_date.Location = New System.Drawing.Point(373, 5)
        Me.deTo_date.Name = "deTo_date"
        Me.deTo_date.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTo_date.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTo_date.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deTo_date.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTo_date.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deTo_date.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTo_date.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.deTo_date.Size = New System.Drawing.Size(164, 20)
        Me.deTo_date.TabIndex = 2
        '
        'cbxMachine
        '
        Me.cbxMachine.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxMachine.Location = New System.Drawing.Point(643, 5)
        Me.cbxMachine.Name = "cbxMachine"
        Me.cbxMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbxMachine.Size = New System.Drawing.Size(164, 20)
        Me.cbxMachine.TabIndex = 3
        '
        'lblFrom_date
        '
        Me.lblFrom_date.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFrom_date.Location = New System.Drawing.Point(29, 8)
        Me.lblFrom_date.Name = "lblFrom_date"
        Me.lblFrom_date.Size = New System.Drawing.Size(68, 13)
        Me.lblFrom_date.TabIndex = 4
        Me.lblFrom_date.Text = "Från tidpunkt:"
        '
        'lblTo_date
        '
        Me.lblTo_date.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblTo_date.Location = New System.Drawing.Point(309, 8)
        Me.lblTo_date.Name = "lblTo_date"
        Me.lblTo_date.Size = New System.Drawing.Size(58, 13)
        Me.lblTo_date.TabIndex = 5
        Me.lblTo_date.Text = "Till tidpunkt:"
        '
        'lblMachine
        '
        Me.lblMachine.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblMachine.Location = New System.Drawing.Point(601, 8)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(36, 13)
        Me.lblMachine.TabIndex = 6
        Me.lblMachine.Text = "Maskin:"
        '
        'rgRadio
        '
        Me.tblpSearch.SetColumnSpan(Me.rgRadio, 3)
        Me.rgRadio.EditValue = 0
        Me.rgRadio.Location = New System.Drawing.Point(3, 33)
        Me.rgRadio.Name = "rgRadio"
        Me.rgRadio.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.rgRadio.Properties.Appearance.Options.UseBackColor = True
        Me.rgRadio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgRadio.Properties.Columns = 3
        Me.rgRadio.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Alla", True, "all"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Ställartester", True, "setup"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Labbtester", True, "lab")})
        Me.rgRadio.Size = New System.Drawing.Size(364, 24)
        Me.rgRadio.TabIndex = 7
        '
        'bgwLoad_machines
        '
        '
        'bgwSearch
        '
        '
        'gpcResult
        '
        Me.gpcResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.gpcResult.Controls.Add(Me.gcResult)
        Me.gpcResult.Location = New System.Drawing.Point(12, 126)
        Me.gpcResult.Name = "gpcResult"
        Me.gpcResult.Size = New System.Drawing.Size(984, 498)
        Me.gpcResult.TabIndex = 1
        Me.gpcResult.Text = "L1: 2017-02-17 00:00:00 till 2017-02-17 23:59:59"
        '
        'gcResult
        '
        Me.gcResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcResult.Location = New System.Drawing.Point(2, 23)
        Me.gcResult.MainView = Me.gvResult
        Me.gcResult.Name = "gcResult"
        Me.gcResult.Size = New System.Drawing.Size(980, 473)
        Me.gcResult.TabIndex = 0
        Me.gcResult.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvResult})
        '
        'gvResult
        '
        Me.gvResult.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvResult.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.gvResult.GridControl = Me.gcResult
        Me.gvResult.Name = "gvResult"
        Me.gvResult.OptionsBehavior.Editable = False
        Me.gvResult.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvResult.OptionsLayout.Columns.StoreAppearance = True
        Me.gvResult.OptionsLayout.StoreAllOptions = True
        Me.gvResult.OptionsLayout.StoreAppearance = True
        Me.gvResult.OptionsLayout.StoreFormatRules = True
        Me.gvResult.OptionsView.ColumnAutoWidth = False
        Me.gvResult.OptionsView.ShowFooter = True
        Me.gvResult.OptionsView.ShowGroupPanel = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(12, 630)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Stäng"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(921, 630)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 3
        Me.btnEdit.Text = "Redigera"
        '
        'frmFenbenix_overview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gpcResult)
        Me.Controls.Add(Me.gpcSearch_group)
        Me.IconOptions.Icon = CType(resources.GetObject("frmFenbenix_overview.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmFenbenix_overview"
        Me.Text = "Testöversikt"
        CType(Me.gpcSearch_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcSearch_group.ResumeLayout(False)
        Me.tblpSearch.ResumeLayout(False)
        Me.tblpSearch.PerformLayout()
        CType(Me.deFrom_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFrom_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTo_date.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTo_date.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgRadio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpcResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpcResult.ResumeLayout(False)
        CType(Me.gcResult, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpcSearch_group As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpSearch As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents deFrom_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deTo_date As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbxMachine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFrom_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo_date As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_machines As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwSearch As System.ComponentModel.BackgroundWorker
    Friend WithEvents gpcResult As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcResult As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gvResult As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents rgRadio As DevExpress.XtraEditors.RadioGroup
End Class
