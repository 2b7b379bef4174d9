<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_file_scan_input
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activities_file_scan_input))
        Me.tbpPad = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDeviation = New System.Windows.Forms.Button()
        Me.btnYes = New System.Windows.Forms.Button()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
        Me.tbpPad.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbpPad
        '
        Me.tbpPad.ColumnCount = 5
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tbpPad.Controls.Add(Me.btnDown, 4, 1)
        Me.tbpPad.Controls.Add(Me.btnUp, 4, 0)
        Me.tbpPad.Controls.Add(Me.btnExit, 4, 4)
        Me.tbpPad.Controls.Add(Me.btnDeviation, 0, 4)
        Me.tbpPad.Controls.Add(Me.btnYes, 0, 0)
        Me.tbpPad.Controls.Add(Me.btnNo, 2, 0)
        Me.tbpPad.Controls.Add(Me.btnDisplay_details, 4, 2)
        Me.tbpPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpPad.Location = New System.Drawing.Point(0, 0)
        Me.tbpPad.Name = "tbpPad"
        Me.tbpPad.RowCount = 5
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tbpPad.Size = New System.Drawing.Size(678, 317)
        Me.tbpPad.TabIndex = 10
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(511, 66)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(164, 57)
        Me.btnDown.TabIndex = 23
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(511, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(164, 57)
        Me.btnUp.TabIndex = 22
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(511, 255)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(164, 59)
        Me.btnExit.TabIndex = 21
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDeviation
        '
        Me.tbpPad.SetColumnSpan(Me.btnDeviation, 2)
        Me.btnDeviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDeviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDeviation.Location = New System.Drawing.Point(3, 255)
        Me.btnDeviation.Name = "btnDeviation"
        Me.btnDeviation.Size = New System.Drawing.Size(248, 59)
        Me.btnDeviation.TabIndex = 20
        Me.btnDeviation.Text = "Deviation"
        Me.btnDeviation.UseVisualStyleBackColor = True
        '
        'btnYes
        '
        Me.tbpPad.SetColumnSpan(Me.btnYes, 2)
        Me.btnYes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnYes.Image = CType(resources.GetObject("btnYes.Image"), System.Drawing.Image)
        Me.btnYes.Location = New System.Drawing.Point(3, 3)
        Me.btnYes.Name = "btnYes"
        Me.tbpPad.SetRowSpan(Me.btnYes, 4)
        Me.btnYes.Size = New System.Drawing.Size(248, 246)
        Me.btnYes.TabIndex = 24
        Me.btnYes.UseVisualStyleBackColor = True
        '
        'btnNo
        '
        Me.tbpPad.SetColumnSpan(Me.btnNo, 2)
        Me.btnNo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnNo.Image = CType(resources.GetObject("btnNo.Image"), System.Drawing.Image)
        Me.btnNo.Location = New System.Drawing.Point(257, 3)
        Me.btnNo.Name = "btnNo"
        Me.tbpPad.SetRowSpan(Me.btnNo, 4)
        Me.btnNo.Size = New System.Drawing.Size(248, 246)
        Me.btnNo.TabIndex = 25
        Me.btnNo.UseVisualStyleBackColor = True
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(511, 129)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(164, 57)
        Me.btnDisplay_details.TabIndex = 26
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = True
        '
        'ucInternal_activities_file_scan_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpPad)
        Me.Name = "ucInternal_activities_file_scan_input"
        Me.Size = New System.Drawing.Size(678, 317)
        Me.tbpPad.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbpPad As TableLayoutPanel
    Friend WithEvents btnDown As Button
    Friend WithEvents btnUp As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents btnDeviation As Button
    Friend WithEvents btnYes As Button
    Friend WithEvents btnNo As Button
    Friend WithEvents btnDisplay_details As Button
End Class
