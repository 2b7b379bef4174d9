<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSF98_show_OPC_values
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF98_show_OPC_values))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.btnSF98_cancel = New System.Windows.Forms.Button()
        Me.btnSF98_update_values = New System.Windows.Forms.Button()
        Me.gbpSF98Process_values_static = New System.Windows.Forms.GroupBox()
        Me.gbpSF98Process_values_editable = New System.Windows.Forms.GroupBox()
        Me.btnSF98_fontsize = New System.Windows.Forms.Button()
        Me.btnSF98_update_value = New System.Windows.Forms.Button()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1186, 35)
        Me.picTop.TabIndex = 74
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(1034, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 75
        Me.picLogga.TabStop = False
        '
        'btnSF98_cancel
        '
        Me.btnSF98_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF98_cancel.Location = New System.Drawing.Point(1040, 625)
        Me.btnSF98_cancel.Name = "btnSF98_cancel"
        Me.btnSF98_cancel.Size = New System.Drawing.Size(136, 48)
        Me.btnSF98_cancel.TabIndex = 76
        Me.btnSF98_cancel.Text = "Cancel"
        '
        'btnSF98_update_values
        '
        Me.btnSF98_update_values.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF98_update_values.Location = New System.Drawing.Point(791, 625)
        Me.btnSF98_update_values.Name = "btnSF98_update_values"
        Me.btnSF98_update_values.Size = New System.Drawing.Size(136, 48)
        Me.btnSF98_update_values.TabIndex = 77
        Me.btnSF98_update_values.Text = "Edit"
        '
        'gbpSF98Process_values_static
        '
        Me.gbpSF98Process_values_static.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbpSF98Process_values_static.Location = New System.Drawing.Point(12, 50)
        Me.gbpSF98Process_values_static.Name = "gbpSF98Process_values_static"
        Me.gbpSF98Process_values_static.Size = New System.Drawing.Size(1161, 279)
        Me.gbpSF98Process_values_static.TabIndex = 78
        Me.gbpSF98Process_values_static.TabStop = False
        '
        'gbpSF98Process_values_editable
        '
        Me.gbpSF98Process_values_editable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbpSF98Process_values_editable.Location = New System.Drawing.Point(12, 335)
        Me.gbpSF98Process_values_editable.Name = "gbpSF98Process_values_editable"
        Me.gbpSF98Process_values_editable.Size = New System.Drawing.Size(1161, 284)
        Me.gbpSF98Process_values_editable.TabIndex = 79
        Me.gbpSF98Process_values_editable.TabStop = False
        '
        'btnSF98_fontsize
        '
        Me.btnSF98_fontsize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF98_fontsize.Location = New System.Drawing.Point(540, 625)
        Me.btnSF98_fontsize.Name = "btnSF98_fontsize"
        Me.btnSF98_fontsize.Size = New System.Drawing.Size(136, 48)
        Me.btnSF98_fontsize.TabIndex = 81
        Me.btnSF98_fontsize.Text = "Fontsize"
        '
        'btnSF98_update_value
        '
        Me.btnSF98_update_value.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF98_update_value.Location = New System.Drawing.Point(12, 625)
        Me.btnSF98_update_value.Name = "btnSF98_update_value"
        Me.btnSF98_update_value.Size = New System.Drawing.Size(136, 48)
        Me.btnSF98_update_value.TabIndex = 82
        Me.btnSF98_update_value.Text = "Update value"
        '
        'frmSF98_show_OPC_values
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1185, 685)
        Me.Controls.Add(Me.btnSF98_update_value)
        Me.Controls.Add(Me.btnSF98_fontsize)
        Me.Controls.Add(Me.gbpSF98Process_values_editable)
        Me.Controls.Add(Me.gbpSF98Process_values_static)
        Me.Controls.Add(Me.btnSF98_update_values)
        Me.Controls.Add(Me.btnSF98_cancel)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF98_show_OPC_values"
        Me.Text = "frmSF98_show_OPC_values"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents btnSF98_cancel As Button
    Friend WithEvents btnSF98_update_values As Button
    Friend WithEvents gbpSF98Process_values_static As GroupBox
    Friend WithEvents gbpSF98Process_values_editable As GroupBox
    Friend WithEvents btnSF98_fontsize As Button
    Friend WithEvents btnSF98_update_value As Button
End Class
