<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tmrUpdate_info = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pgbDownload_progress = New System.Windows.Forms.ProgressBar()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.lblProgress_percentage = New System.Windows.Forms.Label()
        Me.lblDownload_initiated = New System.Windows.Forms.Label()
        Me.lblSize_progress = New System.Windows.Forms.Label()
        Me.lblUnpacking = New System.Windows.Forms.Label()
        Me.lblUnpacking_file = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmrUpdate_info
        '
        Me.tmrUpdate_info.Enabled = True
        Me.tmrUpdate_info.Interval = 500
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(44, 9)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 48)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'lblInfo
        '
        Me.lblInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblInfo.Location = New System.Drawing.Point(5, 57)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(199, 61)
        Me.lblInfo.TabIndex = 8
        Me.lblInfo.Text = "Updating software"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(199, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Please wait..."
        '
        'pgbDownload_progress
        '
        Me.pgbDownload_progress.Location = New System.Drawing.Point(8, 232)
        Me.pgbDownload_progress.Name = "pgbDownload_progress"
        Me.pgbDownload_progress.Size = New System.Drawing.Size(244, 15)
        Me.pgbDownload_progress.TabIndex = 10
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.Location = New System.Drawing.Point(5, 213)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(81, 19)
        Me.lblProgress.TabIndex = 11
        Me.lblProgress.Text = "Progress : "
        '
        'lblProgress_percentage
        '
        Me.lblProgress_percentage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress_percentage.Location = New System.Drawing.Point(80, 213)
        Me.lblProgress_percentage.Name = "lblProgress_percentage"
        Me.lblProgress_percentage.Size = New System.Drawing.Size(33, 19)
        Me.lblProgress_percentage.TabIndex = 12
        Me.lblProgress_percentage.Text = "0%"
        '
        'lblDownload_initiated
        '
        Me.lblDownload_initiated.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDownload_initiated.Location = New System.Drawing.Point(5, 134)
        Me.lblDownload_initiated.Name = "lblDownload_initiated"
        Me.lblDownload_initiated.Size = New System.Drawing.Size(199, 18)
        Me.lblDownload_initiated.TabIndex = 13
        Me.lblDownload_initiated.Text = "Download initiated ..."
        Me.lblDownload_initiated.Visible = False
        '
        'lblSize_progress
        '
        Me.lblSize_progress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSize_progress.Location = New System.Drawing.Point(119, 213)
        Me.lblSize_progress.Name = "lblSize_progress"
        Me.lblSize_progress.Size = New System.Drawing.Size(133, 19)
        Me.lblSize_progress.TabIndex = 14
        Me.lblSize_progress.Text = "0 of 243439342 bytes"
        '
        'lblUnpacking
        '
        Me.lblUnpacking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnpacking.Location = New System.Drawing.Point(5, 152)
        Me.lblUnpacking.Margin = New System.Windows.Forms.Padding(0)
        Me.lblUnpacking.Name = "lblUnpacking"
        Me.lblUnpacking.Size = New System.Drawing.Size(196, 61)
        Me.lblUnpacking.TabIndex = 15
        Me.lblUnpacking.Text = "Unpacking files"
        Me.lblUnpacking.Visible = False
        '
        'lblUnpacking_file
        '
        Me.lblUnpacking_file.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblUnpacking_file.Location = New System.Drawing.Point(5, 194)
        Me.lblUnpacking_file.Name = "lblUnpacking_file"
        Me.lblUnpacking_file.Size = New System.Drawing.Size(224, 19)
        Me.lblUnpacking_file.TabIndex = 16
        Me.lblUnpacking_file.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(274, 261)
        Me.Controls.Add(Me.lblUnpacking_file)
        Me.Controls.Add(Me.lblUnpacking)
        Me.Controls.Add(Me.lblSize_progress)
        Me.Controls.Add(Me.lblDownload_initiated)
        Me.Controls.Add(Me.lblProgress_percentage)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.pgbDownload_progress)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 290)
        Me.MinimumSize = New System.Drawing.Size(280, 290)
        Me.Name = "Form1"
        Me.Opacity = 0.9R
        Me.Text = "Fensavo loader 20.0.23 2020-10-14"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tmrUpdate_info As Timer
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents lblInfo As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents pgbDownload_progress As ProgressBar
    Friend WithEvents lblProgress As Label
    Friend WithEvents lblProgress_percentage As Label
    Friend WithEvents lblDownload_initiated As Label
    Friend WithEvents lblSize_progress As Label
    Friend WithEvents lblUnpacking As Label
    Friend WithEvents lblUnpacking_file As Label
End Class
