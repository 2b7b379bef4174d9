<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessValueModule_analyzer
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
        Me.tblpInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.lblName_label = New System.Windows.Forms.Label()
        Me.lblLogg_file_label = New System.Windows.Forms.Label()
        Me.lblBusy_label = New System.Windows.Forms.Label()
        Me.lblLatest_tick_label = New System.Windows.Forms.Label()
        Me.lblLatest_tick = New System.Windows.Forms.Label()
        Me.lblBusy = New System.Windows.Forms.Label()
        Me.lblLogg_file = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.tblpInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpInfo
        '
        Me.tblpInfo.ColumnCount = 2
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInfo.Controls.Add(Me.lblName_label, 0, 0)
        Me.tblpInfo.Controls.Add(Me.lblLogg_file_label, 0, 1)
        Me.tblpInfo.Controls.Add(Me.lblBusy_label, 0, 2)
        Me.tblpInfo.Controls.Add(Me.lblLatest_tick_label, 0, 3)
        Me.tblpInfo.Controls.Add(Me.lblLatest_tick, 1, 3)
        Me.tblpInfo.Controls.Add(Me.lblLogg_file, 1, 1)
        Me.tblpInfo.Controls.Add(Me.lblName, 1, 0)
        Me.tblpInfo.Controls.Add(Me.lblBusy, 1, 2)
        Me.tblpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInfo.Location = New System.Drawing.Point(0, 0)
        Me.tblpInfo.Name = "tblpInfo"
        Me.tblpInfo.RowCount = 5
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInfo.Size = New System.Drawing.Size(284, 161)
        Me.tblpInfo.TabIndex = 0
        '
        'lblName_label
        '
        Me.lblName_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName_label.Location = New System.Drawing.Point(3, 0)
        Me.lblName_label.Name = "lblName_label"
        Me.lblName_label.Size = New System.Drawing.Size(136, 30)
        Me.lblName_label.TabIndex = 0
        Me.lblName_label.Text = "Name"
        Me.lblName_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLogg_file_label
        '
        Me.lblLogg_file_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLogg_file_label.Location = New System.Drawing.Point(3, 30)
        Me.lblLogg_file_label.Name = "lblLogg_file_label"
        Me.lblLogg_file_label.Size = New System.Drawing.Size(136, 30)
        Me.lblLogg_file_label.TabIndex = 1
        Me.lblLogg_file_label.Text = "LoggFile"
        Me.lblLogg_file_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBusy_label
        '
        Me.lblBusy_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBusy_label.Location = New System.Drawing.Point(3, 60)
        Me.lblBusy_label.Name = "lblBusy_label"
        Me.lblBusy_label.Size = New System.Drawing.Size(136, 30)
        Me.lblBusy_label.TabIndex = 2
        Me.lblBusy_label.Text = "Busy"
        Me.lblBusy_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_tick_label
        '
        Me.lblLatest_tick_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_tick_label.Location = New System.Drawing.Point(3, 90)
        Me.lblLatest_tick_label.Name = "lblLatest_tick_label"
        Me.lblLatest_tick_label.Size = New System.Drawing.Size(136, 30)
        Me.lblLatest_tick_label.TabIndex = 3
        Me.lblLatest_tick_label.Text = "Latest tick"
        Me.lblLatest_tick_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_tick
        '
        Me.lblLatest_tick.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_tick.Location = New System.Drawing.Point(145, 90)
        Me.lblLatest_tick.Name = "lblLatest_tick"
        Me.lblLatest_tick.Size = New System.Drawing.Size(136, 30)
        Me.lblLatest_tick.TabIndex = 4
        Me.lblLatest_tick.Text = "-"
        Me.lblLatest_tick.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBusy
        '
        Me.lblBusy.BackColor = System.Drawing.Color.Red
        Me.lblBusy.Location = New System.Drawing.Point(145, 60)
        Me.lblBusy.Name = "lblBusy"
        Me.lblBusy.Size = New System.Drawing.Size(20, 20)
        Me.lblBusy.TabIndex = 5
        Me.lblBusy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLogg_file
        '
        Me.lblLogg_file.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLogg_file.Location = New System.Drawing.Point(145, 30)
        Me.lblLogg_file.Name = "lblLogg_file"
        Me.lblLogg_file.Size = New System.Drawing.Size(136, 30)
        Me.lblLogg_file.TabIndex = 6
        Me.lblLogg_file.Text = "-"
        Me.lblLogg_file.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblName
        '
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName.Location = New System.Drawing.Point(145, 0)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(136, 30)
        Me.lblName.TabIndex = 7
        Me.lblName.Text = "-"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrRefresh
        '
        '
        'frmProcessValueModule_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 161)
        Me.Controls.Add(Me.tblpInfo)
        Me.MaximumSize = New System.Drawing.Size(300, 200)
        Me.MinimumSize = New System.Drawing.Size(300, 200)
        Me.Name = "frmProcessValueModule_analyzer"
        Me.Text = "Process value module"
        Me.tblpInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpInfo As TableLayoutPanel
    Friend WithEvents lblName_label As Label
    Friend WithEvents lblLogg_file_label As Label
    Friend WithEvents lblBusy_label As Label
    Friend WithEvents lblLatest_tick_label As Label
    Friend WithEvents lblLatest_tick As Label
    Friend WithEvents lblBusy As Label
    Friend WithEvents lblLogg_file As Label
    Friend WithEvents lblName As Label
    Friend WithEvents tmrRefresh As Timer
End Class
