<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSingle_stop_reason_dx
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrider dispose för att rensa upp komponentlistan.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Krävs av Windows Form-designern
    Private components As System.ComponentModel.IContainer

    'OBS: Följande procedur krävs av Windows Form-designern
    'Den kan ändras med Windows Form-designern.  
    'Använd inte kodredigeraren för att ändra den.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSingle_stop_reason_dx))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.lblSingle_stop_stop_number_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_stop_reason_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_start_time_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_end_time_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblActivity_list_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_stop_number_value = New DevExpress.XtraEditors.LabelControl()
        Me.cbxSingle_stop_stopreasons = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSingle_stop_start_time_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_end_time_value = New DevExpress.XtraEditors.LabelControl()
        Me.btnSingle_stop_update = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSingle_stop_cancel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSingle_stop_duration_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_duration_value = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_machine_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSingle_stop_machine_value = New DevExpress.XtraEditors.LabelControl()
        Me.txtSingle_stop_text_value = New DevExpress.XtraEditors.TextEdit()
        Me.lblSingle_stop_text_header = New DevExpress.XtraEditors.LabelControl()
        Me.gpbSingle_stop_reason = New System.Windows.Forms.GroupBox()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSingle_stop_stopreasons.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSingle_stop_text_value.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSingle_stop_reason.SuspendLayout()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(346, 35)
        Me.picTop.TabIndex = 77
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(342, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 78
        Me.picLogga.TabStop = False
        '
        'lblSingle_stop_stop_number_header
        '
        Me.lblSingle_stop_stop_number_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_stop_number_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_stop_number_header.Location = New System.Drawing.Point(12, 92)
        Me.lblSingle_stop_stop_number_header.Name = "lblSingle_stop_stop_number_header"
        Me.lblSingle_stop_stop_number_header.Size = New System.Drawing.Size(76, 16)
        Me.lblSingle_stop_stop_number_header.TabIndex = 79
        Me.lblSingle_stop_stop_number_header.Text = "Stop number"
        '
        'lblSingle_stop_stop_reason_header
        '
        Me.lblSingle_stop_stop_reason_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_stop_reason_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_stop_reason_header.Location = New System.Drawing.Point(12, 122)
        Me.lblSingle_stop_stop_reason_header.Name = "lblSingle_stop_stop_reason_header"
        Me.lblSingle_stop_stop_reason_header.Size = New System.Drawing.Size(70, 16)
        Me.lblSingle_stop_stop_reason_header.TabIndex = 80
        Me.lblSingle_stop_stop_reason_header.Text = "Stopreason"
        '
        'lblSingle_stop_start_time_header
        '
        Me.lblSingle_stop_start_time_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_start_time_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_start_time_header.Location = New System.Drawing.Point(12, 152)
        Me.lblSingle_stop_start_time_header.Name = "lblSingle_stop_start_time_header"
        Me.lblSingle_stop_start_time_header.Size = New System.Drawing.Size(52, 16)
        Me.lblSingle_stop_start_time_header.TabIndex = 81
        Me.lblSingle_stop_start_time_header.Text = "Starttime"
        '
        'lblSingle_stop_end_time_header
        '
        Me.lblSingle_stop_end_time_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_end_time_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_end_time_header.Location = New System.Drawing.Point(12, 182)
        Me.lblSingle_stop_end_time_header.Name = "lblSingle_stop_end_time_header"
        Me.lblSingle_stop_end_time_header.Size = New System.Drawing.Size(49, 16)
        Me.lblSingle_stop_end_time_header.TabIndex = 82
        Me.lblSingle_stop_end_time_header.Text = "Endtime"
        '
        'lblActivity_list_header
        '
        Me.lblActivity_list_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblActivity_list_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblActivity_list_header.Appearance.Image = CType(resources.GetObject("lblActivity_list_header.Appearance.Image"), System.Drawing.Image)
        Me.lblActivity_list_header.Appearance.Options.UseFont = True
        Me.lblActivity_list_header.Appearance.Options.UseImage = True
        Me.lblActivity_list_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblActivity_list_header.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblActivity_list_header.ImageAlignToText = DevExpress.XtraEditors.ImageAlignToText.LeftCenter
        Me.lblActivity_list_header.Location = New System.Drawing.Point(4, 9)
        Me.lblActivity_list_header.Name = "lblActivity_list_header"
        Me.lblActivity_list_header.Padding = New System.Windows.Forms.Padding(3)
        Me.lblActivity_list_header.Size = New System.Drawing.Size(467, 20)
        Me.lblActivity_list_header.TabIndex = 83
        Me.lblActivity_list_header.Text = "lblActivitylist_header"
        '
        'lblSingle_stop_stop_number_value
        '
        Me.lblSingle_stop_stop_number_value.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_stop_number_value.Appearance.Options.UseFont = True
        Me.lblSingle_stop_stop_number_value.Location = New System.Drawing.Point(153, 92)
        Me.lblSingle_stop_stop_number_value.Name = "lblSingle_stop_stop_number_value"
        Me.lblSingle_stop_stop_number_value.Size = New System.Drawing.Size(76, 16)
        Me.lblSingle_stop_stop_number_value.TabIndex = 84
        Me.lblSingle_stop_stop_number_value.Text = "Stop number"
        '
        'cbxSingle_stop_stopreasons
        '
        Me.cbxSingle_stop_stopreasons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSingle_stop_stopreasons.Location = New System.Drawing.Point(153, 122)
        Me.cbxSingle_stop_stopreasons.Name = "cbxSingle_stop_stopreasons"
        Me.cbxSingle_stop_stopreasons.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cbxSingle_stop_stopreasons.Properties.Appearance.Options.UseFont = True
        Me.cbxSingle_stop_stopreasons.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSingle_stop_stopreasons.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxSingle_stop_stopreasons.Size = New System.Drawing.Size(334, 22)
        Me.cbxSingle_stop_stopreasons.TabIndex = 85
        '
        'lblSingle_stop_start_time_value
        '
        Me.lblSingle_stop_start_time_value.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_start_time_value.Appearance.Options.UseFont = True
        Me.lblSingle_stop_start_time_value.Location = New System.Drawing.Point(153, 152)
        Me.lblSingle_stop_start_time_value.Name = "lblSingle_stop_start_time_value"
        Me.lblSingle_stop_start_time_value.Size = New System.Drawing.Size(115, 16)
        Me.lblSingle_stop_start_time_value.TabIndex = 86
        Me.lblSingle_stop_start_time_value.Text = "2016-09-13 10:35.23"
        '
        'lblSingle_stop_end_time_value
        '
        Me.lblSingle_stop_end_time_value.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_end_time_value.Appearance.Options.UseFont = True
        Me.lblSingle_stop_end_time_value.Location = New System.Drawing.Point(153, 182)
        Me.lblSingle_stop_end_time_value.Name = "lblSingle_stop_end_time_value"
        Me.lblSingle_stop_end_time_value.Size = New System.Drawing.Size(115, 16)
        Me.lblSingle_stop_end_time_value.TabIndex = 87
        Me.lblSingle_stop_end_time_value.Text = "2016-09-13 12:37.51"
        '
        'btnSingle_stop_update
        '
        Me.btnSingle_stop_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSingle_stop_update.Location = New System.Drawing.Point(365, 447)
        Me.btnSingle_stop_update.Name = "btnSingle_stop_update"
        Me.btnSingle_stop_update.Size = New System.Drawing.Size(122, 31)
        Me.btnSingle_stop_update.TabIndex = 88
        Me.btnSingle_stop_update.Text = "Update"
        '
        'btnSingle_stop_cancel
        '
        Me.btnSingle_stop_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSingle_stop_cancel.Location = New System.Drawing.Point(12, 447)
        Me.btnSingle_stop_cancel.Name = "btnSingle_stop_cancel"
        Me.btnSingle_stop_cancel.Size = New System.Drawing.Size(102, 31)
        Me.btnSingle_stop_cancel.TabIndex = 89
        Me.btnSingle_stop_cancel.Text = "Cancel"
        '
        'lblSingle_stop_duration_header
        '
        Me.lblSingle_stop_duration_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_duration_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_duration_header.Location = New System.Drawing.Point(12, 242)
        Me.lblSingle_stop_duration_header.Name = "lblSingle_stop_duration_header"
        Me.lblSingle_stop_duration_header.Size = New System.Drawing.Size(50, 16)
        Me.lblSingle_stop_duration_header.TabIndex = 90
        Me.lblSingle_stop_duration_header.Text = "Duration"
        '
        'lblSingle_stop_duration_value
        '
        Me.lblSingle_stop_duration_value.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_duration_value.Appearance.Options.UseFont = True
        Me.lblSingle_stop_duration_value.Location = New System.Drawing.Point(153, 242)
        Me.lblSingle_stop_duration_value.Name = "lblSingle_stop_duration_value"
        Me.lblSingle_stop_duration_value.Size = New System.Drawing.Size(60, 16)
        Me.lblSingle_stop_duration_value.TabIndex = 91
        Me.lblSingle_stop_duration_value.Text = "3,34 hours"
        '
        'lblSingle_stop_machine_header
        '
        Me.lblSingle_stop_machine_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_machine_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_machine_header.Location = New System.Drawing.Point(12, 212)
        Me.lblSingle_stop_machine_header.Name = "lblSingle_stop_machine_header"
        Me.lblSingle_stop_machine_header.Size = New System.Drawing.Size(51, 16)
        Me.lblSingle_stop_machine_header.TabIndex = 92
        Me.lblSingle_stop_machine_header.Text = "Machine"
        '
        'lblSingle_stop_machine_value
        '
        Me.lblSingle_stop_machine_value.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_machine_value.Appearance.Options.UseFont = True
        Me.lblSingle_stop_machine_value.Location = New System.Drawing.Point(153, 212)
        Me.lblSingle_stop_machine_value.Name = "lblSingle_stop_machine_value"
        Me.lblSingle_stop_machine_value.Size = New System.Drawing.Size(337, 16)
        Me.lblSingle_stop_machine_value.TabIndex = 93
        Me.lblSingle_stop_machine_value.Text = "100 : Testmaskin utan plats och väldans lång beskrivning"
        '
        'txtSingle_stop_text_value
        '
        Me.txtSingle_stop_text_value.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSingle_stop_text_value.Location = New System.Drawing.Point(15, 294)
        Me.txtSingle_stop_text_value.Name = "txtSingle_stop_text_value"
        Me.txtSingle_stop_text_value.Properties.AutoHeight = False
        Me.txtSingle_stop_text_value.Properties.MaxLength = 600
        Me.txtSingle_stop_text_value.Size = New System.Drawing.Size(471, 147)
        Me.txtSingle_stop_text_value.TabIndex = 94
        '
        'lblSingle_stop_text_header
        '
        Me.lblSingle_stop_text_header.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.lblSingle_stop_text_header.Appearance.Options.UseFont = True
        Me.lblSingle_stop_text_header.Location = New System.Drawing.Point(12, 272)
        Me.lblSingle_stop_text_header.Name = "lblSingle_stop_text_header"
        Me.lblSingle_stop_text_header.Size = New System.Drawing.Size(27, 16)
        Me.lblSingle_stop_text_header.TabIndex = 95
        Me.lblSingle_stop_text_header.Text = "Text"
        '
        'gpbSingle_stop_reason
        '
        Me.gpbSingle_stop_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSingle_stop_reason.BackColor = System.Drawing.Color.Transparent
        Me.gpbSingle_stop_reason.Controls.Add(Me.lblActivity_list_header)
        Me.gpbSingle_stop_reason.Location = New System.Drawing.Point(12, 37)
        Me.gpbSingle_stop_reason.Name = "gpbSingle_stop_reason"
        Me.gpbSingle_stop_reason.Size = New System.Drawing.Size(472, 35)
        Me.gpbSingle_stop_reason.TabIndex = 96
        Me.gpbSingle_stop_reason.TabStop = False
        '
        'frmSingle_stop_reason_dx
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 484)
        Me.Controls.Add(Me.gpbSingle_stop_reason)
        Me.Controls.Add(Me.lblSingle_stop_text_header)
        Me.Controls.Add(Me.txtSingle_stop_text_value)
        Me.Controls.Add(Me.lblSingle_stop_machine_value)
        Me.Controls.Add(Me.lblSingle_stop_machine_header)
        Me.Controls.Add(Me.lblSingle_stop_duration_value)
        Me.Controls.Add(Me.lblSingle_stop_duration_header)
        Me.Controls.Add(Me.btnSingle_stop_cancel)
        Me.Controls.Add(Me.btnSingle_stop_update)
        Me.Controls.Add(Me.lblSingle_stop_end_time_value)
        Me.Controls.Add(Me.lblSingle_stop_start_time_value)
        Me.Controls.Add(Me.cbxSingle_stop_stopreasons)
        Me.Controls.Add(Me.lblSingle_stop_stop_number_value)
        Me.Controls.Add(Me.lblSingle_stop_end_time_header)
        Me.Controls.Add(Me.lblSingle_stop_start_time_header)
        Me.Controls.Add(Me.lblSingle_stop_stop_reason_header)
        Me.Controls.Add(Me.lblSingle_stop_stop_number_header)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.picLogga)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(319, 332)
        Me.Name = "frmSingle_stop_reason_dx"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSingle_stop_reason_dx"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSingle_stop_stopreasons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSingle_stop_text_value.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSingle_stop_reason.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents lblSingle_stop_stop_number_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_stop_reason_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_start_time_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_end_time_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblActivity_list_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_stop_number_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxSingle_stop_stopreasons As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSingle_stop_start_time_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_end_time_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSingle_stop_update As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSingle_stop_cancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSingle_stop_duration_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_duration_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_machine_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSingle_stop_machine_value As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSingle_stop_text_value As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSingle_stop_text_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gpbSingle_stop_reason As GroupBox
End Class
