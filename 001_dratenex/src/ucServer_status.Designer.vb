<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucServer_status
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gcServer_status = New DevExpress.XtraGrid.GridControl()
        Me.gvServer_status = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnSettings = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear_startfile = New DevExpress.XtraEditors.SimpleButton()
        Me.lbl10_min_update = New DevExpress.XtraEditors.LabelControl()
        Me.lbl5_min_update = New DevExpress.XtraEditors.LabelControl()
        Me.btnWS_diskspace_free = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMail_queue = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIA_queue = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReport_queue = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStatus_queue = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTmr_30_sec = New DevExpress.XtraEditors.LabelControl()
        Me.btn2_hour_mute = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSummary_info = New System.Windows.Forms.Label()
        Me.tmr30_sec = New System.Windows.Forms.Timer(Me.components)
        Me.tmr5_min = New System.Windows.Forms.Timer(Me.components)
        Me.tmr10_min = New System.Windows.Forms.Timer(Me.components)
        Me.bgw30_sec = New System.ComponentModel.BackgroundWorker()
        Me.bgw5_min = New System.ComponentModel.BackgroundWorker()
        Me.bgw10_min = New System.ComponentModel.BackgroundWorker()
        Me.tmrInfo_updater = New System.Windows.Forms.Timer(Me.components)
        Me.lblStatus_header = New DevExpress.XtraEditors.LabelControl()
        Me.btnTest_warningsound = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpMain.SuspendLayout()
        CType(Me.gcServer_status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvServer_status, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.ColumnCount = 5
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.tlpMain.Controls.Add(Me.gcServer_status, 1, 0)
        Me.tlpMain.Controls.Add(Me.btnSettings, 0, 3)
        Me.tlpMain.Controls.Add(Me.btnClear_startfile, 0, 3)
        Me.tlpMain.Controls.Add(Me.lbl10_min_update, 0, 2)
        Me.tlpMain.Controls.Add(Me.lbl5_min_update, 0, 1)
        Me.tlpMain.Controls.Add(Me.btnWS_diskspace_free, 3, 1)
        Me.tlpMain.Controls.Add(Me.btnMail_queue, 2, 1)
        Me.tlpMain.Controls.Add(Me.btnIA_queue, 1, 2)
        Me.tlpMain.Controls.Add(Me.btnReport_queue, 2, 2)
        Me.tlpMain.Controls.Add(Me.btnStatus_queue, 1, 1)
        Me.tlpMain.Controls.Add(Me.lblTmr_30_sec, 0, 0)
        Me.tlpMain.Controls.Add(Me.btn2_hour_mute, 3, 2)
        Me.tlpMain.Controls.Add(Me.lblSummary_info, 4, 0)
        Me.tlpMain.Location = New System.Drawing.Point(0, 48)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 4
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.40459!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.40459!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.5954!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.5954!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Size = New System.Drawing.Size(1219, 554)
        Me.tlpMain.TabIndex = 0
        '
        'gcServer_status
        '
        Me.gcServer_status.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.SetColumnSpan(Me.gcServer_status, 3)
        Me.gcServer_status.Location = New System.Drawing.Point(124, 3)
        Me.gcServer_status.MainView = Me.gvServer_status
        Me.gcServer_status.Name = "gcServer_status"
        Me.gcServer_status.Size = New System.Drawing.Size(906, 179)
        Me.gcServer_status.TabIndex = 14
        Me.gcServer_status.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvServer_status})
        '
        'gvServer_status
        '
        Me.gvServer_status.GridControl = Me.gcServer_status
        Me.gvServer_status.Name = "gvServer_status"
        Me.gvServer_status.OptionsBehavior.Editable = False
        Me.gvServer_status.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvServer_status.OptionsLayout.Columns.StoreAppearance = True
        Me.gvServer_status.OptionsLayout.StoreAllOptions = True
        Me.gvServer_status.OptionsLayout.StoreAppearance = True
        Me.gvServer_status.OptionsLayout.StoreFormatRules = True
        Me.gvServer_status.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvServer_status.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.gvServer_status.OptionsSelection.MultiSelect = True
        Me.gvServer_status.OptionsView.ColumnAutoWidth = False
        Me.gvServer_status.OptionsView.ShowGroupPanel = False
        '
        'btnSettings
        '
        Me.btnSettings.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSettings.Appearance.Options.UseFont = True
        Me.btnSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSettings.Location = New System.Drawing.Point(854, 464)
        Me.btnSettings.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnSettings.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(176, 87)
        Me.btnSettings.TabIndex = 13
        Me.btnSettings.Text = "Settings"
        '
        'btnClear_startfile
        '
        Me.btnClear_startfile.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnClear_startfile.Appearance.Options.UseFont = True
        Me.btnClear_startfile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_startfile.Location = New System.Drawing.Point(1036, 464)
        Me.btnClear_startfile.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnClear_startfile.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClear_startfile.Name = "btnClear_startfile"
        Me.btnClear_startfile.Size = New System.Drawing.Size(180, 87)
        Me.btnClear_startfile.TabIndex = 12
        Me.btnClear_startfile.Text = "Clear startfile"
        '
        'lbl10_min_update
        '
        Me.lbl10_min_update.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lbl10_min_update.Appearance.Options.UseFont = True
        Me.lbl10_min_update.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl10_min_update.Location = New System.Drawing.Point(3, 373)
        Me.lbl10_min_update.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl10_min_update.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl10_min_update.Name = "lbl10_min_update"
        Me.tlpMain.SetRowSpan(Me.lbl10_min_update, 2)
        Me.lbl10_min_update.Size = New System.Drawing.Size(115, 178)
        Me.lbl10_min_update.TabIndex = 10
        Me.lbl10_min_update.Text = "10 min update"
        '
        'lbl5_min_update
        '
        Me.lbl5_min_update.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lbl5_min_update.Appearance.Options.UseFont = True
        Me.lbl5_min_update.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl5_min_update.Location = New System.Drawing.Point(3, 188)
        Me.lbl5_min_update.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lbl5_min_update.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lbl5_min_update.Name = "lbl5_min_update"
        Me.lbl5_min_update.Size = New System.Drawing.Size(115, 179)
        Me.lbl5_min_update.TabIndex = 9
        Me.lbl5_min_update.Text = "5 min update"
        '
        'btnWS_diskspace_free
        '
        Me.btnWS_diskspace_free.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWS_diskspace_free.Appearance.Options.UseFont = True
        Me.tlpMain.SetColumnSpan(Me.btnWS_diskspace_free, 2)
        Me.btnWS_diskspace_free.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnWS_diskspace_free.Location = New System.Drawing.Point(854, 188)
        Me.btnWS_diskspace_free.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnWS_diskspace_free.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnWS_diskspace_free.Name = "btnWS_diskspace_free"
        Me.btnWS_diskspace_free.Size = New System.Drawing.Size(362, 179)
        Me.btnWS_diskspace_free.TabIndex = 5
        Me.btnWS_diskspace_free.Text = "Diskspace available : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8,63 GB of 50GB"
        '
        'btnMail_queue
        '
        Me.btnMail_queue.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnMail_queue.Appearance.Options.UseFont = True
        Me.btnMail_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMail_queue.Location = New System.Drawing.Point(489, 188)
        Me.btnMail_queue.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnMail_queue.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMail_queue.Name = "btnMail_queue"
        Me.btnMail_queue.Size = New System.Drawing.Size(359, 179)
        Me.btnMail_queue.TabIndex = 4
        Me.btnMail_queue.Text = "Mail queue :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnIA_queue
        '
        Me.btnIA_queue.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnIA_queue.Appearance.Options.UseFont = True
        Me.btnIA_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnIA_queue.Location = New System.Drawing.Point(124, 373)
        Me.btnIA_queue.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnIA_queue.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnIA_queue.Name = "btnIA_queue"
        Me.tlpMain.SetRowSpan(Me.btnIA_queue, 2)
        Me.btnIA_queue.Size = New System.Drawing.Size(359, 178)
        Me.btnIA_queue.TabIndex = 7
        Me.btnIA_queue.Text = "IA queue :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btnReport_queue
        '
        Me.btnReport_queue.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnReport_queue.Appearance.Options.UseFont = True
        Me.btnReport_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReport_queue.Location = New System.Drawing.Point(489, 373)
        Me.btnReport_queue.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnReport_queue.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnReport_queue.Name = "btnReport_queue"
        Me.tlpMain.SetRowSpan(Me.btnReport_queue, 2)
        Me.btnReport_queue.Size = New System.Drawing.Size(359, 178)
        Me.btnReport_queue.TabIndex = 6
        Me.btnReport_queue.Text = "Report queue :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5"
        '
        'btnStatus_queue
        '
        Me.btnStatus_queue.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnStatus_queue.Appearance.Options.UseFont = True
        Me.btnStatus_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStatus_queue.Location = New System.Drawing.Point(124, 188)
        Me.btnStatus_queue.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnStatus_queue.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnStatus_queue.Name = "btnStatus_queue"
        Me.btnStatus_queue.Size = New System.Drawing.Size(359, 179)
        Me.btnStatus_queue.TabIndex = 3
        Me.btnStatus_queue.Text = "Fensavo_Status queue :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "32"
        '
        'lblTmr_30_sec
        '
        Me.lblTmr_30_sec.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblTmr_30_sec.Appearance.Options.UseFont = True
        Me.lblTmr_30_sec.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTmr_30_sec.Location = New System.Drawing.Point(3, 3)
        Me.lblTmr_30_sec.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lblTmr_30_sec.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTmr_30_sec.Name = "lblTmr_30_sec"
        Me.lblTmr_30_sec.Size = New System.Drawing.Size(115, 179)
        Me.lblTmr_30_sec.TabIndex = 8
        Me.lblTmr_30_sec.Text = "30 sec update"
        '
        'btn2_hour_mute
        '
        Me.btn2_hour_mute.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btn2_hour_mute.Appearance.Options.UseFont = True
        Me.tlpMain.SetColumnSpan(Me.btn2_hour_mute, 2)
        Me.btn2_hour_mute.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn2_hour_mute.Location = New System.Drawing.Point(854, 373)
        Me.btn2_hour_mute.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btn2_hour_mute.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btn2_hour_mute.Name = "btn2_hour_mute"
        Me.btn2_hour_mute.Size = New System.Drawing.Size(362, 85)
        Me.btn2_hour_mute.TabIndex = 11
        Me.btn2_hour_mute.Text = "2 hour mute"
        '
        'lblSummary_info
        '
        Me.lblSummary_info.AutoSize = True
        Me.lblSummary_info.Location = New System.Drawing.Point(1036, 0)
        Me.lblSummary_info.Name = "lblSummary_info"
        Me.lblSummary_info.Size = New System.Drawing.Size(0, 13)
        Me.lblSummary_info.TabIndex = 15
        '
        'tmr30_sec
        '
        Me.tmr30_sec.Enabled = True
        Me.tmr30_sec.Interval = 30000
        '
        'tmr5_min
        '
        Me.tmr5_min.Enabled = True
        Me.tmr5_min.Interval = 300000
        '
        'tmr10_min
        '
        Me.tmr10_min.Enabled = True
        Me.tmr10_min.Interval = 600000
        '
        'bgw30_sec
        '
        Me.bgw30_sec.WorkerSupportsCancellation = True
        '
        'bgw5_min
        '
        Me.bgw5_min.WorkerSupportsCancellation = True
        '
        'bgw10_min
        '
        Me.bgw10_min.WorkerSupportsCancellation = True
        '
        'tmrInfo_updater
        '
        Me.tmrInfo_updater.Enabled = True
        Me.tmrInfo_updater.Interval = 1000
        '
        'lblStatus_header
        '
        Me.lblStatus_header.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus_header.Appearance.Options.UseFont = True
        Me.lblStatus_header.Appearance.Options.UseTextOptions = True
        Me.lblStatus_header.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblStatus_header.Location = New System.Drawing.Point(3, 3)
        Me.lblStatus_header.Name = "lblStatus_header"
        Me.lblStatus_header.Size = New System.Drawing.Size(1213, 39)
        Me.lblStatus_header.TabIndex = 1
        Me.lblStatus_header.Text = "Fensavo server watch"
        '
        'btnTest_warningsound
        '
        Me.btnTest_warningsound.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTest_warningsound.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnTest_warningsound.Appearance.Options.UseFont = True
        Me.btnTest_warningsound.Location = New System.Drawing.Point(1023, 3)
        Me.btnTest_warningsound.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnTest_warningsound.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTest_warningsound.Name = "btnTest_warningsound"
        Me.btnTest_warningsound.Size = New System.Drawing.Size(193, 39)
        Me.btnTest_warningsound.TabIndex = 13
        Me.btnTest_warningsound.Text = "Test warningsound"
        '
        'ucServer_status
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnTest_warningsound)
        Me.Controls.Add(Me.lblStatus_header)
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "ucServer_status"
        Me.Size = New System.Drawing.Size(1222, 602)
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        CType(Me.gcServer_status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvServer_status, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents btnIA_queue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnWS_diskspace_free As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMail_queue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStatus_queue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReport_queue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmr30_sec As Timer
    Friend WithEvents tmr5_min As Timer
    Friend WithEvents tmr10_min As Timer
    Friend WithEvents lbl10_min_update As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl5_min_update As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTmr_30_sec As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgw30_sec As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgw5_min As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgw10_min As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrInfo_updater As Timer
    Friend WithEvents btn2_hour_mute As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblStatus_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSettings As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear_startfile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTest_warningsound As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcServer_status As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvServer_status As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSummary_info As Label
End Class
