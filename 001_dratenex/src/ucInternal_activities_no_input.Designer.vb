<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activities_no_input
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activities_no_input))
        Me.tbpPad = New System.Windows.Forms.TableLayoutPanel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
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
        Me.tbpPad.Size = New System.Drawing.Size(733, 456)
        Me.tbpPad.TabIndex = 11
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnExit.Location = New System.Drawing.Point(551, 367)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(179, 86)
        Me.btnExit.TabIndex = 21
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(551, 185)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(179, 85)
        Me.btnDisplay_details.TabIndex = 26
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(551, 94)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(179, 85)
        Me.btnDown.TabIndex = 23
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(551, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(179, 85)
        Me.btnUp.TabIndex = 22
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'ucInternal_activities_no_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpPad)
        Me.Name = "ucInternal_activities_no_input"
        Me.Size = New System.Drawing.Size(733, 456)
        Me.tbpPad.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbpPad As TableLayoutPanel
    Friend WithEvents btnDown As Button
    Friend WithEvents btnUp As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents btnDisplay_details As Button
End Class
