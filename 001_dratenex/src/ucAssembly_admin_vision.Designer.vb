<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAssembly_admin_vision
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
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.tblpDivision_settings = New System.Windows.Forms.TableLayoutPanel()
        Me.tbxAddress = New System.Windows.Forms.TextBox()
        Me.tbxPort = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnReset_default = New System.Windows.Forms.Button()
        Me.lblTimeout = New System.Windows.Forms.Label()
        Me.tbxTimeout = New System.Windows.Forms.TextBox()
        Me.tblpDivision_settings.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAddress
        '
        Me.lblAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAddress.Location = New System.Drawing.Point(3, 0)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(94, 25)
        Me.lblAddress.TabIndex = 0
        Me.lblAddress.Text = "Address:"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPort
        '
        Me.lblPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPort.Location = New System.Drawing.Point(3, 25)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(94, 25)
        Me.lblPort.TabIndex = 1
        Me.lblPort.Text = "Port:"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tblpDivision_settings
        '
        Me.tblpDivision_settings.ColumnCount = 3
        Me.tblpDivision_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpDivision_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tblpDivision_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpDivision_settings.Controls.Add(Me.lblAddress, 0, 0)
        Me.tblpDivision_settings.Controls.Add(Me.lblPort, 0, 1)
        Me.tblpDivision_settings.Controls.Add(Me.tbxAddress, 1, 0)
        Me.tblpDivision_settings.Controls.Add(Me.tbxPort, 1, 1)
        Me.tblpDivision_settings.Controls.Add(Me.btnSave, 1, 3)
        Me.tblpDivision_settings.Controls.Add(Me.btnReset_default, 0, 3)
        Me.tblpDivision_settings.Controls.Add(Me.lblTimeout, 0, 2)
        Me.tblpDivision_settings.Controls.Add(Me.tbxTimeout, 1, 2)
        Me.tblpDivision_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpDivision_settings.Location = New System.Drawing.Point(0, 0)
        Me.tblpDivision_settings.Name = "tblpDivision_settings"
        Me.tblpDivision_settings.RowCount = 4
        Me.tblpDivision_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpDivision_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpDivision_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpDivision_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpDivision_settings.Size = New System.Drawing.Size(584, 308)
        Me.tblpDivision_settings.TabIndex = 2
        '
        'tbxAddress
        '
        Me.tbxAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAddress.Location = New System.Drawing.Point(103, 3)
        Me.tbxAddress.Name = "tbxAddress"
        Me.tbxAddress.Size = New System.Drawing.Size(194, 20)
        Me.tbxAddress.TabIndex = 2
        '
        'tbxPort
        '
        Me.tbxPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxPort.Location = New System.Drawing.Point(103, 28)
        Me.tbxPort.Name = "tbxPort"
        Me.tbxPort.Size = New System.Drawing.Size(194, 20)
        Me.tbxPort.TabIndex = 3
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(222, 78)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 24)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnReset_default
        '
        Me.btnReset_default.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReset_default.Location = New System.Drawing.Point(3, 78)
        Me.btnReset_default.Name = "btnReset_default"
        Me.btnReset_default.Size = New System.Drawing.Size(94, 23)
        Me.btnReset_default.TabIndex = 5
        Me.btnReset_default.Text = "Load Default"
        Me.btnReset_default.UseVisualStyleBackColor = True
        '
        'lblTimeout
        '
        Me.lblTimeout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTimeout.Location = New System.Drawing.Point(3, 50)
        Me.lblTimeout.Name = "lblTimeout"
        Me.lblTimeout.Size = New System.Drawing.Size(94, 25)
        Me.lblTimeout.TabIndex = 6
        Me.lblTimeout.Text = "Timeout (ms):"
        Me.lblTimeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxTimeout
        '
        Me.tbxTimeout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxTimeout.Location = New System.Drawing.Point(103, 53)
        Me.tbxTimeout.Name = "tbxTimeout"
        Me.tbxTimeout.Size = New System.Drawing.Size(194, 20)
        Me.tbxTimeout.TabIndex = 7
        '
        'ucAssembly_admin_vision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpDivision_settings)
        Me.Name = "ucAssembly_admin_vision"
        Me.Size = New System.Drawing.Size(584, 308)
        Me.tblpDivision_settings.ResumeLayout(False)
        Me.tblpDivision_settings.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblAddress As Label
    Friend WithEvents lblPort As Label
    Friend WithEvents tblpDivision_settings As TableLayoutPanel
    Friend WithEvents tbxAddress As TextBox
    Friend WithEvents tbxPort As TextBox
    Friend WithEvents btnSave As Button
    Friend WithEvents btnReset_default As Button
    Friend WithEvents lblTimeout As Label
    Friend WithEvents tbxTimeout As TextBox
End Class
