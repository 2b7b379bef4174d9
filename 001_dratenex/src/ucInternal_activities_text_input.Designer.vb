<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_text_input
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activities_text_input))
        Me.tbpText_input = New System.Windows.Forms.TableLayoutPanel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDeviation = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnText = New System.Windows.Forms.Button()
        Me.btnSkip = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
        Me.tbpText_input.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbpText_input
        '
        Me.tbpText_input.ColumnCount = 5
        Me.tbpText_input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpText_input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpText_input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpText_input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpText_input.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpText_input.Controls.Add(Me.btnExit, 4, 4)
        Me.tbpText_input.Controls.Add(Me.btnDeviation, 0, 4)
        Me.tbpText_input.Controls.Add(Me.btnDown, 4, 1)
        Me.tbpText_input.Controls.Add(Me.btnUp, 4, 0)
        Me.tbpText_input.Controls.Add(Me.btnClear, 4, 3)
        Me.tbpText_input.Controls.Add(Me.btnText, 0, 0)
        Me.tbpText_input.Controls.Add(Me.btnSkip, 2, 0)
        Me.tbpText_input.Controls.Add(Me.btnDisplay_details, 4, 2)
        Me.tbpText_input.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpText_input.Location = New System.Drawing.Point(0, 0)
        Me.tbpText_input.Name = "tbpText_input"
        Me.tbpText_input.RowCount = 5
        Me.tbpText_input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpText_input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpText_input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpText_input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpText_input.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpText_input.Size = New System.Drawing.Size(510, 291)
        Me.tbpText_input.TabIndex = 0
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(383, 235)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(124, 53)
        Me.btnExit.TabIndex = 23
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDeviation
        '
        Me.tbpText_input.SetColumnSpan(Me.btnDeviation, 2)
        Me.btnDeviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDeviation.Location = New System.Drawing.Point(3, 235)
        Me.btnDeviation.Name = "btnDeviation"
        Me.btnDeviation.Size = New System.Drawing.Size(184, 53)
        Me.btnDeviation.TabIndex = 22
        Me.btnDeviation.Text = "Deviation"
        Me.btnDeviation.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(383, 61)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(124, 52)
        Me.btnDown.TabIndex = 17
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(383, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(124, 52)
        Me.btnUp.TabIndex = 16
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClear.Location = New System.Drawing.Point(383, 177)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(124, 52)
        Me.btnClear.TabIndex = 24
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnText
        '
        Me.tbpText_input.SetColumnSpan(Me.btnText, 2)
        Me.btnText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnText.Location = New System.Drawing.Point(3, 3)
        Me.btnText.Name = "btnText"
        Me.tbpText_input.SetRowSpan(Me.btnText, 4)
        Me.btnText.Size = New System.Drawing.Size(184, 226)
        Me.btnText.TabIndex = 25
        Me.btnText.Text = "Enter text"
        Me.btnText.UseVisualStyleBackColor = True
        '
        'btnSkip
        '
        Me.tbpText_input.SetColumnSpan(Me.btnSkip, 2)
        Me.btnSkip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSkip.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnSkip.Location = New System.Drawing.Point(193, 3)
        Me.btnSkip.Name = "btnSkip"
        Me.tbpText_input.SetRowSpan(Me.btnSkip, 4)
        Me.btnSkip.Size = New System.Drawing.Size(184, 226)
        Me.btnSkip.TabIndex = 26
        Me.btnSkip.Text = "Skip"
        Me.btnSkip.UseVisualStyleBackColor = True
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(383, 119)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(124, 52)
        Me.btnDisplay_details.TabIndex = 27
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = True
        '
        'ucInternal_activities_text_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpText_input)
        Me.Name = "ucInternal_activities_text_input"
        Me.Size = New System.Drawing.Size(510, 291)
        Me.tbpText_input.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tbpText_input As TableLayoutPanel
    Friend WithEvents btnUp As Button
    Friend WithEvents btnDown As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents btnDeviation As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents btnText As Button
    Friend WithEvents btnSkip As Button
    Friend WithEvents btnDisplay_details As Button
End Class
