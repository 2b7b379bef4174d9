<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFactory_demo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.pbcDemo = New DevExpress.XtraEditors.ProgressBarControl()
        Me.tblpInfo = New System.Windows.Forms.TableLayoutPanel()
        Me.lblSpeed_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblDirection_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblSpeed = New DevExpress.XtraEditors.LabelControl()
        Me.lblDirection = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_id_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_id = New DevExpress.XtraEditors.LabelControl()
        Me.tmrProgress = New System.Windows.Forms.Timer(Me.components)
        Me.tblpMain.SuspendLayout()
        CType(Me.pbcDemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tblpInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 2
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.Controls.Add(Me.pbcDemo, 0, 1)
        Me.tblpMain.Controls.Add(Me.tblpInfo, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.Size = New System.Drawing.Size(400, 404)
        Me.tblpMain.TabIndex = 0
        '
        'pbcDemo
        '
        Me.tblpMain.SetColumnSpan(Me.pbcDemo, 2)
        Me.pbcDemo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbcDemo.Location = New System.Drawing.Point(3, 130)
        Me.pbcDemo.Name = "pbcDemo"
        Me.pbcDemo.Size = New System.Drawing.Size(394, 144)
        Me.pbcDemo.TabIndex = 0
        '
        'tblpInfo
        '
        Me.tblpInfo.ColumnCount = 2
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInfo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpInfo.Controls.Add(Me.lblSpeed_label, 0, 0)
        Me.tblpInfo.Controls.Add(Me.lblDirection_label, 0, 1)
        Me.tblpInfo.Controls.Add(Me.lblSpeed, 1, 0)
        Me.tblpInfo.Controls.Add(Me.lblDirection, 1, 1)
        Me.tblpInfo.Controls.Add(Me.lblMachine_id_label, 0, 2)
        Me.tblpInfo.Controls.Add(Me.lblMachine_id, 1, 2)
        Me.tblpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpInfo.Location = New System.Drawing.Point(3, 3)
        Me.tblpInfo.Name = "tblpInfo"
        Me.tblpInfo.RowCount = 4
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpInfo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpInfo.Size = New System.Drawing.Size(194, 121)
        Me.tblpInfo.TabIndex = 1
        '
        'lblSpeed_label
        '
        Me.lblSpeed_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSpeed_label.Location = New System.Drawing.Point(3, 3)
        Me.lblSpeed_label.Name = "lblSpeed_label"
        Me.lblSpeed_label.Size = New System.Drawing.Size(91, 24)
        Me.lblSpeed_label.TabIndex = 0
        Me.lblSpeed_label.Text = "Speed"
        '
        'lblDirection_label
        '
        Me.lblDirection_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDirection_label.Location = New System.Drawing.Point(3, 33)
        Me.lblDirection_label.Name = "lblDirection_label"
        Me.lblDirection_label.Size = New System.Drawing.Size(91, 24)
        Me.lblDirection_label.TabIndex = 1
        Me.lblDirection_label.Text = "Direction"
        '
        'lblSpeed
        '
        Me.lblSpeed.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSpeed.Location = New System.Drawing.Point(100, 3)
        Me.lblSpeed.Name = "lblSpeed"
        Me.lblSpeed.Size = New System.Drawing.Size(91, 24)
        Me.lblSpeed.TabIndex = 2
        Me.lblSpeed.Text = "-"
        '
        'lblDirection
        '
        Me.lblDirection.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDirection.Location = New System.Drawing.Point(100, 33)
        Me.lblDirection.Name = "lblDirection"
        Me.lblDirection.Size = New System.Drawing.Size(91, 24)
        Me.lblDirection.TabIndex = 3
        Me.lblDirection.Text = "-"
        '
        'lblMachine_id_label
        '
        Me.lblMachine_id_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id_label.Location = New System.Drawing.Point(3, 63)
        Me.lblMachine_id_label.Name = "lblMachine_id_label"
        Me.lblMachine_id_label.Size = New System.Drawing.Size(91, 24)
        Me.lblMachine_id_label.TabIndex = 4
        Me.lblMachine_id_label.Text = "Machine"
        '
        'lblMachine_id
        '
        Me.lblMachine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_id.Location = New System.Drawing.Point(100, 63)
        Me.lblMachine_id.Name = "lblMachine_id"
        Me.lblMachine_id.Size = New System.Drawing.Size(91, 24)
        Me.lblMachine_id.TabIndex = 5
        Me.lblMachine_id.Text = "-"
        '
        'tmrProgress
        '
        Me.tmrProgress.Enabled = True
        '
        'ucFactory_demo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucFactory_demo"
        Me.Size = New System.Drawing.Size(400, 404)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.pbcDemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tblpInfo.ResumeLayout(False)
        Me.tblpInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents pbcDemo As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents tmrProgress As Timer
    Friend WithEvents tblpInfo As TableLayoutPanel
    Friend WithEvents lblSpeed_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDirection_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSpeed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDirection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_id_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_id As DevExpress.XtraEditors.LabelControl
End Class
