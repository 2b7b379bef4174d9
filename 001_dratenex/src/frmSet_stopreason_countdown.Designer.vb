<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSet_stopreason_countdown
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSet_stopreason_countdown))
        Me.lblSet_stopreason_countdown_hours = New System.Windows.Forms.Label()
        Me.txtSet_stopreason_countdown_hours = New System.Windows.Forms.TextBox()
        Me.lblSet_stopreason_countdown_minutes = New System.Windows.Forms.Label()
        Me.txtSet_stopreason_countdown_minutes = New System.Windows.Forms.TextBox()
        Me.btnSet_stopreason_countdown_set_time = New System.Windows.Forms.Button()
        Me.btnSet_stopreason_countdown_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSet_stopreason_countdown_hours
        '
        Me.lblSet_stopreason_countdown_hours.AutoSize = True
        Me.lblSet_stopreason_countdown_hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblSet_stopreason_countdown_hours.Location = New System.Drawing.Point(35, 19)
        Me.lblSet_stopreason_countdown_hours.Name = "lblSet_stopreason_countdown_hours"
        Me.lblSet_stopreason_countdown_hours.Size = New System.Drawing.Size(92, 31)
        Me.lblSet_stopreason_countdown_hours.TabIndex = 0
        Me.lblSet_stopreason_countdown_hours.Text = "Hours"
        '
        'txtSet_stopreason_countdown_hours
        '
        Me.txtSet_stopreason_countdown_hours.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSet_stopreason_countdown_hours.Location = New System.Drawing.Point(41, 53)
        Me.txtSet_stopreason_countdown_hours.Name = "txtSet_stopreason_countdown_hours"
        Me.txtSet_stopreason_countdown_hours.Size = New System.Drawing.Size(86, 38)
        Me.txtSet_stopreason_countdown_hours.TabIndex = 1
        '
        'lblSet_stopreason_countdown_minutes
        '
        Me.lblSet_stopreason_countdown_minutes.AutoSize = True
        Me.lblSet_stopreason_countdown_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lblSet_stopreason_countdown_minutes.Location = New System.Drawing.Point(143, 19)
        Me.lblSet_stopreason_countdown_minutes.Name = "lblSet_stopreason_countdown_minutes"
        Me.lblSet_stopreason_countdown_minutes.Size = New System.Drawing.Size(116, 31)
        Me.lblSet_stopreason_countdown_minutes.TabIndex = 2
        Me.lblSet_stopreason_countdown_minutes.Text = "Minutes"
        '
        'txtSet_stopreason_countdown_minutes
        '
        Me.txtSet_stopreason_countdown_minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.txtSet_stopreason_countdown_minutes.Location = New System.Drawing.Point(149, 53)
        Me.txtSet_stopreason_countdown_minutes.Name = "txtSet_stopreason_countdown_minutes"
        Me.txtSet_stopreason_countdown_minutes.Size = New System.Drawing.Size(110, 38)
        Me.txtSet_stopreason_countdown_minutes.TabIndex = 3
        '
        'btnSet_stopreason_countdown_set_time
        '
        Me.btnSet_stopreason_countdown_set_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.btnSet_stopreason_countdown_set_time.Location = New System.Drawing.Point(304, 43)
        Me.btnSet_stopreason_countdown_set_time.Name = "btnSet_stopreason_countdown_set_time"
        Me.btnSet_stopreason_countdown_set_time.Size = New System.Drawing.Size(136, 57)
        Me.btnSet_stopreason_countdown_set_time.TabIndex = 4
        Me.btnSet_stopreason_countdown_set_time.Text = "OK"
        Me.btnSet_stopreason_countdown_set_time.UseVisualStyleBackColor = True
        '
        'btnSet_stopreason_countdown_cancel
        '
        Me.btnSet_stopreason_countdown_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.btnSet_stopreason_countdown_cancel.Location = New System.Drawing.Point(468, 44)
        Me.btnSet_stopreason_countdown_cancel.Name = "btnSet_stopreason_countdown_cancel"
        Me.btnSet_stopreason_countdown_cancel.Size = New System.Drawing.Size(136, 57)
        Me.btnSet_stopreason_countdown_cancel.TabIndex = 5
        Me.btnSet_stopreason_countdown_cancel.Text = "Avbryt"
        Me.btnSet_stopreason_countdown_cancel.UseVisualStyleBackColor = True
        '
        'frmSet_stopreason_countdown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 131)
        Me.Controls.Add(Me.btnSet_stopreason_countdown_cancel)
        Me.Controls.Add(Me.btnSet_stopreason_countdown_set_time)
        Me.Controls.Add(Me.txtSet_stopreason_countdown_minutes)
        Me.Controls.Add(Me.lblSet_stopreason_countdown_minutes)
        Me.Controls.Add(Me.txtSet_stopreason_countdown_hours)
        Me.Controls.Add(Me.lblSet_stopreason_countdown_hours)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(642, 160)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(642, 160)
        Me.Name = "frmSet_stopreason_countdown"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSet_stopreason_countdown"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblSet_stopreason_countdown_hours As Label
    Friend WithEvents txtSet_stopreason_countdown_hours As TextBox
    Friend WithEvents lblSet_stopreason_countdown_minutes As Label
    Friend WithEvents txtSet_stopreason_countdown_minutes As TextBox
    Friend WithEvents btnSet_stopreason_countdown_set_time As Button
    Friend WithEvents btnSet_stopreason_countdown_cancel As Button
End Class
