<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_client_pad
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice. 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tbpPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDeviation = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.tbpPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbpPanel
        '
        Me.tbpPanel.ColumnCount = 2
        Me.tbpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbpPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tbpPanel.Controls.Add(Me.btnDeviation, 0, 0)
        Me.tbpPanel.Controls.Add(Me.btnExit, 1, 0)
        Me.tbpPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpPanel.Location = New System.Drawing.Point(0, 0)
        Me.tbpPanel.Name = "tbpPanel"
        Me.tbpPanel.RowCount = 1
        Me.tbpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tbpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbpPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tbpPanel.Size = New System.Drawing.Size(486, 495)
        Me.tbpPanel.TabIndex = 0
        '
        'btnDeviation
        '
        Me.btnDeviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDeviation.Location = New System.Drawing.Point(3, 3)
        Me.btnDeviation.Name = "btnDeviation"
        Me.btnDeviation.Size = New System.Drawing.Size(237, 489)
        Me.btnDeviation.TabIndex = 0
        Me.btnDeviation.Text = "Deviation"
        Me.btnDeviation.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Location = New System.Drawing.Point(246, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(237, 489)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'ucInternal_activities_client_pad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpPanel)
        Me.Name = "ucInternal_activities_client_pad"
        Me.Size = New System.Drawing.Size(486, 495)
        Me.tbpPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tbpPanel As TableLayoutPanel
    Friend WithEvents btnDeviation As Button
    Friend WithEvents btnExit As Button
End Class
