<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF88
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSF88))
        Me.gpbDashboard = New System.Windows.Forms.GroupBox()
        Me.lblDashboard_last_update = New System.Windows.Forms.Label()
        Me.pbDashboard_trafficlight = New System.Windows.Forms.PictureBox()
        Me.lblDashboard_difference_time_value = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblDashboard_difference_time_header = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDashboard_difference_qty_value = New System.Windows.Forms.Label()
        Me.lblDashboard_difference_qty_header = New System.Windows.Forms.Label()
        Me.lblDashboard_target_value_value = New System.Windows.Forms.Label()
        Me.lblDashboard_target_value_header = New System.Windows.Forms.Label()
        Me.lblDashboard_good_qty_header = New System.Windows.Forms.Label()
        Me.lblDashboard_good_qty_value = New System.Windows.Forms.Label()
        Me.imgColl = New DevExpress.Utils.ImageCollection(Me.components)
        Me.gpbDashboard.SuspendLayout()
        CType(Me.pbDashboard_trafficlight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgColl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbDashboard
        '
        Me.gpbDashboard.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDashboard.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gpbDashboard.BackColor = System.Drawing.SystemColors.Control
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_last_update)
        Me.gpbDashboard.Controls.Add(Me.pbDashboard_trafficlight)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_time_value)
        Me.gpbDashboard.Controls.Add(Me.Label3)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_time_header)
        Me.gpbDashboard.Controls.Add(Me.Label1)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_qty_value)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_difference_qty_header)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_target_value_value)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_target_value_header)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_good_qty_header)
        Me.gpbDashboard.Controls.Add(Me.lblDashboard_good_qty_value)
        Me.gpbDashboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gpbDashboard.Location = New System.Drawing.Point(0, 0)
        Me.gpbDashboard.Name = "gpbDashboard"
        Me.gpbDashboard.Size = New System.Drawing.Size(710, 221)
        Me.gpbDashboard.TabIndex = 201
        Me.gpbDashboard.TabStop = False
        Me.gpbDashboard.Text = "Anslagstavla"
        '
        'lblDashboard_last_update
        '
        Me.lblDashboard_last_update.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDashboard_last_update.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDashboard_last_update.Location = New System.Drawing.Point(6, 178)
        Me.lblDashboard_last_update.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDashboard_last_update.Name = "lblDashboard_last_update"
        Me.lblDashboard_last_update.Size = New System.Drawing.Size(337, 17)
        Me.lblDashboard_last_update.TabIndex = 34
        Me.lblDashboard_last_update.Text = "Last update : 2015-03-24 15:35"
        Me.lblDashboard_last_update.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pbDashboard_trafficlight
        '
        Me.pbDashboard_trafficlight.Location = New System.Drawing.Point(523, 25)
        Me.pbDashboard_trafficlight.Name = "pbDashboard_trafficlight"
        Me.pbDashboard_trafficlight.Size = New System.Drawing.Size(122, 141)
        Me.pbDashboard_trafficlight.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbDashboard_trafficlight.TabIndex = 32
        Me.pbDashboard_trafficlight.TabStop = False
        '
        'lblDashboard_difference_time_value
        '
        Me.lblDashboard_difference_time_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_difference_time_value.Location = New System.Drawing.Point(180, 135)
        Me.lblDashboard_difference_time_value.Name = "lblDashboard_difference_time_value"
        Me.lblDashboard_difference_time_value.Size = New System.Drawing.Size(262, 35)
        Me.lblDashboard_difference_time_value.TabIndex = 19
        Me.lblDashboard_difference_time_value.Text = "(Diff. antal * plan. stycktid)"
        Me.lblDashboard_difference_time_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(6, 132)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(208, 31)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Diff tid"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDashboard_difference_time_header
        '
        Me.lblDashboard_difference_time_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_difference_time_header.Location = New System.Drawing.Point(6, 135)
        Me.lblDashboard_difference_time_header.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDashboard_difference_time_header.Name = "lblDashboard_difference_time_header"
        Me.lblDashboard_difference_time_header.Size = New System.Drawing.Size(208, 31)
        Me.lblDashboard_difference_time_header.TabIndex = 18
        Me.lblDashboard_difference_time_header.Text = "Diff tid"
        Me.lblDashboard_difference_time_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(6, 98)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 31)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Diff antal"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDashboard_difference_qty_value
        '
        Me.lblDashboard_difference_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_difference_qty_value.Location = New System.Drawing.Point(180, 97)
        Me.lblDashboard_difference_qty_value.Name = "lblDashboard_difference_qty_value"
        Me.lblDashboard_difference_qty_value.Size = New System.Drawing.Size(262, 35)
        Me.lblDashboard_difference_qty_value.TabIndex = 17
        Me.lblDashboard_difference_qty_value.Text = "(Prima - börvärde)"
        Me.lblDashboard_difference_qty_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDashboard_difference_qty_header
        '
        Me.lblDashboard_difference_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_difference_qty_header.Location = New System.Drawing.Point(6, 101)
        Me.lblDashboard_difference_qty_header.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDashboard_difference_qty_header.Name = "lblDashboard_difference_qty_header"
        Me.lblDashboard_difference_qty_header.Size = New System.Drawing.Size(208, 31)
        Me.lblDashboard_difference_qty_header.TabIndex = 16
        Me.lblDashboard_difference_qty_header.Text = "Diff antal"
        Me.lblDashboard_difference_qty_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDashboard_target_value_value
        '
        Me.lblDashboard_target_value_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_target_value_value.Location = New System.Drawing.Point(180, 65)
        Me.lblDashboard_target_value_value.Name = "lblDashboard_target_value_value"
        Me.lblDashboard_target_value_value.Size = New System.Drawing.Size(262, 35)
        Me.lblDashboard_target_value_value.TabIndex = 15
        Me.lblDashboard_target_value_value.Text = "(Börvärde antal)"
        Me.lblDashboard_target_value_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDashboard_target_value_header
        '
        Me.lblDashboard_target_value_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_target_value_header.Location = New System.Drawing.Point(6, 65)
        Me.lblDashboard_target_value_header.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDashboard_target_value_header.Name = "lblDashboard_target_value_header"
        Me.lblDashboard_target_value_header.Size = New System.Drawing.Size(208, 31)
        Me.lblDashboard_target_value_header.TabIndex = 14
        Me.lblDashboard_target_value_header.Text = "Börvärde antal"
        Me.lblDashboard_target_value_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDashboard_good_qty_header
        '
        Me.lblDashboard_good_qty_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_good_qty_header.Location = New System.Drawing.Point(6, 31)
        Me.lblDashboard_good_qty_header.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDashboard_good_qty_header.Name = "lblDashboard_good_qty_header"
        Me.lblDashboard_good_qty_header.Size = New System.Drawing.Size(208, 31)
        Me.lblDashboard_good_qty_header.TabIndex = 13
        Me.lblDashboard_good_qty_header.Text = "Nuläge antal"
        Me.lblDashboard_good_qty_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDashboard_good_qty_value
        '
        Me.lblDashboard_good_qty_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblDashboard_good_qty_value.Location = New System.Drawing.Point(180, 31)
        Me.lblDashboard_good_qty_value.Name = "lblDashboard_good_qty_value"
        Me.lblDashboard_good_qty_value.Size = New System.Drawing.Size(262, 35)
        Me.lblDashboard_good_qty_value.TabIndex = 0
        Me.lblDashboard_good_qty_value.Text = "(Prima antal)"
        Me.lblDashboard_good_qty_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgColl
        '
        Me.imgColl.ImageSize = New System.Drawing.Size(256, 256)
        Me.imgColl.ImageStream = CType(resources.GetObject("imgColl.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.imgColl.Images.SetKeyName(0, "trafficlight_green_256_256.png")
        Me.imgColl.Images.SetKeyName(1, "trafficlight_red_256_256.png")
        Me.imgColl.Images.SetKeyName(2, "trafficlight_yellow_256_256.png")
        Me.imgColl.Images.SetKeyName(3, "trafficlight_off.png")
        '
        'ucSF88
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.gpbDashboard)
        Me.Name = "ucSF88"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.Size = New System.Drawing.Size(713, 227)
        Me.gpbDashboard.ResumeLayout(False)
        CType(Me.pbDashboard_trafficlight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgColl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbDashboard As System.Windows.Forms.GroupBox
    Friend WithEvents lblDashboard_last_update As System.Windows.Forms.Label
    Friend WithEvents pbDashboard_trafficlight As System.Windows.Forms.PictureBox
    Friend WithEvents lblDashboard_difference_time_value As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_difference_time_header As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_difference_qty_value As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_difference_qty_header As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_target_value_value As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_target_value_header As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_good_qty_header As System.Windows.Forms.Label
    Friend WithEvents lblDashboard_good_qty_value As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents imgColl As DevExpress.Utils.ImageCollection

End Class
