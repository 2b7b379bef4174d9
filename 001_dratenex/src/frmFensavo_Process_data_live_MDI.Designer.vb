<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFensavo_Process_data_live_MDI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFensavo_Process_data_live_MDI))
        Me.Archive = New System.Windows.Forms.MenuStrip()
        Me.tsmiArchive = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_add_new_machine = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_cascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_tile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_tile_horizontally = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_arrange_windows_tile_vertically = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_save_settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiArchive_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Archive.SuspendLayout()
        Me.SuspendLayout()
        '
        'Archive
        '
        Me.Archive.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiArchive})
        Me.Archive.Location = New System.Drawing.Point(0, 0)
        Me.Archive.Name = "Archive"
        Me.Archive.Size = New System.Drawing.Size(1008, 24)
        Me.Archive.TabIndex = 1
        Me.Archive.Text = "mnuArchive"
        '
        'tsmiArchive
        '
        Me.tsmiArchive.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiArchive_add_new_machine, Me.tsmiArchive_arrange_windows, Me.tsmiArchive_save_settings, Me.tsmiArchive_exit})
        Me.tsmiArchive.Name = "tsmiArchive"
        Me.tsmiArchive.Size = New System.Drawing.Size(59, 20)
        Me.tsmiArchive.Text = "Archive"
        '
        'tsmiArchive_add_new_machine
        '
        Me.tsmiArchive_add_new_machine.Name = "tsmiArchive_add_new_machine"
        Me.tsmiArchive_add_new_machine.Size = New System.Drawing.Size(170, 22)
        Me.tsmiArchive_add_new_machine.Text = "Add new machine"
        '
        'tsmiArchive_arrange_windows
        '
        Me.tsmiArchive_arrange_windows.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiArchive_arrange_windows_cascade, Me.tsmiArchive_arrange_windows_tile})
        Me.tsmiArchive_arrange_windows.Name = "tsmiArchive_arrange_windows"
        Me.tsmiArchive_arrange_windows.Size = New System.Drawing.Size(170, 22)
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
        Me.tsmiArchive_arrange_windows_tile_horizontally.Size = New System.Drawing.Size(158, 22)
        Me.tsmiArchive_arrange_windows_tile_horizontally.Text = "Tile horizontally"
        '
        'tsmiArchive_arrange_windows_tile_vertically
        '
        Me.tsmiArchive_arrange_windows_tile_vertically.Name = "tsmiArchive_arrange_windows_tile_vertically"
        Me.tsmiArchive_arrange_windows_tile_vertically.Size = New System.Drawing.Size(158, 22)
        Me.tsmiArchive_arrange_windows_tile_vertically.Text = "Tile vertically"
        '
        'tsmiArchive_save_settings
        '
        Me.tsmiArchive_save_settings.Name = "tsmiArchive_save_settings"
        Me.tsmiArchive_save_settings.Size = New System.Drawing.Size(170, 22)
        Me.tsmiArchive_save_settings.Text = "Save settings"
        '
        'tsmiArchive_exit
        '
        Me.tsmiArchive_exit.Name = "tsmiArchive_exit"
        Me.tsmiArchive_exit.Size = New System.Drawing.Size(170, 22)
        Me.tsmiArchive_exit.Text = "Exit"
        '
        'frmFensavo_Process_data_live_MDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.Archive)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.Archive
        Me.MinimumSize = New System.Drawing.Size(400, 400)
        Me.Name = "frmFensavo_Process_data_live_MDI"
        Me.ShowIcon = False
        Me.Text = "frmFensavo_Process_data_live_MDI"
        Me.Archive.ResumeLayout(False)
        Me.Archive.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Archive As MenuStrip
    Friend WithEvents tsmiArchive As ToolStripMenuItem
    Friend WithEvents tsmiArchive_add_new_machine As ToolStripMenuItem
    Friend WithEvents tsmiArchive_save_settings As ToolStripMenuItem
    Friend WithEvents tsmiArchive_exit As ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows As ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_cascade As ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_tile As ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_tile_horizontally As ToolStripMenuItem
    Friend WithEvents tsmiArchive_arrange_windows_tile_vertically As ToolStripMenuItem
End Class
