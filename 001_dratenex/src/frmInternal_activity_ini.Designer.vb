<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activity_ini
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activity_ini))
        Me.btnClear_start_file = New System.Windows.Forms.Button()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnClear_start_file
        '
        Me.btnClear_start_file.Location = New System.Drawing.Point(242, 12)
        Me.btnClear_start_file.Name = "btnClear_start_file"
        Me.btnClear_start_file.Size = New System.Drawing.Size(100, 75)
        Me.btnClear_start_file.TabIndex = 0
        Me.btnClear_start_file.Text = "Clear start file"
        Me.btnClear_start_file.UseVisualStyleBackColor = True
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(12, 12)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(100, 75)
        Me.btnDownload.TabIndex = 1
        Me.btnDownload.Text = "Update"
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'frmInternal_activity_ini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(354, 102)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.btnClear_start_file)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(370, 140)
        Me.MinimumSize = New System.Drawing.Size(370, 140)
        Me.Name = "frmInternal_activity_ini"
        Me.Text = "Internal activity"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClear_start_file As Button
    Friend WithEvents btnDownload As Button
End Class
