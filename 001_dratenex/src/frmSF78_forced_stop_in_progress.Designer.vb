<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF78_forced_stop_in_progress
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF78_forced_stop_in_progress))
        Me.btnSF78_forced_stop_in_progress = New System.Windows.Forms.Button()
        Me.tmrBack_color = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btnSF78_forced_stop_in_progress
        '
        Me.btnSF78_forced_stop_in_progress.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top _
            Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF78_forced_stop_in_progress.BackColor = System.Drawing.Color.Red
        Me.btnSF78_forced_stop_in_progress.Font = New System.Drawing.Font("Arial Black", 72.0!, System.Drawing.FontStyle.Bold)
        Me.btnSF78_forced_stop_in_progress.Location = New System.Drawing.Point(1, 4)
        Me.btnSF78_forced_stop_in_progress.Name = "btnSF78_forced_stop_in_progress"
        Me.btnSF78_forced_stop_in_progress.Size = New System.Drawing.Size(1155, 746)
        Me.btnSF78_forced_stop_in_progress.TabIndex = 0
        Me.btnSF78_forced_stop_in_progress.Text = "Avbryt tvingande " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stopp "
        Me.btnSF78_forced_stop_in_progress.UseVisualStyleBackColor = False
        '
        'tmrBack_color
        '
        Me.tmrBack_color.Interval = 300
        '
        'frmSF78_forced_stop_in_progress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1160, 754)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSF78_forced_stop_in_progress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSF78_forced_stop_in_progress"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSF78_forced_stop_in_progress As Button
    Friend WithEvents tmrBack_color As Timer
End Class
