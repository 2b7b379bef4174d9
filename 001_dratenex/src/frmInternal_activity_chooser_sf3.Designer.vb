<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activity_chooser_sf3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activity_chooser_sf3))
        Me.lblDate_from = New DevExpress.XtraEditors.LabelControl()
        Me.gbxSearch = New System.Windows.Forms.GroupBox()
        Me.tblpSearch_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.deDate_from = New DevExpress.XtraEditors.DateEdit()
        Me.cbxTypes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblType = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate_to = New DevExpress.XtraEditors.LabelControl()
        Me.deDate_to = New DevExpress.XtraEditors.DateEdit()
        Me.gcAvailable = New DevExpress.XtraGrid.GridControl()
        Me.gvAvailable = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpSelection = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxSelection = New System.Windows.Forms.GroupBox()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.gbxSearch.SuspendLayout()
        Me.tblpSearch_panel.SuspendLayout()
        CType(Me.deDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_from.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTypes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deDate_to.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpSelection.SuspendLayout()
        Me.gbxSelection.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblDate_from
        '
        Me.lblDate_from.Appearance.Options.UseTextOptions = True
        Me.lblDate_from.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDate_from.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDate_from.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate_from.Location = New System.Drawing.Point(3, 3)
        Me.lblDate_from.Name = "lblDate_from"
        Me.lblDate_from.Size = New System.Drawing.Size(64, 24)
        Me.lblDate_from.TabIndex = 3
        Me.lblDate_from.Text = "Startdatum:"
        '
        'gbxSearch
        '
        Me.gbxSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxSearch.Controls.Add(Me.tblpSearch_panel)
        Me.gbxSearch.Location = New System.Drawing.Point(12, 12)
        Me.gbxSearch.Name = "gbxSearch"
        Me.gbxSearch.Size = New System.Drawing.Size(984, 58)
        Me.gbxSearch.TabIndex = 6
        Me.gbxSearch.TabStop = False
        Me.gbxSearch.Text = "Search"
        '
        'tblpSearch_panel
        '
        Me.tblpSearch_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpSearch_panel.ColumnCount = 7
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpSearch_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.tblpSearch_panel.Controls.Add(Me.lblDate_from, 0, 0)
        Me.tblpSearch_panel.Controls.Add(Me.btnSearch, 6, 0)
        Me.tblpSearch_panel.Controls.Add(Me.deDate_from, 1, 0)
        Me.tblpSearch_panel.Controls.Add(Me.cbxTypes, 5, 0)
        Me.tblpSearch_panel.Controls.Add(Me.lblType, 4, 0)
        Me.tblpSearch_panel.Controls.Add(Me.lblDate_to, 2, 0)
        Me.tblpSearch_panel.Controls.Add(Me.deDate_to, 3, 0)
        Me.tblpSearch_panel.Location = New System.Drawing.Point(6, 20)
        Me.tblpSearch_panel.Name = "tblpSearch_panel"
        Me.tblpSearch_panel.RowCount = 1
        Me.tblpSearch_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSearch_panel.Size = New System.Drawing.Size(972, 30)
        Me.tblpSearch_panel.TabIndex = 7
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Location = New System.Drawing.Point(894, 4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Sök"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'deDate_from
        '
        Me.deDate_from.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDate_from.EditValue = Nothing
        Me.deDate_from.Location = New System.Drawing.Point(73, 7)
        Me.deDate_from.Name = "deDate_from"
        Me.deDate_from.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_from.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_from.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deDate_from.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate_from.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deDate_from.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate_from.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.deDate_from.Size = New System.Drawing.Size(221, 20)
        Me.deDate_from.TabIndex = 0
        '
        'cbxTypes
        '
        Me.cbxTypes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbxTypes.Location = New System.Drawing.Point(667, 7)
        Me.cbxTypes.Name = "cbxTypes"
        Me.cbxTypes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTypes.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxTypes.Size = New System.Drawing.Size(221, 20)
        Me.cbxTypes.TabIndex = 2
        '
        'lblType
        '
        Me.lblType.Appearance.Options.UseTextOptions = True
        Me.lblType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblType.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblType.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblType.Location = New System.Drawing.Point(597, 3)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(64, 24)
        Me.lblType.TabIndex = 5
        Me.lblType.Text = "Typ:"
        '
        'lblDate_to
        '
        Me.lblDate_to.Appearance.Options.UseTextOptions = True
        Me.lblDate_to.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDate_to.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDate_to.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDate_to.Location = New System.Drawing.Point(300, 3)
        Me.lblDate_to.Name = "lblDate_to"
        Me.lblDate_to.Size = New System.Drawing.Size(64, 24)
        Me.lblDate_to.TabIndex = 4
        Me.lblDate_to.Text = "Slutdatum:"
        '
        'deDate_to
        '
        Me.deDate_to.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.deDate_to.EditValue = Nothing
        Me.deDate_to.Location = New System.Drawing.Point(370, 7)
        Me.deDate_to.Name = "deDate_to"
        Me.deDate_to.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_to.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deDate_to.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deDate_to.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate_to.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.deDate_to.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deDate_to.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.deDate_to.Size = New System.Drawing.Size(221, 20)
        Me.deDate_to.TabIndex = 1
        '
        'gcAvailable
        '
        Me.gcAvailable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAvailable.Location = New System.Drawing.Point(3, 3)
        Me.gcAvailable.MainView = Me.gvAvailable
        Me.gcAvailable.Name = "gcAvailable"
        Me.tblpSelection.SetRowSpan(Me.gcAvailable, 3)
        Me.gcAvailable.Size = New System.Drawing.Size(972, 518)
        Me.gcAvailable.TabIndex = 2
        Me.gcAvailable.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAvailable})
        '
        'gvAvailable
        '
        Me.gvAvailable.Appearance.OddRow.BackColor = System.Drawing.Color.Gainsboro
        Me.gvAvailable.Appearance.OddRow.Options.UseBackColor = True
        Me.gvAvailable.GridControl = Me.gcAvailable
        Me.gvAvailable.Name = "gvAvailable"
        Me.gvAvailable.OptionsBehavior.Editable = False
        Me.gvAvailable.OptionsView.EnableAppearanceOddRow = True
        Me.gvAvailable.OptionsView.ShowGroupPanel = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(15, 626)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Avbryt"
        '
        'tblpSelection
        '
        Me.tblpSelection.ColumnCount = 1
        Me.tblpSelection.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSelection.Controls.Add(Me.gcAvailable, 0, 0)
        Me.tblpSelection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSelection.Location = New System.Drawing.Point(3, 17)
        Me.tblpSelection.Name = "tblpSelection"
        Me.tblpSelection.RowCount = 3
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpSelection.Size = New System.Drawing.Size(978, 524)
        Me.tblpSelection.TabIndex = 0
        '
        'gbxSelection
        '
        Me.gbxSelection.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbxSelection.Controls.Add(Me.tblpSelection)
        Me.gbxSelection.Location = New System.Drawing.Point(12, 76)
        Me.gbxSelection.Name = "gbxSelection"
        Me.gbxSelection.Size = New System.Drawing.Size(984, 544)
        Me.gbxSelection.TabIndex = 7
        Me.gbxSelection.TabStop = False
        Me.gbxSelection.Text = "Urval"
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(918, 626)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 8
        Me.btnCreate.Text = "Skapa"
        '
        'frmInternal_activity_chooser_sf3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.gbxSearch)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.gbxSelection)
        Me.Controls.Add(Me.btnCreate)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activity_chooser_sf3"
        Me.Text = "Choose activities"
        Me.gbxSearch.ResumeLayout(False)
        Me.tblpSearch_panel.ResumeLayout(False)
        Me.tblpSearch_panel.PerformLayout()
        CType(Me.deDate_from.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_from.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTypes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_to.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deDate_to.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpSelection.ResumeLayout(False)
        Me.gbxSelection.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblDate_from As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gbxSearch As System.Windows.Forms.GroupBox
    Friend WithEvents tblpSearch_panel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents deDate_from As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbxTypes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate_to As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deDate_to As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcAvailable As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAvailable As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tblpSelection As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gbxSelection As System.Windows.Forms.GroupBox
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
End Class
