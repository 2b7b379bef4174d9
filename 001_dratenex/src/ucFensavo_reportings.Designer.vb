<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFensavo_reportings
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.xtcMain = New DevExpress.XtraTab.XtraTabControl()
        Me.xtpOverview = New DevExpress.XtraTab.XtraTabPage()
        Me.xtpMaterial = New DevExpress.XtraTab.XtraTabPage()
        Me.xtpTransactions = New DevExpress.XtraTab.XtraTabPage()
        Me.xtpManual_transactions = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpCancellation = New DevExpress.XtraTab.XtraTabPage()
        Me.tabpUntransferred = New DevExpress.XtraTab.XtraTabPage()
        Me.gcHeader = New DevExpress.XtraEditors.GroupControl()
        Me.tblpHeader = New System.Windows.Forms.TableLayoutPanel()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachines = New DevExpress.XtraEditors.LabelControl()
        Me.deFrom = New DevExpress.XtraEditors.DateEdit()
        Me.deTo = New DevExpress.XtraEditors.DateEdit()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeMachines = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDepartment = New System.Windows.Forms.Label()
        Me.cbeDepartments = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.tblpMain.SuspendLayout()
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.xtcMain.SuspendLayout()
        CType(Me.gcHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcHeader.SuspendLayout()
        Me.tblpHeader.SuspendLayout()
        CType(Me.deFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeMachines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeDepartments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 2
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.Controls.Add(Me.xtcMain, 0, 1)
        Me.tblpMain.Controls.Add(Me.gcHeader, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(832, 548)
        Me.tblpMain.TabIndex = 0
        '
        'xtcMain
        '
        Me.tblpMain.SetColumnSpan(Me.xtcMain, 2)
        Me.xtcMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.xtcMain.Location = New System.Drawing.Point(3, 98)
        Me.xtcMain.Name = "xtcMain"
        Me.xtcMain.SelectedTabPage = Me.xtpOverview
        Me.xtcMain.Size = New System.Drawing.Size(826, 447)
        Me.xtcMain.TabIndex = 1
        Me.xtcMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.xtpOverview, Me.xtpMaterial, Me.xtpTransactions, Me.xtpManual_transactions, Me.tabpCancellation, Me.tabpUntransferred})
        '
        'xtpOverview
        '
        Me.xtpOverview.Name = "xtpOverview"
        Me.xtpOverview.Size = New System.Drawing.Size(824, 422)
        Me.xtpOverview.Text = "Overview"
        '
        'xtpMaterial
        '
        Me.xtpMaterial.Name = "xtpMaterial"
        Me.xtpMaterial.Size = New System.Drawing.Size(824, 422)
        Me.xtpMaterial.Text = "Material"
        '
        'xtpTransactions
        '
        Me.xtpTransactions.Name = "xtpTransactions"
        Me.xtpTransactions.Size = New System.Drawing.Size(824, 422)
        Me.xtpTransactions.Text = "Transactions"
        '
        'xtpManual_transactions
        '
        Me.xtpManual_transactions.Name = "xtpManual_transactions"
        Me.xtpManual_transactions.Size = New System.Drawing.Size(824, 422)
        Me.xtpManual_transactions.Text = "Manual transactions"
        '
        'tabpCancellation
        '
        Me.tabpCancellation.Name = "tabpCancellation"
        Me.tabpCancellation.Size = New System.Drawing.Size(824, 422)
        Me.tabpCancellation.Text = "Cancellations"
        '
        'tabpUntransferred
        '
        Me.tabpUntransferred.Name = "tabpUntransferred"
        Me.tabpUntransferred.Size = New System.Drawing.Size(824, 422)
        Me.tabpUntransferred.Text = "Untransferred"
        '
        'gcHeader
        '
        Me.tblpMain.SetColumnSpan(Me.gcHeader, 2)
        Me.gcHeader.Controls.Add(Me.tblpHeader)
        Me.gcHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHeader.Location = New System.Drawing.Point(3, 3)
        Me.gcHeader.Name = "gcHeader"
        Me.gcHeader.Size = New System.Drawing.Size(826, 89)
        Me.gcHeader.TabIndex = 2
        Me.gcHeader.Text = "Selection"
        '
        'tblpHeader
        '
        Me.tblpHeader.ColumnCount = 6
        Me.tblpHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpHeader.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpHeader.Controls.Add(Me.lblFrom, 0, 0)
        Me.tblpHeader.Controls.Add(Me.lblTo, 0, 1)
        Me.tblpHeader.Controls.Add(Me.lblMachines, 3, 0)
        Me.tblpHeader.Controls.Add(Me.deFrom, 1, 0)
        Me.tblpHeader.Controls.Add(Me.deTo, 1, 1)
        Me.tblpHeader.Controls.Add(Me.btnSearch, 5, 1)
        Me.tblpHeader.Controls.Add(Me.cbeMachines, 4, 0)
        Me.tblpHeader.Controls.Add(Me.lblDepartment, 3, 1)
        Me.tblpHeader.Controls.Add(Me.cbeDepartments, 4, 1)
        Me.tblpHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpHeader.Location = New System.Drawing.Point(2, 23)
        Me.tblpHeader.Name = "tblpHeader"
        Me.tblpHeader.RowCount = 3
        Me.tblpHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpHeader.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpHeader.Size = New System.Drawing.Size(822, 64)
        Me.tblpHeader.TabIndex = 0
        '
        'lblFrom
        '
        Me.lblFrom.Appearance.Options.UseTextOptions = True
        Me.lblFrom.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFrom.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFrom.Location = New System.Drawing.Point(3, 3)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(94, 24)
        Me.lblFrom.TabIndex = 0
        Me.lblFrom.Text = "From:"
        '
        'lblTo
        '
        Me.lblTo.Appearance.Options.UseTextOptions = True
        Me.lblTo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo.Location = New System.Drawing.Point(3, 33)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(94, 24)
        Me.lblTo.TabIndex = 1
        Me.lblTo.Text = "To:"
        '
        'lblMachines
        '
        Me.lblMachines.Appearance.Options.UseTextOptions = True
        Me.lblMachines.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachines.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachines.Location = New System.Drawing.Point(414, 3)
        Me.lblMachines.Name = "lblMachines"
        Me.lblMachines.Size = New System.Drawing.Size(94, 24)
        Me.lblMachines.TabIndex = 2
        Me.lblMachines.Text = "Machines:"
        '
        'deFrom
        '
        Me.tblpHeader.SetColumnSpan(Me.deFrom, 2)
        Me.deFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deFrom.EditValue = Nothing
        Me.deFrom.Location = New System.Drawing.Point(103, 3)
        Me.deFrom.Name = "deFrom"
        Me.deFrom.Properties.BeepOnError = False
        Me.deFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deFrom.Properties.MaskSettings.Set("mask", "G")
        Me.deFrom.Properties.UseMaskAsDisplayFormat = True
        Me.deFrom.Size = New System.Drawing.Size(305, 20)
        Me.deFrom.TabIndex = 3
        '
        'deTo
        '
        Me.tblpHeader.SetColumnSpan(Me.deTo, 2)
        Me.deTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deTo.EditValue = Nothing
        Me.deTo.Location = New System.Drawing.Point(103, 33)
        Me.deTo.Name = "deTo"
        Me.deTo.Properties.BeepOnError = False
        Me.deTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTo.Properties.MaskSettings.Set("mask", "G")
        Me.deTo.Properties.UseMaskAsDisplayFormat = True
        Me.deTo.Size = New System.Drawing.Size(305, 20)
        Me.deTo.TabIndex = 4
        '
        'btnSearch
        '
        Me.btnSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSearch.Location = New System.Drawing.Point(725, 33)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(94, 24)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Search"
        '
        'cbeMachines
        '
        Me.tblpHeader.SetColumnSpan(Me.cbeMachines, 2)
        Me.cbeMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMachines.Location = New System.Drawing.Point(514, 3)
        Me.cbeMachines.Name = "cbeMachines"
        Me.cbeMachines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachines.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeMachines.Size = New System.Drawing.Size(305, 20)
        Me.cbeMachines.TabIndex = 5
        '
        'lblDepartment
        '
        Me.lblDepartment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDepartment.Location = New System.Drawing.Point(414, 30)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(94, 30)
        Me.lblDepartment.TabIndex = 7
        Me.lblDepartment.Text = "Department"
        Me.lblDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbeDepartments
        '
        Me.cbeDepartments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeDepartments.Location = New System.Drawing.Point(514, 33)
        Me.cbeDepartments.Name = "cbeDepartments"
        Me.cbeDepartments.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeDepartments.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbeDepartments.Size = New System.Drawing.Size(205, 20)
        Me.cbeDepartments.TabIndex = 8
        '
        'ucFensavo_reportings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucFensavo_reportings"
        Me.Size = New System.Drawing.Size(832, 548)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.xtcMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.xtcMain.ResumeLayout(False)
        CType(Me.gcHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcHeader.ResumeLayout(False)
        Me.tblpHeader.ResumeLayout(False)
        Me.tblpHeader.PerformLayout()
        CType(Me.deFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeMachines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeDepartments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents xtcMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents xtpOverview As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents xtpManual_transactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcHeader As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpHeader As TableLayoutPanel
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachines As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents deTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbeMachines As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents xtpMaterial As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpCancellation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpUntransferred As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblDepartment As Label
    Friend WithEvents cbeDepartments As DevExpress.XtraEditors.ComboBoxEdit
End Class
