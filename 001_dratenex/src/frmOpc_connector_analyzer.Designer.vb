<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpc_connector_analyzer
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
        Me.gbcOpx_item = New System.Windows.Forms.GroupBox()
        Me.lblFensavo_time = New System.Windows.Forms.Label()
        Me.lblFensavo_time_label = New System.Windows.Forms.Label()
        Me.lblDatatype = New System.Windows.Forms.Label()
        Me.lblDatatype_label = New System.Windows.Forms.Label()
        Me.lblOpc_item_last_update_local_time = New System.Windows.Forms.Label()
        Me.lblOpc_item_last_update_local_time_label = New System.Windows.Forms.Label()
        Me.lblOpc_item_quality = New System.Windows.Forms.Label()
        Me.lblOpc_item_quality_label = New System.Windows.Forms.Label()
        Me.lblMin_time_between_alarm = New System.Windows.Forms.Label()
        Me.lblMin_time_between_alarm_text = New System.Windows.Forms.Label()
        Me.lblNext_allowed_alarm = New System.Windows.Forms.Label()
        Me.lblNext_allowed_alarm_text = New System.Windows.Forms.Label()
        Me.lblUpdate_counter = New System.Windows.Forms.Label()
        Me.lblConsecutive_updates = New System.Windows.Forms.Label()
        Me.lblOpc_item_last_update = New System.Windows.Forms.Label()
        Me.lblOpc_item_value = New System.Windows.Forms.Label()
        Me.lblOpc_item = New System.Windows.Forms.Label()
        Me.lblOpc_item_last_update_label = New System.Windows.Forms.Label()
        Me.lblOpc_item_value_label = New System.Windows.Forms.Label()
        Me.lblOpc_item_label = New System.Windows.Forms.Label()
        Me.gbxOpc_limit = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblUpper_reasonable_value = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_value = New System.Windows.Forms.Label()
        Me.lblUpper_limit_value = New System.Windows.Forms.Label()
        Me.lblNominal_value = New System.Windows.Forms.Label()
        Me.lblLower_limit_value = New System.Windows.Forms.Label()
        Me.lblLower_alarm_value = New System.Windows.Forms.Label()
        Me.lblLower_reasonable_value = New System.Windows.Forms.Label()
        Me.lblLower_reasonable_occurrance = New System.Windows.Forms.Label()
        Me.lblLower_alarm_occurance = New System.Windows.Forms.Label()
        Me.lblLower_limit_occurance = New System.Windows.Forms.Label()
        Me.lblNominal_occurance = New System.Windows.Forms.Label()
        Me.lblUpper_limit_occurance = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_occurance = New System.Windows.Forms.Label()
        Me.lblUpper_reasonable_occurance = New System.Windows.Forms.Label()
        Me.tmrRefresh_form = New System.Windows.Forms.Timer(Me.components)
        Me.gbxCpk_limit = New System.Windows.Forms.GroupBox()
        Me.lblMedian_value = New System.Windows.Forms.Label()
        Me.lblMedian_value_text = New System.Windows.Forms.Label()
        Me.lblAverage = New System.Windows.Forms.Label()
        Me.lblAverage_text = New System.Windows.Forms.Label()
        Me.lblStandard_deviation = New System.Windows.Forms.Label()
        Me.lblStandard_deviation_text = New System.Windows.Forms.Label()
        Me.lblCp_value = New System.Windows.Forms.Label()
        Me.lblCp_value_text = New System.Windows.Forms.Label()
        Me.lblLast_calculated = New System.Windows.Forms.Label()
        Me.lblLast_calculated_text = New System.Windows.Forms.Label()
        Me.lblCalculation_time = New System.Windows.Forms.Label()
        Me.lblCalculation_time_text = New System.Windows.Forms.Label()
        Me.lblCpk_max_length = New System.Windows.Forms.Label()
        Me.lblCpk_min_length = New System.Windows.Forms.Label()
        Me.lblCpk_current_length = New System.Windows.Forms.Label()
        Me.lblCpk_max_length_text = New System.Windows.Forms.Label()
        Me.lblCpk_min_length_text = New System.Windows.Forms.Label()
        Me.lblCpk_queue_current_length_text = New System.Windows.Forms.Label()
        Me.lblCpk_value = New System.Windows.Forms.Label()
        Me.lblCpk_value_text = New System.Windows.Forms.Label()
        Me.gbcOPC_limit_alarm = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMin_time_between_limit_alarm = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblLatest_upper_alarm = New System.Windows.Forms.Label()
        Me.lblLatest_upper_limit = New System.Windows.Forms.Label()
        Me.lblLatest_lower_limit = New System.Windows.Forms.Label()
        Me.lblLatest_lower_alarm = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblNext_upper_alarm = New System.Windows.Forms.Label()
        Me.lblNext_upper_limit = New System.Windows.Forms.Label()
        Me.lblNext_lower_limit = New System.Windows.Forms.Label()
        Me.lblNext_lower_alarm = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblUpper_alarm_code = New System.Windows.Forms.Label()
        Me.lblLower_alarm_code = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblUpper_limit_code = New System.Windows.Forms.Label()
        Me.lblLower_limit_code = New System.Windows.Forms.Label()
        Me.btnPrint_cpk_queue = New System.Windows.Forms.Button()
        Me.gbcOpx_item.SuspendLayout()
        Me.gbxOpc_limit.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbxCpk_limit.SuspendLayout()
        Me.gbcOPC_limit_alarm.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbcOpx_item
        '
        Me.gbcOpx_item.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbcOpx_item.Controls.Add(Me.lblFensavo_time)
        Me.gbcOpx_item.Controls.Add(Me.lblFensavo_time_label)
        Me.gbcOpx_item.Controls.Add(Me.lblDatatype)
        Me.gbcOpx_item.Controls.Add(Me.lblDatatype_label)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_last_update_local_time)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_last_update_local_time_label)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_quality)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_quality_label)
        Me.gbcOpx_item.Controls.Add(Me.lblMin_time_between_alarm)
        Me.gbcOpx_item.Controls.Add(Me.lblMin_time_between_alarm_text)
        Me.gbcOpx_item.Controls.Add(Me.lblNext_allowed_alarm)
        Me.gbcOpx_item.Controls.Add(Me.lblNext_allowed_alarm_text)
        Me.gbcOpx_item.Controls.Add(Me.lblUpdate_counter)
        Me.gbcOpx_item.Controls.Add(Me.lblConsecutive_updates)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_last_update)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_value)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_last_update_label)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_value_label)
        Me.gbcOpx_item.Controls.Add(Me.lblOpc_item_label)
        Me.gbcOpx_item.Location = New System.Drawing.Point(12, 12)
        Me.gbcOpx_item.Name = "gbcOpx_item"
        Me.gbcOpx_item.Size = New System.Drawing.Size(537, 100)
        Me.gbcOpx_item.TabIndex = 0
        Me.gbcOpx_item.TabStop = False
        Me.gbcOpx_item.Text = "OPC Item"
        '
        'lblFensavo_time
        '
        Me.lblFensavo_time.AutoSize = True
        Me.lblFensavo_time.Location = New System.Drawing.Point(326, 76)
        Me.lblFensavo_time.Name = "lblFensavo_time"
        Me.lblFensavo_time.Size = New System.Drawing.Size(10, 13)
        Me.lblFensavo_time.TabIndex = 19
        Me.lblFensavo_time.Text = "-"
        '
        'lblFensavo_time_label
        '
        Me.lblFensavo_time_label.AutoSize = True
        Me.lblFensavo_time_label.Location = New System.Drawing.Point(249, 76)
        Me.lblFensavo_time_label.Name = "lblFensavo_time_label"
        Me.lblFensavo_time_label.Size = New System.Drawing.Size(70, 13)
        Me.lblFensavo_time_label.TabIndex = 18
        Me.lblFensavo_time_label.Text = "Fensavo time:"
        '
        'lblDatatype
        '
        Me.lblDatatype.AutoSize = True
        Me.lblDatatype.Location = New System.Drawing.Point(326, 63)
        Me.lblDatatype.Name = "lblDatatype"
        Me.lblDatatype.Size = New System.Drawing.Size(10, 13)
        Me.lblDatatype.TabIndex = 17
        Me.lblDatatype.Text = "-"
        '
        'lblDatatype_label
        '
        Me.lblDatatype_label.AutoSize = True
        Me.lblDatatype_label.Location = New System.Drawing.Point(266, 63)
        Me.lblDatatype_label.Name = "lblDatatype_label"
        Me.lblDatatype_label.Size = New System.Drawing.Size(53, 13)
        Me.lblDatatype_label.TabIndex = 16
        Me.lblDatatype_label.Text = "Datatype:"
        '
        'lblOpc_item_last_update_local_time
        '
        Me.lblOpc_item_last_update_local_time.AutoSize = True
        Me.lblOpc_item_last_update_local_time.Location = New System.Drawing.Point(94, 76)
        Me.lblOpc_item_last_update_local_time.Name = "lblOpc_item_last_update_local_time"
        Me.lblOpc_item_last_update_local_time.Size = New System.Drawing.Size(10, 13)
        Me.lblOpc_item_last_update_local_time.TabIndex = 15
        Me.lblOpc_item_last_update_local_time.Text = "-"
        '
        'lblOpc_item_last_update_local_time_label
        '
        Me.lblOpc_item_last_update_local_time_label.AutoSize = True
        Me.lblOpc_item_last_update_local_time_label.Location = New System.Drawing.Point(22, 76)
        Me.lblOpc_item_last_update_local_time_label.Name = "lblOpc_item_last_update_local_time_label"
        Me.lblOpc_item_last_update_local_time_label.Size = New System.Drawing.Size(58, 13)
        Me.lblOpc_item_last_update_local_time_label.TabIndex = 14
        Me.lblOpc_item_last_update_local_time_label.Text = "Local time:"
        '
        'lblOpc_item_quality
        '
        Me.lblOpc_item_quality.AutoSize = True
        Me.lblOpc_item_quality.Location = New System.Drawing.Point(94, 63)
        Me.lblOpc_item_quality.Name = "lblOpc_item_quality"
        Me.lblOpc_item_quality.Size = New System.Drawing.Size(10, 13)
        Me.lblOpc_item_quality.TabIndex = 13
        Me.lblOpc_item_quality.Text = "-"
        '
        'lblOpc_item_quality_label
        '
        Me.lblOpc_item_quality_label.AutoSize = True
        Me.lblOpc_item_quality_label.Location = New System.Drawing.Point(46, 63)
        Me.lblOpc_item_quality_label.Name = "lblOpc_item_quality_label"
        Me.lblOpc_item_quality_label.Size = New System.Drawing.Size(42, 13)
        Me.lblOpc_item_quality_label.TabIndex = 12
        Me.lblOpc_item_quality_label.Text = "Quality:"
        '
        'lblMin_time_between_alarm
        '
        Me.lblMin_time_between_alarm.AutoSize = True
        Me.lblMin_time_between_alarm.Location = New System.Drawing.Point(326, 50)
        Me.lblMin_time_between_alarm.Name = "lblMin_time_between_alarm"
        Me.lblMin_time_between_alarm.Size = New System.Drawing.Size(10, 13)
        Me.lblMin_time_between_alarm.TabIndex = 11
        Me.lblMin_time_between_alarm.Text = "-"
        '
        'lblMin_time_between_alarm_text
        '
        Me.lblMin_time_between_alarm_text.AutoSize = True
        Me.lblMin_time_between_alarm_text.Location = New System.Drawing.Point(206, 50)
        Me.lblMin_time_between_alarm_text.Name = "lblMin_time_between_alarm_text"
        Me.lblMin_time_between_alarm_text.Size = New System.Drawing.Size(113, 13)
        Me.lblMin_time_between_alarm_text.TabIndex = 10
        Me.lblMin_time_between_alarm_text.Text = "Time between larm (s):"
        '
        'lblNext_allowed_alarm
        '
        Me.lblNext_allowed_alarm.AutoSize = True
        Me.lblNext_allowed_alarm.Location = New System.Drawing.Point(327, 37)
        Me.lblNext_allowed_alarm.Name = "lblNext_allowed_alarm"
        Me.lblNext_allowed_alarm.Size = New System.Drawing.Size(10, 13)
        Me.lblNext_allowed_alarm.TabIndex = 9
        Me.lblNext_allowed_alarm.Text = "-"
        '
        'lblNext_allowed_alarm_text
        '
        Me.lblNext_allowed_alarm_text.AutoSize = True
        Me.lblNext_allowed_alarm_text.Location = New System.Drawing.Point(220, 37)
        Me.lblNext_allowed_alarm_text.Name = "lblNext_allowed_alarm_text"
        Me.lblNext_allowed_alarm_text.Size = New System.Drawing.Size(99, 13)
        Me.lblNext_allowed_alarm_text.TabIndex = 8
        Me.lblNext_allowed_alarm_text.Text = "Next allowed alarm:"
        '
        'lblUpdate_counter
        '
        Me.lblUpdate_counter.AutoSize = True
        Me.lblUpdate_counter.Location = New System.Drawing.Point(327, 24)
        Me.lblUpdate_counter.Name = "lblUpdate_counter"
        Me.lblUpdate_counter.Size = New System.Drawing.Size(10, 13)
        Me.lblUpdate_counter.TabIndex = 7
        Me.lblUpdate_counter.Text = "-"
        '
        'lblConsecutive_updates
        '
        Me.lblConsecutive_updates.AutoSize = True
        Me.lblConsecutive_updates.Location = New System.Drawing.Point(211, 24)
        Me.lblConsecutive_updates.Name = "lblConsecutive_updates"
        Me.lblConsecutive_updates.Size = New System.Drawing.Size(110, 13)
        Me.lblConsecutive_updates.TabIndex = 6
        Me.lblConsecutive_updates.Text = "Consecutive updates:"
        '
        'lblOpc_item_last_update
        '
        Me.lblOpc_item_last_update.AutoSize = True
        Me.lblOpc_item_last_update.Location = New System.Drawing.Point(94, 50)
        Me.lblOpc_item_last_update.Name = "lblOpc_item_last_update"
        Me.lblOpc_item_last_update.Size = New System.Drawing.Size(10, 13)
        Me.lblOpc_item_last_update.TabIndex = 5
        Me.lblOpc_item_last_update.Text = "-"
        '
        'lblOpc_item_value
        '
        Me.lblOpc_item_value.AutoSize = True
        Me.lblOpc_item_value.Location = New System.Drawing.Point(94, 37)
        Me.lblOpc_item_value.Name = "lblOpc_item_value"
        Me.lblOpc_item_value.Size = New System.Drawing.Size(10, 13)
        Me.lblOpc_item_value.TabIndex = 4
        Me.lblOpc_item_value.Text = "-"
        '
        'lblOpc_item
        '
        Me.lblOpc_item.AutoSize = True
        Me.lblOpc_item.Location = New System.Drawing.Point(94, 24)
        Me.lblOpc_item.Name = "lblOpc_item"
        Me.lblOpc_item.Size = New System.Drawing.Size(10, 13)
        Me.lblOpc_item.TabIndex = 3
        Me.lblOpc_item.Text = "-"
        '
        'lblOpc_item_last_update_label
        '
        Me.lblOpc_item_last_update_label.AutoSize = True
        Me.lblOpc_item_last_update_label.Location = New System.Drawing.Point(22, 50)
        Me.lblOpc_item_last_update_label.Name = "lblOpc_item_last_update_label"
        Me.lblOpc_item_last_update_label.Size = New System.Drawing.Size(66, 13)
        Me.lblOpc_item_last_update_label.TabIndex = 2
        Me.lblOpc_item_last_update_label.Text = "Last update:"
        '
        'lblOpc_item_value_label
        '
        Me.lblOpc_item_value_label.AutoSize = True
        Me.lblOpc_item_value_label.Location = New System.Drawing.Point(51, 37)
        Me.lblOpc_item_value_label.Name = "lblOpc_item_value_label"
        Me.lblOpc_item_value_label.Size = New System.Drawing.Size(37, 13)
        Me.lblOpc_item_value_label.TabIndex = 1
        Me.lblOpc_item_value_label.Text = "Value:"
        '
        'lblOpc_item_label
        '
        Me.lblOpc_item_label.AutoSize = True
        Me.lblOpc_item_label.Location = New System.Drawing.Point(33, 24)
        Me.lblOpc_item_label.Name = "lblOpc_item_label"
        Me.lblOpc_item_label.Size = New System.Drawing.Size(55, 13)
        Me.lblOpc_item_label.TabIndex = 0
        Me.lblOpc_item_label.Text = "OPC Item:"
        '
        'gbxOpc_limit
        '
        Me.gbxOpc_limit.Controls.Add(Me.TableLayoutPanel1)
        Me.gbxOpc_limit.Location = New System.Drawing.Point(12, 323)
        Me.gbxOpc_limit.Name = "gbxOpc_limit"
        Me.gbxOpc_limit.Size = New System.Drawing.Size(542, 128)
        Me.gbxOpc_limit.TabIndex = 1
        Me.gbxOpc_limit.TabStop = False
        Me.gbxOpc_limit.Text = "OPC Limit"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpper_reasonable_value, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpper_alarm_value, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpper_limit_value, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNominal_value, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLower_limit_value, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLower_alarm_value, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLower_reasonable_value, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLower_reasonable_occurrance, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLower_alarm_occurance, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLower_limit_occurance, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNominal_occurance, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpper_limit_occurance, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpper_alarm_occurance, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUpper_reasonable_occurance, 6, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(25, 22)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(511, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Lower Re."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(75, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Lower alarm"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(147, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Lower limit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(219, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 25)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Nominal"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(291, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 25)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Upper Limit"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(363, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 25)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Upper Alarm"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(435, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 25)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Upper Reas."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpper_reasonable_value
        '
        Me.lblUpper_reasonable_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_reasonable_value.Location = New System.Drawing.Point(435, 25)
        Me.lblUpper_reasonable_value.Name = "lblUpper_reasonable_value"
        Me.lblUpper_reasonable_value.Size = New System.Drawing.Size(73, 25)
        Me.lblUpper_reasonable_value.TabIndex = 7
        Me.lblUpper_reasonable_value.Text = "-"
        Me.lblUpper_reasonable_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpper_alarm_value
        '
        Me.lblUpper_alarm_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_value.Location = New System.Drawing.Point(363, 25)
        Me.lblUpper_alarm_value.Name = "lblUpper_alarm_value"
        Me.lblUpper_alarm_value.Size = New System.Drawing.Size(66, 25)
        Me.lblUpper_alarm_value.TabIndex = 8
        Me.lblUpper_alarm_value.Text = "-"
        Me.lblUpper_alarm_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpper_limit_value
        '
        Me.lblUpper_limit_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_value.Location = New System.Drawing.Point(291, 25)
        Me.lblUpper_limit_value.Name = "lblUpper_limit_value"
        Me.lblUpper_limit_value.Size = New System.Drawing.Size(66, 25)
        Me.lblUpper_limit_value.TabIndex = 9
        Me.lblUpper_limit_value.Text = "-"
        Me.lblUpper_limit_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNominal_value
        '
        Me.lblNominal_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNominal_value.Location = New System.Drawing.Point(219, 25)
        Me.lblNominal_value.Name = "lblNominal_value"
        Me.lblNominal_value.Size = New System.Drawing.Size(66, 25)
        Me.lblNominal_value.TabIndex = 10
        Me.lblNominal_value.Text = "-"
        Me.lblNominal_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLower_limit_value
        '
        Me.lblLower_limit_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_value.Location = New System.Drawing.Point(147, 25)
        Me.lblLower_limit_value.Name = "lblLower_limit_value"
        Me.lblLower_limit_value.Size = New System.Drawing.Size(66, 25)
        Me.lblLower_limit_value.TabIndex = 11
        Me.lblLower_limit_value.Text = "-"
        Me.lblLower_limit_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLower_alarm_value
        '
        Me.lblLower_alarm_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_value.Location = New System.Drawing.Point(75, 25)
        Me.lblLower_alarm_value.Name = "lblLower_alarm_value"
        Me.lblLower_alarm_value.Size = New System.Drawing.Size(66, 25)
        Me.lblLower_alarm_value.TabIndex = 12
        Me.lblLower_alarm_value.Text = "-"
        Me.lblLower_alarm_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLower_reasonable_value
        '
        Me.lblLower_reasonable_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_reasonable_value.Location = New System.Drawing.Point(3, 25)
        Me.lblLower_reasonable_value.Name = "lblLower_reasonable_value"
        Me.lblLower_reasonable_value.Size = New System.Drawing.Size(66, 25)
        Me.lblLower_reasonable_value.TabIndex = 13
        Me.lblLower_reasonable_value.Text = "-"
        Me.lblLower_reasonable_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLower_reasonable_occurrance
        '
        Me.lblLower_reasonable_occurrance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_reasonable_occurrance.Location = New System.Drawing.Point(3, 50)
        Me.lblLower_reasonable_occurrance.Name = "lblLower_reasonable_occurrance"
        Me.lblLower_reasonable_occurrance.Size = New System.Drawing.Size(66, 50)
        Me.lblLower_reasonable_occurrance.TabIndex = 14
        Me.lblLower_reasonable_occurrance.Text = "-"
        Me.lblLower_reasonable_occurrance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLower_alarm_occurance
        '
        Me.lblLower_alarm_occurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_occurance.Location = New System.Drawing.Point(75, 50)
        Me.lblLower_alarm_occurance.Name = "lblLower_alarm_occurance"
        Me.lblLower_alarm_occurance.Size = New System.Drawing.Size(66, 50)
        Me.lblLower_alarm_occurance.TabIndex = 15
        Me.lblLower_alarm_occurance.Text = "-"
        Me.lblLower_alarm_occurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLower_limit_occurance
        '
        Me.lblLower_limit_occurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_occurance.Location = New System.Drawing.Point(147, 50)
        Me.lblLower_limit_occurance.Name = "lblLower_limit_occurance"
        Me.lblLower_limit_occurance.Size = New System.Drawing.Size(66, 50)
        Me.lblLower_limit_occurance.TabIndex = 16
        Me.lblLower_limit_occurance.Text = "-"
        Me.lblLower_limit_occurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNominal_occurance
        '
        Me.lblNominal_occurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNominal_occurance.Location = New System.Drawing.Point(219, 50)
        Me.lblNominal_occurance.Name = "lblNominal_occurance"
        Me.lblNominal_occurance.Size = New System.Drawing.Size(66, 50)
        Me.lblNominal_occurance.TabIndex = 17
        Me.lblNominal_occurance.Text = "-"
        Me.lblNominal_occurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpper_limit_occurance
        '
        Me.lblUpper_limit_occurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_occurance.Location = New System.Drawing.Point(291, 50)
        Me.lblUpper_limit_occurance.Name = "lblUpper_limit_occurance"
        Me.lblUpper_limit_occurance.Size = New System.Drawing.Size(66, 50)
        Me.lblUpper_limit_occurance.TabIndex = 18
        Me.lblUpper_limit_occurance.Text = "-"
        Me.lblUpper_limit_occurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpper_alarm_occurance
        '
        Me.lblUpper_alarm_occurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_occurance.Location = New System.Drawing.Point(363, 50)
        Me.lblUpper_alarm_occurance.Name = "lblUpper_alarm_occurance"
        Me.lblUpper_alarm_occurance.Size = New System.Drawing.Size(66, 50)
        Me.lblUpper_alarm_occurance.TabIndex = 19
        Me.lblUpper_alarm_occurance.Text = "-"
        Me.lblUpper_alarm_occurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUpper_reasonable_occurance
        '
        Me.lblUpper_reasonable_occurance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_reasonable_occurance.Location = New System.Drawing.Point(435, 50)
        Me.lblUpper_reasonable_occurance.Name = "lblUpper_reasonable_occurance"
        Me.lblUpper_reasonable_occurance.Size = New System.Drawing.Size(73, 50)
        Me.lblUpper_reasonable_occurance.TabIndex = 20
        Me.lblUpper_reasonable_occurance.Text = "-"
        Me.lblUpper_reasonable_occurance.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrRefresh_form
        '
        Me.tmrRefresh_form.Interval = 500
        '
        'gbxCpk_limit
        '
        Me.gbxCpk_limit.Controls.Add(Me.btnPrint_cpk_queue)
        Me.gbxCpk_limit.Controls.Add(Me.lblMedian_value)
        Me.gbxCpk_limit.Controls.Add(Me.lblMedian_value_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblAverage)
        Me.gbxCpk_limit.Controls.Add(Me.lblAverage_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblStandard_deviation)
        Me.gbxCpk_limit.Controls.Add(Me.lblStandard_deviation_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblCp_value)
        Me.gbxCpk_limit.Controls.Add(Me.lblCp_value_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblLast_calculated)
        Me.gbxCpk_limit.Controls.Add(Me.lblLast_calculated_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblCalculation_time)
        Me.gbxCpk_limit.Controls.Add(Me.lblCalculation_time_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_max_length)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_min_length)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_current_length)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_max_length_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_min_length_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_queue_current_length_text)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_value)
        Me.gbxCpk_limit.Controls.Add(Me.lblCpk_value_text)
        Me.gbxCpk_limit.Location = New System.Drawing.Point(12, 457)
        Me.gbxCpk_limit.Name = "gbxCpk_limit"
        Me.gbxCpk_limit.Size = New System.Drawing.Size(542, 131)
        Me.gbxCpk_limit.TabIndex = 5
        Me.gbxCpk_limit.TabStop = False
        Me.gbxCpk_limit.Text = "CPK-Limit"
        '
        'lblMedian_value
        '
        Me.lblMedian_value.AutoSize = True
        Me.lblMedian_value.Location = New System.Drawing.Point(271, 109)
        Me.lblMedian_value.Name = "lblMedian_value"
        Me.lblMedian_value.Size = New System.Drawing.Size(10, 13)
        Me.lblMedian_value.TabIndex = 19
        Me.lblMedian_value.Text = "-"
        '
        'lblMedian_value_text
        '
        Me.lblMedian_value_text.AutoSize = True
        Me.lblMedian_value_text.Location = New System.Drawing.Point(225, 109)
        Me.lblMedian_value_text.Name = "lblMedian_value_text"
        Me.lblMedian_value_text.Size = New System.Drawing.Size(45, 13)
        Me.lblMedian_value_text.TabIndex = 18
        Me.lblMedian_value_text.Text = "Median:"
        '
        'lblAverage
        '
        Me.lblAverage.AutoSize = True
        Me.lblAverage.Location = New System.Drawing.Point(271, 83)
        Me.lblAverage.Name = "lblAverage"
        Me.lblAverage.Size = New System.Drawing.Size(10, 13)
        Me.lblAverage.TabIndex = 17
        Me.lblAverage.Text = "-"
        '
        'lblAverage_text
        '
        Me.lblAverage_text.AutoSize = True
        Me.lblAverage_text.Location = New System.Drawing.Point(220, 83)
        Me.lblAverage_text.Name = "lblAverage_text"
        Me.lblAverage_text.Size = New System.Drawing.Size(50, 13)
        Me.lblAverage_text.TabIndex = 16
        Me.lblAverage_text.Text = "Average:"
        '
        'lblStandard_deviation
        '
        Me.lblStandard_deviation.AutoSize = True
        Me.lblStandard_deviation.Location = New System.Drawing.Point(126, 109)
        Me.lblStandard_deviation.Name = "lblStandard_deviation"
        Me.lblStandard_deviation.Size = New System.Drawing.Size(10, 13)
        Me.lblStandard_deviation.TabIndex = 15
        Me.lblStandard_deviation.Text = "-"
        '
        'lblStandard_deviation_text
        '
        Me.lblStandard_deviation_text.AutoSize = True
        Me.lblStandard_deviation_text.Location = New System.Drawing.Point(14, 109)
        Me.lblStandard_deviation_text.Name = "lblStandard_deviation_text"
        Me.lblStandard_deviation_text.Size = New System.Drawing.Size(99, 13)
        Me.lblStandard_deviation_text.TabIndex = 14
        Me.lblStandard_deviation_text.Text = "Standard deviation:"
        '
        'lblCp_value
        '
        Me.lblCp_value.AutoSize = True
        Me.lblCp_value.Location = New System.Drawing.Point(126, 83)
        Me.lblCp_value.Name = "lblCp_value"
        Me.lblCp_value.Size = New System.Drawing.Size(10, 13)
        Me.lblCp_value.TabIndex = 13
        Me.lblCp_value.Text = "-"
        '
        'lblCp_value_text
        '
        Me.lblCp_value_text.AutoSize = True
        Me.lblCp_value_text.Location = New System.Drawing.Point(60, 83)
        Me.lblCp_value_text.Name = "lblCp_value_text"
        Me.lblCp_value_text.Size = New System.Drawing.Size(53, 13)
        Me.lblCp_value_text.TabIndex = 12
        Me.lblCp_value_text.Text = "Cp-Value:"
        '
        'lblLast_calculated
        '
        Me.lblLast_calculated.AutoSize = True
        Me.lblLast_calculated.Location = New System.Drawing.Point(428, 55)
        Me.lblLast_calculated.Name = "lblLast_calculated"
        Me.lblLast_calculated.Size = New System.Drawing.Size(10, 13)
        Me.lblLast_calculated.TabIndex = 11
        Me.lblLast_calculated.Text = "-"
        '
        'lblLast_calculated_text
        '
        Me.lblLast_calculated_text.AutoSize = True
        Me.lblLast_calculated_text.Location = New System.Drawing.Point(340, 55)
        Me.lblLast_calculated_text.Name = "lblLast_calculated_text"
        Me.lblLast_calculated_text.Size = New System.Drawing.Size(82, 13)
        Me.lblLast_calculated_text.TabIndex = 10
        Me.lblLast_calculated_text.Text = "Last calculated:"
        '
        'lblCalculation_time
        '
        Me.lblCalculation_time.AutoSize = True
        Me.lblCalculation_time.Location = New System.Drawing.Point(428, 32)
        Me.lblCalculation_time.Name = "lblCalculation_time"
        Me.lblCalculation_time.Size = New System.Drawing.Size(10, 13)
        Me.lblCalculation_time.TabIndex = 9
        Me.lblCalculation_time.Text = "-"
        '
        'lblCalculation_time_text
        '
        Me.lblCalculation_time_text.AutoSize = True
        Me.lblCalculation_time_text.Location = New System.Drawing.Point(316, 32)
        Me.lblCalculation_time_text.Name = "lblCalculation_time_text"
        Me.lblCalculation_time_text.Size = New System.Drawing.Size(106, 13)
        Me.lblCalculation_time_text.TabIndex = 8
        Me.lblCalculation_time_text.Text = "Calculation time (ms):"
        '
        'lblCpk_max_length
        '
        Me.lblCpk_max_length.AutoSize = True
        Me.lblCpk_max_length.Location = New System.Drawing.Point(271, 55)
        Me.lblCpk_max_length.Name = "lblCpk_max_length"
        Me.lblCpk_max_length.Size = New System.Drawing.Size(10, 13)
        Me.lblCpk_max_length.TabIndex = 7
        Me.lblCpk_max_length.Text = "-"
        '
        'lblCpk_min_length
        '
        Me.lblCpk_min_length.AutoSize = True
        Me.lblCpk_min_length.Location = New System.Drawing.Point(271, 32)
        Me.lblCpk_min_length.Name = "lblCpk_min_length"
        Me.lblCpk_min_length.Size = New System.Drawing.Size(10, 13)
        Me.lblCpk_min_length.TabIndex = 6
        Me.lblCpk_min_length.Text = "-"
        '
        'lblCpk_current_length
        '
        Me.lblCpk_current_length.AutoSize = True
        Me.lblCpk_current_length.Location = New System.Drawing.Point(126, 55)
        Me.lblCpk_current_length.Name = "lblCpk_current_length"
        Me.lblCpk_current_length.Size = New System.Drawing.Size(10, 13)
        Me.lblCpk_current_length.TabIndex = 5
        Me.lblCpk_current_length.Text = "-"
        '
        'lblCpk_max_length_text
        '
        Me.lblCpk_max_length_text.AutoSize = True
        Me.lblCpk_max_length_text.Location = New System.Drawing.Point(181, 55)
        Me.lblCpk_max_length_text.Name = "lblCpk_max_length_text"
        Me.lblCpk_max_length_text.Size = New System.Drawing.Size(89, 13)
        Me.lblCpk_max_length_text.TabIndex = 4
        Me.lblCpk_max_length_text.Text = "CPK Max. length:"
        '
        'lblCpk_min_length_text
        '
        Me.lblCpk_min_length_text.AutoSize = True
        Me.lblCpk_min_length_text.Location = New System.Drawing.Point(184, 32)
        Me.lblCpk_min_length_text.Name = "lblCpk_min_length_text"
        Me.lblCpk_min_length_text.Size = New System.Drawing.Size(86, 13)
        Me.lblCpk_min_length_text.TabIndex = 3
        Me.lblCpk_min_length_text.Text = "CPK Min. length:"
        '
        'lblCpk_queue_current_length_text
        '
        Me.lblCpk_queue_current_length_text.AutoSize = True
        Me.lblCpk_queue_current_length_text.Location = New System.Drawing.Point(13, 55)
        Me.lblCpk_queue_current_length_text.Name = "lblCpk_queue_current_length_text"
        Me.lblCpk_queue_current_length_text.Size = New System.Drawing.Size(100, 13)
        Me.lblCpk_queue_current_length_text.TabIndex = 2
        Me.lblCpk_queue_current_length_text.Text = "CPK Current length:"
        '
        'lblCpk_value
        '
        Me.lblCpk_value.AutoSize = True
        Me.lblCpk_value.Location = New System.Drawing.Point(126, 32)
        Me.lblCpk_value.Name = "lblCpk_value"
        Me.lblCpk_value.Size = New System.Drawing.Size(10, 13)
        Me.lblCpk_value.TabIndex = 1
        Me.lblCpk_value.Text = "-"
        '
        'lblCpk_value_text
        '
        Me.lblCpk_value_text.AutoSize = True
        Me.lblCpk_value_text.Location = New System.Drawing.Point(53, 32)
        Me.lblCpk_value_text.Name = "lblCpk_value_text"
        Me.lblCpk_value_text.Size = New System.Drawing.Size(60, 13)
        Me.lblCpk_value_text.TabIndex = 0
        Me.lblCpk_value_text.Text = "CPK-value:"
        '
        'gbcOPC_limit_alarm
        '
        Me.gbcOPC_limit_alarm.Controls.Add(Me.TableLayoutPanel2)
        Me.gbcOPC_limit_alarm.Location = New System.Drawing.Point(12, 118)
        Me.gbcOPC_limit_alarm.Name = "gbcOPC_limit_alarm"
        Me.gbcOPC_limit_alarm.Size = New System.Drawing.Size(542, 199)
        Me.gbcOPC_limit_alarm.TabIndex = 6
        Me.gbcOPC_limit_alarm.TabStop = False
        Me.gbcOPC_limit_alarm.Text = "OPC Limit Alarm"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMin_time_between_limit_alarm, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLatest_upper_alarm, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLatest_upper_limit, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLatest_lower_limit, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLatest_lower_alarm, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label18, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label19, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label20, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label21, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblNext_upper_alarm, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblNext_upper_limit, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lblNext_lower_limit, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblNext_lower_alarm, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblUpper_alarm_code, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLower_alarm_code, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.Label17, 2, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Label22, 2, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.lblUpper_limit_code, 3, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.lblLower_limit_code, 3, 6)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 8
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(536, 180)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 25)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Min time between alarm:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMin_time_between_limit_alarm
        '
        Me.lblMin_time_between_limit_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMin_time_between_limit_alarm.Location = New System.Drawing.Point(137, 0)
        Me.lblMin_time_between_limit_alarm.Name = "lblMin_time_between_limit_alarm"
        Me.lblMin_time_between_limit_alarm.Size = New System.Drawing.Size(128, 25)
        Me.lblMin_time_between_limit_alarm.TabIndex = 1
        Me.lblMin_time_between_limit_alarm.Text = "-"
        Me.lblMin_time_between_limit_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Location = New System.Drawing.Point(3, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 25)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "Latest upper alarm:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Location = New System.Drawing.Point(3, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 25)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Latest upper limit:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Location = New System.Drawing.Point(3, 75)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 25)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Latest lower limit:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Location = New System.Drawing.Point(3, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 25)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Latest lower alarm:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLatest_upper_alarm
        '
        Me.lblLatest_upper_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_upper_alarm.Location = New System.Drawing.Point(137, 25)
        Me.lblLatest_upper_alarm.Name = "lblLatest_upper_alarm"
        Me.lblLatest_upper_alarm.Size = New System.Drawing.Size(128, 25)
        Me.lblLatest_upper_alarm.TabIndex = 6
        Me.lblLatest_upper_alarm.Text = "-"
        Me.lblLatest_upper_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLatest_upper_limit
        '
        Me.lblLatest_upper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_upper_limit.Location = New System.Drawing.Point(137, 50)
        Me.lblLatest_upper_limit.Name = "lblLatest_upper_limit"
        Me.lblLatest_upper_limit.Size = New System.Drawing.Size(128, 25)
        Me.lblLatest_upper_limit.TabIndex = 7
        Me.lblLatest_upper_limit.Text = "-"
        Me.lblLatest_upper_limit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLatest_lower_limit
        '
        Me.lblLatest_lower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_lower_limit.Location = New System.Drawing.Point(137, 75)
        Me.lblLatest_lower_limit.Name = "lblLatest_lower_limit"
        Me.lblLatest_lower_limit.Size = New System.Drawing.Size(128, 25)
        Me.lblLatest_lower_limit.TabIndex = 8
        Me.lblLatest_lower_limit.Text = "-"
        Me.lblLatest_lower_limit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLatest_lower_alarm
        '
        Me.lblLatest_lower_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLatest_lower_alarm.Location = New System.Drawing.Point(137, 100)
        Me.lblLatest_lower_alarm.Name = "lblLatest_lower_alarm"
        Me.lblLatest_lower_alarm.Size = New System.Drawing.Size(128, 25)
        Me.lblLatest_lower_alarm.TabIndex = 9
        Me.lblLatest_lower_alarm.Text = "-"
        Me.lblLatest_lower_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Location = New System.Drawing.Point(271, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 25)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Next upper alarm:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Location = New System.Drawing.Point(271, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 25)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Next upper limit:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Location = New System.Drawing.Point(271, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(128, 25)
        Me.Label20.TabIndex = 12
        Me.Label20.Text = "Next lower limit:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Location = New System.Drawing.Point(271, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(128, 25)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "Next lower alarm:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNext_upper_alarm
        '
        Me.lblNext_upper_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_upper_alarm.Location = New System.Drawing.Point(405, 25)
        Me.lblNext_upper_alarm.Name = "lblNext_upper_alarm"
        Me.lblNext_upper_alarm.Size = New System.Drawing.Size(128, 25)
        Me.lblNext_upper_alarm.TabIndex = 14
        Me.lblNext_upper_alarm.Text = "-"
        Me.lblNext_upper_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNext_upper_limit
        '
        Me.lblNext_upper_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_upper_limit.Location = New System.Drawing.Point(405, 50)
        Me.lblNext_upper_limit.Name = "lblNext_upper_limit"
        Me.lblNext_upper_limit.Size = New System.Drawing.Size(128, 25)
        Me.lblNext_upper_limit.TabIndex = 15
        Me.lblNext_upper_limit.Text = "-"
        Me.lblNext_upper_limit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNext_lower_limit
        '
        Me.lblNext_lower_limit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_lower_limit.Location = New System.Drawing.Point(405, 75)
        Me.lblNext_lower_limit.Name = "lblNext_lower_limit"
        Me.lblNext_lower_limit.Size = New System.Drawing.Size(128, 25)
        Me.lblNext_lower_limit.TabIndex = 16
        Me.lblNext_lower_limit.Text = "-"
        Me.lblNext_lower_limit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNext_lower_alarm
        '
        Me.lblNext_lower_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_lower_alarm.Location = New System.Drawing.Point(405, 100)
        Me.lblNext_lower_alarm.Name = "lblNext_lower_alarm"
        Me.lblNext_lower_alarm.Size = New System.Drawing.Size(128, 25)
        Me.lblNext_lower_alarm.TabIndex = 17
        Me.lblNext_lower_alarm.Text = "-"
        Me.lblNext_lower_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Location = New System.Drawing.Point(3, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 25)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Upper alarm code:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Location = New System.Drawing.Point(3, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 25)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Lowe alarm code:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_alarm_code
        '
        Me.lblUpper_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_alarm_code.Location = New System.Drawing.Point(137, 125)
        Me.lblUpper_alarm_code.Name = "lblUpper_alarm_code"
        Me.lblUpper_alarm_code.Size = New System.Drawing.Size(128, 25)
        Me.lblUpper_alarm_code.TabIndex = 20
        Me.lblUpper_alarm_code.Text = "-"
        Me.lblUpper_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLower_alarm_code
        '
        Me.lblLower_alarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_alarm_code.Location = New System.Drawing.Point(137, 150)
        Me.lblLower_alarm_code.Name = "lblLower_alarm_code"
        Me.lblLower_alarm_code.Size = New System.Drawing.Size(128, 25)
        Me.lblLower_alarm_code.TabIndex = 21
        Me.lblLower_alarm_code.Text = "-"
        Me.lblLower_alarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(271, 125)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 25)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Upper limit code:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Location = New System.Drawing.Point(271, 150)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 25)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Lower limit code:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpper_limit_code
        '
        Me.lblUpper_limit_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUpper_limit_code.Location = New System.Drawing.Point(405, 125)
        Me.lblUpper_limit_code.Name = "lblUpper_limit_code"
        Me.lblUpper_limit_code.Size = New System.Drawing.Size(128, 25)
        Me.lblUpper_limit_code.TabIndex = 24
        Me.lblUpper_limit_code.Text = "-"
        Me.lblUpper_limit_code.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLower_limit_code
        '
        Me.lblLower_limit_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLower_limit_code.Location = New System.Drawing.Point(405, 150)
        Me.lblLower_limit_code.Name = "lblLower_limit_code"
        Me.lblLower_limit_code.Size = New System.Drawing.Size(128, 25)
        Me.lblLower_limit_code.TabIndex = 25
        Me.lblLower_limit_code.Text = "-"
        Me.lblLower_limit_code.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPrint_cpk_queue
        '
        Me.btnPrint_cpk_queue.Location = New System.Drawing.Point(464, 99)
        Me.btnPrint_cpk_queue.Name = "btnPrint_cpk_queue"
        Me.btnPrint_cpk_queue.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint_cpk_queue.TabIndex = 20
        Me.btnPrint_cpk_queue.Text = "Export CPK"
        Me.btnPrint_cpk_queue.UseVisualStyleBackColor = True
        '
        'frmOpc_connector_analyzer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 590)
        Me.Controls.Add(Me.gbcOPC_limit_alarm)
        Me.Controls.Add(Me.gbxCpk_limit)
        Me.Controls.Add(Me.gbxOpc_limit)
        Me.Controls.Add(Me.gbcOpx_item)
        Me.Name = "frmOpc_connector_analyzer"
        Me.Text = "OPC Connector Analyzer"
        Me.gbcOpx_item.ResumeLayout(False)
        Me.gbcOpx_item.PerformLayout()
        Me.gbxOpc_limit.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbxCpk_limit.ResumeLayout(False)
        Me.gbxCpk_limit.PerformLayout()
        Me.gbcOPC_limit_alarm.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbcOpx_item As GroupBox
    Friend WithEvents lblOpc_item_last_update As Label
    Friend WithEvents lblOpc_item_value As Label
    Friend WithEvents lblOpc_item As Label
    Friend WithEvents lblOpc_item_last_update_label As Label
    Friend WithEvents lblOpc_item_value_label As Label
    Friend WithEvents lblOpc_item_label As Label
    Friend WithEvents gbxOpc_limit As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lblUpper_reasonable_value As Label
    Friend WithEvents lblUpper_alarm_value As Label
    Friend WithEvents lblUpper_limit_value As Label
    Friend WithEvents lblNominal_value As Label
    Friend WithEvents lblLower_limit_value As Label
    Friend WithEvents lblLower_alarm_value As Label
    Friend WithEvents lblLower_reasonable_value As Label
    Friend WithEvents lblLower_reasonable_occurrance As Label
    Friend WithEvents lblLower_alarm_occurance As Label
    Friend WithEvents lblLower_limit_occurance As Label
    Friend WithEvents lblNominal_occurance As Label
    Friend WithEvents lblUpper_limit_occurance As Label
    Friend WithEvents lblUpper_alarm_occurance As Label
    Friend WithEvents lblUpper_reasonable_occurance As Label
    Friend WithEvents tmrRefresh_form As Timer
    Friend WithEvents lblUpdate_counter As Label
    Friend WithEvents lblConsecutive_updates As Label
    Friend WithEvents gbxCpk_limit As GroupBox
    Friend WithEvents lblCpk_max_length As Label
    Friend WithEvents lblCpk_min_length As Label
    Friend WithEvents lblCpk_current_length As Label
    Friend WithEvents lblCpk_max_length_text As Label
    Friend WithEvents lblCpk_min_length_text As Label
    Friend WithEvents lblCpk_queue_current_length_text As Label
    Friend WithEvents lblCpk_value As Label
    Friend WithEvents lblCpk_value_text As Label
    Friend WithEvents lblCalculation_time As Label
    Friend WithEvents lblCalculation_time_text As Label
    Friend WithEvents lblMedian_value As Label
    Friend WithEvents lblMedian_value_text As Label
    Friend WithEvents lblAverage As Label
    Friend WithEvents lblAverage_text As Label
    Friend WithEvents lblStandard_deviation As Label
    Friend WithEvents lblStandard_deviation_text As Label
    Friend WithEvents lblCp_value As Label
    Friend WithEvents lblCp_value_text As Label
    Friend WithEvents lblLast_calculated As Label
    Friend WithEvents lblLast_calculated_text As Label
    Friend WithEvents lblNext_allowed_alarm As Label
    Friend WithEvents lblNext_allowed_alarm_text As Label
    Friend WithEvents lblMin_time_between_alarm As Label
    Friend WithEvents lblMin_time_between_alarm_text As Label
    Friend WithEvents gbcOPC_limit_alarm As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label8 As Label
    Friend WithEvents lblMin_time_between_limit_alarm As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents lblLatest_upper_alarm As Label
    Friend WithEvents lblLatest_upper_limit As Label
    Friend WithEvents lblLatest_lower_limit As Label
    Friend WithEvents lblLatest_lower_alarm As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents lblNext_upper_alarm As Label
    Friend WithEvents lblNext_upper_limit As Label
    Friend WithEvents lblNext_lower_limit As Label
    Friend WithEvents lblNext_lower_alarm As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents lblUpper_alarm_code As Label
    Friend WithEvents lblLower_alarm_code As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents lblUpper_limit_code As Label
    Friend WithEvents lblLower_limit_code As Label
    Friend WithEvents lblOpc_item_quality As Label
    Friend WithEvents lblOpc_item_quality_label As Label
    Friend WithEvents lblOpc_item_last_update_local_time As Label
    Friend WithEvents lblOpc_item_last_update_local_time_label As Label
    Friend WithEvents lblDatatype As Label
    Friend WithEvents lblDatatype_label As Label
    Friend WithEvents lblFensavo_time As Label
    Friend WithEvents lblFensavo_time_label As Label
    Friend WithEvents btnPrint_cpk_queue As Button
End Class
