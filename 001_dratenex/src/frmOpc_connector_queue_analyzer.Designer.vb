<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpc_connector_queue_analyzer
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
        Me.gbxSql_low_priority_queue = New System.Windows.Forms.GroupBox()
        Me.gbxSql_high_priority_write_queue = New System.Windows.Forms.GroupBox()
        Me.lblOpc_queue = New System.Windows.Forms.Label()
        Me.gbxOpc_write_queue = New System.Windows.Forms.GroupBox()
        Me.tmrRefresh_form = New System.Windows.Forms.Timer(Me.components)
        Me.rtbHigh_priority_queue = New System.Windows.Forms.RichTextBox()
        Me.rtbLow_priority_queue = New System.Windows.Forms.RichTextBox()
        Me.gbxSql_low_priority_queue.SuspendLayout()
        Me.gbxSql_high_priority_write_queue.SuspendLayout()
        Me.gbxOpc_write_queue.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxSql_low_priority_queue
        '
        Me.gbxSql_low_priority_queue.Controls.Add(Me.rtbLow_priority_queue)
        Me.gbxSql_low_priority_queue.Location = New System.Drawing.Point(12, 192)
        Me.gbxSql_low_priority_queue.Name = "gbxSql_low_priority_queue"
        Me.gbxSql_low_priority_queue.Size = New System.Drawing.Size(542, 114)
        Me.gbxSql_low_priority_queue.TabIndex = 7
        Me.gbxSql_low_priority_queue.TabStop = False
        Me.gbxSql_low_priority_queue.Text = "SQL Low Priority Write Queue"
        '
        'gbxSql_high_priority_write_queue
        '
        Me.gbxSql_high_priority_write_queue.Controls.Add(Me.rtbHigh_priority_queue)
        Me.gbxSql_high_priority_write_queue.Location = New System.Drawing.Point(12, 78)
        Me.gbxSql_high_priority_write_queue.Name = "gbxSql_high_priority_write_queue"
        Me.gbxSql_high_priority_write_queue.Size = New System.Drawing.Size(542, 114)
        Me.gbxSql_high_priority_write_queue.TabIndex = 6
        Me.gbxSql_high_priority_write_queue.TabStop = False
        Me.gbxSql_high_priority_write_queue.Text = "SQL High Priority Write Queue"
        '
        'lblOpc_queue
        '
        Me.lblOpc_queue.Location = New System.Drawing.Point(13, 24)
        Me.lblOpc_queue.Name = "lblOpc_queue"
        Me.lblOpc_queue.Size = New System.Drawing.Size(520, 23)
        Me.lblOpc_queue.TabIndex = 1
        Me.lblOpc_queue.Text = "-"
        '
        'gbxOpc_write_queue
        '
        Me.gbxOpc_write_queue.Controls.Add(Me.lblOpc_queue)
        Me.gbxOpc_write_queue.Location = New System.Drawing.Point(12, 12)
        Me.gbxOpc_write_queue.Name = "gbxOpc_write_queue"
        Me.gbxOpc_write_queue.Size = New System.Drawing.Size(542, 60)
        Me.gbxOpc_write_queue.TabIndex = 5
        Me.gbxOpc_write_queue.TabStop = False
        Me.gbxOpc_write_queue.Text = "OPC Write Queue"
        '
        'tmrRefresh_form
        '
        Me.tmrRefresh_form.Interval = 500
        '
        'rtbHigh_priority_queue
        '
        Me.rtbHigh_priority_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbHigh_priority_queue.Location = New System.Drawing.Point(3, 16)
        Me.rtbHigh_priority_queue.Name = "rtbHigh_priority_queue"
        Me.rtbHigh_priority_queue.Size = New System.Drawing.Size(536, 95)
        Me.rtbHigh_priority_queue.TabIndex = 0
        Me.rtbHigh_priority_queue.Text = ""
        '
        'rtbLow_priority_queue
        '
        Me.rtbLow_priority_queue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbLow_priority_queue.Location = New System.Drawing.Point(3, 16)
        Me.rtbLow_priority_queue.Name = "rtbLow_priority_queue"
        Me.rtbLow_priority_queue.Size = New System.Drawing.Size(536, 95)
        Me.rtbLow_priority_queue.TabIndex = 0
        Me.rtbLow_priority_queue.Text = ""
        '
        'frmOpc_connector_queue_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(574, 328)
        Me.Controls.Add(Me.gbxSql_low_priority_queue)
        Me.Controls.Add(Me.gbxSql_high_priority_write_queue)
        Me.Controls.Add(Me.gbxOpc_write_queue)
        Me.Name = "frmOpc_connector_queue_analyzer"
        Me.Text = "Queue analyzer"
        Me.gbxSql_low_priority_queue.ResumeLayout(False)
        Me.gbxSql_high_priority_write_queue.ResumeLayout(False)
        Me.gbxOpc_write_queue.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gbxSql_low_priority_queue As GroupBox
    Friend WithEvents gbxSql_high_priority_write_queue As GroupBox
    Friend WithEvents lblOpc_queue As Label
    Friend WithEvents gbxOpc_write_queue As GroupBox
    Friend WithEvents tmrRefresh_form As Timer
    Friend WithEvents rtbLow_priority_queue As RichTextBox
    Friend WithEvents rtbHigh_priority_queue As RichTextBox
End Class
