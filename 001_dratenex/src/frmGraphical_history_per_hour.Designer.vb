<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraphical_history_per_hour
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraphical_history_per_hour))
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.tlpGraphical_history_per_hour = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.picOverview = New System.Windows.Forms.PictureBox()
        Me.lblGraphical_history_per_hour_header = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.picRefresh_in_progress = New System.Windows.Forms.PictureBox()
        Me.picRefresh = New System.Windows.Forms.PictureBox()
        Me.tmrReload = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRefresh_in_progress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 0)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1008, 35)
        Me.picBackground.TabIndex = 5
        Me.picBackground.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(856, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 75
        Me.picLogga.TabStop = False
        '
        'tlpGraphical_history_per_hour
        '
        Me.tlpGraphical_history_per_hour.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpGraphical_history_per_hour.ColumnCount = 1
        Me.tlpGraphical_history_per_hour.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGraphical_history_per_hour.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpGraphical_history_per_hour.Location = New System.Drawing.Point(4, 82)
        Me.tlpGraphical_history_per_hour.Name = "tlpGraphical_history_per_hour"
        Me.tlpGraphical_history_per_hour.RowCount = 1
        Me.tlpGraphical_history_per_hour.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGraphical_history_per_hour.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 603.0!))
        Me.tlpGraphical_history_per_hour.Size = New System.Drawing.Size(1003, 603)
        Me.tlpGraphical_history_per_hour.TabIndex = 76
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.picOverview)
        Me.GroupBox1.Controls.Add(Me.lblGraphical_history_per_hour_header)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1003, 35)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        '
        'picOverview
        '
        Me.picOverview.Image = CType(resources.GetObject("picOverview.Image"), System.Drawing.Image)
        Me.picOverview.Location = New System.Drawing.Point(8, 8)
        Me.picOverview.Name = "picOverview"
        Me.picOverview.Size = New System.Drawing.Size(24, 24)
        Me.picOverview.TabIndex = 2
        Me.picOverview.TabStop = False
        '
        'lblGraphical_history_per_hour_header
        '
        Me.lblGraphical_history_per_hour_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGraphical_history_per_hour_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGraphical_history_per_hour_header.Location = New System.Drawing.Point(34, 10)
        Me.lblGraphical_history_per_hour_header.Name = "lblGraphical_history_per_hour_header"
        Me.lblGraphical_history_per_hour_header.Size = New System.Drawing.Size(963, 20)
        Me.lblGraphical_history_per_hour_header.TabIndex = 1
        Me.lblGraphical_history_per_hour_header.Text = "Graphical history by hour"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(856, 691)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(151, 30)
        Me.btnCancel.TabIndex = 78
        Me.btnCancel.Text = "Cancel"
        '
        'picRefresh_in_progress
        '
        Me.picRefresh_in_progress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picRefresh_in_progress.Image = CType(resources.GetObject("picRefresh_in_progress.Image"), System.Drawing.Image)
        Me.picRefresh_in_progress.Location = New System.Drawing.Point(4, 691)
        Me.picRefresh_in_progress.Name = "picRefresh_in_progress"
        Me.picRefresh_in_progress.Size = New System.Drawing.Size(32, 32)
        Me.picRefresh_in_progress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRefresh_in_progress.TabIndex = 79
        Me.picRefresh_in_progress.TabStop = False
        Me.picRefresh_in_progress.Visible = False
        '
        'picRefresh
        '
        Me.picRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picRefresh.Image = CType(resources.GetObject("picRefresh.Image"), System.Drawing.Image)
        Me.picRefresh.Location = New System.Drawing.Point(4, 691)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(32, 32)
        Me.picRefresh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRefresh.TabIndex = 80
        Me.picRefresh.TabStop = False
        Me.picRefresh.Visible = False
        '
        'tmrReload
        '
        Me.tmrReload.Enabled = True
        Me.tmrReload.Interval = 180000
        '
        'frmGraphical_history_per_hour
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.picRefresh)
        Me.Controls.Add(Me.picRefresh_in_progress)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tlpGraphical_history_per_hour)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.IconOptions.Icon = CType(resources.GetObject("frmGraphical_history_per_hour.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraphical_history_per_hour"
        Me.Text = "frmGraphical_history_per_hour"
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.picOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRefresh_in_progress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picBackground As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents tlpGraphical_history_per_hour As TableLayoutPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lblGraphical_history_per_hour_header As Label
    Friend WithEvents picOverview As PictureBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents picRefresh_in_progress As PictureBox
    Friend WithEvents picRefresh As PictureBox
    Friend WithEvents tmrReload As Timer
End Class
