<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZumbach_analyzer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZumbach_analyzer))
        Me.gbxSettings = New System.Windows.Forms.GroupBox()
        Me.gbxCommunication = New System.Windows.Forms.GroupBox()
        Me.gbxStatus = New System.Windows.Forms.GroupBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblServer_label = New System.Windows.Forms.Label()
        Me.lblPort_label = New System.Windows.Forms.Label()
        Me.lblMessage_label = New System.Windows.Forms.Label()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblNew_value_label = New System.Windows.Forms.Label()
        Me.lblValue_label = New System.Windows.Forms.Label()
        Me.lblChanged_label = New System.Windows.Forms.Label()
        Me.lblChanged = New System.Windows.Forms.Label()
        Me.lblValue = New System.Windows.Forms.Label()
        Me.lblNew_value = New System.Windows.Forms.Label()
        Me.tmrRefresh_form = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOpc_item = New System.Windows.Forms.Label()
        Me.lblLast_run_label = New System.Windows.Forms.Label()
        Me.lblLast_run = New System.Windows.Forms.Label()
        Me.lblInterval_label = New System.Windows.Forms.Label()
        Me.lblInterval = New System.Windows.Forms.Label()
        Me.gbxSettings.SuspendLayout()
        Me.gbxCommunication.SuspendLayout()
        Me.gbxStatus.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbxSettings
        '
        Me.gbxSettings.Controls.Add(Me.TableLayoutPanel2)
        Me.gbxSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxSettings.Location = New System.Drawing.Point(3, 53)
        Me.gbxSettings.Name = "gbxSettings"
        Me.gbxSettings.Size = New System.Drawing.Size(191, 160)
        Me.gbxSettings.TabIndex = 0
        Me.gbxSettings.TabStop = False
        Me.gbxSettings.Text = "Settings"
        '
        'gbxCommunication
        '
        Me.gbxCommunication.Controls.Add(Me.TableLayoutPanel3)
        Me.gbxCommunication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxCommunication.Location = New System.Drawing.Point(200, 53)
        Me.gbxCommunication.Name = "gbxCommunication"
        Me.gbxCommunication.Size = New System.Drawing.Size(191, 160)
        Me.gbxCommunication.TabIndex = 1
        Me.gbxCommunication.TabStop = False
        Me.gbxCommunication.Text = "Communication"
        '
        'gbxStatus
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gbxStatus, 2)
        Me.gbxStatus.Controls.Add(Me.lblStatus)
        Me.gbxStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbxStatus.Location = New System.Drawing.Point(3, 3)
        Me.gbxStatus.Name = "gbxStatus"
        Me.gbxStatus.Size = New System.Drawing.Size(388, 44)
        Me.gbxStatus.TabIndex = 2
        Me.gbxStatus.TabStop = False
        Me.gbxStatus.Text = "Status"
        '
        'lblStatus
        '
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatus.Location = New System.Drawing.Point(3, 16)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(382, 25)
        Me.lblStatus.TabIndex = 0
        Me.lblStatus.Text = "<Status>"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gbxSettings, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxStatus, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbxCommunication, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(394, 216)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblServer_label, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPort_label, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMessage_label, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblServer, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPort, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMessage, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOpc_item, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInterval_label, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInterval, 1, 4)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.9985!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(185, 141)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblNew_value_label, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblValue_label, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChanged_label, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblChanged, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblValue, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblNew_value, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLast_run_label, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLast_run, 1, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.00049!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0005!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.9985!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(185, 141)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'lblServer_label
        '
        Me.lblServer_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblServer_label.Location = New System.Drawing.Point(3, 0)
        Me.lblServer_label.Name = "lblServer_label"
        Me.lblServer_label.Size = New System.Drawing.Size(86, 28)
        Me.lblServer_label.TabIndex = 0
        Me.lblServer_label.Text = "Server:"
        Me.lblServer_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPort_label
        '
        Me.lblPort_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPort_label.Location = New System.Drawing.Point(3, 28)
        Me.lblPort_label.Name = "lblPort_label"
        Me.lblPort_label.Size = New System.Drawing.Size(86, 28)
        Me.lblPort_label.TabIndex = 1
        Me.lblPort_label.Text = "Port:"
        Me.lblPort_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMessage_label
        '
        Me.lblMessage_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage_label.Location = New System.Drawing.Point(3, 56)
        Me.lblMessage_label.Name = "lblMessage_label"
        Me.lblMessage_label.Size = New System.Drawing.Size(86, 28)
        Me.lblMessage_label.TabIndex = 2
        Me.lblMessage_label.Text = "Message:"
        Me.lblMessage_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblServer
        '
        Me.lblServer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblServer.Location = New System.Drawing.Point(95, 0)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(87, 28)
        Me.lblServer.TabIndex = 3
        Me.lblServer.Text = "<Server>"
        Me.lblServer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPort
        '
        Me.lblPort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPort.Location = New System.Drawing.Point(95, 28)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(87, 28)
        Me.lblPort.TabIndex = 4
        Me.lblPort.Text = "<Port>"
        Me.lblPort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMessage
        '
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(95, 56)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(87, 28)
        Me.lblMessage.TabIndex = 5
        Me.lblMessage.Text = "<Message>"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNew_value_label
        '
        Me.lblNew_value_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNew_value_label.Location = New System.Drawing.Point(3, 56)
        Me.lblNew_value_label.Name = "lblNew_value_label"
        Me.lblNew_value_label.Size = New System.Drawing.Size(86, 28)
        Me.lblNew_value_label.TabIndex = 0
        Me.lblNew_value_label.Text = "New value:"
        Me.lblNew_value_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblValue_label
        '
        Me.lblValue_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue_label.Location = New System.Drawing.Point(3, 28)
        Me.lblValue_label.Name = "lblValue_label"
        Me.lblValue_label.Size = New System.Drawing.Size(86, 28)
        Me.lblValue_label.TabIndex = 1
        Me.lblValue_label.Text = "Value:"
        Me.lblValue_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChanged_label
        '
        Me.lblChanged_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChanged_label.Location = New System.Drawing.Point(3, 0)
        Me.lblChanged_label.Name = "lblChanged_label"
        Me.lblChanged_label.Size = New System.Drawing.Size(86, 28)
        Me.lblChanged_label.TabIndex = 2
        Me.lblChanged_label.Text = "Changed:"
        Me.lblChanged_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChanged
        '
        Me.lblChanged.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChanged.Location = New System.Drawing.Point(95, 0)
        Me.lblChanged.Name = "lblChanged"
        Me.lblChanged.Size = New System.Drawing.Size(87, 28)
        Me.lblChanged.TabIndex = 3
        Me.lblChanged.Text = "<Changed>"
        Me.lblChanged.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblValue
        '
        Me.lblValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblValue.Location = New System.Drawing.Point(95, 28)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(87, 28)
        Me.lblValue.TabIndex = 4
        Me.lblValue.Text = "<Value>"
        Me.lblValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNew_value
        '
        Me.lblNew_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNew_value.Location = New System.Drawing.Point(95, 56)
        Me.lblNew_value.Name = "lblNew_value"
        Me.lblNew_value.Size = New System.Drawing.Size(87, 28)
        Me.lblNew_value.TabIndex = 5
        Me.lblNew_value.Text = "<New value>"
        Me.lblNew_value.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrRefresh_form
        '
        Me.tmrRefresh_form.Interval = 500
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 28)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "OPC-Item:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOpc_item
        '
        Me.lblOpc_item.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOpc_item.Location = New System.Drawing.Point(95, 84)
        Me.lblOpc_item.Name = "lblOpc_item"
        Me.lblOpc_item.Size = New System.Drawing.Size(87, 28)
        Me.lblOpc_item.TabIndex = 7
        Me.lblOpc_item.Text = "<OPC-Item>"
        Me.lblOpc_item.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLast_run_label
        '
        Me.lblLast_run_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLast_run_label.Location = New System.Drawing.Point(3, 84)
        Me.lblLast_run_label.Name = "lblLast_run_label"
        Me.lblLast_run_label.Size = New System.Drawing.Size(86, 28)
        Me.lblLast_run_label.TabIndex = 6
        Me.lblLast_run_label.Text = "Last run:"
        Me.lblLast_run_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLast_run
        '
        Me.lblLast_run.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLast_run.Location = New System.Drawing.Point(95, 84)
        Me.lblLast_run.Name = "lblLast_run"
        Me.lblLast_run.Size = New System.Drawing.Size(87, 28)
        Me.lblLast_run.TabIndex = 7
        Me.lblLast_run.Text = "<Last run>"
        Me.lblLast_run.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInterval_label
        '
        Me.lblInterval_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInterval_label.Location = New System.Drawing.Point(3, 112)
        Me.lblInterval_label.Name = "lblInterval_label"
        Me.lblInterval_label.Size = New System.Drawing.Size(86, 29)
        Me.lblInterval_label.TabIndex = 8
        Me.lblInterval_label.Text = "Interval:"
        Me.lblInterval_label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInterval
        '
        Me.lblInterval.AutoSize = True
        Me.lblInterval.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInterval.Location = New System.Drawing.Point(95, 112)
        Me.lblInterval.Name = "lblInterval"
        Me.lblInterval.Size = New System.Drawing.Size(87, 29)
        Me.lblInterval.TabIndex = 9
        Me.lblInterval.Text = "<Interval>"
        Me.lblInterval.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmZumbach_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(394, 216)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(410, 212)
        Me.Name = "frmZumbach_analyzer"
        Me.Text = "Zumbach"
        Me.gbxSettings.ResumeLayout(False)
        Me.gbxCommunication.ResumeLayout(False)
        Me.gbxStatus.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbxSettings As GroupBox
    Friend WithEvents gbxCommunication As GroupBox
    Friend WithEvents gbxStatus As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblStatus As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents lblServer_label As Label
    Friend WithEvents lblPort_label As Label
    Friend WithEvents lblMessage_label As Label
    Friend WithEvents lblServer As Label
    Friend WithEvents lblPort As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents lblNew_value_label As Label
    Friend WithEvents lblValue_label As Label
    Friend WithEvents lblChanged_label As Label
    Friend WithEvents lblChanged As Label
    Friend WithEvents lblValue As Label
    Friend WithEvents lblNew_value As Label
    Friend WithEvents tmrRefresh_form As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents lblOpc_item As Label
    Friend WithEvents lblLast_run_label As Label
    Friend WithEvents lblLast_run As Label
    Friend WithEvents lblInterval_label As Label
    Friend WithEvents lblInterval As Label
End Class
