<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLarm_codes_admin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucLarm_codes_admin))
        Me.gcLarm_codes = New DevExpress.XtraGrid.GridControl()
        Me.gvLarm_codes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnSave_new = New System.Windows.Forms.Button()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbAcknowledge_employee = New System.Windows.Forms.ComboBox()
        Me.lblAcknowledge_employee = New System.Windows.Forms.Label()
        Me.lblMachine = New System.Windows.Forms.Label()
        Me.lblAlarm_code = New System.Windows.Forms.Label()
        Me.cbxMachines = New System.Windows.Forms.ComboBox()
        Me.tbxCode = New System.Windows.Forms.TextBox()
        Me.tbxDescription = New System.Windows.Forms.TextBox()
        Me.lblAlarm_description = New System.Windows.Forms.Label()
        Me.lblMin_time_between_alarms = New System.Windows.Forms.Label()
        Me.tbxMin_time_between_alarm = New System.Windows.Forms.TextBox()
        Me.tbxNote = New System.Windows.Forms.TextBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblAck_opc_value2 = New System.Windows.Forms.Label()
        Me.tbxAck_opc_value_2 = New System.Windows.Forms.TextBox()
        Me.cbxAck_opc_record_link_2 = New System.Windows.Forms.ComboBox()
        Me.lblAck_opc_record_link2 = New System.Windows.Forms.Label()
        Me.tbxAck_opc_value_1 = New System.Windows.Forms.TextBox()
        Me.lblAck_opc_value1 = New System.Windows.Forms.Label()
        Me.cbxAck_opc_record_link_1 = New System.Windows.Forms.ComboBox()
        Me.lblAck_opc_record_link1 = New System.Windows.Forms.Label()
        Me.lblAcknowledge_alarm = New System.Windows.Forms.Label()
        Me.cbxAcknowledge_alarm = New System.Windows.Forms.CheckBox()
        Me.cbxMark_as_scrap = New System.Windows.Forms.CheckBox()
        Me.lblMark_as_scrap = New System.Windows.Forms.Label()
        Me.cbxLog_alarm = New System.Windows.Forms.CheckBox()
        Me.lblLog_alarm = New System.Windows.Forms.Label()
        Me.lblAlarm_set_process_value_on_change = New System.Windows.Forms.Label()
        Me.lblAlarm_set_process_value_record_link = New System.Windows.Forms.Label()
        Me.lblAlarm_set_process_value_raise_value = New System.Windows.Forms.Label()
        Me.lblAlarm_set_process_value_lower_value = New System.Windows.Forms.Label()
        Me.cbxAlarm_set_process_value_on_change = New System.Windows.Forms.CheckBox()
        Me.cbxAlarm_set_process_value_record_link = New System.Windows.Forms.ComboBox()
        Me.tbxAlarm_set_process_value_raise_value = New System.Windows.Forms.TextBox()
        Me.tbxAlarm_set_process_value_lower_value = New System.Windows.Forms.TextBox()
        Me.txtAlarm_sms = New System.Windows.Forms.TextBox()
        Me.txtAlarm_email = New System.Windows.Forms.TextBox()
        Me.cmbAlarm_message_group = New System.Windows.Forms.ComboBox()
        Me.lblAlarm_sms = New System.Windows.Forms.Label()
        Me.lblAlarm_email = New System.Windows.Forms.Label()
        Me.lblAlarm_message_group = New System.Windows.Forms.Label()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        CType(Me.gcLarm_codes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLarm_codes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpMain.SuspendLayout()
        Me.gpbHeader.SuspendLayout()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcLarm_codes
        '
        Me.gcLarm_codes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcLarm_codes.Location = New System.Drawing.Point(0, 329)
        Me.gcLarm_codes.MainView = Me.gvLarm_codes
        Me.gcLarm_codes.Name = "gcLarm_codes"
        Me.gcLarm_codes.Size = New System.Drawing.Size(949, 318)
        Me.gcLarm_codes.TabIndex = 0
        Me.gcLarm_codes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLarm_codes})
        '
        'gvLarm_codes
        '
        Me.gvLarm_codes.GridControl = Me.gcLarm_codes
        Me.gvLarm_codes.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        Me.gvLarm_codes.Name = "gvLarm_codes"
        Me.gvLarm_codes.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvLarm_codes.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.gvLarm_codes.OptionsBehavior.Editable = False
        Me.gvLarm_codes.OptionsBehavior.ReadOnly = True
        Me.gvLarm_codes.OptionsMenu.EnableGroupPanelMenu = False
        Me.gvLarm_codes.OptionsView.ColumnAutoWidth = False
        Me.gvLarm_codes.OptionsView.ShowGroupPanel = False
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(715, 653)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 20
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(796, 653)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 19
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(634, 653)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 18
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'btnSave_new
        '
        Me.btnSave_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_new.Location = New System.Drawing.Point(877, 653)
        Me.btnSave_new.Name = "btnSave_new"
        Me.btnSave_new.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_new.TabIndex = 17
        Me.btnSave_new.Text = "Save new"
        Me.btnSave_new.UseVisualStyleBackColor = True
        '
        'tlpMain
        '
        Me.tlpMain.ColumnCount = 4
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpMain.Controls.Add(Me.cmbAcknowledge_employee, 3, 3)
        Me.tlpMain.Controls.Add(Me.lblAcknowledge_employee, 2, 3)
        Me.tlpMain.Controls.Add(Me.lblMachine, 0, 0)
        Me.tlpMain.Controls.Add(Me.lblAlarm_code, 0, 1)
        Me.tlpMain.Controls.Add(Me.cbxMachines, 1, 0)
        Me.tlpMain.Controls.Add(Me.tbxCode, 1, 1)
        Me.tlpMain.Controls.Add(Me.tbxDescription, 1, 2)
        Me.tlpMain.Controls.Add(Me.lblAlarm_description, 0, 2)
        Me.tlpMain.Controls.Add(Me.lblMin_time_between_alarms, 0, 3)
        Me.tlpMain.Controls.Add(Me.tbxMin_time_between_alarm, 1, 3)
        Me.tlpMain.Controls.Add(Me.tbxNote, 3, 8)
        Me.tlpMain.Controls.Add(Me.lblNote, 2, 8)
        Me.tlpMain.Controls.Add(Me.lblAck_opc_value2, 2, 7)
        Me.tlpMain.Controls.Add(Me.tbxAck_opc_value_2, 3, 7)
        Me.tlpMain.Controls.Add(Me.cbxAck_opc_record_link_2, 3, 6)
        Me.tlpMain.Controls.Add(Me.lblAck_opc_record_link2, 2, 6)
        Me.tlpMain.Controls.Add(Me.tbxAck_opc_value_1, 3, 5)
        Me.tlpMain.Controls.Add(Me.lblAck_opc_value1, 2, 5)
        Me.tlpMain.Controls.Add(Me.cbxAck_opc_record_link_1, 3, 4)
        Me.tlpMain.Controls.Add(Me.lblAck_opc_record_link1, 2, 4)
        Me.tlpMain.Controls.Add(Me.lblAcknowledge_alarm, 2, 2)
        Me.tlpMain.Controls.Add(Me.cbxAcknowledge_alarm, 3, 2)
        Me.tlpMain.Controls.Add(Me.cbxMark_as_scrap, 3, 1)
        Me.tlpMain.Controls.Add(Me.lblMark_as_scrap, 2, 1)
        Me.tlpMain.Controls.Add(Me.cbxLog_alarm, 3, 0)
        Me.tlpMain.Controls.Add(Me.lblLog_alarm, 2, 0)
        Me.tlpMain.Controls.Add(Me.lblAlarm_set_process_value_on_change, 0, 4)
        Me.tlpMain.Controls.Add(Me.lblAlarm_set_process_value_record_link, 0, 5)
        Me.tlpMain.Controls.Add(Me.lblAlarm_set_process_value_raise_value, 0, 6)
        Me.tlpMain.Controls.Add(Me.lblAlarm_set_process_value_lower_value, 0, 7)
        Me.tlpMain.Controls.Add(Me.cbxAlarm_set_process_value_on_change, 1, 4)
        Me.tlpMain.Controls.Add(Me.cbxAlarm_set_process_value_record_link, 1, 5)
        Me.tlpMain.Controls.Add(Me.tbxAlarm_set_process_value_raise_value, 1, 6)
        Me.tlpMain.Controls.Add(Me.tbxAlarm_set_process_value_lower_value, 1, 7)
        Me.tlpMain.Controls.Add(Me.txtAlarm_sms, 1, 10)
        Me.tlpMain.Controls.Add(Me.txtAlarm_email, 1, 9)
        Me.tlpMain.Controls.Add(Me.cmbAlarm_message_group, 1, 8)
        Me.tlpMain.Controls.Add(Me.lblAlarm_sms, 0, 10)
        Me.tlpMain.Controls.Add(Me.lblAlarm_email, 0, 9)
        Me.tlpMain.Controls.Add(Me.lblAlarm_message_group, 0, 8)
        Me.tlpMain.Location = New System.Drawing.Point(0, 50)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 11
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.Size = New System.Drawing.Size(949, 277)
        Me.tlpMain.TabIndex = 5
        '
        'cmbAcknowledge_employee
        '
        Me.cmbAcknowledge_employee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbAcknowledge_employee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAcknowledge_employee.FormattingEnabled = True
        Me.cmbAcknowledge_employee.Location = New System.Drawing.Point(714, 78)
        Me.cmbAcknowledge_employee.Name = "cmbAcknowledge_employee"
        Me.cmbAcknowledge_employee.Size = New System.Drawing.Size(232, 21)
        Me.cmbAcknowledge_employee.TabIndex = 30
        '
        'lblAcknowledge_employee
        '
        Me.lblAcknowledge_employee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAcknowledge_employee.Location = New System.Drawing.Point(477, 75)
        Me.lblAcknowledge_employee.Name = "lblAcknowledge_employee"
        Me.lblAcknowledge_employee.Size = New System.Drawing.Size(231, 25)
        Me.lblAcknowledge_employee.TabIndex = 29
        Me.lblAcknowledge_employee.Text = "Acknowledge employee"
        Me.lblAcknowledge_employee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMachine
        '
        Me.lblMachine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine.Location = New System.Drawing.Point(3, 0)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(231, 25)
        Me.lblMachine.TabIndex = 0
        Me.lblMachine.Text = "Machine ID:"
        Me.lblMachine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_code
        '
        Me.lblAlarm_code.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_code.Location = New System.Drawing.Point(3, 25)
        Me.lblAlarm_code.Name = "lblAlarm_code"
        Me.lblAlarm_code.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_code.TabIndex = 1
        Me.lblAlarm_code.Text = "Alarm code:"
        Me.lblAlarm_code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxMachines
        '
        Me.cbxMachines.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMachines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMachines.FormattingEnabled = True
        Me.cbxMachines.Location = New System.Drawing.Point(240, 3)
        Me.cbxMachines.Name = "cbxMachines"
        Me.cbxMachines.Size = New System.Drawing.Size(231, 21)
        Me.cbxMachines.TabIndex = 0
        '
        'tbxCode
        '
        Me.tbxCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxCode.Location = New System.Drawing.Point(240, 28)
        Me.tbxCode.Name = "tbxCode"
        Me.tbxCode.Size = New System.Drawing.Size(231, 20)
        Me.tbxCode.TabIndex = 1
        '
        'tbxDescription
        '
        Me.tbxDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxDescription.Location = New System.Drawing.Point(240, 53)
        Me.tbxDescription.Name = "tbxDescription"
        Me.tbxDescription.Size = New System.Drawing.Size(231, 20)
        Me.tbxDescription.TabIndex = 2
        '
        'lblAlarm_description
        '
        Me.lblAlarm_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_description.Location = New System.Drawing.Point(3, 50)
        Me.lblAlarm_description.Name = "lblAlarm_description"
        Me.lblAlarm_description.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_description.TabIndex = 2
        Me.lblAlarm_description.Text = "Description:"
        Me.lblAlarm_description.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMin_time_between_alarms
        '
        Me.lblMin_time_between_alarms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMin_time_between_alarms.Location = New System.Drawing.Point(3, 75)
        Me.lblMin_time_between_alarms.Name = "lblMin_time_between_alarms"
        Me.lblMin_time_between_alarms.Size = New System.Drawing.Size(231, 25)
        Me.lblMin_time_between_alarms.TabIndex = 21
        Me.lblMin_time_between_alarms.Text = "Min time between alarms"
        Me.lblMin_time_between_alarms.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxMin_time_between_alarm
        '
        Me.tbxMin_time_between_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxMin_time_between_alarm.Location = New System.Drawing.Point(240, 78)
        Me.tbxMin_time_between_alarm.Name = "tbxMin_time_between_alarm"
        Me.tbxMin_time_between_alarm.Size = New System.Drawing.Size(231, 20)
        Me.tbxMin_time_between_alarm.TabIndex = 3
        '
        'tbxNote
        '
        Me.tbxNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxNote.Location = New System.Drawing.Point(714, 203)
        Me.tbxNote.Name = "tbxNote"
        Me.tbxNote.Size = New System.Drawing.Size(232, 20)
        Me.tbxNote.TabIndex = 16
        '
        'lblNote
        '
        Me.lblNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNote.Location = New System.Drawing.Point(477, 200)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(231, 25)
        Me.lblNote.TabIndex = 3
        Me.lblNote.Text = "Note:"
        Me.lblNote.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAck_opc_value2
        '
        Me.lblAck_opc_value2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAck_opc_value2.Location = New System.Drawing.Point(477, 175)
        Me.lblAck_opc_value2.Name = "lblAck_opc_value2"
        Me.lblAck_opc_value2.Size = New System.Drawing.Size(231, 25)
        Me.lblAck_opc_value2.TabIndex = 19
        Me.lblAck_opc_value2.Text = "Acknowledge OPC value 2"
        Me.lblAck_opc_value2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxAck_opc_value_2
        '
        Me.tbxAck_opc_value_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAck_opc_value_2.Location = New System.Drawing.Point(714, 178)
        Me.tbxAck_opc_value_2.Name = "tbxAck_opc_value_2"
        Me.tbxAck_opc_value_2.Size = New System.Drawing.Size(232, 20)
        Me.tbxAck_opc_value_2.TabIndex = 15
        '
        'cbxAck_opc_record_link_2
        '
        Me.cbxAck_opc_record_link_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAck_opc_record_link_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAck_opc_record_link_2.FormattingEnabled = True
        Me.cbxAck_opc_record_link_2.Location = New System.Drawing.Point(714, 153)
        Me.cbxAck_opc_record_link_2.Name = "cbxAck_opc_record_link_2"
        Me.cbxAck_opc_record_link_2.Size = New System.Drawing.Size(232, 21)
        Me.cbxAck_opc_record_link_2.TabIndex = 14
        '
        'lblAck_opc_record_link2
        '
        Me.lblAck_opc_record_link2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAck_opc_record_link2.Location = New System.Drawing.Point(477, 150)
        Me.lblAck_opc_record_link2.Name = "lblAck_opc_record_link2"
        Me.lblAck_opc_record_link2.Size = New System.Drawing.Size(231, 25)
        Me.lblAck_opc_record_link2.TabIndex = 15
        Me.lblAck_opc_record_link2.Text = "Acknowledge OPC record link 2"
        Me.lblAck_opc_record_link2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxAck_opc_value_1
        '
        Me.tbxAck_opc_value_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAck_opc_value_1.Location = New System.Drawing.Point(714, 128)
        Me.tbxAck_opc_value_1.Name = "tbxAck_opc_value_1"
        Me.tbxAck_opc_value_1.Size = New System.Drawing.Size(232, 20)
        Me.tbxAck_opc_value_1.TabIndex = 13
        '
        'lblAck_opc_value1
        '
        Me.lblAck_opc_value1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAck_opc_value1.Location = New System.Drawing.Point(477, 125)
        Me.lblAck_opc_value1.Name = "lblAck_opc_value1"
        Me.lblAck_opc_value1.Size = New System.Drawing.Size(231, 25)
        Me.lblAck_opc_value1.TabIndex = 17
        Me.lblAck_opc_value1.Text = "Acknowledge OPC value 1"
        Me.lblAck_opc_value1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAck_opc_record_link_1
        '
        Me.cbxAck_opc_record_link_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAck_opc_record_link_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAck_opc_record_link_1.FormattingEnabled = True
        Me.cbxAck_opc_record_link_1.Location = New System.Drawing.Point(714, 103)
        Me.cbxAck_opc_record_link_1.Name = "cbxAck_opc_record_link_1"
        Me.cbxAck_opc_record_link_1.Size = New System.Drawing.Size(232, 21)
        Me.cbxAck_opc_record_link_1.TabIndex = 12
        '
        'lblAck_opc_record_link1
        '
        Me.lblAck_opc_record_link1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAck_opc_record_link1.Location = New System.Drawing.Point(477, 100)
        Me.lblAck_opc_record_link1.Name = "lblAck_opc_record_link1"
        Me.lblAck_opc_record_link1.Size = New System.Drawing.Size(231, 25)
        Me.lblAck_opc_record_link1.TabIndex = 13
        Me.lblAck_opc_record_link1.Text = "Acknowledge OPC record link 1"
        Me.lblAck_opc_record_link1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAcknowledge_alarm
        '
        Me.lblAcknowledge_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAcknowledge_alarm.Location = New System.Drawing.Point(477, 50)
        Me.lblAcknowledge_alarm.Name = "lblAcknowledge_alarm"
        Me.lblAcknowledge_alarm.Size = New System.Drawing.Size(231, 25)
        Me.lblAcknowledge_alarm.TabIndex = 9
        Me.lblAcknowledge_alarm.Text = "Acknowledge alarm:"
        Me.lblAcknowledge_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAcknowledge_alarm
        '
        Me.cbxAcknowledge_alarm.AutoSize = True
        Me.cbxAcknowledge_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAcknowledge_alarm.Location = New System.Drawing.Point(714, 53)
        Me.cbxAcknowledge_alarm.Name = "cbxAcknowledge_alarm"
        Me.cbxAcknowledge_alarm.Size = New System.Drawing.Size(232, 19)
        Me.cbxAcknowledge_alarm.TabIndex = 11
        Me.cbxAcknowledge_alarm.UseVisualStyleBackColor = True
        '
        'cbxMark_as_scrap
        '
        Me.cbxMark_as_scrap.AutoSize = True
        Me.cbxMark_as_scrap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMark_as_scrap.Location = New System.Drawing.Point(714, 28)
        Me.cbxMark_as_scrap.Name = "cbxMark_as_scrap"
        Me.cbxMark_as_scrap.Size = New System.Drawing.Size(232, 19)
        Me.cbxMark_as_scrap.TabIndex = 10
        Me.cbxMark_as_scrap.UseVisualStyleBackColor = True
        '
        'lblMark_as_scrap
        '
        Me.lblMark_as_scrap.AutoSize = True
        Me.lblMark_as_scrap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMark_as_scrap.Location = New System.Drawing.Point(477, 25)
        Me.lblMark_as_scrap.Name = "lblMark_as_scrap"
        Me.lblMark_as_scrap.Size = New System.Drawing.Size(231, 25)
        Me.lblMark_as_scrap.TabIndex = 11
        Me.lblMark_as_scrap.Text = "Mark as scrap:"
        Me.lblMark_as_scrap.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxLog_alarm
        '
        Me.cbxLog_alarm.AutoSize = True
        Me.cbxLog_alarm.Checked = True
        Me.cbxLog_alarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxLog_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxLog_alarm.Location = New System.Drawing.Point(714, 3)
        Me.cbxLog_alarm.Name = "cbxLog_alarm"
        Me.cbxLog_alarm.Size = New System.Drawing.Size(232, 19)
        Me.cbxLog_alarm.TabIndex = 9
        Me.cbxLog_alarm.UseVisualStyleBackColor = True
        '
        'lblLog_alarm
        '
        Me.lblLog_alarm.AutoSize = True
        Me.lblLog_alarm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLog_alarm.Location = New System.Drawing.Point(477, 0)
        Me.lblLog_alarm.Name = "lblLog_alarm"
        Me.lblLog_alarm.Size = New System.Drawing.Size(231, 25)
        Me.lblLog_alarm.TabIndex = 24
        Me.lblLog_alarm.Text = "Log alarm:"
        Me.lblLog_alarm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_set_process_value_on_change
        '
        Me.lblAlarm_set_process_value_on_change.AutoSize = True
        Me.lblAlarm_set_process_value_on_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_set_process_value_on_change.Location = New System.Drawing.Point(3, 100)
        Me.lblAlarm_set_process_value_on_change.Name = "lblAlarm_set_process_value_on_change"
        Me.lblAlarm_set_process_value_on_change.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_set_process_value_on_change.TabIndex = 25
        Me.lblAlarm_set_process_value_on_change.Text = "Set process value"
        Me.lblAlarm_set_process_value_on_change.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_set_process_value_record_link
        '
        Me.lblAlarm_set_process_value_record_link.AutoSize = True
        Me.lblAlarm_set_process_value_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_set_process_value_record_link.Location = New System.Drawing.Point(3, 125)
        Me.lblAlarm_set_process_value_record_link.Name = "lblAlarm_set_process_value_record_link"
        Me.lblAlarm_set_process_value_record_link.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_set_process_value_record_link.TabIndex = 26
        Me.lblAlarm_set_process_value_record_link.Text = "Process value"
        Me.lblAlarm_set_process_value_record_link.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_set_process_value_raise_value
        '
        Me.lblAlarm_set_process_value_raise_value.AutoSize = True
        Me.lblAlarm_set_process_value_raise_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_set_process_value_raise_value.Location = New System.Drawing.Point(3, 150)
        Me.lblAlarm_set_process_value_raise_value.Name = "lblAlarm_set_process_value_raise_value"
        Me.lblAlarm_set_process_value_raise_value.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_set_process_value_raise_value.TabIndex = 27
        Me.lblAlarm_set_process_value_raise_value.Text = "Larm raised value"
        Me.lblAlarm_set_process_value_raise_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_set_process_value_lower_value
        '
        Me.lblAlarm_set_process_value_lower_value.AutoSize = True
        Me.lblAlarm_set_process_value_lower_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_set_process_value_lower_value.Location = New System.Drawing.Point(3, 175)
        Me.lblAlarm_set_process_value_lower_value.Name = "lblAlarm_set_process_value_lower_value"
        Me.lblAlarm_set_process_value_lower_value.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_set_process_value_lower_value.TabIndex = 28
        Me.lblAlarm_set_process_value_lower_value.Text = "Larm lowered value"
        Me.lblAlarm_set_process_value_lower_value.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxAlarm_set_process_value_on_change
        '
        Me.cbxAlarm_set_process_value_on_change.AutoSize = True
        Me.cbxAlarm_set_process_value_on_change.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAlarm_set_process_value_on_change.Location = New System.Drawing.Point(240, 103)
        Me.cbxAlarm_set_process_value_on_change.Name = "cbxAlarm_set_process_value_on_change"
        Me.cbxAlarm_set_process_value_on_change.Size = New System.Drawing.Size(231, 19)
        Me.cbxAlarm_set_process_value_on_change.TabIndex = 5
        Me.cbxAlarm_set_process_value_on_change.UseVisualStyleBackColor = True
        '
        'cbxAlarm_set_process_value_record_link
        '
        Me.cbxAlarm_set_process_value_record_link.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAlarm_set_process_value_record_link.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAlarm_set_process_value_record_link.Enabled = False
        Me.cbxAlarm_set_process_value_record_link.FormattingEnabled = True
        Me.cbxAlarm_set_process_value_record_link.ItemHeight = 13
        Me.cbxAlarm_set_process_value_record_link.Location = New System.Drawing.Point(240, 128)
        Me.cbxAlarm_set_process_value_record_link.Name = "cbxAlarm_set_process_value_record_link"
        Me.cbxAlarm_set_process_value_record_link.Size = New System.Drawing.Size(231, 21)
        Me.cbxAlarm_set_process_value_record_link.TabIndex = 6
        '
        'tbxAlarm_set_process_value_raise_value
        '
        Me.tbxAlarm_set_process_value_raise_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_set_process_value_raise_value.Enabled = False
        Me.tbxAlarm_set_process_value_raise_value.Location = New System.Drawing.Point(240, 153)
        Me.tbxAlarm_set_process_value_raise_value.Name = "tbxAlarm_set_process_value_raise_value"
        Me.tbxAlarm_set_process_value_raise_value.Size = New System.Drawing.Size(231, 20)
        Me.tbxAlarm_set_process_value_raise_value.TabIndex = 7
        '
        'tbxAlarm_set_process_value_lower_value
        '
        Me.tbxAlarm_set_process_value_lower_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxAlarm_set_process_value_lower_value.Enabled = False
        Me.tbxAlarm_set_process_value_lower_value.Location = New System.Drawing.Point(240, 178)
        Me.tbxAlarm_set_process_value_lower_value.Name = "tbxAlarm_set_process_value_lower_value"
        Me.tbxAlarm_set_process_value_lower_value.Size = New System.Drawing.Size(231, 20)
        Me.tbxAlarm_set_process_value_lower_value.TabIndex = 8
        '
        'txtAlarm_sms
        '
        Me.txtAlarm_sms.Location = New System.Drawing.Point(240, 253)
        Me.txtAlarm_sms.Name = "txtAlarm_sms"
        Me.txtAlarm_sms.Size = New System.Drawing.Size(231, 20)
        Me.txtAlarm_sms.TabIndex = 32
        '
        'txtAlarm_email
        '
        Me.txtAlarm_email.Location = New System.Drawing.Point(240, 228)
        Me.txtAlarm_email.Name = "txtAlarm_email"
        Me.txtAlarm_email.Size = New System.Drawing.Size(231, 20)
        Me.txtAlarm_email.TabIndex = 31
        '
        'cmbAlarm_message_group
        '
        Me.cmbAlarm_message_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlarm_message_group.FormattingEnabled = True
        Me.cmbAlarm_message_group.Location = New System.Drawing.Point(240, 203)
        Me.cmbAlarm_message_group.Name = "cmbAlarm_message_group"
        Me.cmbAlarm_message_group.Size = New System.Drawing.Size(231, 21)
        Me.cmbAlarm_message_group.TabIndex = 35
        '
        'lblAlarm_sms
        '
        Me.lblAlarm_sms.AutoSize = True
        Me.lblAlarm_sms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_sms.Location = New System.Drawing.Point(3, 250)
        Me.lblAlarm_sms.Name = "lblAlarm_sms"
        Me.lblAlarm_sms.Size = New System.Drawing.Size(231, 27)
        Me.lblAlarm_sms.TabIndex = 34
        Me.lblAlarm_sms.Text = "SMS"
        Me.lblAlarm_sms.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_email
        '
        Me.lblAlarm_email.AutoSize = True
        Me.lblAlarm_email.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_email.Location = New System.Drawing.Point(3, 225)
        Me.lblAlarm_email.Name = "lblAlarm_email"
        Me.lblAlarm_email.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_email.TabIndex = 33
        Me.lblAlarm_email.Text = "Email"
        Me.lblAlarm_email.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAlarm_message_group
        '
        Me.lblAlarm_message_group.AutoSize = True
        Me.lblAlarm_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAlarm_message_group.Location = New System.Drawing.Point(3, 200)
        Me.lblAlarm_message_group.Name = "lblAlarm_message_group"
        Me.lblAlarm_message_group.Size = New System.Drawing.Size(231, 25)
        Me.lblAlarm_message_group.TabIndex = 36
        Me.lblAlarm_message_group.Text = "Message group"
        Me.lblAlarm_message_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(3, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(946, 41)
        Me.gpbHeader.TabIndex = 158
        Me.gpbHeader.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(5, 9)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(34, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(359, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Header"
        '
        'ucLarm_codes_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbHeader)
        Me.Controls.Add(Me.tlpMain)
        Me.Controls.Add(Me.btnSave_new)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.gcLarm_codes)
        Me.Name = "ucLarm_codes_admin"
        Me.Size = New System.Drawing.Size(955, 679)
        CType(Me.gcLarm_codes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLarm_codes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcLarm_codes As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLarm_codes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents btnSave_new As System.Windows.Forms.Button
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblMachine As System.Windows.Forms.Label
    Friend WithEvents lblAlarm_code As System.Windows.Forms.Label
    Friend WithEvents lblAlarm_description As System.Windows.Forms.Label
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents cbxMachines As System.Windows.Forms.ComboBox
    Friend WithEvents tbxDescription As System.Windows.Forms.TextBox
    Friend WithEvents tbxNote As System.Windows.Forms.TextBox
    Friend WithEvents tbxCode As System.Windows.Forms.TextBox
    Friend WithEvents lblAcknowledge_alarm As System.Windows.Forms.Label
    Friend WithEvents cbxAcknowledge_alarm As CheckBox
    Friend WithEvents lblAck_opc_record_link1 As Label
    Friend WithEvents lblMark_as_scrap As Label
    Friend WithEvents cbxMark_as_scrap As CheckBox
    Friend WithEvents tbxMin_time_between_alarm As TextBox
    Friend WithEvents lblMin_time_between_alarms As Label
    Friend WithEvents tbxAck_opc_value_2 As TextBox
    Friend WithEvents lblAck_opc_value2 As Label
    Friend WithEvents tbxAck_opc_value_1 As TextBox
    Friend WithEvents lblAck_opc_value1 As Label
    Friend WithEvents cbxAck_opc_record_link_2 As ComboBox
    Friend WithEvents lblAck_opc_record_link2 As Label
    Friend WithEvents cbxAck_opc_record_link_1 As ComboBox
    Friend WithEvents gpbHeader As GroupBox
    Friend WithEvents picParts As PictureBox
    Friend WithEvents lblHeader As Label
    Friend WithEvents cbxLog_alarm As CheckBox
    Friend WithEvents lblLog_alarm As Label
    Friend WithEvents lblAlarm_set_process_value_on_change As Label
    Friend WithEvents lblAlarm_set_process_value_record_link As Label
    Friend WithEvents lblAlarm_set_process_value_raise_value As Label
    Friend WithEvents lblAlarm_set_process_value_lower_value As Label
    Friend WithEvents cbxAlarm_set_process_value_on_change As CheckBox
    Friend WithEvents cbxAlarm_set_process_value_record_link As ComboBox
    Friend WithEvents tbxAlarm_set_process_value_raise_value As TextBox
    Friend WithEvents tbxAlarm_set_process_value_lower_value As TextBox
    Friend WithEvents cmbAcknowledge_employee As ComboBox
    Friend WithEvents lblAcknowledge_employee As Label
    Friend WithEvents lblAlarm_sms As Label
    Friend WithEvents lblAlarm_email As Label
    Friend WithEvents txtAlarm_sms As TextBox
    Friend WithEvents txtAlarm_email As TextBox
    Friend WithEvents cmbAlarm_message_group As ComboBox
    Friend WithEvents lblAlarm_message_group As Label
End Class
