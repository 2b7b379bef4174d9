<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activity_viewer
    Inherits DevExpress.XtraEditors.XtraForm

    'Formuläret åsidosätter dispose för att rensa upp komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Krävs av Windows Formulärdesigner
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Formulärdesigner
    'Det går att ändra den med Windows Formulärdesigner.  
    'Använd inte kodredigeraren för att ändra den.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activity_viewer))
        Me.tlpMain_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.gbxTable_3 = New System.Windows.Forms.GroupBox()
        Me.gcTable_3 = New DevExpress.XtraGrid.GridControl()
        Me.gvTable_3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gbxInternal_activity_summary = New System.Windows.Forms.GroupBox()
        Me.scSummary = New System.Windows.Forms.SplitContainer()
        Me.tblpSummary = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCard_no_text = New System.Windows.Forms.Label()
        Me.lblCard_no = New System.Windows.Forms.Label()
        Me.lblPart_no_text = New System.Windows.Forms.Label()
        Me.lblPart_no = New System.Windows.Forms.Label()
        Me.lblPart_description_text = New System.Windows.Forms.Label()
        Me.lblPart_description = New System.Windows.Forms.Label()
        Me.lblOp_no_text = New System.Windows.Forms.Label()
        Me.lblOp_no = New System.Windows.Forms.Label()
        Me.lblStart_date_text = New System.Windows.Forms.Label()
        Me.lblStop_date_text = New System.Windows.Forms.Label()
        Me.lblStart_date = New System.Windows.Forms.Label()
        Me.lblStop_date = New System.Windows.Forms.Label()
        Me.lblWork_order_no_text = New System.Windows.Forms.Label()
        Me.lblWork_order_no = New System.Windows.Forms.Label()
        Me.lblTot_activities_text = New System.Windows.Forms.Label()
        Me.lblProportion_new_text = New System.Windows.Forms.Label()
        Me.lblProportion_ok_text = New System.Windows.Forms.Label()
        Me.lblProportion_cancelled_text = New System.Windows.Forms.Label()
        Me.lblTot_activities = New System.Windows.Forms.Label()
        Me.lblProportion_new = New System.Windows.Forms.Label()
        Me.lblProportion_ok = New System.Windows.Forms.Label()
        Me.lblProportion_cancelled = New System.Windows.Forms.Label()
        Me.lblProportion_ok_with_deviation_text = New System.Windows.Forms.Label()
        Me.lblProportion_ok_with_deviation = New System.Windows.Forms.Label()
        Me.gbxTable_1 = New System.Windows.Forms.GroupBox()
        Me.gcTable_1 = New DevExpress.XtraGrid.GridControl()
        Me.gvTable_1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gbxTable_2 = New System.Windows.Forms.GroupBox()
        Me.gcTable_2 = New DevExpress.XtraGrid.GridControl()
        Me.gvTable_2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwData_loader_1 = New System.ComponentModel.BackgroundWorker()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.bgwData_loader_2 = New System.ComponentModel.BackgroundWorker()
        Me.bgwData_loader_3 = New System.ComponentModel.BackgroundWorker()
        Me.ppLoading_data = New DevExpress.XtraWaitForm.ProgressPanel()
        Me.btnOpen_checklist = New System.Windows.Forms.Button()
        Me.tlpMain_panel.SuspendLayout()
        Me.gbxTable_3.SuspendLayout()
        CType(Me.gcTable_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTable_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxInternal_activity_summary.SuspendLayout()
        CType(Me.scSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSummary.Panel1.SuspendLayout()
        Me.scSummary.SuspendLayout()
        Me.tblpSummary.SuspendLayout()
        Me.gbxTable_1.SuspendLayout()
        CType(Me.gcTable_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTable_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbxTable_2.SuspendLayout()
        CType(Me.gcTable_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTable_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain_panel
        '
        Me.tlpMain_panel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tlpMain_panel.ColumnCount = 1
        Me.tlpMain_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain_panel.Controls.Add(Me.gbxTable_3, 0, 3)
        Me.tlpMain_panel.Controls.Add(Me.gbxInternal_activity_summary, 0, 0)
        Me.tlpMain_panel.Controls.Add(Me.gbxTable_1, 0, 1)
        Me.tlpMain_panel.Controls.Add(Me.gbxTable_2, 0, 2)
        Me.tlpMain_panel.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain_panel.Name = "tlpMain_panel"
        Me.tlpMain_panel.RowCount = 4
        Me.tlpMain_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.tlpMain_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpMain_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpMain_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain_panel.Size = New System.Drawing.Size(1008, 629)
        Me.tlpMain_panel.TabIndex = 0
        '
        'gbxTable_3
        '
        Me.gbxTable_3.Controls.Add(Me.gcTable_3)
        Me.gbxTable_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxTable_3.Location = New System.Drawing.Point(3, 433)
        Me.gbxTable_3.Name = "gbxTable_3"
        Me.gbxTable_3.Size = New System.Drawing.Size(1002, 193)
        Me.gbxTable_3.TabIndex = 3
        Me.gbxTable_3.TabStop = False
        Me.gbxTable_3.Text = "Table 3"
        '
        'gcTable_3
        '
        Me.gcTable_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTable_3.Location = New System.Drawing.Point(3, 17)
        Me.gcTable_3.MainView = Me.gvTable_3
        Me.gcTable_3.Name = "gcTable_3"
        Me.gcTable_3.Size = New System.Drawing.Size(996, 173)
        Me.gcTable_3.TabIndex = 0
        Me.gcTable_3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTable_3})
        '
        'gvTable_3
        '
        Me.gvTable_3.GridControl = Me.gcTable_3
        Me.gvTable_3.Name = "gvTable_3"
        Me.gvTable_3.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvTable_3.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvTable_3.OptionsBehavior.Editable = False
        Me.gvTable_3.OptionsBehavior.ReadOnly = True
        Me.gvTable_3.OptionsLayout.StoreAllOptions = True
        Me.gvTable_3.OptionsLayout.StoreAppearance = True
        Me.gvTable_3.OptionsLayout.StoreFormatRules = True
        Me.gvTable_3.OptionsView.ShowGroupPanel = False
        '
        'gbxInternal_activity_summary
        '
        Me.gbxInternal_activity_summary.Controls.Add(Me.scSummary)
        Me.gbxInternal_activity_summary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxInternal_activity_summary.Location = New System.Drawing.Point(3, 3)
        Me.gbxInternal_activity_summary.Name = "gbxInternal_activity_summary"
        Me.gbxInternal_activity_summary.Size = New System.Drawing.Size(1002, 124)
        Me.gbxInternal_activity_summary.TabIndex = 0
        Me.gbxInternal_activity_summary.TabStop = False
        Me.gbxInternal_activity_summary.Text = "Summary"
        '
        'scSummary
        '
        Me.scSummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scSummary.Location = New System.Drawing.Point(3, 17)
        Me.scSummary.Name = "scSummary"
        '
        'scSummary.Panel1
        '
        Me.scSummary.Panel1.Controls.Add(Me.tblpSummary)
        Me.scSummary.Size = New System.Drawing.Size(996, 104)
        Me.scSummary.SplitterDistance = 741
        Me.scSummary.TabIndex = 1
        '
        'tblpSummary
        '
        Me.tblpSummary.ColumnCount = 7
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpSummary.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSummary.Controls.Add(Me.lblCard_no_text, 0, 0)
        Me.tblpSummary.Controls.Add(Me.lblCard_no, 1, 0)
        Me.tblpSummary.Controls.Add(Me.lblPart_no_text, 0, 1)
        Me.tblpSummary.Controls.Add(Me.lblPart_no, 1, 1)
        Me.tblpSummary.Controls.Add(Me.lblPart_description_text, 0, 2)
        Me.tblpSummary.Controls.Add(Me.lblPart_description, 1, 2)
        Me.tblpSummary.Controls.Add(Me.lblOp_no_text, 0, 3)
        Me.tblpSummary.Controls.Add(Me.lblOp_no, 1, 3)
        Me.tblpSummary.Controls.Add(Me.lblStart_date_text, 2, 1)
        Me.tblpSummary.Controls.Add(Me.lblStop_date_text, 2, 2)
        Me.tblpSummary.Controls.Add(Me.lblStart_date, 3, 1)
        Me.tblpSummary.Controls.Add(Me.lblStop_date, 3, 2)
        Me.tblpSummary.Controls.Add(Me.lblWork_order_no_text, 2, 0)
        Me.tblpSummary.Controls.Add(Me.lblWork_order_no, 3, 0)
        Me.tblpSummary.Controls.Add(Me.lblTot_activities_text, 2, 3)
        Me.tblpSummary.Controls.Add(Me.lblProportion_new_text, 4, 0)
        Me.tblpSummary.Controls.Add(Me.lblProportion_ok_text, 4, 1)
        Me.tblpSummary.Controls.Add(Me.lblProportion_cancelled_text, 4, 3)
        Me.tblpSummary.Controls.Add(Me.lblTot_activities, 3, 3)
        Me.tblpSummary.Controls.Add(Me.lblProportion_new, 5, 0)
        Me.tblpSummary.Controls.Add(Me.lblProportion_ok, 5, 1)
        Me.tblpSummary.Controls.Add(Me.lblProportion_cancelled, 5, 3)
        Me.tblpSummary.Controls.Add(Me.lblProportion_ok_with_deviation_text, 4, 2)
        Me.tblpSummary.Controls.Add(Me.lblProportion_ok_with_deviation, 5, 2)
        Me.tblpSummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpSummary.Location = New System.Drawing.Point(0, 0)
        Me.tblpSummary.Name = "tblpSummary"
        Me.tblpSummary.RowCount = 5
        Me.tblpSummary.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSummary.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSummary.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSummary.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpSummary.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpSummary.Size = New System.Drawing.Size(741, 104)
        Me.tblpSummary.TabIndex = 0
        '
        'lblCard_no_text
        '
        Me.lblCard_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCard_no_text.Location = New System.Drawing.Point(3, 0)
        Me.lblCard_no_text.Name = "lblCard_no_text"
        Me.lblCard_no_text.Size = New System.Drawing.Size(129, 25)
        Me.lblCard_no_text.TabIndex = 0
        Me.lblCard_no_text.Text = "Card no:"
        Me.lblCard_no_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCard_no
        '
        Me.lblCard_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCard_no.Location = New System.Drawing.Point(138, 0)
        Me.lblCard_no.Name = "lblCard_no"
        Me.lblCard_no.Size = New System.Drawing.Size(129, 25)
        Me.lblCard_no.TabIndex = 1
        Me.lblCard_no.Text = "-"
        Me.lblCard_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPart_no_text
        '
        Me.lblPart_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no_text.Location = New System.Drawing.Point(3, 25)
        Me.lblPart_no_text.Name = "lblPart_no_text"
        Me.lblPart_no_text.Size = New System.Drawing.Size(129, 25)
        Me.lblPart_no_text.TabIndex = 2
        Me.lblPart_no_text.Text = "Part no:"
        Me.lblPart_no_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(138, 25)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(129, 25)
        Me.lblPart_no.TabIndex = 3
        Me.lblPart_no.Text = "-"
        Me.lblPart_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPart_description_text
        '
        Me.lblPart_description_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description_text.Location = New System.Drawing.Point(3, 50)
        Me.lblPart_description_text.Name = "lblPart_description_text"
        Me.lblPart_description_text.Size = New System.Drawing.Size(129, 25)
        Me.lblPart_description_text.TabIndex = 4
        Me.lblPart_description_text.Text = "Part description:"
        Me.lblPart_description_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPart_description
        '
        Me.lblPart_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description.Location = New System.Drawing.Point(138, 50)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(129, 25)
        Me.lblPart_description.TabIndex = 5
        Me.lblPart_description.Text = "-"
        Me.lblPart_description.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOp_no_text
        '
        Me.lblOp_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_no_text.Location = New System.Drawing.Point(3, 75)
        Me.lblOp_no_text.Name = "lblOp_no_text"
        Me.lblOp_no_text.Size = New System.Drawing.Size(129, 25)
        Me.lblOp_no_text.TabIndex = 6
        Me.lblOp_no_text.Text = "Operation number:"
        Me.lblOp_no_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOp_no
        '
        Me.lblOp_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOp_no.Location = New System.Drawing.Point(138, 75)
        Me.lblOp_no.Name = "lblOp_no"
        Me.lblOp_no.Size = New System.Drawing.Size(129, 25)
        Me.lblOp_no.TabIndex = 7
        Me.lblOp_no.Text = "-"
        Me.lblOp_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStart_date_text
        '
        Me.lblStart_date_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_date_text.Location = New System.Drawing.Point(273, 25)
        Me.lblStart_date_text.Name = "lblStart_date_text"
        Me.lblStart_date_text.Size = New System.Drawing.Size(129, 25)
        Me.lblStart_date_text.TabIndex = 8
        Me.lblStart_date_text.Text = "Start time:"
        Me.lblStart_date_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStop_date_text
        '
        Me.lblStop_date_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_date_text.Location = New System.Drawing.Point(273, 50)
        Me.lblStop_date_text.Name = "lblStop_date_text"
        Me.lblStop_date_text.Size = New System.Drawing.Size(129, 25)
        Me.lblStop_date_text.TabIndex = 9
        Me.lblStop_date_text.Text = "Stop time:"
        Me.lblStop_date_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStart_date
        '
        Me.lblStart_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_date.Location = New System.Drawing.Point(408, 25)
        Me.lblStart_date.Name = "lblStart_date"
        Me.lblStart_date.Size = New System.Drawing.Size(129, 25)
        Me.lblStart_date.TabIndex = 10
        Me.lblStart_date.Text = "-"
        Me.lblStart_date.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStop_date
        '
        Me.lblStop_date.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_date.Location = New System.Drawing.Point(408, 50)
        Me.lblStop_date.Name = "lblStop_date"
        Me.lblStop_date.Size = New System.Drawing.Size(129, 25)
        Me.lblStop_date.TabIndex = 11
        Me.lblStop_date.Text = "-"
        Me.lblStop_date.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWork_order_no_text
        '
        Me.lblWork_order_no_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no_text.Location = New System.Drawing.Point(273, 0)
        Me.lblWork_order_no_text.Name = "lblWork_order_no_text"
        Me.lblWork_order_no_text.Size = New System.Drawing.Size(129, 25)
        Me.lblWork_order_no_text.TabIndex = 12
        Me.lblWork_order_no_text.Text = "Work order:"
        Me.lblWork_order_no_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWork_order_no
        '
        Me.lblWork_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no.Location = New System.Drawing.Point(408, 0)
        Me.lblWork_order_no.Name = "lblWork_order_no"
        Me.lblWork_order_no.Size = New System.Drawing.Size(129, 25)
        Me.lblWork_order_no.TabIndex = 13
        Me.lblWork_order_no.Text = "-"
        Me.lblWork_order_no.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTot_activities_text
        '
        Me.lblTot_activities_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTot_activities_text.Location = New System.Drawing.Point(273, 75)
        Me.lblTot_activities_text.Name = "lblTot_activities_text"
        Me.lblTot_activities_text.Size = New System.Drawing.Size(129, 25)
        Me.lblTot_activities_text.TabIndex = 14
        Me.lblTot_activities_text.Text = "Number of activities:"
        Me.lblTot_activities_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProportion_new_text
        '
        Me.lblProportion_new_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_new_text.Location = New System.Drawing.Point(543, 0)
        Me.lblProportion_new_text.Name = "lblProportion_new_text"
        Me.lblProportion_new_text.Size = New System.Drawing.Size(129, 25)
        Me.lblProportion_new_text.TabIndex = 15
        Me.lblProportion_new_text.Text = "Proportion new:"
        Me.lblProportion_new_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProportion_ok_text
        '
        Me.lblProportion_ok_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_ok_text.Location = New System.Drawing.Point(543, 25)
        Me.lblProportion_ok_text.Name = "lblProportion_ok_text"
        Me.lblProportion_ok_text.Size = New System.Drawing.Size(129, 25)
        Me.lblProportion_ok_text.TabIndex = 16
        Me.lblProportion_ok_text.Text = "Proportion done:"
        Me.lblProportion_ok_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProportion_cancelled_text
        '
        Me.lblProportion_cancelled_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_cancelled_text.Location = New System.Drawing.Point(543, 75)
        Me.lblProportion_cancelled_text.Name = "lblProportion_cancelled_text"
        Me.lblProportion_cancelled_text.Size = New System.Drawing.Size(129, 25)
        Me.lblProportion_cancelled_text.TabIndex = 17
        Me.lblProportion_cancelled_text.Text = "Proportion cancelled:"
        Me.lblProportion_cancelled_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTot_activities
        '
        Me.lblTot_activities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTot_activities.Location = New System.Drawing.Point(408, 75)
        Me.lblTot_activities.Name = "lblTot_activities"
        Me.lblTot_activities.Size = New System.Drawing.Size(129, 25)
        Me.lblTot_activities.TabIndex = 18
        Me.lblTot_activities.Text = "-"
        Me.lblTot_activities.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProportion_new
        '
        Me.lblProportion_new.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_new.Location = New System.Drawing.Point(678, 0)
        Me.lblProportion_new.Name = "lblProportion_new"
        Me.lblProportion_new.Size = New System.Drawing.Size(44, 25)
        Me.lblProportion_new.TabIndex = 19
        Me.lblProportion_new.Text = "-"
        Me.lblProportion_new.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProportion_ok
        '
        Me.lblProportion_ok.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_ok.Location = New System.Drawing.Point(678, 25)
        Me.lblProportion_ok.Name = "lblProportion_ok"
        Me.lblProportion_ok.Size = New System.Drawing.Size(44, 25)
        Me.lblProportion_ok.TabIndex = 20
        Me.lblProportion_ok.Text = "-"
        Me.lblProportion_ok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProportion_cancelled
        '
        Me.lblProportion_cancelled.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_cancelled.Location = New System.Drawing.Point(678, 75)
        Me.lblProportion_cancelled.Name = "lblProportion_cancelled"
        Me.lblProportion_cancelled.Size = New System.Drawing.Size(44, 25)
        Me.lblProportion_cancelled.TabIndex = 21
        Me.lblProportion_cancelled.Text = "-"
        Me.lblProportion_cancelled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProportion_ok_with_deviation_text
        '
        Me.lblProportion_ok_with_deviation_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_ok_with_deviation_text.Location = New System.Drawing.Point(543, 50)
        Me.lblProportion_ok_with_deviation_text.Name = "lblProportion_ok_with_deviation_text"
        Me.lblProportion_ok_with_deviation_text.Size = New System.Drawing.Size(129, 25)
        Me.lblProportion_ok_with_deviation_text.TabIndex = 22
        Me.lblProportion_ok_with_deviation_text.Text = "Proportion with deviation:"
        Me.lblProportion_ok_with_deviation_text.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblProportion_ok_with_deviation
        '
        Me.lblProportion_ok_with_deviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProportion_ok_with_deviation.Location = New System.Drawing.Point(678, 50)
        Me.lblProportion_ok_with_deviation.Name = "lblProportion_ok_with_deviation"
        Me.lblProportion_ok_with_deviation.Size = New System.Drawing.Size(44, 25)
        Me.lblProportion_ok_with_deviation.TabIndex = 23
        Me.lblProportion_ok_with_deviation.Text = "-"
        Me.lblProportion_ok_with_deviation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbxTable_1
        '
        Me.gbxTable_1.Controls.Add(Me.gcTable_1)
        Me.gbxTable_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxTable_1.Location = New System.Drawing.Point(3, 133)
        Me.gbxTable_1.Name = "gbxTable_1"
        Me.gbxTable_1.Size = New System.Drawing.Size(1002, 144)
        Me.gbxTable_1.TabIndex = 1
        Me.gbxTable_1.TabStop = False
        Me.gbxTable_1.Text = "Table 1"
        '
        'gcTable_1
        '
        Me.gcTable_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTable_1.Location = New System.Drawing.Point(3, 17)
        Me.gcTable_1.MainView = Me.gvTable_1
        Me.gcTable_1.Name = "gcTable_1"
        Me.gcTable_1.Size = New System.Drawing.Size(996, 124)
        Me.gcTable_1.TabIndex = 0
        Me.gcTable_1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTable_1})
        '
        'gvTable_1
        '
        Me.gvTable_1.GridControl = Me.gcTable_1
        Me.gvTable_1.Name = "gvTable_1"
        Me.gvTable_1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvTable_1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvTable_1.OptionsBehavior.Editable = False
        Me.gvTable_1.OptionsBehavior.ReadOnly = True
        Me.gvTable_1.OptionsLayout.StoreAllOptions = True
        Me.gvTable_1.OptionsLayout.StoreAppearance = True
        Me.gvTable_1.OptionsLayout.StoreFormatRules = True
        Me.gvTable_1.OptionsView.ShowGroupPanel = False
        '
        'gbxTable_2
        '
        Me.gbxTable_2.Controls.Add(Me.gcTable_2)
        Me.gbxTable_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxTable_2.Location = New System.Drawing.Point(3, 283)
        Me.gbxTable_2.Name = "gbxTable_2"
        Me.gbxTable_2.Size = New System.Drawing.Size(1002, 144)
        Me.gbxTable_2.TabIndex = 2
        Me.gbxTable_2.TabStop = False
        Me.gbxTable_2.Text = "Table 2"
        '
        'gcTable_2
        '
        Me.gcTable_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTable_2.Location = New System.Drawing.Point(3, 17)
        Me.gcTable_2.MainView = Me.gvTable_2
        Me.gcTable_2.Name = "gcTable_2"
        Me.gcTable_2.Size = New System.Drawing.Size(996, 124)
        Me.gcTable_2.TabIndex = 0
        Me.gcTable_2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTable_2})
        '
        'gvTable_2
        '
        Me.gvTable_2.GridControl = Me.gcTable_2
        Me.gvTable_2.Name = "gvTable_2"
        Me.gvTable_2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvTable_2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.gvTable_2.OptionsBehavior.Editable = False
        Me.gvTable_2.OptionsBehavior.ReadOnly = True
        Me.gvTable_2.OptionsLayout.StoreAllOptions = True
        Me.gvTable_2.OptionsLayout.StoreAppearance = True
        Me.gvTable_2.OptionsLayout.StoreFormatRules = True
        Me.gvTable_2.OptionsView.ShowGroupPanel = False
        '
        'bgwData_loader_1
        '
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(6, 632)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'bgwData_loader_2
        '
        '
        'bgwData_loader_3
        '
        '
        'ppLoading_data
        '
        Me.ppLoading_data.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ppLoading_data.Appearance.Options.UseBackColor = True
        Me.ppLoading_data.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.ppLoading_data.AppearanceCaption.Options.UseFont = True
        Me.ppLoading_data.AppearanceDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ppLoading_data.AppearanceDescription.Options.UseFont = True
        Me.ppLoading_data.Caption = "Loading data..."
        Me.ppLoading_data.Description = ""
        Me.ppLoading_data.Location = New System.Drawing.Point(3, 614)
        Me.ppLoading_data.Name = "ppLoading_data"
        Me.ppLoading_data.ShowDescription = False
        Me.ppLoading_data.Size = New System.Drawing.Size(206, 23)
        Me.ppLoading_data.TabIndex = 2
        Me.ppLoading_data.Visible = False
        '
        'btnOpen_checklist
        '
        Me.btnOpen_checklist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOpen_checklist.Location = New System.Drawing.Point(860, 632)
        Me.btnOpen_checklist.Name = "btnOpen_checklist"
        Me.btnOpen_checklist.Size = New System.Drawing.Size(136, 23)
        Me.btnOpen_checklist.TabIndex = 3
        Me.btnOpen_checklist.Text = "checklista"
        Me.btnOpen_checklist.UseVisualStyleBackColor = True
        '
        'frmInternal_activity_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.btnOpen_checklist)
        Me.Controls.Add(Me.ppLoading_data)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.tlpMain_panel)
        Me.IconOptions.Icon = CType(resources.GetObject("frmInternal_activity_viewer.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activity_viewer"
        Me.Text = "Internal Activity"
        Me.tlpMain_panel.ResumeLayout(False)
        Me.gbxTable_3.ResumeLayout(False)
        CType(Me.gcTable_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTable_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxInternal_activity_summary.ResumeLayout(False)
        Me.scSummary.Panel1.ResumeLayout(False)
        CType(Me.scSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSummary.ResumeLayout(False)
        Me.tblpSummary.ResumeLayout(False)
        Me.gbxTable_1.ResumeLayout(False)
        CType(Me.gcTable_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTable_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbxTable_2.ResumeLayout(False)
        CType(Me.gcTable_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTable_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain_panel As TableLayoutPanel
    Friend WithEvents gbxInternal_activity_summary As GroupBox
    Friend WithEvents gbxTable_1 As GroupBox
    Friend WithEvents gbxTable_2 As GroupBox
    Friend WithEvents gcTable_1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTable_1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcTable_2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTable_2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwData_loader_1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents scSummary As SplitContainer
    Friend WithEvents tblpSummary As TableLayoutPanel
    Friend WithEvents lblCard_no_text As Label
    Friend WithEvents lblCard_no As Label
    Friend WithEvents btnClose As Button
    Friend WithEvents gbxTable_3 As GroupBox
    Friend WithEvents gcTable_3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTable_3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblPart_no_text As Label
    Friend WithEvents lblPart_no As Label
    Friend WithEvents lblPart_description_text As Label
    Friend WithEvents lblPart_description As Label
    Friend WithEvents lblOp_no_text As Label
    Friend WithEvents lblOp_no As Label
    Friend WithEvents lblStart_date_text As Label
    Friend WithEvents lblStop_date_text As Label
    Friend WithEvents lblStart_date As Label
    Friend WithEvents lblStop_date As Label
    Friend WithEvents lblWork_order_no_text As Label
    Friend WithEvents lblWork_order_no As Label
    Friend WithEvents lblTot_activities_text As Label
    Friend WithEvents lblProportion_new_text As Label
    Friend WithEvents lblProportion_ok_text As Label
    Friend WithEvents lblProportion_cancelled_text As Label
    Friend WithEvents lblTot_activities As Label
    Friend WithEvents lblProportion_new As Label
    Friend WithEvents lblProportion_ok As Label
    Friend WithEvents lblProportion_cancelled As Label
    Friend WithEvents lblProportion_ok_with_deviation_text As Label
    Friend WithEvents lblProportion_ok_with_deviation As Label
    Friend WithEvents bgwData_loader_2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwData_loader_3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ppLoading_data As DevExpress.XtraWaitForm.ProgressPanel
    Friend WithEvents btnOpen_checklist As Button
End Class
