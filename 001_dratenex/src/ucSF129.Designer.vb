<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucSF129
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSF129))
        Me.gpbSF129 = New System.Windows.Forms.GroupBox()
        Me.tlpSF129 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSF129_text = New System.Windows.Forms.Label()
        Me.btnSF129_hide = New System.Windows.Forms.Button()
        Me.btnSF129_config = New System.Windows.Forms.Button()
        Me.gpbSF129.SuspendLayout()
        Me.tlpSF129.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbSF129
        '
        Me.gpbSF129.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSF129.BackColor = System.Drawing.SystemColors.Control
        Me.gpbSF129.Controls.Add(Me.tlpSF129)
        Me.gpbSF129.Controls.Add(Me.btnSF129_hide)
        Me.gpbSF129.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gpbSF129.Location = New System.Drawing.Point(3, 3)
        Me.gpbSF129.Name = "gpbSF129"
        Me.gpbSF129.Size = New System.Drawing.Size(761, 304)
        Me.gpbSF129.TabIndex = 208
        Me.gpbSF129.TabStop = False
        Me.gpbSF129.Text = "Operationstext"
        Me.gpbSF129.Visible = False
        '
        'tlpSF129
        '
        Me.tlpSF129.ColumnCount = 3
        Me.tlpSF129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSF129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpSF129.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpSF129.Controls.Add(Me.lblSF129_text, 0, 0)
        Me.tlpSF129.Controls.Add(Me.btnSF129_config, 2, 1)
        Me.tlpSF129.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSF129.Location = New System.Drawing.Point(3, 22)
        Me.tlpSF129.Name = "tlpSF129"
        Me.tlpSF129.RowCount = 2
        Me.tlpSF129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpSF129.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.tlpSF129.Size = New System.Drawing.Size(755, 279)
        Me.tlpSF129.TabIndex = 79
        '
        'lblSF129_text
        '
        Me.lblSF129_text.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSF129_text.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tlpSF129.SetColumnSpan(Me.lblSF129_text, 3)
        Me.lblSF129_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF129_text.Location = New System.Drawing.Point(5, 0)
        Me.lblSF129_text.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblSF129_text.Name = "lblSF129_text"
        Me.lblSF129_text.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lblSF129_text.Size = New System.Drawing.Size(745, 111)
        Me.lblSF129_text.TabIndex = 35
        '
        'btnSF129_hide
        '
        Me.btnSF129_hide.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF129_hide.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF129_hide.Location = New System.Drawing.Point(676, 11)
        Me.btnSF129_hide.Name = "btnSF129_hide"
        Me.btnSF129_hide.Size = New System.Drawing.Size(74, 50)
        Me.btnSF129_hide.TabIndex = 77
        Me.btnSF129_hide.Text = "Dölj"
        Me.btnSF129_hide.UseVisualStyleBackColor = True
        Me.btnSF129_hide.Visible = False
        '
        'btnSF129_config
        '
        Me.btnSF129_config.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF129_config.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF129_config.Image = CType(resources.GetObject("btnSF129_config.Image"), System.Drawing.Image)
        Me.btnSF129_config.Location = New System.Drawing.Point(678, 226)
        Me.btnSF129_config.Name = "btnSF129_config"
        Me.btnSF129_config.Size = New System.Drawing.Size(74, 50)
        Me.btnSF129_config.TabIndex = 78
        Me.btnSF129_config.UseVisualStyleBackColor = True
        '
        'ucSF129
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbSF129)
        Me.Name = "ucSF129"
        Me.Size = New System.Drawing.Size(791, 342)
        Me.gpbSF129.ResumeLayout(False)
        Me.tlpSF129.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbSF129 As GroupBox
    Friend WithEvents tlpSF129 As TableLayoutPanel
    Friend WithEvents lblSF129_text As Label
    Friend WithEvents btnSF129_config As Button
    Friend WithEvents btnSF129_hide As Button
End Class
