<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF336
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
        Me.tlpSF336 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblMachine_status = New System.Windows.Forms.Label()
        Me.lblStop_text = New System.Windows.Forms.Label()
        Me.dgvRunning_orders = New System.Windows.Forms.DataGridView()
        Me.flpButtons = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnEnd_order = New System.Windows.Forms.Button()
        Me.btnStart_order_by_part = New System.Windows.Forms.Button()
        Me.btnCode_stopreason = New System.Windows.Forms.Button()
        Me.tlpSF336.SuspendLayout()
        CType(Me.dgvRunning_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpSF336
        '
        Me.tlpSF336.ColumnCount = 1
        Me.tlpSF336.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF336.Controls.Add(Me.lblMachine_status, 0, 0)
        Me.tlpSF336.Controls.Add(Me.lblStop_text, 0, 1)
        Me.tlpSF336.Controls.Add(Me.dgvRunning_orders, 0, 2)
        Me.tlpSF336.Controls.Add(Me.flpButtons, 0, 3)
        Me.tlpSF336.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpSF336.Location = New System.Drawing.Point(0, 0)
        Me.tlpSF336.Name = "tlpSF336"
        Me.tlpSF336.RowCount = 4
        Me.tlpSF336.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpSF336.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpSF336.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF336.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.tlpSF336.Size = New System.Drawing.Size(807, 665)
        Me.tlpSF336.TabIndex = 0
        '
        'lblMachine_status
        '
        Me.lblMachine_status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblMachine_status.Name = "lblMachine_status"
        Me.lblMachine_status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStop_text
        '
        Me.lblStop_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.lblStop_text.Name = "lblStop_text"
        Me.lblStop_text.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgvRunning_orders
        '
        Me.dgvRunning_orders.AllowUserToAddRows = False
        Me.dgvRunning_orders.AllowUserToDeleteRows = False
        Me.dgvRunning_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvRunning_orders.MultiSelect = False
        Me.dgvRunning_orders.Name = "dgvRunning_orders"
        Me.dgvRunning_orders.ReadOnly = True
        Me.dgvRunning_orders.RowHeadersVisible = False
        Me.dgvRunning_orders.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRunning_orders.TabIndex = 1
        '
        'flpButtons
        '
        Me.flpButtons.Controls.Add(Me.btnEnd_order)
        Me.flpButtons.Controls.Add(Me.btnStart_order_by_part)
        Me.flpButtons.Controls.Add(Me.btnCode_stopreason)
        Me.flpButtons.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpButtons.Name = "flpButtons"
        '
        'btnEnd_order
        '
        Me.btnEnd_order.Name = "btnEnd_order"
        Me.btnEnd_order.Size = New System.Drawing.Size(200, 60)
        Me.btnEnd_order.TabIndex = 2
        '
        'btnStart_order_by_part
        '
        Me.btnStart_order_by_part.Name = "btnStart_order_by_part"
        Me.btnStart_order_by_part.Size = New System.Drawing.Size(200, 60)
        Me.btnStart_order_by_part.TabIndex = 3
        '
        'btnCode_stopreason
        '
        Me.btnCode_stopreason.Name = "btnCode_stopreason"
        Me.btnCode_stopreason.Size = New System.Drawing.Size(200, 60)
        Me.btnCode_stopreason.TabIndex = 4
        '
        'ucSF336
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpSF336)
        Me.Name = "ucSF336"
        Me.Size = New System.Drawing.Size(807, 665)
        Me.tlpSF336.ResumeLayout(False)
        CType(Me.dgvRunning_orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpSF336 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMachine_status As System.Windows.Forms.Label
    Friend WithEvents lblStop_text As System.Windows.Forms.Label
    Friend WithEvents dgvRunning_orders As System.Windows.Forms.DataGridView
    Friend WithEvents flpButtons As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnEnd_order As System.Windows.Forms.Button
    Friend WithEvents btnStart_order_by_part As System.Windows.Forms.Button
    Friend WithEvents btnCode_stopreason As System.Windows.Forms.Button
End Class
