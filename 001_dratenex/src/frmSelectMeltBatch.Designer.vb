<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectMeltBatch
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
        Me.btnSelectMeltBatch = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lbSelectMeltBatch = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'btnSelectMeltBatch
        '
        Me.btnSelectMeltBatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.btnSelectMeltBatch.Location = New System.Drawing.Point(34, 364)
        Me.btnSelectMeltBatch.Name = "btnSelectMeltBatch"
        Me.btnSelectMeltBatch.Size = New System.Drawing.Size(245, 81)
        Me.btnSelectMeltBatch.TabIndex = 1
        Me.btnSelectMeltBatch.Text = "Välj batch"
        Me.btnSelectMeltBatch.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Location = New System.Drawing.Point(602, 364)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(245, 81)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Avbryt"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lbSelectMeltBatch
        '
        Me.lbSelectMeltBatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold)
        Me.lbSelectMeltBatch.FormattingEnabled = True
        Me.lbSelectMeltBatch.ItemHeight = 31
        Me.lbSelectMeltBatch.Location = New System.Drawing.Point(34, 12)
        Me.lbSelectMeltBatch.Name = "lbSelectMeltBatch"
        Me.lbSelectMeltBatch.Size = New System.Drawing.Size(813, 314)
        Me.lbSelectMeltBatch.TabIndex = 3
        '
        'frmSelectMeltBatch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 537)
        Me.Controls.Add(Me.lbSelectMeltBatch)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSelectMeltBatch)
        Me.Name = "frmSelectMeltBatch"
        Me.Text = "Väljt smältbatch"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSelectMeltBatch As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents lbSelectMeltBatch As ListBox
End Class
