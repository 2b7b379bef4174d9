<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmin_report_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmin_report_settings))
        Me.gvStop_statistic_group = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.picParts = New System.Windows.Forms.PictureBox()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.gpbHeader = New System.Windows.Forms.GroupBox()
        Me.TransitionManager1 = New DevExpress.Utils.Animation.TransitionManager(Me.components)
        Me.gcReport_settings = New DevExpress.XtraGrid.GridControl()
        Me.gvReport_settings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtUser = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtFile_name = New DevExpress.XtraEditors.TextEdit()
        Me.txtFolder = New DevExpress.XtraEditors.TextEdit()
        Me.ceAvailable_for_all = New DevExpress.XtraEditors.CheckEdit()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrinter = New DevExpress.XtraEditors.LabelControl()
        Me.lblAvailable_for_all = New DevExpress.XtraEditors.LabelControl()
        Me.lblCopies = New DevExpress.XtraEditors.LabelControl()
        Me.lblFolder = New DevExpress.XtraEditors.LabelControl()
        Me.lblFile_name = New DevExpress.XtraEditors.LabelControl()
        Me.seCopies = New DevExpress.XtraEditors.SpinEdit()
        Me.cmbSchedule_type = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblSchedule_type = New DevExpress.XtraEditors.LabelControl()
        Me.lblSchedule_time = New DevExpress.XtraEditors.LabelControl()
        Me.txtSetting_name = New DevExpress.XtraEditors.TextEdit()
        Me.lblSetting_name = New DevExpress.XtraEditors.LabelControl()
        Me.ceQuick_report = New DevExpress.XtraEditors.CheckEdit()
        Me.lblQuick_report = New DevExpress.XtraEditors.LabelControl()
        Me.teSchedule_time = New DevExpress.XtraEditors.TimeEdit()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSave_to_archive = New DevExpress.XtraEditors.LabelControl()
        Me.ceSave_to_archive = New DevExpress.XtraEditors.CheckEdit()
        Me.seSave_to_archive_days = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSave_to_archive_days = New DevExpress.XtraEditors.LabelControl()
        Me.lblTo_printer = New DevExpress.XtraEditors.LabelControl()
        Me.ceTo_printer = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOwn_data = New DevExpress.XtraEditors.LabelControl()
        Me.ceOwn_data = New DevExpress.XtraEditors.CheckEdit()
        Me.lblIn_etouch = New DevExpress.XtraEditors.LabelControl()
        Me.ceIn_etouch = New DevExpress.XtraEditors.CheckEdit()
        Me.lblMessage_group = New DevExpress.XtraEditors.LabelControl()
        Me.cmbMessage_group = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPrinter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSelectFolder = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraFolderBrowserDialog1 = New DevExpress.XtraEditors.XtraFolderBrowserDialog(Me.components)
        Me.teNext_report_will_run = New DevExpress.XtraEditors.TimeEdit()
        Me.lblNext_report_will_run = New System.Windows.Forms.Label()
        CType(Me.gvStop_statistic_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHeader.SuspendLayout()
        CType(Me.gcReport_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvReport_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFile_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceAvailable_for_all.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seCopies.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSchedule_type.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetting_name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceQuick_report.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teSchedule_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceSave_to_archive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seSave_to_archive_days.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceTo_printer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceOwn_data.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceIn_etouch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbMessage_group.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPrinter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNext_report_will_run.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvStop_statistic_group
        '
        Me.gvStop_statistic_group.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvStop_statistic_group.Appearance.OddRow.Options.UseBackColor = True
        Me.gvStop_statistic_group.Name = "gvStop_statistic_group"
        Me.gvStop_statistic_group.OptionsBehavior.Editable = False
        Me.gvStop_statistic_group.OptionsView.EnableAppearanceOddRow = True
        Me.gvStop_statistic_group.OptionsView.ShowGroupPanel = False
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
        Me.lblHeader.Text = "Report settings"
        '
        'gpbHeader
        '
        Me.gpbHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbHeader.BackColor = System.Drawing.Color.Transparent
        Me.gpbHeader.Controls.Add(Me.picParts)
        Me.gpbHeader.Controls.Add(Me.lblHeader)
        Me.gpbHeader.Location = New System.Drawing.Point(4, 3)
        Me.gpbHeader.Name = "gpbHeader"
        Me.gpbHeader.Size = New System.Drawing.Size(839, 41)
        Me.gpbHeader.TabIndex = 225
        Me.gpbHeader.TabStop = False
        '
        'gcReport_settings
        '
        Me.gcReport_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcReport_settings.Location = New System.Drawing.Point(3, 264)
        Me.gcReport_settings.MainView = Me.gvReport_settings
        Me.gcReport_settings.Name = "gcReport_settings"
        Me.gcReport_settings.Size = New System.Drawing.Size(839, 325)
        Me.gcReport_settings.TabIndex = 19
        Me.gcReport_settings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvReport_settings})
        '
        'gvReport_settings
        '
        Me.gvReport_settings.GridControl = Me.gcReport_settings
        Me.gvReport_settings.Name = "gvReport_settings"
        Me.gvReport_settings.OptionsBehavior.Editable = False
        Me.gvReport_settings.OptionsLayout.StoreAllOptions = True
        Me.gvReport_settings.OptionsLayout.StoreAppearance = True
        Me.gvReport_settings.OptionsLayout.StoreFormatRules = True
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(123, 86)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Properties.MaxLength = 50
        Me.txtUser.Size = New System.Drawing.Size(253, 20)
        Me.txtUser.TabIndex = 1
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(9, 89)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(22, 13)
        Me.lblUser.TabIndex = 228
        Me.lblUser.Text = "User"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Location = New System.Drawing.Point(768, 595)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 23
        Me.btnUpdate.Text = "Update"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(606, 595)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 21
        Me.btnDelete.Text = "Delete"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Location = New System.Drawing.Point(687, 595)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 23)
        Me.btnEdit.TabIndex = 22
        Me.btnEdit.Text = "Edit"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(123, 112)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.MaxLength = 4000
        Me.txtEmail.Size = New System.Drawing.Size(253, 20)
        Me.txtEmail.TabIndex = 2
        '
        'txtFile_name
        '
        Me.txtFile_name.Location = New System.Drawing.Point(570, 60)
        Me.txtFile_name.Name = "txtFile_name"
        Me.txtFile_name.Properties.MaxLength = 50
        Me.txtFile_name.Size = New System.Drawing.Size(253, 20)
        Me.txtFile_name.TabIndex = 9
        '
        'txtFolder
        '
        Me.txtFolder.Location = New System.Drawing.Point(123, 235)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.Properties.MaxLength = 100
        Me.txtFolder.Size = New System.Drawing.Size(253, 20)
        Me.txtFolder.TabIndex = 7
        '
        'ceAvailable_for_all
        '
        Me.ceAvailable_for_all.Location = New System.Drawing.Point(713, 135)
        Me.ceAvailable_for_all.Name = "ceAvailable_for_all"
        Me.ceAvailable_for_all.Properties.Caption = ""
        Me.ceAvailable_for_all.Size = New System.Drawing.Size(16, 20)
        Me.ceAvailable_for_all.TabIndex = 13
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(9, 115)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(65, 13)
        Me.lblEmail.TabIndex = 238
        Me.lblEmail.Text = "Email address"
        '
        'lblPrinter
        '
        Me.lblPrinter.Location = New System.Drawing.Point(9, 186)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(32, 13)
        Me.lblPrinter.TabIndex = 239
        Me.lblPrinter.Text = "Printer"
        '
        'lblAvailable_for_all
        '
        Me.lblAvailable_for_all.Location = New System.Drawing.Point(606, 138)
        Me.lblAvailable_for_all.Name = "lblAvailable_for_all"
        Me.lblAvailable_for_all.Size = New System.Drawing.Size(73, 13)
        Me.lblAvailable_for_all.TabIndex = 240
        Me.lblAvailable_for_all.Text = "Available for all"
        '
        'lblCopies
        '
        Me.lblCopies.Location = New System.Drawing.Point(9, 212)
        Me.lblCopies.Name = "lblCopies"
        Me.lblCopies.Size = New System.Drawing.Size(32, 13)
        Me.lblCopies.TabIndex = 241
        Me.lblCopies.Text = "Copies"
        '
        'lblFolder
        '
        Me.lblFolder.Location = New System.Drawing.Point(9, 238)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(30, 13)
        Me.lblFolder.TabIndex = 242
        Me.lblFolder.Text = "Folder"
        '
        'lblFile_name
        '
        Me.lblFile_name.Location = New System.Drawing.Point(450, 63)
        Me.lblFile_name.Name = "lblFile_name"
        Me.lblFile_name.Size = New System.Drawing.Size(45, 13)
        Me.lblFile_name.TabIndex = 243
        Me.lblFile_name.Text = "File name"
        '
        'seCopies
        '
        Me.seCopies.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.seCopies.Location = New System.Drawing.Point(123, 209)
        Me.seCopies.Name = "seCopies"
        Me.seCopies.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seCopies.Properties.Mask.EditMask = "N00"
        Me.seCopies.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.seCopies.Size = New System.Drawing.Size(253, 20)
        Me.seCopies.TabIndex = 6
        '
        'cmbSchedule_type
        '
        Me.cmbSchedule_type.Location = New System.Drawing.Point(570, 86)
        Me.cmbSchedule_type.Name = "cmbSchedule_type"
        Me.cmbSchedule_type.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSchedule_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSchedule_type.Size = New System.Drawing.Size(253, 20)
        Me.cmbSchedule_type.TabIndex = 10
        '
        'lblSchedule_type
        '
        Me.lblSchedule_type.Location = New System.Drawing.Point(450, 89)
        Me.lblSchedule_type.Name = "lblSchedule_type"
        Me.lblSchedule_type.Size = New System.Drawing.Size(68, 13)
        Me.lblSchedule_type.TabIndex = 246
        Me.lblSchedule_type.Text = "Schedule type"
        '
        'lblSchedule_time
        '
        Me.lblSchedule_time.Location = New System.Drawing.Point(450, 115)
        Me.lblSchedule_time.Name = "lblSchedule_time"
        Me.lblSchedule_time.Size = New System.Drawing.Size(66, 13)
        Me.lblSchedule_time.TabIndex = 248
        Me.lblSchedule_time.Text = "Schedule time"
        '
        'txtSetting_name
        '
        Me.txtSetting_name.Location = New System.Drawing.Point(123, 60)
        Me.txtSetting_name.Name = "txtSetting_name"
        Me.txtSetting_name.Properties.MaxLength = 50
        Me.txtSetting_name.Size = New System.Drawing.Size(253, 20)
        Me.txtSetting_name.TabIndex = 0
        '
        'lblSetting_name
        '
        Me.lblSetting_name.Location = New System.Drawing.Point(9, 63)
        Me.lblSetting_name.Name = "lblSetting_name"
        Me.lblSetting_name.Size = New System.Drawing.Size(63, 13)
        Me.lblSetting_name.TabIndex = 250
        Me.lblSetting_name.Text = "Setting name"
        '
        'ceQuick_report
        '
        Me.ceQuick_report.Location = New System.Drawing.Point(570, 138)
        Me.ceQuick_report.Name = "ceQuick_report"
        Me.ceQuick_report.Properties.Caption = ""
        Me.ceQuick_report.Size = New System.Drawing.Size(16, 20)
        Me.ceQuick_report.TabIndex = 12
        '
        'lblQuick_report
        '
        Me.lblQuick_report.Location = New System.Drawing.Point(450, 141)
        Me.lblQuick_report.Name = "lblQuick_report"
        Me.lblQuick_report.Size = New System.Drawing.Size(59, 13)
        Me.lblQuick_report.TabIndex = 252
        Me.lblQuick_report.Text = "Quick report"
        '
        'teSchedule_time
        '
        Me.teSchedule_time.EditValue = New Date(2020, 1, 9, 0, 0, 0, 0)
        Me.teSchedule_time.Location = New System.Drawing.Point(570, 112)
        Me.teSchedule_time.Name = "teSchedule_time"
        Me.teSchedule_time.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teSchedule_time.Size = New System.Drawing.Size(253, 20)
        Me.teSchedule_time.TabIndex = 11
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Location = New System.Drawing.Point(525, 595)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(75, 23)
        Me.btnSend.TabIndex = 20
        Me.btnSend.Text = "Send again"
        '
        'lblSave_to_archive
        '
        Me.lblSave_to_archive.Location = New System.Drawing.Point(450, 189)
        Me.lblSave_to_archive.Name = "lblSave_to_archive"
        Me.lblSave_to_archive.Size = New System.Drawing.Size(74, 13)
        Me.lblSave_to_archive.TabIndex = 254
        Me.lblSave_to_archive.Text = "save to archive"
        '
        'ceSave_to_archive
        '
        Me.ceSave_to_archive.Location = New System.Drawing.Point(570, 186)
        Me.ceSave_to_archive.Name = "ceSave_to_archive"
        Me.ceSave_to_archive.Properties.Caption = ""
        Me.ceSave_to_archive.Size = New System.Drawing.Size(16, 20)
        Me.ceSave_to_archive.TabIndex = 16
        '
        'seSave_to_archive_days
        '
        Me.seSave_to_archive_days.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seSave_to_archive_days.Location = New System.Drawing.Point(570, 208)
        Me.seSave_to_archive_days.Name = "seSave_to_archive_days"
        Me.seSave_to_archive_days.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.seSave_to_archive_days.Properties.MaskSettings.Set("mask", "N00")
        Me.seSave_to_archive_days.Properties.MaxValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.seSave_to_archive_days.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seSave_to_archive_days.Size = New System.Drawing.Size(99, 20)
        Me.seSave_to_archive_days.TabIndex = 17
        '
        'lblSave_to_archive_days
        '
        Me.lblSave_to_archive_days.Location = New System.Drawing.Point(450, 215)
        Me.lblSave_to_archive_days.Name = "lblSave_to_archive_days"
        Me.lblSave_to_archive_days.Size = New System.Drawing.Size(61, 13)
        Me.lblSave_to_archive_days.TabIndex = 256
        Me.lblSave_to_archive_days.Text = "archive days"
        '
        'lblTo_printer
        '
        Me.lblTo_printer.Location = New System.Drawing.Point(9, 164)
        Me.lblTo_printer.Name = "lblTo_printer"
        Me.lblTo_printer.Size = New System.Drawing.Size(45, 13)
        Me.lblTo_printer.TabIndex = 258
        Me.lblTo_printer.Text = "to printer"
        '
        'ceTo_printer
        '
        Me.ceTo_printer.Location = New System.Drawing.Point(123, 161)
        Me.ceTo_printer.Name = "ceTo_printer"
        Me.ceTo_printer.Properties.Caption = ""
        Me.ceTo_printer.Size = New System.Drawing.Size(20, 20)
        Me.ceTo_printer.TabIndex = 4
        '
        'lblOwn_data
        '
        Me.lblOwn_data.Location = New System.Drawing.Point(606, 164)
        Me.lblOwn_data.Name = "lblOwn_data"
        Me.lblOwn_data.Size = New System.Drawing.Size(45, 13)
        Me.lblOwn_data.TabIndex = 260
        Me.lblOwn_data.Text = "own data"
        '
        'ceOwn_data
        '
        Me.ceOwn_data.Location = New System.Drawing.Point(713, 161)
        Me.ceOwn_data.Name = "ceOwn_data"
        Me.ceOwn_data.Properties.Caption = ""
        Me.ceOwn_data.Size = New System.Drawing.Size(16, 20)
        Me.ceOwn_data.TabIndex = 15
        '
        'lblIn_etouch
        '
        Me.lblIn_etouch.Location = New System.Drawing.Point(452, 163)
        Me.lblIn_etouch.Name = "lblIn_etouch"
        Me.lblIn_etouch.Size = New System.Drawing.Size(44, 13)
        Me.lblIn_etouch.TabIndex = 262
        Me.lblIn_etouch.Text = "in etouch"
        '
        'ceIn_etouch
        '
        Me.ceIn_etouch.Location = New System.Drawing.Point(570, 160)
        Me.ceIn_etouch.Name = "ceIn_etouch"
        Me.ceIn_etouch.Properties.Caption = ""
        Me.ceIn_etouch.Size = New System.Drawing.Size(16, 20)
        Me.ceIn_etouch.TabIndex = 14
        '
        'lblMessage_group
        '
        Me.lblMessage_group.Location = New System.Drawing.Point(9, 141)
        Me.lblMessage_group.Name = "lblMessage_group"
        Me.lblMessage_group.Size = New System.Drawing.Size(73, 13)
        Me.lblMessage_group.TabIndex = 264
        Me.lblMessage_group.Text = "message group"
        '
        'cmbMessage_group
        '
        Me.cmbMessage_group.Location = New System.Drawing.Point(123, 138)
        Me.cmbMessage_group.Name = "cmbMessage_group"
        Me.cmbMessage_group.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMessage_group.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMessage_group.Size = New System.Drawing.Size(253, 20)
        Me.cmbMessage_group.TabIndex = 3
        '
        'cmbPrinter
        '
        Me.cmbPrinter.Location = New System.Drawing.Point(123, 183)
        Me.cmbPrinter.Name = "cmbPrinter"
        Me.cmbPrinter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPrinter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPrinter.Size = New System.Drawing.Size(253, 20)
        Me.cmbPrinter.TabIndex = 5
        '
        'btnSelectFolder
        '
        Me.btnSelectFolder.Location = New System.Drawing.Point(382, 233)
        Me.btnSelectFolder.Name = "btnSelectFolder"
        Me.btnSelectFolder.Size = New System.Drawing.Size(51, 23)
        Me.btnSelectFolder.TabIndex = 8
        Me.btnSelectFolder.Text = "...."
        '
        'XtraFolderBrowserDialog1
        '
        Me.XtraFolderBrowserDialog1.SelectedPath = "XtraFolderBrowserDialog1"
        '
        'teNext_report_will_run
        '
        Me.teNext_report_will_run.EditValue = New Date(2022, 11, 1, 0, 0, 0, 0)
        Me.teNext_report_will_run.Location = New System.Drawing.Point(569, 235)
        Me.teNext_report_will_run.Name = "teNext_report_will_run"
        Me.teNext_report_will_run.Properties.BeepOnError = False
        Me.teNext_report_will_run.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.teNext_report_will_run.Properties.MaskSettings.Set("mask", "G")
        Me.teNext_report_will_run.Size = New System.Drawing.Size(254, 20)
        Me.teNext_report_will_run.TabIndex = 18
        '
        'lblNext_report_will_run
        '
        Me.lblNext_report_will_run.AutoSize = True
        Me.lblNext_report_will_run.Location = New System.Drawing.Point(449, 238)
        Me.lblNext_report_will_run.Name = "lblNext_report_will_run"
        Me.lblNext_report_will_run.Size = New System.Drawing.Size(81, 13)
        Me.lblNext_report_will_run.TabIndex = 269
        Me.lblNext_report_will_run.Text = "next report run"
        '
        'ucAdmin_report_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblNext_report_will_run)
        Me.Controls.Add(Me.teNext_report_will_run)
        Me.Controls.Add(Me.btnSelectFolder)
        Me.Controls.Add(Me.cmbPrinter)
        Me.Controls.Add(Me.lblMessage_group)
        Me.Controls.Add(Me.cmbMessage_group)
        Me.Controls.Add(Me.lblIn_etouch)
        Me.Controls.Add(Me.ceIn_etouch)
        Me.Controls.Add(Me.lblOwn_data)
        Me.Controls.Add(Me.ceOwn_data)
        Me.Controls.Add(Me.lblTo_printer)
        Me.Controls.Add(Me.ceTo_printer)
        Me.Controls.Add(Me.seSave_to_archive_days)
        Me.Controls.Add(Me.lblSave_to_archive_days)
        Me.Controls.Add(Me.lblSave_to_archive)
        Me.Controls.Add(Me.ceSave_to_archive)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.teSchedule_time)
        Me.Controls.Add(Me.lblQuick_report)
        Me.Controls.Add(Me.ceQuick_report)
        Me.Controls.Add(Me.lblSetting_name)
        Me.Controls.Add(Me.txtSetting_name)
        Me.Controls.Add(Me.lblSchedule_time)
        Me.Controls.Add(Me.lblSchedule_type)
        Me.Controls.Add(Me.cmbSchedule_type)
        Me.Controls.Add(Me.seCopies)
        Me.Controls.Add(Me.lblFile_name)
        Me.Controls.Add(Me.lblFolder)
        Me.Controls.Add(Me.lblCopies)
        Me.Controls.Add(Me.lblAvailable_for_all)
        Me.Controls.Add(Me.lblPrinter)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.ceAvailable_for_all)
        Me.Controls.Add(Me.txtFolder)
        Me.Controls.Add(Me.txtFile_name)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.gcReport_settings)
        Me.Controls.Add(Me.gpbHeader)
        Me.Name = "ucAdmin_report_settings"
        Me.Size = New System.Drawing.Size(847, 621)
        CType(Me.gvStop_statistic_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picParts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHeader.ResumeLayout(False)
        CType(Me.gcReport_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvReport_settings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFile_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceAvailable_for_all.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seCopies.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSchedule_type.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetting_name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceQuick_report.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teSchedule_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceSave_to_archive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seSave_to_archive_days.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceTo_printer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceOwn_data.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceIn_etouch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbMessage_group.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPrinter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNext_report_will_run.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gvStop_statistic_group As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents picParts As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents gpbHeader As System.Windows.Forms.GroupBox
    Friend WithEvents TransitionManager1 As DevExpress.Utils.Animation.TransitionManager
    Friend WithEvents gcReport_settings As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvReport_settings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFile_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ceAvailable_for_all As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrinter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAvailable_for_all As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCopies As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFolder As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFile_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seCopies As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmbSchedule_type As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSchedule_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSchedule_time As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSetting_name As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSetting_name As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceQuick_report As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblQuick_report As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teSchedule_time As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSave_to_archive As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceSave_to_archive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents seSave_to_archive_days As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblSave_to_archive_days As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTo_printer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceTo_printer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblOwn_data As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceOwn_data As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblIn_etouch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ceIn_etouch As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblMessage_group As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbMessage_group As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPrinter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnSelectFolder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraFolderBrowserDialog1 As DevExpress.XtraEditors.XtraFolderBrowserDialog
    Friend WithEvents teNext_report_will_run As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents lblNext_report_will_run As System.Windows.Forms.Label
End Class
