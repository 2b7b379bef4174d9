<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDashboard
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDashboard))
        Me.Archive = New System.Windows.Forms.MenuStrip()
        Me.tsmiArchive = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiSelect_dashboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiUpdate_version = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiClear_startfile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiAdd_window = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiCreate_window = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_cascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_tile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_tile_horizontally = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_tile_vertically = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLayers = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiLoad_layout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiBox_size = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_save_settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPause_update = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiStop_heartbeat = New System.Windows.Forms.ToolStripMenuItem()
        Me.timObject_update_paused = New System.Windows.Forms.Timer(Me.components)
        Me.timLayer_counter = New System.Windows.Forms.Timer(Me.components)
        Me.timLayer_update_paused = New System.Windows.Forms.Timer(Me.components)
        Me.tmrHeartbeat = New System.Windows.Forms.Timer(Me.components)
        Me.tmrScreenshot = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCreate_windows = New System.ComponentModel.BackgroundWorker()
        Me.tmrPre_load = New System.Windows.Forms.Timer(Me.components)
        Me.tmrDelay_windowstate = New System.Windows.Forms.Timer(Me.components)
        Me.bgwLoad_images = New System.ComponentModel.BackgroundWorker()
        Me.tmrDownloadStatusViewClient = New System.Windows.Forms.Timer(Me.components)
        Me.bgwDownloadStatusViewClient = New System.ComponentModel.BackgroundWorker()
        Me.tmrUpdateStatusViewClientLights = New System.Windows.Forms.Timer(Me.components)
        Me.Archive.SuspendLayout()
        Me.SuspendLayout()
        '
        'Archive
        '
        Me.Archive.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiArchive, Me.tsmiStop_heartbeat})
        Me.Archive.Location = New System.Drawing.Point(0, 0)
        Me.Archive.Name = "Archive"
        Me.Archive.Size = New System.Drawing.Size(1008, 24)
        Me.Archive.TabIndex = 1
        Me.Archive.Text = "mnuArchive"
        Me.Archive.Visible = False
        '
        'tsmiArchive
        '
        Me.tsmiArchive.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSelect_dashboard, Me.tsmiUpdate_version, Me.tsmiClear_startfile, Me.tsmiAdd_window, Me.tsmiCreate_window, Me.tsmiArchive_arrange_windows, Me.tsmiLayers, Me.tsmiLoad_layout, Me.tsmiBox_size, Me.tsmiArchive_save_settings, Me.tsmiPause_update, Me.tsmiArchive_exit})
        Me.tsmiArchive.Name = "tsmiArchive"
        Me.tsmiArchive.Size = New System.Drawing.Size(59, 20)
        Me.tsmiArchive.Text = "Archive"
        '
        'tsmiSelect_dashboard
        '
        Me.tsmiSelect_dashboard.Name = "tsmiSelect_dashboard"
        Me.tsmiSelect_dashboard.Size = New System.Drawing.Size(166, 22)
        Me.tsmiSelect_dashboard.Text = "Select dashboard"
        '
        'tsmiUpdate_version
        '
        Me.tsmiUpdate_version.Name = "tsmiUpdate_version"
        Me.tsmiUpdate_version.Size = New System.Drawing.Size(166, 22)
        Me.tsmiUpdate_version.Text = "Update version"
        '
        'tsmiClear_startfile
        '
        Me.tsmiClear_startfile.Name = "tsmiClear_startfile"
        Me.tsmiClear_startfile.Size = New System.Drawing.Size(166, 22)
        Me.tsmiClear_startfile.Text = "Clear startfile"
        '
        'tsmiAdd_window
        '
        Me.tsmiAdd_window.Name = "tsmiAdd_window"
        Me.tsmiAdd_window.Size = New System.Drawing.Size(166, 22)
        Me.tsmiAdd_window.Text = "Add Window"
        Me.tsmiAdd_window.Visible = False
        '
        'tsmiCreate_window
        '
        Me.tsmiCreate_window.Name = "tsmiCreate_window"
        Me.tsmiCreate_window.Size = New System.Drawing.Size(166, 22)
        Me.tsmiCreate_window.Text = "Create Window"
        Me.tsmiCreate_window.Visible = False
        '
        'tsmiArchive_arrange_windows
        '
        Me.tsmiArchive_arrange_windows.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiArchive_arrange_windows_cascade, Me.tsmiArchive_arrange_windows_tile})
        Me.tsmiArchive_arrange_windows.Name = "tsmiArchive_arrange_windows"
        Me.tsmiArchive_arrange_windows.Size = New System.Drawing.Size(166, 22)
        Me.tsmiArchive_arrange_windows.Text = "Arrange windows"
        '
        'tsmiArchive_arrange_windows_cascade
        '
        Me.tsmiArchive_arrange_windows_cascade.Name = "tsmiArchive_arrange_windows_cascade"
        Me.tsmiArchive_arrange_windows_cascade.Size = New System.Drawing.Size(118, 22)
        Me.tsmiArchive_arrange_windows_cascade.Text = "Cascade"
        '
        'tsmiArchive_arrange_windows_tile
        '
        Me.tsmiArchive_arrange_windows_tile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiArchive_arrange_windows_tile_horizontally, Me.tsmiArchive_arrange_windows_tile_vertically})
        Me.tsmiArchive_arrange_windows_tile.Name = "tsmiArchive_arrange_windows_tile"
        Me.tsmiArchive_arrange_windows_tile.Size = New System.Drawing.Size(118, 22)
        Me.tsmiArchive_arrange_windows_tile.Text = "Tile"
        '
        'tsmiArchive_arrange_windows_tile_horizontally
        '
        Me.tsmiArchive_arrange_windows_tile_horizontally.Name = "tsmiArchive_arrange_windows_tile_horizontally"
        Me.tsmiArchive_arrange_windows_tile_horizontally.Size = New System.Drawing.Size(157, 22)
        Me.tsmiArchive_arrange_windows_tile_horizontally.Text = "Tile horizontally"
        '
        'tsmiArchive_arrange_windows_tile_vertically
        '
        Me.tsmiArchive_arrange_windows_tile_vertically.Name = "tsmiArchive_arrange_windows_tile_vertically"
        Me.tsmiArchive_arrange_windows_tile_vertically.Size = New System.Drawing.Size(157, 22)
        Me.tsmiArchive_arrange_windows_tile_vertically.Text = "Tile vertically"
        '
        'tsmiLayers
        '
        Me.tsmiLayers.Name = "tsmiLayers"
        Me.tsmiLayers.Size = New System.Drawing.Size(166, 22)
        Me.tsmiLayers.Text = "Layer"
        '
        'tsmiLoad_layout
        '
        Me.tsmiLoad_layout.Name = "tsmiLoad_layout"
        Me.tsmiLoad_layout.Size = New System.Drawing.Size(166, 22)
        Me.tsmiLoad_layout.Text = "Load layout"
        Me.tsmiLoad_layout.Visible = False
        '
        'tsmiBox_size
        '
        Me.tsmiBox_size.Name = "tsmiBox_size"
        Me.tsmiBox_size.Size = New System.Drawing.Size(166, 22)
        Me.tsmiBox_size.Text = "Box size"
        '
        'tsmiArchive_save_settings
        '
        Me.tsmiArchive_save_settings.Name = "tsmiArchive_save_settings"
        Me.tsmiArchive_save_settings.Size = New System.Drawing.Size(166, 22)
        Me.tsmiArchive_save_settings.Text = "Save settings"
        '
        'tsmiPause_update
        '
        Me.tsmiPause_update.Name = "tsmiPause_update"
        Me.tsmiPause_update.Size = New System.Drawing.Size(166, 22)
        Me.tsmiPause_update.Text = "Pause Update"
        '
        'tsmiArchive_exit
        '
        Me.tsmiArchive_exit.Name = "tsmiArchive_exit"
        Me.tsmiArchive_exit.Size = New System.Drawing.Size(166, 22)
        Me.tsmiArchive_exit.Text = "Exit"
        '
        'tsmiStop_heartbeat
        '
        Me.tsmiStop_heartbeat.Name = "tsmiStop_heartbeat"
        Me.tsmiStop_heartbeat.Size = New System.Drawing.Size(95, 20)
        Me.tsmiStop_heartbeat.Text = "stop heartbeat"
        '
        'timObject_update_paused
        '
        Me.timObject_update_paused.Interval = 3600000
        '
        'tmrHeartbeat
        '
        Me.tmrHeartbeat.Interval = 30000
        '
        'tmrScreenshot
        '
        Me.tmrScreenshot.Interval = 3000
        '
        'tmrPre_load
        '
        Me.tmrPre_load.Interval = 500
        '
        'tmrDelay_windowstate
        '
        Me.tmrDelay_windowstate.Interval = 3000
        '
        'tmrDownloadStatusViewClient
        '
        Me.tmrDownloadStatusViewClient.Interval = 5000
        '
        'frmDashboard
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.Archive)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDashboard.IconOptions.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.Archive
        Me.MinimumSize = New System.Drawing.Size(400, 400)
        Me.Name = "frmDashboard"
        Me.Text = "frmDashboard"
        Me.Archive.ResumeLayout(False)
        Me.Archive.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Archive As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmiArchive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_save_settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_cascade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_tile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_tile_horizontally As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_tile_vertically As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiAdd_window As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiCreate_window As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiBox_size As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSelect_dashboard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiUpdate_version As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClear_startfile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPause_update As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timObject_update_paused As System.Windows.Forms.Timer
    Friend WithEvents tsmiLayers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timLayer_counter As System.Windows.Forms.Timer
    Friend WithEvents timLayer_update_paused As System.Windows.Forms.Timer
    Friend WithEvents tsmiLoad_layout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrHeartbeat As System.Windows.Forms.Timer
    Friend WithEvents tmrScreenshot As System.Windows.Forms.Timer
    Friend WithEvents bgwCreate_windows As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrPre_load As System.Windows.Forms.Timer
    Friend WithEvents tsmiStop_heartbeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrDelay_windowstate As System.Windows.Forms.Timer
    Friend WithEvents bgwLoad_images As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrDownloadStatusViewClient As System.Windows.Forms.Timer
    Friend WithEvents bgwDownloadStatusViewClient As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrUpdateStatusViewClientLights As System.Windows.Forms.Timer
End Class
