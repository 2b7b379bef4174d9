<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShow_process_values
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShow_process_values))
        Me.tabpProcess_values = New System.Windows.Forms.TabControl()
        Me.tabpEtouch = New System.Windows.Forms.TabPage()
        Me.btnProcess_details_etouch_cancel = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_last_cell = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_right = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_left = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_first_cell = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_last_row = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_first_row = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_down = New System.Windows.Forms.Button()
        Me.btnProcess_value_scroll_up = New System.Windows.Forms.Button()
        Me.dgvProcess_values_eTouch = New System.Windows.Forms.DataGridView()
        Me.tabpClient = New System.Windows.Forms.TabPage()
        Me.btnProcess_details_client_cancel = New System.Windows.Forms.Button()
        Me.dgvProcess_values_client = New System.Windows.Forms.DataGridView()
        Me.gpbStatistics_order_head = New System.Windows.Forms.GroupBox()
        Me.picStatistics_order = New System.Windows.Forms.PictureBox()
        Me.lblProcess_values_details = New System.Windows.Forms.Label()
        Me.tmrScroll_process_values = New System.Windows.Forms.Timer(Me.components)
        Me.bgwScroll_process_values = New System.ComponentModel.BackgroundWorker()
        Me.btnProcess_details_etouch_maximize = New System.Windows.Forms.Button()
        Me.tabpProcess_values.SuspendLayout()
        Me.tabpEtouch.SuspendLayout()
        CType(Me.dgvProcess_values_eTouch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpClient.SuspendLayout()
        CType(Me.dgvProcess_values_client, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbStatistics_order_head.SuspendLayout()
        CType(Me.picStatistics_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabpProcess_values
        '
        Me.tabpProcess_values.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabpProcess_values.Controls.Add(Me.tabpEtouch)
        Me.tabpProcess_values.Controls.Add(Me.tabpClient)
        Me.tabpProcess_values.Location = New System.Drawing.Point(11, 51)
        Me.tabpProcess_values.Name = "tabpProcess_values"
        Me.tabpProcess_values.SelectedIndex = 0
        Me.tabpProcess_values.Size = New System.Drawing.Size(991, 670)
        Me.tabpProcess_values.TabIndex = 0
        '
        'tabpEtouch
        '
        Me.tabpEtouch.Controls.Add(Me.btnProcess_details_etouch_maximize)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_details_etouch_cancel)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_last_cell)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_right)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_left)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_first_cell)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_last_row)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_first_row)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_down)
        Me.tabpEtouch.Controls.Add(Me.btnProcess_value_scroll_up)
        Me.tabpEtouch.Controls.Add(Me.dgvProcess_values_eTouch)
        Me.tabpEtouch.Location = New System.Drawing.Point(4, 22)
        Me.tabpEtouch.Name = "tabpEtouch"
        Me.tabpEtouch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpEtouch.Size = New System.Drawing.Size(983, 644)
        Me.tabpEtouch.TabIndex = 0
        Me.tabpEtouch.Text = "tabpEtouch"
        Me.tabpEtouch.UseVisualStyleBackColor = True
        '
        'btnProcess_details_etouch_cancel
        '
        Me.btnProcess_details_etouch_cancel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_details_etouch_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnProcess_details_etouch_cancel.Location = New System.Drawing.Point(239, 561)
        Me.btnProcess_details_etouch_cancel.MaximumSize = New System.Drawing.Size(183, 76)
        Me.btnProcess_details_etouch_cancel.MinimumSize = New System.Drawing.Size(183, 76)
        Me.btnProcess_details_etouch_cancel.Name = "btnProcess_details_etouch_cancel"
        Me.btnProcess_details_etouch_cancel.Size = New System.Drawing.Size(183, 76)
        Me.btnProcess_details_etouch_cancel.TabIndex = 197
        Me.btnProcess_details_etouch_cancel.Text = "Cancel"
        Me.btnProcess_details_etouch_cancel.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_last_cell
        '
        Me.btnProcess_value_scroll_last_cell.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_last_cell.Image = CType(resources.GetObject("btnProcess_value_scroll_last_cell.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_last_cell.Location = New System.Drawing.Point(866, 562)
        Me.btnProcess_value_scroll_last_cell.Name = "btnProcess_value_scroll_last_cell"
        Me.btnProcess_value_scroll_last_cell.Size = New System.Drawing.Size(40, 67)
        Me.btnProcess_value_scroll_last_cell.TabIndex = 134
        Me.btnProcess_value_scroll_last_cell.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_right
        '
        Me.btnProcess_value_scroll_right.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_right.Image = CType(resources.GetObject("btnProcess_value_scroll_right.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_right.Location = New System.Drawing.Point(804, 562)
        Me.btnProcess_value_scroll_right.Name = "btnProcess_value_scroll_right"
        Me.btnProcess_value_scroll_right.Size = New System.Drawing.Size(40, 67)
        Me.btnProcess_value_scroll_right.TabIndex = 133
        Me.btnProcess_value_scroll_right.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_left
        '
        Me.btnProcess_value_scroll_left.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_left.Image = CType(resources.GetObject("btnProcess_value_scroll_left.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_left.Location = New System.Drawing.Point(90, 561)
        Me.btnProcess_value_scroll_left.Name = "btnProcess_value_scroll_left"
        Me.btnProcess_value_scroll_left.Size = New System.Drawing.Size(40, 67)
        Me.btnProcess_value_scroll_left.TabIndex = 132
        Me.btnProcess_value_scroll_left.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_first_cell
        '
        Me.btnProcess_value_scroll_first_cell.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_first_cell.Image = CType(resources.GetObject("btnProcess_value_scroll_first_cell.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_first_cell.Location = New System.Drawing.Point(28, 561)
        Me.btnProcess_value_scroll_first_cell.Name = "btnProcess_value_scroll_first_cell"
        Me.btnProcess_value_scroll_first_cell.Size = New System.Drawing.Size(40, 67)
        Me.btnProcess_value_scroll_first_cell.TabIndex = 131
        Me.btnProcess_value_scroll_first_cell.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_last_row
        '
        Me.btnProcess_value_scroll_last_row.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_last_row.Image = CType(resources.GetObject("btnProcess_value_scroll_last_row.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_last_row.Location = New System.Drawing.Point(910, 516)
        Me.btnProcess_value_scroll_last_row.Name = "btnProcess_value_scroll_last_row"
        Me.btnProcess_value_scroll_last_row.Size = New System.Drawing.Size(67, 40)
        Me.btnProcess_value_scroll_last_row.TabIndex = 130
        Me.btnProcess_value_scroll_last_row.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_first_row
        '
        Me.btnProcess_value_scroll_first_row.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_first_row.Image = CType(resources.GetObject("btnProcess_value_scroll_first_row.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_first_row.Location = New System.Drawing.Point(912, 28)
        Me.btnProcess_value_scroll_first_row.Name = "btnProcess_value_scroll_first_row"
        Me.btnProcess_value_scroll_first_row.Size = New System.Drawing.Size(67, 40)
        Me.btnProcess_value_scroll_first_row.TabIndex = 129
        Me.btnProcess_value_scroll_first_row.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_down
        '
        Me.btnProcess_value_scroll_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_down.Image = CType(resources.GetObject("btnProcess_value_scroll_down.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_down.Location = New System.Drawing.Point(910, 455)
        Me.btnProcess_value_scroll_down.Name = "btnProcess_value_scroll_down"
        Me.btnProcess_value_scroll_down.Size = New System.Drawing.Size(67, 40)
        Me.btnProcess_value_scroll_down.TabIndex = 128
        Me.btnProcess_value_scroll_down.UseVisualStyleBackColor = True
        '
        'btnProcess_value_scroll_up
        '
        Me.btnProcess_value_scroll_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_value_scroll_up.Image = CType(resources.GetObject("btnProcess_value_scroll_up.Image"), System.Drawing.Image)
        Me.btnProcess_value_scroll_up.Location = New System.Drawing.Point(912, 89)
        Me.btnProcess_value_scroll_up.Name = "btnProcess_value_scroll_up"
        Me.btnProcess_value_scroll_up.Size = New System.Drawing.Size(67, 40)
        Me.btnProcess_value_scroll_up.TabIndex = 127
        Me.btnProcess_value_scroll_up.UseVisualStyleBackColor = True
        '
        'dgvProcess_values_eTouch
        '
        Me.dgvProcess_values_eTouch.AllowUserToAddRows = False
        Me.dgvProcess_values_eTouch.AllowUserToDeleteRows = False
        Me.dgvProcess_values_eTouch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProcess_values_eTouch.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProcess_values_eTouch.Location = New System.Drawing.Point(28, 28)
        Me.dgvProcess_values_eTouch.Name = "dgvProcess_values_eTouch"
        Me.dgvProcess_values_eTouch.ReadOnly = True
        Me.dgvProcess_values_eTouch.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvProcess_values_eTouch.Size = New System.Drawing.Size(878, 528)
        Me.dgvProcess_values_eTouch.TabIndex = 0
        '
        'tabpClient
        '
        Me.tabpClient.Controls.Add(Me.btnProcess_details_client_cancel)
        Me.tabpClient.Controls.Add(Me.dgvProcess_values_client)
        Me.tabpClient.Location = New System.Drawing.Point(4, 22)
        Me.tabpClient.Name = "tabpClient"
        Me.tabpClient.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpClient.Size = New System.Drawing.Size(983, 644)
        Me.tabpClient.TabIndex = 1
        Me.tabpClient.Text = "tabpClient"
        Me.tabpClient.UseVisualStyleBackColor = True
        '
        'btnProcess_details_client_cancel
        '
        Me.btnProcess_details_client_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_details_client_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnProcess_details_client_cancel.Location = New System.Drawing.Point(794, 599)
        Me.btnProcess_details_client_cancel.Name = "btnProcess_details_client_cancel"
        Me.btnProcess_details_client_cancel.Size = New System.Drawing.Size(183, 39)
        Me.btnProcess_details_client_cancel.TabIndex = 198
        Me.btnProcess_details_client_cancel.Text = "Avbryt"
        Me.btnProcess_details_client_cancel.UseVisualStyleBackColor = True
        '
        'dgvProcess_values_client
        '
        Me.dgvProcess_values_client.AllowUserToAddRows = False
        Me.dgvProcess_values_client.AllowUserToDeleteRows = False
        Me.dgvProcess_values_client.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProcess_values_client.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProcess_values_client.Location = New System.Drawing.Point(4, 6)
        Me.dgvProcess_values_client.Name = "dgvProcess_values_client"
        Me.dgvProcess_values_client.ReadOnly = True
        Me.dgvProcess_values_client.Size = New System.Drawing.Size(973, 587)
        Me.dgvProcess_values_client.TabIndex = 1
        '
        'gpbStatistics_order_head
        '
        Me.gpbStatistics_order_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbStatistics_order_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbStatistics_order_head.Controls.Add(Me.picStatistics_order)
        Me.gpbStatistics_order_head.Controls.Add(Me.lblProcess_values_details)
        Me.gpbStatistics_order_head.Location = New System.Drawing.Point(11, 12)
        Me.gpbStatistics_order_head.Name = "gpbStatistics_order_head"
        Me.gpbStatistics_order_head.Size = New System.Drawing.Size(991, 40)
        Me.gpbStatistics_order_head.TabIndex = 65
        Me.gpbStatistics_order_head.TabStop = False
        '
        'picStatistics_order
        '
        Me.picStatistics_order.Image = CType(resources.GetObject("picStatistics_order.Image"), System.Drawing.Image)
        Me.picStatistics_order.Location = New System.Drawing.Point(8, 12)
        Me.picStatistics_order.Name = "picStatistics_order"
        Me.picStatistics_order.Size = New System.Drawing.Size(30, 23)
        Me.picStatistics_order.TabIndex = 1
        Me.picStatistics_order.TabStop = False
        '
        'lblProcess_values_details
        '
        Me.lblProcess_values_details.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProcess_values_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcess_values_details.Location = New System.Drawing.Point(34, 12)
        Me.lblProcess_values_details.Name = "lblProcess_values_details"
        Me.lblProcess_values_details.Size = New System.Drawing.Size(951, 24)
        Me.lblProcess_values_details.TabIndex = 0
        Me.lblProcess_values_details.Text = "Show process values - details"
        '
        'tmrScroll_process_values
        '
        Me.tmrScroll_process_values.Enabled = True
        Me.tmrScroll_process_values.Interval = 500
        '
        'bgwScroll_process_values
        '
        '
        'btnProcess_details_etouch_maximize
        '
        Me.btnProcess_details_etouch_maximize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnProcess_details_etouch_maximize.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnProcess_details_etouch_maximize.Location = New System.Drawing.Point(476, 560)
        Me.btnProcess_details_etouch_maximize.MaximumSize = New System.Drawing.Size(183, 76)
        Me.btnProcess_details_etouch_maximize.MinimumSize = New System.Drawing.Size(183, 76)
        Me.btnProcess_details_etouch_maximize.Name = "btnProcess_details_etouch_maximize"
        Me.btnProcess_details_etouch_maximize.Size = New System.Drawing.Size(183, 76)
        Me.btnProcess_details_etouch_maximize.TabIndex = 198
        Me.btnProcess_details_etouch_maximize.Text = "Maximize"
        Me.btnProcess_details_etouch_maximize.UseVisualStyleBackColor = True
        '
        'frmShow_process_values
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.gpbStatistics_order_head)
        Me.Controls.Add(Me.tabpProcess_values)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmShow_process_values"
        Me.Text = "frmShow_process_values"
        Me.tabpProcess_values.ResumeLayout(False)
        Me.tabpEtouch.ResumeLayout(False)
        CType(Me.dgvProcess_values_eTouch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpClient.ResumeLayout(False)
        CType(Me.dgvProcess_values_client, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbStatistics_order_head.ResumeLayout(False)
        CType(Me.picStatistics_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabpProcess_values As TabControl
    Friend WithEvents tabpEtouch As TabPage
    Friend WithEvents dgvProcess_values_eTouch As DataGridView
    Friend WithEvents tabpClient As TabPage
    Friend WithEvents btnProcess_value_scroll_last_row As Button
    Friend WithEvents btnProcess_value_scroll_first_row As Button
    Friend WithEvents btnProcess_value_scroll_down As Button
    Friend WithEvents btnProcess_value_scroll_up As Button
    Friend WithEvents btnProcess_value_scroll_left As Button
    Friend WithEvents btnProcess_value_scroll_first_cell As Button
    Friend WithEvents btnProcess_value_scroll_last_cell As Button
    Friend WithEvents btnProcess_value_scroll_right As Button
    Friend WithEvents gpbStatistics_order_head As GroupBox
    Friend WithEvents picStatistics_order As PictureBox
    Friend WithEvents lblProcess_values_details As Label
    Friend WithEvents dgvProcess_values_client As DataGridView
    Friend WithEvents btnProcess_details_etouch_cancel As Button
    Friend WithEvents btnProcess_details_client_cancel As Button
    Friend WithEvents tmrScroll_process_values As Timer
    Friend WithEvents bgwScroll_process_values As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnProcess_details_etouch_maximize As Button
End Class
