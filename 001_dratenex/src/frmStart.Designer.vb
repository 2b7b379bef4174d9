<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Me.lblChoose = New DevExpress.XtraEditors.LabelControl()
        Me.tblpModes = New System.Windows.Forms.TableLayoutPanel()
        Me.btnClient = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEtouch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQuick_touch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDashboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnKPI = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEx = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAttention = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInternal_activities = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMaterial_weighing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAssembly_instructor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSF90_printout = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLandavia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnScheduler = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpc_connector = New DevExpress.XtraEditors.SimpleButton()
        Me.btnServer_watch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTiles = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpModes.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblChoose
        '
        Me.lblChoose.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChoose.Appearance.Options.UseFont = True
        Me.lblChoose.Location = New System.Drawing.Point(12, 12)
        Me.lblChoose.Name = "lblChoose"
        Me.lblChoose.Size = New System.Drawing.Size(420, 19)
        Me.lblChoose.TabIndex = 0
        Me.lblChoose.Text = "Choose what to start. The choice is kept for the next start."
        '
        'tblpModes
        '
        Me.tblpModes.ColumnCount = 4
        Me.tblpModes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.Controls.Add(Me.btnClient, 0, 0)
        Me.tblpModes.Controls.Add(Me.btnEtouch, 1, 0)
        Me.tblpModes.Controls.Add(Me.btnQuick_touch, 2, 0)
        Me.tblpModes.Controls.Add(Me.btnDashboard, 3, 0)
        Me.tblpModes.Controls.Add(Me.btnKPI, 0, 1)
        Me.tblpModes.Controls.Add(Me.btnEx, 1, 1)
        Me.tblpModes.Controls.Add(Me.btnAttention, 2, 1)
        Me.tblpModes.Controls.Add(Me.btnInternal_activities, 3, 1)
        Me.tblpModes.Controls.Add(Me.btnMaterial_weighing, 0, 2)
        Me.tblpModes.Controls.Add(Me.btnAssembly_instructor, 1, 2)
        Me.tblpModes.Controls.Add(Me.btnSF90_printout, 2, 2)
        Me.tblpModes.Controls.Add(Me.btnLandavia, 3, 2)
        Me.tblpModes.Controls.Add(Me.btnScheduler, 0, 3)
        Me.tblpModes.Controls.Add(Me.btnOpc_connector, 1, 3)
        Me.tblpModes.Controls.Add(Me.btnServer_watch, 2, 3)
        Me.tblpModes.Controls.Add(Me.btnTiles, 3, 3)
        Me.tblpModes.Location = New System.Drawing.Point(12, 40)
        Me.tblpModes.Name = "tblpModes"
        Me.tblpModes.RowCount = 4
        Me.tblpModes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tblpModes.Size = New System.Drawing.Size(744, 264)
        Me.tblpModes.TabIndex = 1
        '
        'btnClient
        '
        Me.btnClient.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClient.Appearance.Options.UseFont = True
        Me.btnClient.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClient.Location = New System.Drawing.Point(3, 3)
        Me.btnClient.Name = "btnClient"
        Me.btnClient.Size = New System.Drawing.Size(180, 60)
        Me.btnClient.TabIndex = 0
        Me.btnClient.Tag = "dratenex"
        Me.btnClient.Text = "Client"
        '
        'btnEtouch
        '
        Me.btnEtouch.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEtouch.Appearance.Options.UseFont = True
        Me.btnEtouch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEtouch.Location = New System.Drawing.Point(189, 3)
        Me.btnEtouch.Name = "btnEtouch"
        Me.btnEtouch.Size = New System.Drawing.Size(180, 60)
        Me.btnEtouch.TabIndex = 1
        Me.btnEtouch.Tag = "fensavo_etouch"
        Me.btnEtouch.Text = "eTouch"
        '
        'btnQuick_touch
        '
        Me.btnQuick_touch.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuick_touch.Appearance.Options.UseFont = True
        Me.btnQuick_touch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnQuick_touch.Location = New System.Drawing.Point(375, 3)
        Me.btnQuick_touch.Name = "btnQuick_touch"
        Me.btnQuick_touch.Size = New System.Drawing.Size(180, 60)
        Me.btnQuick_touch.TabIndex = 2
        Me.btnQuick_touch.Tag = "fensavo_quick_touch"
        Me.btnQuick_touch.Text = "Quick touch"
        '
        'btnDashboard
        '
        Me.btnDashboard.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDashboard.Appearance.Options.UseFont = True
        Me.btnDashboard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDashboard.Location = New System.Drawing.Point(561, 3)
        Me.btnDashboard.Name = "btnDashboard"
        Me.btnDashboard.Size = New System.Drawing.Size(180, 60)
        Me.btnDashboard.TabIndex = 3
        Me.btnDashboard.Tag = "fensavo_dashboard"
        Me.btnDashboard.Text = "Dashboard"
        '
        'btnKPI
        '
        Me.btnKPI.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKPI.Appearance.Options.UseFont = True
        Me.btnKPI.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnKPI.Location = New System.Drawing.Point(3, 69)
        Me.btnKPI.Name = "btnKPI"
        Me.btnKPI.Size = New System.Drawing.Size(180, 60)
        Me.btnKPI.TabIndex = 4
        Me.btnKPI.Tag = "fensavo_KPI"
        Me.btnKPI.Text = "KPI"
        '
        'btnEx
        '
        Me.btnEx.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEx.Appearance.Options.UseFont = True
        Me.btnEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEx.Location = New System.Drawing.Point(189, 69)
        Me.btnEx.Name = "btnEx"
        Me.btnEx.Size = New System.Drawing.Size(180, 60)
        Me.btnEx.TabIndex = 5
        Me.btnEx.Tag = "fensavo_ex"
        Me.btnEx.Text = "EX"
        '
        'btnAttention
        '
        Me.btnAttention.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAttention.Appearance.Options.UseFont = True
        Me.btnAttention.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAttention.Location = New System.Drawing.Point(375, 69)
        Me.btnAttention.Name = "btnAttention"
        Me.btnAttention.Size = New System.Drawing.Size(180, 60)
        Me.btnAttention.TabIndex = 6
        Me.btnAttention.Tag = "fensavo_attention"
        Me.btnAttention.Text = "Attention"
        '
        'btnInternal_activities
        '
        Me.btnInternal_activities.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInternal_activities.Appearance.Options.UseFont = True
        Me.btnInternal_activities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnInternal_activities.Location = New System.Drawing.Point(561, 69)
        Me.btnInternal_activities.Name = "btnInternal_activities"
        Me.btnInternal_activities.Size = New System.Drawing.Size(180, 60)
        Me.btnInternal_activities.TabIndex = 7
        Me.btnInternal_activities.Tag = "fensavo_internal_activities"
        Me.btnInternal_activities.Text = "Internal activities"
        '
        'btnMaterial_weighing
        '
        Me.btnMaterial_weighing.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing.Appearance.Options.UseFont = True
        Me.btnMaterial_weighing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMaterial_weighing.Location = New System.Drawing.Point(3, 135)
        Me.btnMaterial_weighing.Name = "btnMaterial_weighing"
        Me.btnMaterial_weighing.Size = New System.Drawing.Size(180, 60)
        Me.btnMaterial_weighing.TabIndex = 8
        Me.btnMaterial_weighing.Tag = "fensavo_material_weighing"
        Me.btnMaterial_weighing.Text = "Material weighing"
        '
        'btnAssembly_instructor
        '
        Me.btnAssembly_instructor.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssembly_instructor.Appearance.Options.UseFont = True
        Me.btnAssembly_instructor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAssembly_instructor.Location = New System.Drawing.Point(189, 135)
        Me.btnAssembly_instructor.Name = "btnAssembly_instructor"
        Me.btnAssembly_instructor.Size = New System.Drawing.Size(180, 60)
        Me.btnAssembly_instructor.TabIndex = 9
        Me.btnAssembly_instructor.Tag = "fensavo_assembly_instructor"
        Me.btnAssembly_instructor.Text = "Assembly instructor"
        '
        'btnSF90_printout
        '
        Me.btnSF90_printout.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF90_printout.Appearance.Options.UseFont = True
        Me.btnSF90_printout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSF90_printout.Location = New System.Drawing.Point(375, 135)
        Me.btnSF90_printout.Name = "btnSF90_printout"
        Me.btnSF90_printout.Size = New System.Drawing.Size(180, 60)
        Me.btnSF90_printout.TabIndex = 10
        Me.btnSF90_printout.Tag = "fensavo_SF90_printout"
        Me.btnSF90_printout.Text = "SF90 printout"
        '
        'btnLandavia
        '
        Me.btnLandavia.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLandavia.Appearance.Options.UseFont = True
        Me.btnLandavia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLandavia.Location = New System.Drawing.Point(561, 135)
        Me.btnLandavia.Name = "btnLandavia"
        Me.btnLandavia.Size = New System.Drawing.Size(180, 60)
        Me.btnLandavia.TabIndex = 11
        Me.btnLandavia.Tag = "fensavo_landavia"
        Me.btnLandavia.Text = "Landavia"
        '
        'btnScheduler
        '
        Me.btnScheduler.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScheduler.Appearance.Options.UseFont = True
        Me.btnScheduler.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnScheduler.Location = New System.Drawing.Point(3, 201)
        Me.btnScheduler.Name = "btnScheduler"
        Me.btnScheduler.Size = New System.Drawing.Size(180, 60)
        Me.btnScheduler.TabIndex = 12
        Me.btnScheduler.Tag = "fensavo_scheduler"
        Me.btnScheduler.Text = "Scheduler"
        '
        'btnOpc_connector
        '
        Me.btnOpc_connector.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpc_connector.Appearance.Options.UseFont = True
        Me.btnOpc_connector.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpc_connector.Location = New System.Drawing.Point(189, 201)
        Me.btnOpc_connector.Name = "btnOpc_connector"
        Me.btnOpc_connector.Size = New System.Drawing.Size(180, 60)
        Me.btnOpc_connector.TabIndex = 13
        Me.btnOpc_connector.Tag = "fensavo_opc_connector"
        Me.btnOpc_connector.Text = "OPC connector"
        '
        'btnServer_watch
        '
        Me.btnServer_watch.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnServer_watch.Appearance.Options.UseFont = True
        Me.btnServer_watch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnServer_watch.Location = New System.Drawing.Point(375, 201)
        Me.btnServer_watch.Name = "btnServer_watch"
        Me.btnServer_watch.Size = New System.Drawing.Size(180, 60)
        Me.btnServer_watch.TabIndex = 14
        Me.btnServer_watch.Tag = "fensavo_server_watch"
        Me.btnServer_watch.Text = "Server watch"
        '
        'btnTiles
        '
        Me.btnTiles.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTiles.Appearance.Options.UseFont = True
        Me.btnTiles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTiles.Location = New System.Drawing.Point(561, 201)
        Me.btnTiles.Name = "btnTiles"
        Me.btnTiles.Size = New System.Drawing.Size(180, 60)
        Me.btnTiles.TabIndex = 15
        Me.btnTiles.Tag = "fensavo_tiles"
        Me.btnTiles.Text = "Tiles"
        '
        'frmStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 316)
        Me.Controls.Add(Me.tblpModes)
        Me.Controls.Add(Me.lblChoose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmStart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Start"
        Me.tblpModes.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblChoose As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tblpModes As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnClient As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEtouch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnQuick_touch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDashboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnKPI As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEx As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAttention As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInternal_activities As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMaterial_weighing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAssembly_instructor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSF90_printout As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLandavia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnScheduler As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpc_connector As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnServer_watch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTiles As DevExpress.XtraEditors.SimpleButton
End Class
