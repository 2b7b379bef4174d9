<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuick_reports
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
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, Nothing, True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuick_reports))
        Me.gcSchedules = New DevExpress.XtraGrid.GridControl()
        Me.gvSchedules = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSchedule_report = New DevExpress.XtraEditors.SimpleButton()
        Me.btnShow_report = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_grid = New System.ComponentModel.BackgroundWorker()
        Me.btnPrint_report = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSave_to_archive = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSearch_tool_quick_report = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSave_to_archive = New System.Windows.Forms.Label()
        Me.seSave_to_archive = New DevExpress.XtraEditors.SpinEdit()
        Me.bgwLoadReportNames = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvSchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpMain.SuspendLayout()
        CType(Me.seSave_to_archive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplashScreenManager1
        '
        SplashScreenManager1.ClosingDelay = 500
        '
        'gcSchedules
        '
        Me.tblpMain.SetColumnSpan(Me.gcSchedules, 8)
        Me.gcSchedules.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcSchedules.Location = New System.Drawing.Point(3, 3)
        Me.gcSchedules.MainView = Me.gvSchedules
        Me.gcSchedules.Name = "gcSchedules"
        Me.gcSchedules.Size = New System.Drawing.Size(703, 421)
        Me.gcSchedules.TabIndex = 0
        Me.gcSchedules.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvSchedules})
        '
        'gvSchedules
        '
        Me.gvSchedules.GridControl = Me.gcSchedules
        Me.gvSchedules.Name = "gvSchedules"
        Me.gvSchedules.OptionsBehavior.Editable = False
        Me.gvSchedules.OptionsLayout.StoreAllOptions = True
        Me.gvSchedules.OptionsLayout.StoreAppearance = True
        Me.gvSchedules.OptionsLayout.StoreFormatRules = True
        '
        'btnSchedule_report
        '
        Me.btnSchedule_report.Appearance.Options.UseTextOptions = True
        Me.btnSchedule_report.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnSchedule_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSchedule_report.Location = New System.Drawing.Point(612, 450)
        Me.btnSchedule_report.Name = "btnSchedule_report"
        Me.btnSchedule_report.Size = New System.Drawing.Size(94, 44)
        Me.btnSchedule_report.TabIndex = 1
        Me.btnSchedule_report.Text = "Shedule report"
        '
        'btnShow_report
        '
        Me.btnShow_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow_report.Location = New System.Drawing.Point(512, 450)
        Me.btnShow_report.Name = "btnShow_report"
        Me.btnShow_report.Size = New System.Drawing.Size(94, 44)
        Me.btnShow_report.TabIndex = 2
        Me.btnShow_report.Text = "Show report"
        '
        'bgwLoad_grid
        '
        '
        'btnPrint_report
        '
        Me.btnPrint_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint_report.Location = New System.Drawing.Point(412, 450)
        Me.btnPrint_report.Name = "btnPrint_report"
        Me.btnPrint_report.Size = New System.Drawing.Size(94, 44)
        Me.btnPrint_report.TabIndex = 3
        Me.btnPrint_report.Text = "Print report"
        Me.btnPrint_report.Visible = False
        '
        'lblMessage
        '
        Me.tblpMain.SetColumnSpan(Me.lblMessage, 8)
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(3, 430)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(703, 14)
        Me.lblMessage.TabIndex = 4
        Me.lblMessage.Text = "Message"
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 8
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.btnSave_to_archive, 0, 2)
        Me.tblpMain.Controls.Add(Me.gcSchedules, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnSchedule_report, 7, 2)
        Me.tblpMain.Controls.Add(Me.btnShow_report, 6, 2)
        Me.tblpMain.Controls.Add(Me.btnPrint_report, 5, 2)
        Me.tblpMain.Controls.Add(Me.lblMessage, 0, 1)
        Me.tblpMain.Controls.Add(Me.btnSearch_tool_quick_report, 0, 2)
        Me.tblpMain.Controls.Add(Me.lblSave_to_archive, 2, 2)
        Me.tblpMain.Controls.Add(Me.seSave_to_archive, 3, 2)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tblpMain.Size = New System.Drawing.Size(709, 497)
        Me.tblpMain.TabIndex = 5
        '
        'btnSave_to_archive
        '
        Me.btnSave_to_archive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_to_archive.Location = New System.Drawing.Point(103, 450)
        Me.btnSave_to_archive.Name = "btnSave_to_archive"
        Me.btnSave_to_archive.Size = New System.Drawing.Size(94, 44)
        Me.btnSave_to_archive.TabIndex = 6
        Me.btnSave_to_archive.Text = "save to archive"
        '
        'btnSearch_tool_quick_report
        '
        Me.btnSearch_tool_quick_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSearch_tool_quick_report.Location = New System.Drawing.Point(3, 450)
        Me.btnSearch_tool_quick_report.Name = "btnSearch_tool_quick_report"
        Me.btnSearch_tool_quick_report.Size = New System.Drawing.Size(94, 44)
        Me.btnSearch_tool_quick_report.TabIndex = 5
        Me.btnSearch_tool_quick_report.Text = "Specific Tool"
        Me.btnSearch_tool_quick_report.Visible = False
        '
        'lblSave_to_archive
        '
        Me.lblSave_to_archive.AutoSize = True
        Me.lblSave_to_archive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSave_to_archive.Location = New System.Drawing.Point(203, 447)
        Me.lblSave_to_archive.Name = "lblSave_to_archive"
        Me.lblSave_to_archive.Size = New System.Drawing.Size(54, 50)
        Me.lblSave_to_archive.TabIndex = 7
        Me.lblSave_to_archive.Text = "save for x days"
        Me.lblSave_to_archive.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'seSave_to_archive
        '
        Me.seSave_to_archive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seSave_to_archive.EditValue = New Decimal(New Integer() {7, 0, 0, 0})
        Me.seSave_to_archive.Location = New System.Drawing.Point(263, 450)
        Me.seSave_to_archive.Name = "seSave_to_archive"
        Me.seSave_to_archive.Properties.AutoHeight = False
        Me.seSave_to_archive.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSave_to_archive.Properties.IsFloatValue = False
        Me.seSave_to_archive.Properties.MaskSettings.Set("mask", "N00")
        Me.seSave_to_archive.Properties.MaxValue = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seSave_to_archive.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seSave_to_archive.Size = New System.Drawing.Size(54, 44)
        Me.seSave_to_archive.TabIndex = 8
        '
        'bgwLoadReportNames
        '
        '
        'frmQuick_reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 497)
        Me.Controls.Add(Me.tblpMain)
        Me.IconOptions.Icon = CType(resources.GetObject("frmQuick_reports.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(650, 400)
        Me.Name = "frmQuick_reports"
        Me.Text = "schedules"
        CType(Me.gcSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvSchedules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.seSave_to_archive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcSchedules As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvSchedules As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnSchedule_report As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnShow_report As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_grid As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnPrint_report As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSearch_tool_quick_report As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoadReportNames As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnSave_to_archive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSave_to_archive As Label
    Friend WithEvents seSave_to_archive As DevExpress.XtraEditors.SpinEdit
End Class
