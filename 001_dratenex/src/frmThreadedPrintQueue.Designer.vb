<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmThreadedPrintQueue
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dgvQueue = New System.Windows.Forms.DataGridView()
        Me.tmrUpdate = New System.Windows.Forms.Timer(Me.components)
        CType(Me.dgvQueue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvQueue
        '
        Me.dgvQueue.AllowUserToAddRows = False
        Me.dgvQueue.AllowUserToDeleteRows = False
        Me.dgvQueue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvQueue.Location = New System.Drawing.Point(0, 0)
        Me.dgvQueue.Name = "dgvQueue"
        Me.dgvQueue.ReadOnly = True
        Me.dgvQueue.Size = New System.Drawing.Size(384, 261)
        Me.dgvQueue.TabIndex = 0
        '
        'tmrUpdate
        '
        Me.tmrUpdate.Interval = 1000
        '
        'frmThreadedPrintQueue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 261)
        Me.Controls.Add(Me.dgvQueue)
        Me.Name = "frmThreadedPrintQueue"
        Me.Text = "Print queue"
        CType(Me.dgvQueue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvQueue As System.Windows.Forms.DataGridView
    Friend WithEvents tmrUpdate As System.Windows.Forms.Timer
End Class
