<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStop_reason_adjust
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
        Me.lblMachine = New System.Windows.Forms.Label()
        Me.lblMachine_data = New System.Windows.Forms.Label()
        Me.lblStop_reason = New System.Windows.Forms.Label()
        Me.cbxStop_reason = New System.Windows.Forms.ComboBox()
        Me.lblStart_date = New System.Windows.Forms.Label()
        Me.dtpStart_date = New System.Windows.Forms.DateTimePicker()
        Me.lblStop_date = New System.Windows.Forms.Label()
        Me.dtpStop_date = New System.Windows.Forms.DateTimePicker()
        Me.chkChange_runtime_to_stoptime = New System.Windows.Forms.CheckBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMachine
        '
        Me.lblMachine.Location = New System.Drawing.Point(12, 15)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(120, 20)
        Me.lblMachine.TabIndex = 0
        Me.lblMachine.Text = "Machine"
        '
        'lblMachine_data
        '
        Me.lblMachine_data.Location = New System.Drawing.Point(140, 15)
        Me.lblMachine_data.Name = "lblMachine_data"
        Me.lblMachine_data.Size = New System.Drawing.Size(250, 20)
        Me.lblMachine_data.TabIndex = 1
        '
        'lblStop_reason
        '
        Me.lblStop_reason.Location = New System.Drawing.Point(12, 45)
        Me.lblStop_reason.Name = "lblStop_reason"
        Me.lblStop_reason.Size = New System.Drawing.Size(120, 20)
        Me.lblStop_reason.TabIndex = 2
        Me.lblStop_reason.Text = "Stop reason"
        '
        'cbxStop_reason
        '
        Me.cbxStop_reason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStop_reason.Location = New System.Drawing.Point(140, 42)
        Me.cbxStop_reason.Name = "cbxStop_reason"
        Me.cbxStop_reason.Size = New System.Drawing.Size(250, 21)
        Me.cbxStop_reason.TabIndex = 3
        '
        'lblStart_date
        '
        Me.lblStart_date.Location = New System.Drawing.Point(12, 75)
        Me.lblStart_date.Name = "lblStart_date"
        Me.lblStart_date.Size = New System.Drawing.Size(120, 20)
        Me.lblStart_date.TabIndex = 4
        Me.lblStart_date.Text = "From"
        '
        'dtpStart_date
        '
        Me.dtpStart_date.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpStart_date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStart_date.Location = New System.Drawing.Point(140, 72)
        Me.dtpStart_date.Name = "dtpStart_date"
        Me.dtpStart_date.Size = New System.Drawing.Size(250, 20)
        Me.dtpStart_date.TabIndex = 5
        '
        'lblStop_date
        '
        Me.lblStop_date.Location = New System.Drawing.Point(12, 105)
        Me.lblStop_date.Name = "lblStop_date"
        Me.lblStop_date.Size = New System.Drawing.Size(120, 20)
        Me.lblStop_date.TabIndex = 6
        Me.lblStop_date.Text = "To"
        '
        'dtpStop_date
        '
        Me.dtpStop_date.CustomFormat = "yyyy-MM-dd HH:mm:ss"
        Me.dtpStop_date.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStop_date.Location = New System.Drawing.Point(140, 102)
        Me.dtpStop_date.Name = "dtpStop_date"
        Me.dtpStop_date.Size = New System.Drawing.Size(250, 20)
        Me.dtpStop_date.TabIndex = 7
        '
        'chkChange_runtime_to_stoptime
        '
        Me.chkChange_runtime_to_stoptime.Location = New System.Drawing.Point(140, 132)
        Me.chkChange_runtime_to_stoptime.Name = "chkChange_runtime_to_stoptime"
        Me.chkChange_runtime_to_stoptime.Size = New System.Drawing.Size(250, 20)
        Me.chkChange_runtime_to_stoptime.TabIndex = 8
        Me.chkChange_runtime_to_stoptime.Text = "Change run time to stop time"
        Me.chkChange_runtime_to_stoptime.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(290, 165)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(100, 30)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'ucStop_reason_adjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.chkChange_runtime_to_stoptime)
        Me.Controls.Add(Me.dtpStop_date)
        Me.Controls.Add(Me.lblStop_date)
        Me.Controls.Add(Me.dtpStart_date)
        Me.Controls.Add(Me.lblStart_date)
        Me.Controls.Add(Me.cbxStop_reason)
        Me.Controls.Add(Me.lblStop_reason)
        Me.Controls.Add(Me.lblMachine_data)
        Me.Controls.Add(Me.lblMachine)
        Me.Name = "ucStop_reason_adjust"
        Me.Size = New System.Drawing.Size(410, 210)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblMachine As System.Windows.Forms.Label
    Friend WithEvents lblMachine_data As System.Windows.Forms.Label
    Friend WithEvents lblStop_reason As System.Windows.Forms.Label
    Friend WithEvents cbxStop_reason As System.Windows.Forms.ComboBox
    Friend WithEvents lblStart_date As System.Windows.Forms.Label
    Friend WithEvents dtpStart_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblStop_date As System.Windows.Forms.Label
    Friend WithEvents dtpStop_date As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkChange_runtime_to_stoptime As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
