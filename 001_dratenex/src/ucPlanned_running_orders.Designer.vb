<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPlanned_running_orders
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPlanned_running_orders))
        Me.scSplitter = New System.Windows.Forms.SplitContainer()
        Me.scControls = New System.Windows.Forms.SplitContainer()
        Me.btnRunning_order_down = New System.Windows.Forms.Button()
        Me.btnRunning_order_up = New System.Windows.Forms.Button()
        Me.stop_torder = New System.Windows.Forms.Button()
        Me.tlpStart_order = New System.Windows.Forms.TableLayoutPanel()
        Me.start_torder = New System.Windows.Forms.Button()
        Me.btnStart_order_parts = New System.Windows.Forms.Button()
        Me.btnStart_order_by_search = New System.Windows.Forms.Button()
        Me.btnStart_order_by_code = New System.Windows.Forms.Button()
        Me.btnStart_order_by_op_id = New System.Windows.Forms.Button()
        Me.btnPlanned_order_down = New System.Windows.Forms.Button()
        Me.btnPlanned_order_up = New System.Windows.Forms.Button()
        Me.vsbSplitter_control = New DevExpress.XtraEditors.VScrollBar()
        Me.tmrScrollPlannedOrders = New System.Windows.Forms.Timer(Me.components)
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplitter.SuspendLayout()
        CType(Me.scControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scControls.Panel1.SuspendLayout()
        Me.scControls.Panel2.SuspendLayout()
        Me.scControls.SuspendLayout()
        Me.tlpStart_order.SuspendLayout()
        Me.SuspendLayout()
        '
        'scSplitter
        '
        Me.scSplitter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scSplitter.Location = New System.Drawing.Point(3, 3)
        Me.scSplitter.Name = "scSplitter"
        Me.scSplitter.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.scSplitter.Size = New System.Drawing.Size(840, 599)
        Me.scSplitter.SplitterDistance = 298
        Me.scSplitter.TabIndex = 0
        '
        'scControls
        '
        Me.scControls.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.scControls.Location = New System.Drawing.Point(849, 3)
        Me.scControls.Name = "scControls"
        Me.scControls.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scControls.Panel1
        '
        Me.scControls.Panel1.Controls.Add(Me.btnRunning_order_down)
        Me.scControls.Panel1.Controls.Add(Me.btnRunning_order_up)
        Me.scControls.Panel1.Controls.Add(Me.stop_torder)
        '
        'scControls.Panel2
        '
        Me.scControls.Panel2.Controls.Add(Me.tlpStart_order)
        Me.scControls.Panel2.Controls.Add(Me.btnStart_order_parts)
        Me.scControls.Panel2.Controls.Add(Me.btnStart_order_by_search)
        Me.scControls.Panel2.Controls.Add(Me.btnStart_order_by_code)
        Me.scControls.Panel2.Controls.Add(Me.btnStart_order_by_op_id)
        Me.scControls.Panel2.Controls.Add(Me.btnPlanned_order_down)
        Me.scControls.Panel2.Controls.Add(Me.btnPlanned_order_up)
        Me.scControls.Size = New System.Drawing.Size(106, 596)
        Me.scControls.SplitterDistance = 298
        Me.scControls.TabIndex = 1
        '
        'btnRunning_order_down
        '
        Me.btnRunning_order_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRunning_order_down.Image = CType(resources.GetObject("btnRunning_order_down.Image"), System.Drawing.Image)
        Me.btnRunning_order_down.Location = New System.Drawing.Point(7, 247)
        Me.btnRunning_order_down.Name = "btnRunning_order_down"
        Me.btnRunning_order_down.Size = New System.Drawing.Size(93, 43)
        Me.btnRunning_order_down.TabIndex = 64
        '
        'btnRunning_order_up
        '
        Me.btnRunning_order_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRunning_order_up.Image = CType(resources.GetObject("btnRunning_order_up.Image"), System.Drawing.Image)
        Me.btnRunning_order_up.Location = New System.Drawing.Point(7, 3)
        Me.btnRunning_order_up.Name = "btnRunning_order_up"
        Me.btnRunning_order_up.Size = New System.Drawing.Size(93, 43)
        Me.btnRunning_order_up.TabIndex = 63
        '
        'stop_torder
        '
        Me.stop_torder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stop_torder.BackColor = System.Drawing.Color.Firebrick
        Me.stop_torder.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stop_torder.Location = New System.Drawing.Point(7, 54)
        Me.stop_torder.Margin = New System.Windows.Forms.Padding(0)
        Me.stop_torder.Name = "stop_torder"
        Me.stop_torder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stop_torder.Size = New System.Drawing.Size(96, 190)
        Me.stop_torder.TabIndex = 62
        Me.stop_torder.Text = "avsluta"
        Me.stop_torder.UseVisualStyleBackColor = False
        '
        'tlpStart_order
        '
        Me.tlpStart_order.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpStart_order.ColumnCount = 1
        Me.tlpStart_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpStart_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpStart_order.Controls.Add(Me.start_torder, 0, 0)
        Me.tlpStart_order.Location = New System.Drawing.Point(7, 48)
        Me.tlpStart_order.Name = "tlpStart_order"
        Me.tlpStart_order.RowCount = 2
        Me.tlpStart_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpStart_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpStart_order.Size = New System.Drawing.Size(93, 193)
        Me.tlpStart_order.TabIndex = 205
        '
        'start_torder
        '
        Me.start_torder.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.start_torder.BackColor = System.Drawing.Color.Green
        Me.start_torder.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start_torder.Location = New System.Drawing.Point(3, 3)
        Me.start_torder.Name = "start_torder"
        Me.tlpStart_order.SetRowSpan(Me.start_torder, 2)
        Me.start_torder.Size = New System.Drawing.Size(87, 187)
        Me.start_torder.TabIndex = 201
        Me.start_torder.Text = "starta"
        Me.start_torder.UseVisualStyleBackColor = False
        '
        'btnStart_order_parts
        '
        Me.btnStart_order_parts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart_order_parts.BackColor = System.Drawing.Color.Green
        Me.btnStart_order_parts.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart_order_parts.Location = New System.Drawing.Point(67, 269)
        Me.btnStart_order_parts.Name = "btnStart_order_parts"
        Me.btnStart_order_parts.Size = New System.Drawing.Size(96, 88)
        Me.btnStart_order_parts.TabIndex = 204
        Me.btnStart_order_parts.Text = "starta artikel"
        Me.btnStart_order_parts.UseVisualStyleBackColor = False
        Me.btnStart_order_parts.Visible = False
        '
        'btnStart_order_by_search
        '
        Me.btnStart_order_by_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart_order_by_search.BackColor = System.Drawing.Color.Green
        Me.btnStart_order_by_search.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart_order_by_search.Location = New System.Drawing.Point(47, 260)
        Me.btnStart_order_by_search.Name = "btnStart_order_by_search"
        Me.btnStart_order_by_search.Size = New System.Drawing.Size(96, 88)
        Me.btnStart_order_by_search.TabIndex = 200
        Me.btnStart_order_by_search.Text = "Sök order"
        Me.btnStart_order_by_search.UseVisualStyleBackColor = False
        Me.btnStart_order_by_search.Visible = False
        '
        'btnStart_order_by_code
        '
        Me.btnStart_order_by_code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart_order_by_code.BackColor = System.Drawing.Color.Green
        Me.btnStart_order_by_code.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart_order_by_code.Image = CType(resources.GetObject("btnStart_order_by_code.Image"), System.Drawing.Image)
        Me.btnStart_order_by_code.Location = New System.Drawing.Point(77, 269)
        Me.btnStart_order_by_code.Name = "btnStart_order_by_code"
        Me.btnStart_order_by_code.Size = New System.Drawing.Size(96, 88)
        Me.btnStart_order_by_code.TabIndex = 203
        Me.btnStart_order_by_code.UseVisualStyleBackColor = False
        Me.btnStart_order_by_code.Visible = False
        '
        'btnStart_order_by_op_id
        '
        Me.btnStart_order_by_op_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStart_order_by_op_id.BackColor = System.Drawing.Color.Green
        Me.btnStart_order_by_op_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart_order_by_op_id.Location = New System.Drawing.Point(77, 260)
        Me.btnStart_order_by_op_id.Name = "btnStart_order_by_op_id"
        Me.btnStart_order_by_op_id.Size = New System.Drawing.Size(96, 88)
        Me.btnStart_order_by_op_id.TabIndex = 202
        Me.btnStart_order_by_op_id.Text = "Starta via OP ID"
        Me.btnStart_order_by_op_id.UseVisualStyleBackColor = False
        Me.btnStart_order_by_op_id.Visible = False
        '
        'btnPlanned_order_down
        '
        Me.btnPlanned_order_down.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlanned_order_down.Image = CType(resources.GetObject("btnPlanned_order_down.Image"), System.Drawing.Image)
        Me.btnPlanned_order_down.Location = New System.Drawing.Point(7, 248)
        Me.btnPlanned_order_down.Name = "btnPlanned_order_down"
        Me.btnPlanned_order_down.Size = New System.Drawing.Size(93, 43)
        Me.btnPlanned_order_down.TabIndex = 65
        '
        'btnPlanned_order_up
        '
        Me.btnPlanned_order_up.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlanned_order_up.Image = CType(resources.GetObject("btnPlanned_order_up.Image"), System.Drawing.Image)
        Me.btnPlanned_order_up.Location = New System.Drawing.Point(7, 3)
        Me.btnPlanned_order_up.Name = "btnPlanned_order_up"
        Me.btnPlanned_order_up.Size = New System.Drawing.Size(93, 43)
        Me.btnPlanned_order_up.TabIndex = 64
        '
        'vsbSplitter_control
        '
        Me.vsbSplitter_control.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vsbSplitter_control.Location = New System.Drawing.Point(961, 6)
        Me.vsbSplitter_control.Name = "vsbSplitter_control"
        Me.vsbSplitter_control.Size = New System.Drawing.Size(28, 590)
        Me.vsbSplitter_control.TabIndex = 2
        Me.vsbSplitter_control.Value = 50
        '
        'tmrScrollPlannedOrders
        '
        Me.tmrScrollPlannedOrders.Enabled = True
        Me.tmrScrollPlannedOrders.Interval = 300
        Me.tmrScrollPlannedOrders.Tag = "tmrScrollPlannedOrders"
        '
        'ucPlanned_running_orders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.vsbSplitter_control)
        Me.Controls.Add(Me.scControls)
        Me.Controls.Add(Me.scSplitter)
        Me.Name = "ucPlanned_running_orders"
        Me.Size = New System.Drawing.Size(992, 602)
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplitter.ResumeLayout(False)
        Me.scControls.Panel1.ResumeLayout(False)
        Me.scControls.Panel2.ResumeLayout(False)
        CType(Me.scControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scControls.ResumeLayout(False)
        Me.tlpStart_order.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents scSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents scControls As System.Windows.Forms.SplitContainer
    Friend WithEvents stop_torder As System.Windows.Forms.Button
    Friend WithEvents btnRunning_order_up As System.Windows.Forms.Button
    Friend WithEvents btnRunning_order_down As System.Windows.Forms.Button
    Friend WithEvents btnPlanned_order_down As System.Windows.Forms.Button
    Friend WithEvents btnPlanned_order_up As System.Windows.Forms.Button
    Friend WithEvents btnStart_order_by_search As System.Windows.Forms.Button
    Friend WithEvents start_torder As System.Windows.Forms.Button
    Friend WithEvents btnStart_order_by_op_id As System.Windows.Forms.Button
    Friend WithEvents btnStart_order_by_code As System.Windows.Forms.Button
    Friend WithEvents btnStart_order_parts As System.Windows.Forms.Button
    Friend WithEvents tlpStart_order As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents vsbSplitter_control As DevExpress.XtraEditors.VScrollBar
    Friend WithEvents tmrScrollPlannedOrders As System.Windows.Forms.Timer
End Class
