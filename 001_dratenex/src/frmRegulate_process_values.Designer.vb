<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegulate_process_values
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRegulate_process_values))
        Me.btnRegulate_process_values_update = New System.Windows.Forms.Button()
        Me.btnRegulate_process_values_save = New System.Windows.Forms.Button()
        Me.dgvRegulate_process_values = New System.Windows.Forms.DataGridView()
        Me.btnRegulate_process_values_cancel = New System.Windows.Forms.Button()
        Me.gpbRegulate_process_values_header = New System.Windows.Forms.GroupBox()
        Me.picOverview = New System.Windows.Forms.PictureBox()
        Me.lblRegulate_process_values_header = New System.Windows.Forms.Label()
        CType(Me.dgvRegulate_process_values, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbRegulate_process_values_header.SuspendLayout()
        CType(Me.picOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRegulate_process_values_update
        '
        Me.btnRegulate_process_values_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegulate_process_values_update.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnRegulate_process_values_update.Location = New System.Drawing.Point(616, 736)
        Me.btnRegulate_process_values_update.Name = "btnRegulate_process_values_update"
        Me.btnRegulate_process_values_update.Size = New System.Drawing.Size(151, 45)
        Me.btnRegulate_process_values_update.TabIndex = 0
        Me.btnRegulate_process_values_update.Text = "Uppdatera"
        Me.btnRegulate_process_values_update.UseVisualStyleBackColor = True
        '
        'btnRegulate_process_values_save
        '
        Me.btnRegulate_process_values_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegulate_process_values_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnRegulate_process_values_save.Location = New System.Drawing.Point(785, 736)
        Me.btnRegulate_process_values_save.Name = "btnRegulate_process_values_save"
        Me.btnRegulate_process_values_save.Size = New System.Drawing.Size(151, 45)
        Me.btnRegulate_process_values_save.TabIndex = 1
        Me.btnRegulate_process_values_save.Text = "Spara"
        Me.btnRegulate_process_values_save.UseVisualStyleBackColor = True
        '
        'dgvRegulate_process_values
        '
        Me.dgvRegulate_process_values.AllowUserToAddRows = False
        Me.dgvRegulate_process_values.AllowUserToDeleteRows = False
        Me.dgvRegulate_process_values.AllowUserToOrderColumns = True
        Me.dgvRegulate_process_values.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvRegulate_process_values.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvRegulate_process_values.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedHeaders
        Me.dgvRegulate_process_values.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRegulate_process_values.Location = New System.Drawing.Point(12, 64)
        Me.dgvRegulate_process_values.Name = "dgvRegulate_process_values"
        Me.dgvRegulate_process_values.RowTemplate.Height = 200
        Me.dgvRegulate_process_values.Size = New System.Drawing.Size(1182, 637)
        Me.dgvRegulate_process_values.TabIndex = 2
        '
        'btnRegulate_process_values_cancel
        '
        Me.btnRegulate_process_values_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRegulate_process_values_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnRegulate_process_values_cancel.Location = New System.Drawing.Point(1043, 736)
        Me.btnRegulate_process_values_cancel.Name = "btnRegulate_process_values_cancel"
        Me.btnRegulate_process_values_cancel.Size = New System.Drawing.Size(151, 45)
        Me.btnRegulate_process_values_cancel.TabIndex = 3
        Me.btnRegulate_process_values_cancel.Text = "Avbryt"
        Me.btnRegulate_process_values_cancel.UseVisualStyleBackColor = True
        '
        'gpbRegulate_process_values_header
        '
        Me.gpbRegulate_process_values_header.BackColor = System.Drawing.Color.Transparent
        Me.gpbRegulate_process_values_header.Controls.Add(Me.picOverview)
        Me.gpbRegulate_process_values_header.Controls.Add(Me.lblRegulate_process_values_header)
        Me.gpbRegulate_process_values_header.Location = New System.Drawing.Point(12, 12)
        Me.gpbRegulate_process_values_header.Name = "gpbRegulate_process_values_header"
        Me.gpbRegulate_process_values_header.Size = New System.Drawing.Size(1182, 46)
        Me.gpbRegulate_process_values_header.TabIndex = 72
        Me.gpbRegulate_process_values_header.TabStop = False
        '
        'picOverview
        '
        Me.picOverview.Image = CType(resources.GetObject("picOverview.Image"), System.Drawing.Image)
        Me.picOverview.Location = New System.Drawing.Point(8, 11)
        Me.picOverview.Name = "picOverview"
        Me.picOverview.Size = New System.Drawing.Size(30, 28)
        Me.picOverview.TabIndex = 1
        Me.picOverview.TabStop = False
        '
        'lblRegulate_process_values_header
        '
        Me.lblRegulate_process_values_header.AutoSize = True
        Me.lblRegulate_process_values_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegulate_process_values_header.Location = New System.Drawing.Point(44, 12)
        Me.lblRegulate_process_values_header.Name = "lblRegulate_process_values_header"
        Me.lblRegulate_process_values_header.Size = New System.Drawing.Size(324, 24)
        Me.lblRegulate_process_values_header.TabIndex = 0
        Me.lblRegulate_process_values_header.Text = "Justering av aktiva processvärden"
        '
        'frmRegulate_process_values
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1206, 793)
        Me.Controls.Add(Me.gpbRegulate_process_values_header)
        Me.Controls.Add(Me.btnRegulate_process_values_cancel)
        Me.Controls.Add(Me.dgvRegulate_process_values)
        Me.Controls.Add(Me.btnRegulate_process_values_save)
        Me.Controls.Add(Me.btnRegulate_process_values_update)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRegulate_process_values"
        Me.Text = "frmRegulate_process_values"
        CType(Me.dgvRegulate_process_values, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbRegulate_process_values_header.ResumeLayout(False)
        Me.gpbRegulate_process_values_header.PerformLayout()
        CType(Me.picOverview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRegulate_process_values_update As Button
    Friend WithEvents btnRegulate_process_values_save As Button
    Friend WithEvents dgvRegulate_process_values As DataGridView
    Friend WithEvents btnRegulate_process_values_cancel As Button
    Friend WithEvents gpbRegulate_process_values_header As GroupBox
    Friend WithEvents picOverview As PictureBox
    Friend WithEvents lblRegulate_process_values_header As Label
End Class
