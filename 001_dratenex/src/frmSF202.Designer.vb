<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF202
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF202))
        Me.tmrStatus_check = New System.Windows.Forms.Timer(Me.components)
        Me.btnRequest_new_fetch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAbort = New DevExpress.XtraEditors.SimpleButton()
        Me.pgbProgress = New System.Windows.Forms.ProgressBar()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblTrying_for_x_seconds = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'tmrStatus_check
        '
        Me.tmrStatus_check.Enabled = True
        Me.tmrStatus_check.Interval = 5000
        '
        'btnRequest_new_fetch
        '
        Me.btnRequest_new_fetch.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnRequest_new_fetch.Appearance.Options.UseFont = True
        Me.btnRequest_new_fetch.Location = New System.Drawing.Point(257, 221)
        Me.btnRequest_new_fetch.Name = "btnRequest_new_fetch"
        Me.btnRequest_new_fetch.Size = New System.Drawing.Size(180, 50)
        Me.btnRequest_new_fetch.TabIndex = 0
        Me.btnRequest_new_fetch.Text = "Fetch data"
        '
        'btnAbort
        '
        Me.btnAbort.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnAbort.Appearance.Options.UseFont = True
        Me.btnAbort.Location = New System.Drawing.Point(12, 221)
        Me.btnAbort.Name = "btnAbort"
        Me.btnAbort.Size = New System.Drawing.Size(180, 50)
        Me.btnAbort.TabIndex = 1
        Me.btnAbort.Text = "Abort"
        '
        'pgbProgress
        '
        Me.pgbProgress.Location = New System.Drawing.Point(12, 168)
        Me.pgbProgress.Name = "pgbProgress"
        Me.pgbProgress.Size = New System.Drawing.Size(425, 23)
        Me.pgbProgress.TabIndex = 2
        '
        'lblInfo
        '
        Me.lblInfo.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Location = New System.Drawing.Point(12, 9)
        Me.lblInfo.MaximumSize = New System.Drawing.Size(425, 115)
        Me.lblInfo.MinimumSize = New System.Drawing.Size(425, 115)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(425, 115)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTrying_for_x_seconds
        '
        Me.lblTrying_for_x_seconds.AutoSize = True
        Me.lblTrying_for_x_seconds.Location = New System.Drawing.Point(15, 150)
        Me.lblTrying_for_x_seconds.Name = "lblTrying_for_x_seconds"
        Me.lblTrying_for_x_seconds.Size = New System.Drawing.Size(128, 13)
        Me.lblTrying_for_x_seconds.TabIndex = 4
        Me.lblTrying_for_x_seconds.Text = "Trying for [x] seconds ..."
        '
        'frmSF202
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 283)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblTrying_for_x_seconds)
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.pgbProgress)
        Me.Controls.Add(Me.btnAbort)
        Me.Controls.Add(Me.btnRequest_new_fetch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(465, 322)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(465, 322)
        Me.Name = "frmSF202"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSF202"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tmrStatus_check As Timer
    Friend WithEvents btnRequest_new_fetch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbort As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pgbProgress As ProgressBar
    Friend WithEvents lblInfo As Label
    Friend WithEvents lblTrying_for_x_seconds As Label
End Class
