<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQuicktouch_ini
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQuicktouch_ini))
        Me.lblQuick_touch_ini_company_id = New System.Windows.Forms.Label()
        Me.txtQuick_touch_ini_company_id = New System.Windows.Forms.TextBox()
        Me.txtQuick_touch_ini_company_key = New System.Windows.Forms.TextBox()
        Me.lblQuick_touch_ini_company_key = New System.Windows.Forms.Label()
        Me.txtQuick_touch_ini_collector_IP = New System.Windows.Forms.TextBox()
        Me.lblQuick_touch_ini_collector_IP = New System.Windows.Forms.Label()
        Me.cbxQuick_touch_ini_machine_font = New System.Windows.Forms.ComboBox()
        Me.lblQuick_touch_ini_machine_font = New System.Windows.Forms.Label()
        Me.txtQuick_touch_ini_machine_font_size = New System.Windows.Forms.TextBox()
        Me.lblQuick_touch_ini_machine_font_size = New System.Windows.Forms.Label()
        Me.txtQuick_touch_ini_stopreason_fontsize = New System.Windows.Forms.TextBox()
        Me.lblQuick_touch_ini_stopreason_font_size = New System.Windows.Forms.Label()
        Me.lblQuick_touch_ini_stopreason_font = New System.Windows.Forms.Label()
        Me.cbxQuick_touch_ini_stopreason_font = New System.Windows.Forms.ComboBox()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.btnQuick_touch_ini_save = New System.Windows.Forms.Button()
        Me.btnQuick_touch_ini_cancel = New System.Windows.Forms.Button()
        Me.lblQuick_touch_ini_stopreason_font_preview = New System.Windows.Forms.Label()
        Me.lblQuick_touch_ini_machine_font_preview = New System.Windows.Forms.Label()
        Me.cbxQuick_touch_ini_show_machine_id = New System.Windows.Forms.CheckBox()
        Me.lblQuick_touch_ini_show_machine_id = New System.Windows.Forms.Label()
        Me.btnQuick_touch_delete_start_files = New System.Windows.Forms.Button()
        Me.lblQuick_touch_language_header = New System.Windows.Forms.Label()
        Me.cbxQuick_touch_language_value = New System.Windows.Forms.ComboBox()
        Me.lblQuick_touch_stop_text_config_header = New System.Windows.Forms.Label()
        Me.cbxStoptext_configurations = New System.Windows.Forms.ComboBox()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblQuick_touch_ini_company_id
        '
        Me.lblQuick_touch_ini_company_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_company_id.Location = New System.Drawing.Point(12, 42)
        Me.lblQuick_touch_ini_company_id.Name = "lblQuick_touch_ini_company_id"
        Me.lblQuick_touch_ini_company_id.Size = New System.Drawing.Size(234, 31)
        Me.lblQuick_touch_ini_company_id.TabIndex = 86
        Me.lblQuick_touch_ini_company_id.Text = "Company ID"
        Me.lblQuick_touch_ini_company_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuick_touch_ini_company_id
        '
        Me.txtQuick_touch_ini_company_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuick_touch_ini_company_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtQuick_touch_ini_company_id.Location = New System.Drawing.Point(252, 42)
        Me.txtQuick_touch_ini_company_id.Name = "txtQuick_touch_ini_company_id"
        Me.txtQuick_touch_ini_company_id.Size = New System.Drawing.Size(244, 31)
        Me.txtQuick_touch_ini_company_id.TabIndex = 87
        Me.txtQuick_touch_ini_company_id.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuick_touch_ini_company_key
        '
        Me.txtQuick_touch_ini_company_key.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuick_touch_ini_company_key.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtQuick_touch_ini_company_key.Location = New System.Drawing.Point(252, 78)
        Me.txtQuick_touch_ini_company_key.Name = "txtQuick_touch_ini_company_key"
        Me.txtQuick_touch_ini_company_key.Size = New System.Drawing.Size(244, 31)
        Me.txtQuick_touch_ini_company_key.TabIndex = 89
        Me.txtQuick_touch_ini_company_key.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuick_touch_ini_company_key
        '
        Me.lblQuick_touch_ini_company_key.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_company_key.Location = New System.Drawing.Point(12, 78)
        Me.lblQuick_touch_ini_company_key.Name = "lblQuick_touch_ini_company_key"
        Me.lblQuick_touch_ini_company_key.Size = New System.Drawing.Size(234, 31)
        Me.lblQuick_touch_ini_company_key.TabIndex = 88
        Me.lblQuick_touch_ini_company_key.Text = "Company key"
        Me.lblQuick_touch_ini_company_key.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuick_touch_ini_collector_IP
        '
        Me.txtQuick_touch_ini_collector_IP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuick_touch_ini_collector_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtQuick_touch_ini_collector_IP.Location = New System.Drawing.Point(252, 114)
        Me.txtQuick_touch_ini_collector_IP.Name = "txtQuick_touch_ini_collector_IP"
        Me.txtQuick_touch_ini_collector_IP.Size = New System.Drawing.Size(244, 31)
        Me.txtQuick_touch_ini_collector_IP.TabIndex = 91
        Me.txtQuick_touch_ini_collector_IP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuick_touch_ini_collector_IP
        '
        Me.lblQuick_touch_ini_collector_IP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_collector_IP.Location = New System.Drawing.Point(12, 114)
        Me.lblQuick_touch_ini_collector_IP.Name = "lblQuick_touch_ini_collector_IP"
        Me.lblQuick_touch_ini_collector_IP.Size = New System.Drawing.Size(234, 31)
        Me.lblQuick_touch_ini_collector_IP.TabIndex = 90
        Me.lblQuick_touch_ini_collector_IP.Text = "Collector IP"
        Me.lblQuick_touch_ini_collector_IP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxQuick_touch_ini_machine_font
        '
        Me.cbxQuick_touch_ini_machine_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxQuick_touch_ini_machine_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxQuick_touch_ini_machine_font.FormattingEnabled = True
        Me.cbxQuick_touch_ini_machine_font.Location = New System.Drawing.Point(252, 216)
        Me.cbxQuick_touch_ini_machine_font.Name = "cbxQuick_touch_ini_machine_font"
        Me.cbxQuick_touch_ini_machine_font.Size = New System.Drawing.Size(244, 28)
        Me.cbxQuick_touch_ini_machine_font.TabIndex = 149
        '
        'lblQuick_touch_ini_machine_font
        '
        Me.lblQuick_touch_ini_machine_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_machine_font.Location = New System.Drawing.Point(12, 216)
        Me.lblQuick_touch_ini_machine_font.Name = "lblQuick_touch_ini_machine_font"
        Me.lblQuick_touch_ini_machine_font.Size = New System.Drawing.Size(234, 28)
        Me.lblQuick_touch_ini_machine_font.TabIndex = 150
        Me.lblQuick_touch_ini_machine_font.Text = "Machinefont"
        Me.lblQuick_touch_ini_machine_font.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuick_touch_ini_machine_font_size
        '
        Me.txtQuick_touch_ini_machine_font_size.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuick_touch_ini_machine_font_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtQuick_touch_ini_machine_font_size.Location = New System.Drawing.Point(252, 252)
        Me.txtQuick_touch_ini_machine_font_size.Name = "txtQuick_touch_ini_machine_font_size"
        Me.txtQuick_touch_ini_machine_font_size.Size = New System.Drawing.Size(244, 31)
        Me.txtQuick_touch_ini_machine_font_size.TabIndex = 152
        Me.txtQuick_touch_ini_machine_font_size.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuick_touch_ini_machine_font_size
        '
        Me.lblQuick_touch_ini_machine_font_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_machine_font_size.Location = New System.Drawing.Point(12, 252)
        Me.lblQuick_touch_ini_machine_font_size.Name = "lblQuick_touch_ini_machine_font_size"
        Me.lblQuick_touch_ini_machine_font_size.Size = New System.Drawing.Size(234, 31)
        Me.lblQuick_touch_ini_machine_font_size.TabIndex = 151
        Me.lblQuick_touch_ini_machine_font_size.Text = "Machinesection fontsize"
        Me.lblQuick_touch_ini_machine_font_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtQuick_touch_ini_stopreason_fontsize
        '
        Me.txtQuick_touch_ini_stopreason_fontsize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtQuick_touch_ini_stopreason_fontsize.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txtQuick_touch_ini_stopreason_fontsize.Location = New System.Drawing.Point(252, 410)
        Me.txtQuick_touch_ini_stopreason_fontsize.Name = "txtQuick_touch_ini_stopreason_fontsize"
        Me.txtQuick_touch_ini_stopreason_fontsize.Size = New System.Drawing.Size(244, 31)
        Me.txtQuick_touch_ini_stopreason_fontsize.TabIndex = 156
        Me.txtQuick_touch_ini_stopreason_fontsize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblQuick_touch_ini_stopreason_font_size
        '
        Me.lblQuick_touch_ini_stopreason_font_size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_stopreason_font_size.Location = New System.Drawing.Point(12, 410)
        Me.lblQuick_touch_ini_stopreason_font_size.Name = "lblQuick_touch_ini_stopreason_font_size"
        Me.lblQuick_touch_ini_stopreason_font_size.Size = New System.Drawing.Size(234, 31)
        Me.lblQuick_touch_ini_stopreason_font_size.TabIndex = 155
        Me.lblQuick_touch_ini_stopreason_font_size.Text = "Stopreason fontsize"
        Me.lblQuick_touch_ini_stopreason_font_size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblQuick_touch_ini_stopreason_font
        '
        Me.lblQuick_touch_ini_stopreason_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_stopreason_font.Location = New System.Drawing.Point(12, 376)
        Me.lblQuick_touch_ini_stopreason_font.Name = "lblQuick_touch_ini_stopreason_font"
        Me.lblQuick_touch_ini_stopreason_font.Size = New System.Drawing.Size(234, 28)
        Me.lblQuick_touch_ini_stopreason_font.TabIndex = 154
        Me.lblQuick_touch_ini_stopreason_font.Text = "Stopreason font"
        Me.lblQuick_touch_ini_stopreason_font.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxQuick_touch_ini_stopreason_font
        '
        Me.cbxQuick_touch_ini_stopreason_font.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxQuick_touch_ini_stopreason_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxQuick_touch_ini_stopreason_font.FormattingEnabled = True
        Me.cbxQuick_touch_ini_stopreason_font.Location = New System.Drawing.Point(252, 376)
        Me.cbxQuick_touch_ini_stopreason_font.Name = "cbxQuick_touch_ini_stopreason_font"
        Me.cbxQuick_touch_ini_stopreason_font.Size = New System.Drawing.Size(244, 28)
        Me.cbxQuick_touch_ini_stopreason_font.TabIndex = 153
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(509, 35)
        Me.picTop.TabIndex = 157
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(357, -15)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(152, 50)
        Me.picLogga.TabIndex = 158
        Me.picLogga.TabStop = False
        '
        'btnQuick_touch_ini_save
        '
        Me.btnQuick_touch_ini_save.AutoEllipsis = True
        Me.btnQuick_touch_ini_save.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuick_touch_ini_save.Location = New System.Drawing.Point(382, 567)
        Me.btnQuick_touch_ini_save.Name = "btnQuick_touch_ini_save"
        Me.btnQuick_touch_ini_save.Size = New System.Drawing.Size(114, 48)
        Me.btnQuick_touch_ini_save.TabIndex = 191
        Me.btnQuick_touch_ini_save.Text = "Save"
        Me.btnQuick_touch_ini_save.UseVisualStyleBackColor = True
        '
        'btnQuick_touch_ini_cancel
        '
        Me.btnQuick_touch_ini_cancel.AutoEllipsis = True
        Me.btnQuick_touch_ini_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuick_touch_ini_cancel.Location = New System.Drawing.Point(12, 567)
        Me.btnQuick_touch_ini_cancel.Name = "btnQuick_touch_ini_cancel"
        Me.btnQuick_touch_ini_cancel.Size = New System.Drawing.Size(107, 48)
        Me.btnQuick_touch_ini_cancel.TabIndex = 192
        Me.btnQuick_touch_ini_cancel.Text = "Cancel"
        Me.btnQuick_touch_ini_cancel.UseVisualStyleBackColor = True
        '
        'lblQuick_touch_ini_stopreason_font_preview
        '
        Me.lblQuick_touch_ini_stopreason_font_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQuick_touch_ini_stopreason_font_preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_stopreason_font_preview.Location = New System.Drawing.Point(12, 448)
        Me.lblQuick_touch_ini_stopreason_font_preview.Name = "lblQuick_touch_ini_stopreason_font_preview"
        Me.lblQuick_touch_ini_stopreason_font_preview.Size = New System.Drawing.Size(484, 73)
        Me.lblQuick_touch_ini_stopreason_font_preview.TabIndex = 193
        Me.lblQuick_touch_ini_stopreason_font_preview.Text = "Stopreason font preview"
        Me.lblQuick_touch_ini_stopreason_font_preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblQuick_touch_ini_machine_font_preview
        '
        Me.lblQuick_touch_ini_machine_font_preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblQuick_touch_ini_machine_font_preview.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_machine_font_preview.Location = New System.Drawing.Point(12, 293)
        Me.lblQuick_touch_ini_machine_font_preview.Name = "lblQuick_touch_ini_machine_font_preview"
        Me.lblQuick_touch_ini_machine_font_preview.Size = New System.Drawing.Size(484, 73)
        Me.lblQuick_touch_ini_machine_font_preview.TabIndex = 194
        Me.lblQuick_touch_ini_machine_font_preview.Text = "Machinefont preview"
        Me.lblQuick_touch_ini_machine_font_preview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbxQuick_touch_ini_show_machine_id
        '
        Me.cbxQuick_touch_ini_show_machine_id.AutoSize = True
        Me.cbxQuick_touch_ini_show_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxQuick_touch_ini_show_machine_id.Location = New System.Drawing.Point(252, 534)
        Me.cbxQuick_touch_ini_show_machine_id.Name = "cbxQuick_touch_ini_show_machine_id"
        Me.cbxQuick_touch_ini_show_machine_id.Size = New System.Drawing.Size(15, 14)
        Me.cbxQuick_touch_ini_show_machine_id.TabIndex = 195
        Me.cbxQuick_touch_ini_show_machine_id.UseVisualStyleBackColor = True
        '
        'lblQuick_touch_ini_show_machine_id
        '
        Me.lblQuick_touch_ini_show_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_ini_show_machine_id.Location = New System.Drawing.Point(12, 529)
        Me.lblQuick_touch_ini_show_machine_id.Name = "lblQuick_touch_ini_show_machine_id"
        Me.lblQuick_touch_ini_show_machine_id.Size = New System.Drawing.Size(234, 24)
        Me.lblQuick_touch_ini_show_machine_id.TabIndex = 196
        Me.lblQuick_touch_ini_show_machine_id.Text = "Show machineID"
        Me.lblQuick_touch_ini_show_machine_id.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'btnQuick_touch_delete_start_files
        '
        Me.btnQuick_touch_delete_start_files.AutoEllipsis = True
        Me.btnQuick_touch_delete_start_files.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQuick_touch_delete_start_files.Location = New System.Drawing.Point(162, 567)
        Me.btnQuick_touch_delete_start_files.Name = "btnQuick_touch_delete_start_files"
        Me.btnQuick_touch_delete_start_files.Size = New System.Drawing.Size(180, 48)
        Me.btnQuick_touch_delete_start_files.TabIndex = 197
        Me.btnQuick_touch_delete_start_files.Text = "Delete startfiles"
        Me.btnQuick_touch_delete_start_files.UseVisualStyleBackColor = True
        '
        'lblQuick_touch_language_header
        '
        Me.lblQuick_touch_language_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_language_header.Location = New System.Drawing.Point(12, 150)
        Me.lblQuick_touch_language_header.Name = "lblQuick_touch_language_header"
        Me.lblQuick_touch_language_header.Size = New System.Drawing.Size(234, 28)
        Me.lblQuick_touch_language_header.TabIndex = 199
        Me.lblQuick_touch_language_header.Text = "Language"
        Me.lblQuick_touch_language_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxQuick_touch_language_value
        '
        Me.cbxQuick_touch_language_value.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxQuick_touch_language_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxQuick_touch_language_value.FormattingEnabled = True
        Me.cbxQuick_touch_language_value.Location = New System.Drawing.Point(252, 150)
        Me.cbxQuick_touch_language_value.Name = "cbxQuick_touch_language_value"
        Me.cbxQuick_touch_language_value.Size = New System.Drawing.Size(244, 28)
        Me.cbxQuick_touch_language_value.TabIndex = 198
        '
        'lblQuick_touch_stop_text_config_header
        '
        Me.lblQuick_touch_stop_text_config_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblQuick_touch_stop_text_config_header.Location = New System.Drawing.Point(12, 183)
        Me.lblQuick_touch_stop_text_config_header.Name = "lblQuick_touch_stop_text_config_header"
        Me.lblQuick_touch_stop_text_config_header.Size = New System.Drawing.Size(234, 28)
        Me.lblQuick_touch_stop_text_config_header.TabIndex = 201
        Me.lblQuick_touch_stop_text_config_header.Text = "Stoptext configuration"
        Me.lblQuick_touch_stop_text_config_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbxStoptext_configurations
        '
        Me.cbxStoptext_configurations.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxStoptext_configurations.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxStoptext_configurations.FormattingEnabled = True
        Me.cbxStoptext_configurations.Location = New System.Drawing.Point(252, 183)
        Me.cbxStoptext_configurations.Name = "cbxStoptext_configurations"
        Me.cbxStoptext_configurations.Size = New System.Drawing.Size(244, 28)
        Me.cbxStoptext_configurations.TabIndex = 200
        '
        'frmQuicktouch_ini
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(508, 622)
        Me.Controls.Add(Me.lblQuick_touch_stop_text_config_header)
        Me.Controls.Add(Me.cbxStoptext_configurations)
        Me.Controls.Add(Me.lblQuick_touch_language_header)
        Me.Controls.Add(Me.cbxQuick_touch_language_value)
        Me.Controls.Add(Me.btnQuick_touch_delete_start_files)
        Me.Controls.Add(Me.lblQuick_touch_ini_show_machine_id)
        Me.Controls.Add(Me.cbxQuick_touch_ini_show_machine_id)
        Me.Controls.Add(Me.lblQuick_touch_ini_machine_font_preview)
        Me.Controls.Add(Me.lblQuick_touch_ini_stopreason_font_preview)
        Me.Controls.Add(Me.btnQuick_touch_ini_cancel)
        Me.Controls.Add(Me.btnQuick_touch_ini_save)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.Controls.Add(Me.txtQuick_touch_ini_stopreason_fontsize)
        Me.Controls.Add(Me.lblQuick_touch_ini_stopreason_font_size)
        Me.Controls.Add(Me.lblQuick_touch_ini_stopreason_font)
        Me.Controls.Add(Me.cbxQuick_touch_ini_stopreason_font)
        Me.Controls.Add(Me.txtQuick_touch_ini_machine_font_size)
        Me.Controls.Add(Me.lblQuick_touch_ini_machine_font_size)
        Me.Controls.Add(Me.lblQuick_touch_ini_machine_font)
        Me.Controls.Add(Me.cbxQuick_touch_ini_machine_font)
        Me.Controls.Add(Me.txtQuick_touch_ini_collector_IP)
        Me.Controls.Add(Me.lblQuick_touch_ini_collector_IP)
        Me.Controls.Add(Me.txtQuick_touch_ini_company_key)
        Me.Controls.Add(Me.lblQuick_touch_ini_company_key)
        Me.Controls.Add(Me.txtQuick_touch_ini_company_id)
        Me.Controls.Add(Me.lblQuick_touch_ini_company_id)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmQuicktouch_ini"
        Me.Text = "frmQuicktouch_ini"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblQuick_touch_ini_company_id As Label
    Friend WithEvents txtQuick_touch_ini_company_id As TextBox
    Friend WithEvents txtQuick_touch_ini_company_key As TextBox
    Friend WithEvents lblQuick_touch_ini_company_key As Label
    Friend WithEvents txtQuick_touch_ini_collector_IP As TextBox
    Friend WithEvents lblQuick_touch_ini_collector_IP As Label
    Friend WithEvents cbxQuick_touch_ini_machine_font As ComboBox
    Friend WithEvents lblQuick_touch_ini_machine_font As Label
    Friend WithEvents txtQuick_touch_ini_machine_font_size As TextBox
    Friend WithEvents lblQuick_touch_ini_machine_font_size As Label
    Friend WithEvents txtQuick_touch_ini_stopreason_fontsize As TextBox
    Friend WithEvents lblQuick_touch_ini_stopreason_font_size As Label
    Friend WithEvents lblQuick_touch_ini_stopreason_font As Label
    Friend WithEvents cbxQuick_touch_ini_stopreason_font As ComboBox
    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents btnQuick_touch_ini_save As Button
    Friend WithEvents btnQuick_touch_ini_cancel As Button
    Friend WithEvents lblQuick_touch_ini_stopreason_font_preview As Label
    Friend WithEvents lblQuick_touch_ini_machine_font_preview As Label
    Friend WithEvents cbxQuick_touch_ini_show_machine_id As CheckBox
    Friend WithEvents lblQuick_touch_ini_show_machine_id As Label
    Friend WithEvents btnQuick_touch_delete_start_files As Button
    Friend WithEvents lblQuick_touch_language_header As Label
    Friend WithEvents cbxQuick_touch_language_value As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cbxStoptext_configurations As ComboBox
    Friend WithEvents lblQuick_touch_stop_text_config_header As Label
End Class
