<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activity_start_measurement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activity_start_measurement))
        Me.tbpPad = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAbortMeasurement = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnPerformMeasurement = New System.Windows.Forms.Button()
        Me.btnDisplay_details = New System.Windows.Forms.Button()
        Me.btnManual_measurement = New System.Windows.Forms.Button()
        Me.tmrCheckMeasurementCompleted = New System.Windows.Forms.Timer(Me.components)
        Me.bgwCheckMeasurementCompleted = New System.ComponentModel.BackgroundWorker()
        Me.tbpPad.SuspendLayout
        Me.SuspendLayout
        '
        'tbpPad
        '
        Me.tbpPad.ColumnCount = 5
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.75!))
        Me.tbpPad.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25!))
        Me.tbpPad.Controls.Add(Me.btnAbortMeasurement, 4, 3)
        Me.tbpPad.Controls.Add(Me.btnDown, 4, 1)
        Me.tbpPad.Controls.Add(Me.btnUp, 4, 0)
        Me.tbpPad.Controls.Add(Me.btnExit, 4, 4)
        Me.tbpPad.Controls.Add(Me.btnPerformMeasurement, 0, 0)
        Me.tbpPad.Controls.Add(Me.btnDisplay_details, 4, 2)
        Me.tbpPad.Controls.Add(Me.btnManual_measurement, 3, 4)
        Me.tbpPad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbpPad.Location = New System.Drawing.Point(0, 0)
        Me.tbpPad.Name = "tbpPad"
        Me.tbpPad.RowCount = 5
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tbpPad.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20!))
        Me.tbpPad.Size = New System.Drawing.Size(1018, 790)
        Me.tbpPad.TabIndex = 11
        '
        'btnAbortMeasurement
        '
        Me.btnAbortMeasurement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAbortMeasurement.Enabled = false
        Me.btnAbortMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnAbortMeasurement.Location = New System.Drawing.Point(763, 477)
        Me.btnAbortMeasurement.Name = "btnAbortMeasurement"
        Me.btnAbortMeasurement.Size = New System.Drawing.Size(252, 152)
        Me.btnAbortMeasurement.TabIndex = 27
        Me.btnAbortMeasurement.Text = "Abort measurement"
        Me.btnAbortMeasurement.UseVisualStyleBackColor = true
        '
        'btnDown
        '
        Me.btnDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"),System.Drawing.Image)
        Me.btnDown.Location = New System.Drawing.Point(763, 161)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(252, 152)
        Me.btnDown.TabIndex = 23
        Me.btnDown.UseVisualStyleBackColor = true
        '
        'btnUp
        '
        Me.btnUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"),System.Drawing.Image)
        Me.btnUp.Location = New System.Drawing.Point(763, 3)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(252, 152)
        Me.btnUp.TabIndex = 22
        Me.btnUp.UseVisualStyleBackColor = true
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnExit.Location = New System.Drawing.Point(763, 635)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(252, 152)
        Me.btnExit.TabIndex = 21
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = true
        '
        'btnPerformMeasurement
        '
        Me.tbpPad.SetColumnSpan(Me.btnPerformMeasurement, 4)
        Me.btnPerformMeasurement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPerformMeasurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnPerformMeasurement.Location = New System.Drawing.Point(3, 3)
        Me.btnPerformMeasurement.Name = "btnPerformMeasurement"
        Me.tbpPad.SetRowSpan(Me.btnPerformMeasurement, 4)
        Me.btnPerformMeasurement.Size = New System.Drawing.Size(754, 626)
        Me.btnPerformMeasurement.TabIndex = 24
        Me.btnPerformMeasurement.Text = "Start measurement"
        Me.btnPerformMeasurement.UseVisualStyleBackColor = true
        '
        'btnDisplay_details
        '
        Me.btnDisplay_details.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDisplay_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnDisplay_details.Location = New System.Drawing.Point(763, 319)
        Me.btnDisplay_details.Name = "btnDisplay_details"
        Me.btnDisplay_details.Size = New System.Drawing.Size(252, 152)
        Me.btnDisplay_details.TabIndex = 26
        Me.btnDisplay_details.Text = "Extra information"
        Me.btnDisplay_details.UseVisualStyleBackColor = true
        '
        'btnManual_measurement
        '
        Me.btnManual_measurement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnManual_measurement.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!)
        Me.btnManual_measurement.Location = New System.Drawing.Point(573, 635)
        Me.btnManual_measurement.Name = "btnManual_measurement"
        Me.btnManual_measurement.Size = New System.Drawing.Size(184, 152)
        Me.btnManual_measurement.TabIndex = 28
        Me.btnManual_measurement.Text = "Manual measurement"
        Me.btnManual_measurement.UseVisualStyleBackColor = true
        Me.btnManual_measurement.Visible = false
        '
        'tmrCheckMeasurementCompleted
        '
        Me.tmrCheckMeasurementCompleted.Interval = 5000
        '
        'bgwCheckMeasurementCompleted
        '
        '
        'ucInternal_activity_start_measurement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbpPad)
        Me.Name = "ucInternal_activity_start_measurement"
        Me.Size = New System.Drawing.Size(1018, 790)
        Me.tbpPad.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents tbpPad As TableLayoutPanel
    Friend WithEvents btnDown As Button
    Friend WithEvents btnUp As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents btnPerformMeasurement As Button
    Friend WithEvents btnDisplay_details As Button
    Friend WithEvents tmrCheckMeasurementCompleted As Timer
    Friend WithEvents bgwCheckMeasurementCompleted As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnAbortMeasurement As Button
    Friend WithEvents btnManual_measurement As Button
End Class
