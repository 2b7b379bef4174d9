<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF247_container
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gcTitle = New DevExpress.XtraEditors.GroupControl()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.flpButtons = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnPallet_flag = New System.Windows.Forms.Button()
        Me.btnRe_print_pallet_flag = New System.Windows.Forms.Button()
        Me.btnUP_flag = New System.Windows.Forms.Button()
        Me.btnReg_trace_info = New System.Windows.Forms.Button()
        Me.gcTitle.SuspendLayout()
        Me.flpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcTitle
        '
        Me.gcTitle.Controls.Add(Me.tlpMain)
        Me.gcTitle.Controls.Add(Me.flpButtons)
        Me.gcTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTitle.Location = New System.Drawing.Point(0, 0)
        Me.gcTitle.Name = "gcTitle"
        Me.gcTitle.Size = New System.Drawing.Size(800, 600)
        Me.gcTitle.TabIndex = 0
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 1
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 1
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.TabIndex = 0
        '
        'flpButtons
        '
        Me.flpButtons.Controls.Add(Me.btnPallet_flag)
        Me.flpButtons.Controls.Add(Me.btnRe_print_pallet_flag)
        Me.flpButtons.Controls.Add(Me.btnUP_flag)
        Me.flpButtons.Controls.Add(Me.btnReg_trace_info)
        Me.flpButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.flpButtons.Name = "flpButtons"
        Me.flpButtons.Size = New System.Drawing.Size(800, 70)
        Me.flpButtons.TabIndex = 1
        '
        'btnPallet_flag
        '
        Me.btnPallet_flag.Name = "btnPallet_flag"
        Me.btnPallet_flag.Size = New System.Drawing.Size(180, 60)
        Me.btnPallet_flag.TabIndex = 0
        Me.btnPallet_flag.Text = "Pallflagga"
        '
        'btnRe_print_pallet_flag
        '
        Me.btnRe_print_pallet_flag.Name = "btnRe_print_pallet_flag"
        Me.btnRe_print_pallet_flag.Size = New System.Drawing.Size(180, 60)
        Me.btnRe_print_pallet_flag.TabIndex = 1
        Me.btnRe_print_pallet_flag.Text = "Återutskrift pallflagga"
        '
        'btnUP_flag
        '
        Me.btnUP_flag.Name = "btnUP_flag"
        Me.btnUP_flag.Size = New System.Drawing.Size(180, 60)
        Me.btnUP_flag.TabIndex = 2
        Me.btnUP_flag.Text = "UP-flagga"
        '
        'btnReg_trace_info
        '
        Me.btnReg_trace_info.Name = "btnReg_trace_info"
        Me.btnReg_trace_info.Size = New System.Drawing.Size(180, 60)
        Me.btnReg_trace_info.TabIndex = 3
        Me.btnReg_trace_info.Text = "Reg. spårbarhet"
        '
        'ucSF247_container
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcTitle)
        Me.Name = "ucSF247_container"
        Me.Size = New System.Drawing.Size(800, 600)
        Me.flpButtons.ResumeLayout(False)
        Me.gcTitle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents flpButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnPallet_flag As System.Windows.Forms.Button
    Friend WithEvents btnRe_print_pallet_flag As System.Windows.Forms.Button
    Friend WithEvents btnUP_flag As System.Windows.Forms.Button
    Friend WithEvents btnReg_trace_info As System.Windows.Forms.Button
End Class
