<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF247_container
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.gcTitle.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcTitle
        '
        Me.gcTitle.Controls.Add(Me.tlpMain)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(800, 600)
        Me.gcTitle.TabIndex = 0
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 1
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.TabIndex = 0
        '
        'ucSF247_container
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Name = "ucSF247_container"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.gcTitle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
End Class
