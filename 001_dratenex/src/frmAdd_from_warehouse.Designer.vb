<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdd_from_warehouse
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdd_from_warehouse))
        Me.gcTube_settings = New DevExpress.XtraEditors.GroupControl()
        Me.tblpTube_settings = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTime_stamp_pipe = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_pipe = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmployee_pipe = New DevExpress.XtraEditors.LabelControl()
        Me.cbeMachine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.teEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.deTime_stamp = New DevExpress.XtraEditors.DateEdit()
        Me.btnSearch_work_order = New DevExpress.XtraEditors.SimpleButton()
        Me.cbeActivities = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblActivity_pipe = New DevExpress.XtraEditors.LabelControl()
        Me.gcWork_order = New DevExpress.XtraEditors.GroupControl()
        Me.tblpWork_order = New System.Windows.Forms.TableLayoutPanel()
        Me.lblWork_order_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_description_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_type_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblStart_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblWork_order_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_no = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_description = New DevExpress.XtraEditors.LabelControl()
        Me.lblPart_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblStart_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_time_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblStop_time = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime_stamp_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime_stamp = New DevExpress.XtraEditors.LabelControl()
        Me.lblMachine = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmployee_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblActivity_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl()
        Me.lblActivity = New DevExpress.XtraEditors.LabelControl()
        Me.bgwLoad_machines = New System.ComponentModel.BackgroundWorker()
        Me.bgwLoad_activities = New System.ComponentModel.BackgroundWorker()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_work_order = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcTube_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTube_settings.SuspendLayout()
        Me.tblpTube_settings.SuspendLayout()
        CType(Me.cbeMachine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTime_stamp.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deTime_stamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbeActivities.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcWork_order, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcWork_order.SuspendLayout()
        Me.tblpWork_order.SuspendLayout()
        Me.SuspendLayout()
        '
        'gcTube_settings
        '
        Me.gcTube_settings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTube_settings.Controls.Add(Me.tblpTube_settings)
        Me.gcTube_settings.Location = New System.Drawing.Point(12, 12)
        Me.gcTube_settings.Name = "gcTube_settings"
        Me.gcTube_settings.Size = New System.Drawing.Size(524, 113)
        Me.gcTube_settings.TabIndex = 0
        Me.gcTube_settings.Text = "Rör"
        '
        'tblpTube_settings
        '
        Me.tblpTube_settings.ColumnCount = 4
        Me.tblpTube_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpTube_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTube_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpTube_settings.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTube_settings.Controls.Add(Me.lblTime_stamp_pipe, 0, 0)
        Me.tblpTube_settings.Controls.Add(Me.lblMachine_pipe, 0, 1)
        Me.tblpTube_settings.Controls.Add(Me.lblEmployee_pipe, 2, 0)
        Me.tblpTube_settings.Controls.Add(Me.cbeMachine, 1, 1)
        Me.tblpTube_settings.Controls.Add(Me.teEmployee, 3, 0)
        Me.tblpTube_settings.Controls.Add(Me.deTime_stamp, 1, 0)
        Me.tblpTube_settings.Controls.Add(Me.btnSearch_work_order, 3, 2)
        Me.tblpTube_settings.Controls.Add(Me.cbeActivities, 3, 1)
        Me.tblpTube_settings.Controls.Add(Me.lblActivity_pipe, 2, 1)
        Me.tblpTube_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTube_settings.Location = New System.Drawing.Point(2, 23)
        Me.tblpTube_settings.Name = "tblpTube_settings"
        Me.tblpTube_settings.RowCount = 3
        Me.tblpTube_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpTube_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpTube_settings.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpTube_settings.Size = New System.Drawing.Size(520, 88)
        Me.tblpTube_settings.TabIndex = 0
        '
        'lblTime_stamp_pipe
        '
        Me.lblTime_stamp_pipe.Appearance.Options.UseTextOptions = True
        Me.lblTime_stamp_pipe.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTime_stamp_pipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_stamp_pipe.Location = New System.Drawing.Point(3, 3)
        Me.lblTime_stamp_pipe.Name = "lblTime_stamp_pipe"
        Me.lblTime_stamp_pipe.Size = New System.Drawing.Size(94, 24)
        Me.lblTime_stamp_pipe.TabIndex = 0
        Me.lblTime_stamp_pipe.Text = "Tidsstämpel:"
        '
        'lblMachine_pipe
        '
        Me.lblMachine_pipe.Appearance.Options.UseTextOptions = True
        Me.lblMachine_pipe.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_pipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_pipe.Location = New System.Drawing.Point(3, 33)
        Me.lblMachine_pipe.Name = "lblMachine_pipe"
        Me.lblMachine_pipe.Size = New System.Drawing.Size(94, 24)
        Me.lblMachine_pipe.TabIndex = 1
        Me.lblMachine_pipe.Text = "Maskin:"
        '
        'lblEmployee_pipe
        '
        Me.lblEmployee_pipe.Appearance.Options.UseTextOptions = True
        Me.lblEmployee_pipe.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblEmployee_pipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmployee_pipe.Location = New System.Drawing.Point(263, 3)
        Me.lblEmployee_pipe.Name = "lblEmployee_pipe"
        Me.lblEmployee_pipe.Size = New System.Drawing.Size(94, 24)
        Me.lblEmployee_pipe.TabIndex = 2
        Me.lblEmployee_pipe.Text = "Anställd:"
        '
        'cbeMachine
        '
        Me.cbeMachine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeMachine.Location = New System.Drawing.Point(103, 33)
        Me.cbeMachine.Name = "cbeMachine"
        Me.cbeMachine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeMachine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbeMachine.Size = New System.Drawing.Size(154, 20)
        Me.cbeMachine.TabIndex = 2
        '
        'teEmployee
        '
        Me.teEmployee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teEmployee.Location = New System.Drawing.Point(363, 3)
        Me.teEmployee.Name = "teEmployee"
        Me.teEmployee.Size = New System.Drawing.Size(154, 20)
        Me.teEmployee.TabIndex = 3
        '
        'deTime_stamp
        '
        Me.deTime_stamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deTime_stamp.EditValue = Nothing
        Me.deTime_stamp.Location = New System.Drawing.Point(103, 3)
        Me.deTime_stamp.Name = "deTime_stamp"
        Me.deTime_stamp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTime_stamp.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.deTime_stamp.Properties.DisplayFormat.FormatString = "G"
        Me.deTime_stamp.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_stamp.Properties.EditFormat.FormatString = "G"
        Me.deTime_stamp.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.deTime_stamp.Properties.Mask.EditMask = "G"
        Me.deTime_stamp.Size = New System.Drawing.Size(154, 20)
        Me.deTime_stamp.TabIndex = 1
        '
        'btnSearch_work_order
        '
        Me.btnSearch_work_order.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_work_order.Location = New System.Drawing.Point(442, 63)
        Me.btnSearch_work_order.Name = "btnSearch_work_order"
        Me.btnSearch_work_order.Size = New System.Drawing.Size(75, 22)
        Me.btnSearch_work_order.TabIndex = 5
        Me.btnSearch_work_order.Text = "Hämta data"
        '
        'cbeActivities
        '
        Me.cbeActivities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbeActivities.Location = New System.Drawing.Point(363, 33)
        Me.cbeActivities.Name = "cbeActivities"
        Me.cbeActivities.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbeActivities.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbeActivities.Size = New System.Drawing.Size(154, 20)
        Me.cbeActivities.TabIndex = 4
        '
        'lblActivity_pipe
        '
        Me.lblActivity_pipe.Appearance.Options.UseTextOptions = True
        Me.lblActivity_pipe.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblActivity_pipe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActivity_pipe.Location = New System.Drawing.Point(263, 33)
        Me.lblActivity_pipe.Name = "lblActivity_pipe"
        Me.lblActivity_pipe.Size = New System.Drawing.Size(94, 24)
        Me.lblActivity_pipe.TabIndex = 9
        Me.lblActivity_pipe.Text = "Aktivitet:"
        '
        'gcWork_order
        '
        Me.gcWork_order.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcWork_order.Controls.Add(Me.tblpWork_order)
        Me.gcWork_order.Location = New System.Drawing.Point(12, 131)
        Me.gcWork_order.Name = "gcWork_order"
        Me.gcWork_order.Size = New System.Drawing.Size(524, 184)
        Me.gcWork_order.TabIndex = 1
        Me.gcWork_order.Text = "Sammanställning"
        '
        'tblpWork_order
        '
        Me.tblpWork_order.ColumnCount = 4
        Me.tblpWork_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpWork_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpWork_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpWork_order.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpWork_order.Controls.Add(Me.lblWork_order_no_label, 0, 2)
        Me.tblpWork_order.Controls.Add(Me.lblPart_no_label, 0, 3)
        Me.tblpWork_order.Controls.Add(Me.lblPart_description_label, 0, 4)
        Me.tblpWork_order.Controls.Add(Me.lblPart_type_label, 2, 2)
        Me.tblpWork_order.Controls.Add(Me.lblStart_time_label, 2, 3)
        Me.tblpWork_order.Controls.Add(Me.lblWork_order_no, 1, 2)
        Me.tblpWork_order.Controls.Add(Me.lblPart_no, 1, 3)
        Me.tblpWork_order.Controls.Add(Me.lblPart_description, 1, 4)
        Me.tblpWork_order.Controls.Add(Me.lblPart_type, 3, 2)
        Me.tblpWork_order.Controls.Add(Me.lblStart_time, 3, 3)
        Me.tblpWork_order.Controls.Add(Me.lblStop_time_label, 2, 4)
        Me.tblpWork_order.Controls.Add(Me.lblStop_time, 3, 4)
        Me.tblpWork_order.Controls.Add(Me.lblTime_stamp_label, 0, 0)
        Me.tblpWork_order.Controls.Add(Me.lblMachine_label, 0, 1)
        Me.tblpWork_order.Controls.Add(Me.lblTime_stamp, 1, 0)
        Me.tblpWork_order.Controls.Add(Me.lblMachine, 1, 1)
        Me.tblpWork_order.Controls.Add(Me.lblEmployee_label, 2, 0)
        Me.tblpWork_order.Controls.Add(Me.lblActivity_label, 2, 1)
        Me.tblpWork_order.Controls.Add(Me.lblEmployee, 3, 0)
        Me.tblpWork_order.Controls.Add(Me.lblActivity, 3, 1)
        Me.tblpWork_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpWork_order.Location = New System.Drawing.Point(2, 23)
        Me.tblpWork_order.Name = "tblpWork_order"
        Me.tblpWork_order.RowCount = 6
        Me.tblpWork_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpWork_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpWork_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpWork_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpWork_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpWork_order.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpWork_order.Size = New System.Drawing.Size(520, 159)
        Me.tblpWork_order.TabIndex = 0
        '
        'lblWork_order_no_label
        '
        Me.lblWork_order_no_label.Appearance.Options.UseTextOptions = True
        Me.lblWork_order_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblWork_order_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no_label.Location = New System.Drawing.Point(3, 63)
        Me.lblWork_order_no_label.Name = "lblWork_order_no_label"
        Me.lblWork_order_no_label.Size = New System.Drawing.Size(94, 24)
        Me.lblWork_order_no_label.TabIndex = 0
        Me.lblWork_order_no_label.Text = "Tillverkningsorder:"
        '
        'lblPart_no_label
        '
        Me.lblPart_no_label.Appearance.Options.UseTextOptions = True
        Me.lblPart_no_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_no_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no_label.Location = New System.Drawing.Point(3, 93)
        Me.lblPart_no_label.Name = "lblPart_no_label"
        Me.lblPart_no_label.Size = New System.Drawing.Size(94, 24)
        Me.lblPart_no_label.TabIndex = 1
        Me.lblPart_no_label.Text = "Artikelnummer:"
        '
        'lblPart_description_label
        '
        Me.lblPart_description_label.Appearance.Options.UseTextOptions = True
        Me.lblPart_description_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_description_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description_label.Location = New System.Drawing.Point(3, 123)
        Me.lblPart_description_label.Name = "lblPart_description_label"
        Me.lblPart_description_label.Size = New System.Drawing.Size(94, 24)
        Me.lblPart_description_label.TabIndex = 2
        Me.lblPart_description_label.Text = "Artikelbeskrivning:"
        '
        'lblPart_type_label
        '
        Me.lblPart_type_label.Appearance.Options.UseTextOptions = True
        Me.lblPart_type_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPart_type_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type_label.Location = New System.Drawing.Point(263, 63)
        Me.lblPart_type_label.Name = "lblPart_type_label"
        Me.lblPart_type_label.Size = New System.Drawing.Size(94, 24)
        Me.lblPart_type_label.TabIndex = 3
        Me.lblPart_type_label.Text = "Artikeltyp:"
        '
        'lblStart_time_label
        '
        Me.lblStart_time_label.Appearance.Options.UseTextOptions = True
        Me.lblStart_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStart_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_time_label.Location = New System.Drawing.Point(263, 93)
        Me.lblStart_time_label.Name = "lblStart_time_label"
        Me.lblStart_time_label.Size = New System.Drawing.Size(94, 24)
        Me.lblStart_time_label.TabIndex = 4
        Me.lblStart_time_label.Text = "Starttid:"
        '
        'lblWork_order_no
        '
        Me.lblWork_order_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblWork_order_no.Location = New System.Drawing.Point(103, 63)
        Me.lblWork_order_no.Name = "lblWork_order_no"
        Me.lblWork_order_no.Size = New System.Drawing.Size(154, 24)
        Me.lblWork_order_no.TabIndex = 6
        '
        'lblPart_no
        '
        Me.lblPart_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_no.Location = New System.Drawing.Point(103, 93)
        Me.lblPart_no.Name = "lblPart_no"
        Me.lblPart_no.Size = New System.Drawing.Size(154, 24)
        Me.lblPart_no.TabIndex = 7
        '
        'lblPart_description
        '
        Me.lblPart_description.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_description.Location = New System.Drawing.Point(103, 123)
        Me.lblPart_description.Name = "lblPart_description"
        Me.lblPart_description.Size = New System.Drawing.Size(154, 24)
        Me.lblPart_description.TabIndex = 8
        '
        'lblPart_type
        '
        Me.lblPart_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPart_type.Location = New System.Drawing.Point(363, 63)
        Me.lblPart_type.Name = "lblPart_type"
        Me.lblPart_type.Size = New System.Drawing.Size(154, 24)
        Me.lblPart_type.TabIndex = 9
        '
        'lblStart_time
        '
        Me.lblStart_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStart_time.Location = New System.Drawing.Point(363, 93)
        Me.lblStart_time.Name = "lblStart_time"
        Me.lblStart_time.Size = New System.Drawing.Size(154, 24)
        Me.lblStart_time.TabIndex = 10
        '
        'lblStop_time_label
        '
        Me.lblStop_time_label.Appearance.Options.UseTextOptions = True
        Me.lblStop_time_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblStop_time_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_time_label.Location = New System.Drawing.Point(263, 123)
        Me.lblStop_time_label.Name = "lblStop_time_label"
        Me.lblStop_time_label.Size = New System.Drawing.Size(94, 24)
        Me.lblStop_time_label.TabIndex = 11
        Me.lblStop_time_label.Text = "Stoptid:"
        '
        'lblStop_time
        '
        Me.lblStop_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStop_time.Location = New System.Drawing.Point(363, 123)
        Me.lblStop_time.Name = "lblStop_time"
        Me.lblStop_time.Size = New System.Drawing.Size(154, 24)
        Me.lblStop_time.TabIndex = 12
        '
        'lblTime_stamp_label
        '
        Me.lblTime_stamp_label.Appearance.Options.UseTextOptions = True
        Me.lblTime_stamp_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTime_stamp_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_stamp_label.Location = New System.Drawing.Point(3, 3)
        Me.lblTime_stamp_label.Name = "lblTime_stamp_label"
        Me.lblTime_stamp_label.Size = New System.Drawing.Size(94, 24)
        Me.lblTime_stamp_label.TabIndex = 13
        Me.lblTime_stamp_label.Text = "Tidsstämpel:"
        '
        'lblMachine_label
        '
        Me.lblMachine_label.Appearance.Options.UseTextOptions = True
        Me.lblMachine_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblMachine_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine_label.Location = New System.Drawing.Point(3, 33)
        Me.lblMachine_label.Name = "lblMachine_label"
        Me.lblMachine_label.Size = New System.Drawing.Size(94, 24)
        Me.lblMachine_label.TabIndex = 14
        Me.lblMachine_label.Text = "Maskin:"
        '
        'lblTime_stamp
        '
        Me.lblTime_stamp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTime_stamp.Location = New System.Drawing.Point(103, 3)
        Me.lblTime_stamp.Name = "lblTime_stamp"
        Me.lblTime_stamp.Size = New System.Drawing.Size(154, 24)
        Me.lblTime_stamp.TabIndex = 15
        '
        'lblMachine
        '
        Me.lblMachine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMachine.Location = New System.Drawing.Point(103, 33)
        Me.lblMachine.Name = "lblMachine"
        Me.lblMachine.Size = New System.Drawing.Size(154, 24)
        Me.lblMachine.TabIndex = 16
        '
        'lblEmployee_label
        '
        Me.lblEmployee_label.Appearance.Options.UseTextOptions = True
        Me.lblEmployee_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblEmployee_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmployee_label.Location = New System.Drawing.Point(263, 3)
        Me.lblEmployee_label.Name = "lblEmployee_label"
        Me.lblEmployee_label.Size = New System.Drawing.Size(94, 24)
        Me.lblEmployee_label.TabIndex = 17
        Me.lblEmployee_label.Text = "Anställd:"
        '
        'lblActivity_label
        '
        Me.lblActivity_label.Appearance.Options.UseTextOptions = True
        Me.lblActivity_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblActivity_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActivity_label.Location = New System.Drawing.Point(263, 33)
        Me.lblActivity_label.Name = "lblActivity_label"
        Me.lblActivity_label.Size = New System.Drawing.Size(94, 24)
        Me.lblActivity_label.TabIndex = 18
        Me.lblActivity_label.Text = "Aktivitet:"
        '
        'lblEmployee
        '
        Me.lblEmployee.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmployee.Location = New System.Drawing.Point(363, 3)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(154, 24)
        Me.lblEmployee.TabIndex = 19
        '
        'lblActivity
        '
        Me.lblActivity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblActivity.Location = New System.Drawing.Point(363, 33)
        Me.lblActivity.Name = "lblActivity"
        Me.lblActivity.Size = New System.Drawing.Size(154, 24)
        Me.lblActivity.TabIndex = 20
        '
        'bgwLoad_machines
        '
        '
        'bgwLoad_activities
        '
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Enabled = False
        Me.btnCreate.Location = New System.Drawing.Point(461, 321)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 6
        Me.btnCreate.Text = "Skapa"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(12, 321)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Stäng"
        '
        'bgwLoad_work_order
        '
        '
        'frmAdd_from_warehouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 353)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.gcWork_order)
        Me.Controls.Add(Me.gcTube_settings)
        Me.IconOptions.Icon = CType(resources.GetObject("frmAdd_from_warehouse.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(550, 325)
        Me.Name = "frmAdd_from_warehouse"
        Me.Text = "Från lager"
        CType(Me.gcTube_settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTube_settings.ResumeLayout(False)
        Me.tblpTube_settings.ResumeLayout(False)
        Me.tblpTube_settings.PerformLayout()
        CType(Me.cbeMachine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTime_stamp.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deTime_stamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbeActivities.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcWork_order, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcWork_order.ResumeLayout(False)
        Me.tblpWork_order.ResumeLayout(False)
        Me.tblpWork_order.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcTube_settings As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpTube_settings As TableLayoutPanel
    Friend WithEvents lblTime_stamp_pipe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_pipe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmployee_pipe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbeMachine As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents teEmployee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSearch_work_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcWork_order As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tblpWork_order As TableLayoutPanel
    Friend WithEvents deTime_stamp As DevExpress.XtraEditors.DateEdit
    Friend WithEvents bgwLoad_machines As System.ComponentModel.BackgroundWorker
    Friend WithEvents cbeActivities As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblActivity_pipe As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bgwLoad_activities As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblWork_order_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_description_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_type_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStart_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWork_order_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_description As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPart_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStart_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_work_order As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblStop_time_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStop_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime_stamp_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime_stamp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMachine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmployee_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblActivity_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmployee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblActivity As DevExpress.XtraEditors.LabelControl
End Class
