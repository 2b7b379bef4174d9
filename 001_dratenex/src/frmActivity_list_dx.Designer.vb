<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivity_list_dx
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmActivity_list_dx))
        Me.btnActivity_list_close = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpActivitylist = New System.Windows.Forms.TableLayoutPanel()
        Me.lblActivity_list_header = New DevExpress.XtraEditors.LabelControl()
        Me.tmrReload_grid = New System.Windows.Forms.Timer(Me.components)
        Me.btnActivity_list_perform_action = New DevExpress.XtraEditors.SimpleButton()
        Me.picRefresh = New System.Windows.Forms.PictureBox()
        Me.picRefresh_in_progress = New System.Windows.Forms.PictureBox()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.tmrExternal_reload_timer = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRefresh_in_progress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnActivity_list_close
        '
        Me.btnActivity_list_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActivity_list_close.Location = New System.Drawing.Point(917, 560)
        Me.btnActivity_list_close.Name = "btnActivity_list_close"
        Me.btnActivity_list_close.Size = New System.Drawing.Size(145, 31)
        Me.btnActivity_list_close.TabIndex = 77
        Me.btnActivity_list_close.Text = "Close"
        '
        'tlpActivitylist
        '
        Me.tlpActivitylist.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpActivitylist.ColumnCount = 1
        Me.tlpActivitylist.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpActivitylist.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpActivitylist.Location = New System.Drawing.Point(7, 84)
        Me.tlpActivitylist.Name = "tlpActivitylist"
        Me.tlpActivitylist.RowCount = 1
        Me.tlpActivitylist.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpActivitylist.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 470.0!))
        Me.tlpActivitylist.Size = New System.Drawing.Size(1054, 470)
        Me.tlpActivitylist.TabIndex = 78
        '
        'lblActivity_list_header
        '
        Me.lblActivity_list_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblActivity_list_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblActivity_list_header.Appearance.Image = CType(resources.GetObject("lblActivity_list_header.Appearance.Image"), System.Drawing.Image)
        Me.lblActivity_list_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblActivity_list_header.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblActivity_list_header.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.lblActivity_list_header.Location = New System.Drawing.Point(10, 38)
        Me.lblActivity_list_header.Name = "lblActivity_list_header"
        Me.lblActivity_list_header.Size = New System.Drawing.Size(1048, 40)
        Me.lblActivity_list_header.TabIndex = 80
        Me.lblActivity_list_header.Text = "lblActivitylist_header"
        '
        'tmrReload_grid
        '
        Me.tmrReload_grid.Enabled = True
        Me.tmrReload_grid.Interval = 60000
        '
        'btnActivity_list_perform_action
        '
        Me.btnActivity_list_perform_action.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActivity_list_perform_action.Location = New System.Drawing.Point(345, 560)
        Me.btnActivity_list_perform_action.Name = "btnActivity_list_perform_action"
        Me.btnActivity_list_perform_action.Size = New System.Drawing.Size(400, 31)
        Me.btnActivity_list_perform_action.TabIndex = 81
        Me.btnActivity_list_perform_action.Text = "Perform action"
        '
        'picRefresh
        '
        Me.picRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picRefresh.Image = CType(resources.GetObject("picRefresh.Image"), System.Drawing.Image)
        Me.picRefresh.Location = New System.Drawing.Point(10, 563)
        Me.picRefresh.Margin = New System.Windows.Forms.Padding(0)
        Me.picRefresh.Name = "picRefresh"
        Me.picRefresh.Size = New System.Drawing.Size(31, 32)
        Me.picRefresh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRefresh.TabIndex = 83
        Me.picRefresh.TabStop = False
        '
        'picRefresh_in_progress
        '
        Me.picRefresh_in_progress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picRefresh_in_progress.Image = CType(resources.GetObject("picRefresh_in_progress.Image"), System.Drawing.Image)
        Me.picRefresh_in_progress.Location = New System.Drawing.Point(10, 563)
        Me.picRefresh_in_progress.Name = "picRefresh_in_progress"
        Me.picRefresh_in_progress.Size = New System.Drawing.Size(32, 32)
        Me.picRefresh_in_progress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRefresh_in_progress.TabIndex = 82
        Me.picRefresh_in_progress.TabStop = False
        Me.picRefresh_in_progress.Visible = False
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(928, 35)
        Me.picTop.TabIndex = 75
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(924, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 76
        Me.picLogga.TabStop = False
        '
        'tmrExternal_reload_timer
        '
        Me.tmrExternal_reload_timer.Enabled = True
        Me.tmrExternal_reload_timer.Interval = 1000
        '
        'frmActivity_list_dx
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 603)
        Me.Controls.Add(Me.picRefresh)
        Me.Controls.Add(Me.picRefresh_in_progress)
        Me.Controls.Add(Me.btnActivity_list_perform_action)
        Me.Controls.Add(Me.lblActivity_list_header)
        Me.Controls.Add(Me.tlpActivitylist)
        Me.Controls.Add(Me.btnActivity_list_close)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmActivity_list_dx"
        Me.Text = "frmActivity_list_dx"
        CType(Me.picRefresh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRefresh_in_progress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents btnActivity_list_close As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpActivitylist As TableLayoutPanel
    Friend WithEvents lblActivity_list_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tmrReload_grid As Timer
    Friend WithEvents btnActivity_list_perform_action As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents picRefresh_in_progress As PictureBox
    Friend WithEvents picRefresh As PictureBox
    Friend WithEvents tmrExternal_reload_timer As Timer
End Class
