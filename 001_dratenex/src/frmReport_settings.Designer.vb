<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport_settings
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport_settings))
        Me.lbxStored_settings = New System.Windows.Forms.ListBox()
        Me.tbxSelected_name = New System.Windows.Forms.TextBox()
        Me.btnLoad_report_settings = New System.Windows.Forms.Button()
        Me.btnSave_report_settings = New System.Windows.Forms.Button()
        Me.btnCancel_report_settings = New System.Windows.Forms.Button()
        Me.cbxSchedule = New System.Windows.Forms.ComboBox()
        Me.dtpTime_picker = New System.Windows.Forms.DateTimePicker()
        Me.tbxEmail = New System.Windows.Forms.TextBox()
        Me.btnUpdate_report_settings = New System.Windows.Forms.Button()
        Me.btnRemove_report_settings = New System.Windows.Forms.Button()
        Me.lblSetting_name = New System.Windows.Forms.Label()
        Me.lblSchedule_type = New System.Windows.Forms.Label()
        Me.lblEmail = New System.Windows.Forms.Label()
        Me.lblSchedule_time = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.tmrInactivity_timer = New System.Windows.Forms.Timer(Me.components)
        Me.txtFile_name = New System.Windows.Forms.TextBox()
        Me.lblFile_name = New System.Windows.Forms.Label()
        Me.btnAddress = New System.Windows.Forms.Button()
        Me.fbdFolder_browser = New System.Windows.Forms.FolderBrowserDialog()
        Me.lblFolder = New System.Windows.Forms.Label()
        Me.txtFolder = New System.Windows.Forms.TextBox()
        Me.btnPDF = New System.Windows.Forms.Button()
        Me.lblTo_printer = New System.Windows.Forms.Label()
        Me.lblPrint_pages = New System.Windows.Forms.Label()
        Me.lblPrinter = New System.Windows.Forms.Label()
        Me.cbxTo_printer = New System.Windows.Forms.CheckBox()
        Me.nudPrint_pages = New System.Windows.Forms.NumericUpDown()
        Me.cbxPrinter = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.seFile_archive_timer = New System.Windows.Forms.NumericUpDown()
        Me.cbFile_archive = New System.Windows.Forms.CheckBox()
        Me.lblFile_archive_timer = New System.Windows.Forms.Label()
        Me.lblFile_archive = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbxAvailable_for_all = New System.Windows.Forms.CheckBox()
        Me.cbxInEtouch = New System.Windows.Forms.CheckBox()
        Me.lblInEtouch = New DevExpress.XtraEditors.LabelControl()
        Me.lblFor_all = New DevExpress.XtraEditors.LabelControl()
        Me.cbxQuick_report = New System.Windows.Forms.CheckBox()
        Me.lblQuick_report = New System.Windows.Forms.Label()
        Me.lblUse_custom_xml = New System.Windows.Forms.Label()
        Me.cbxUse_custom_xml = New System.Windows.Forms.CheckBox()
        Me.cmbMessage_group = New System.Windows.Forms.ComboBox()
        Me.lblReport_settings_message_group = New System.Windows.Forms.Label()
        CType(Me.nudPrint_pages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.seFile_archive_timer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbxStored_settings
        '
        Me.lbxStored_settings.FormattingEnabled = True
        Me.lbxStored_settings.Location = New System.Drawing.Point(12, 12)
        Me.lbxStored_settings.Name = "lbxStored_settings"
        Me.lbxStored_settings.Size = New System.Drawing.Size(416, 134)
        Me.lbxStored_settings.TabIndex = 0
        '
        'tbxSelected_name
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbxSelected_name, 3)
        Me.tbxSelected_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxSelected_name.Location = New System.Drawing.Point(103, 3)
        Me.tbxSelected_name.Name = "tbxSelected_name"
        Me.tbxSelected_name.Size = New System.Drawing.Size(313, 21)
        Me.tbxSelected_name.TabIndex = 0
        '
        'btnLoad_report_settings
        '
        Me.btnLoad_report_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnLoad_report_settings.Location = New System.Drawing.Point(422, 213)
        Me.btnLoad_report_settings.Name = "btnLoad_report_settings"
        Me.btnLoad_report_settings.Size = New System.Drawing.Size(69, 24)
        Me.btnLoad_report_settings.TabIndex = 8
        Me.btnLoad_report_settings.Text = "Ladda"
        Me.btnLoad_report_settings.UseVisualStyleBackColor = True
        '
        'btnSave_report_settings
        '
        Me.btnSave_report_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSave_report_settings.Location = New System.Drawing.Point(422, 183)
        Me.btnSave_report_settings.Name = "btnSave_report_settings"
        Me.btnSave_report_settings.Size = New System.Drawing.Size(69, 24)
        Me.btnSave_report_settings.TabIndex = 7
        Me.btnSave_report_settings.Text = "Spara ny"
        Me.btnSave_report_settings.UseVisualStyleBackColor = True
        '
        'btnCancel_report_settings
        '
        Me.btnCancel_report_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel_report_settings.Location = New System.Drawing.Point(422, 243)
        Me.btnCancel_report_settings.Name = "btnCancel_report_settings"
        Me.btnCancel_report_settings.Size = New System.Drawing.Size(69, 24)
        Me.btnCancel_report_settings.TabIndex = 9
        Me.btnCancel_report_settings.Text = "Avbryt"
        Me.btnCancel_report_settings.UseVisualStyleBackColor = True
        '
        'cbxSchedule
        '
        Me.cbxSchedule.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbxSchedule.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbxSchedule, 2)
        Me.cbxSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSchedule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSchedule.FormattingEnabled = True
        Me.cbxSchedule.Location = New System.Drawing.Point(103, 33)
        Me.cbxSchedule.Name = "cbxSchedule"
        Me.cbxSchedule.Size = New System.Drawing.Size(238, 21)
        Me.cbxSchedule.TabIndex = 1
        Me.cbxSchedule.Visible = False
        '
        'dtpTime_picker
        '
        Me.dtpTime_picker.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpTime_picker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpTime_picker.Location = New System.Drawing.Point(422, 33)
        Me.dtpTime_picker.Name = "dtpTime_picker"
        Me.dtpTime_picker.ShowUpDown = True
        Me.dtpTime_picker.Size = New System.Drawing.Size(69, 21)
        Me.dtpTime_picker.TabIndex = 2
        Me.dtpTime_picker.Visible = False
        '
        'tbxEmail
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbxEmail, 3)
        Me.tbxEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbxEmail.Location = New System.Drawing.Point(103, 63)
        Me.tbxEmail.Name = "tbxEmail"
        Me.tbxEmail.Size = New System.Drawing.Size(313, 21)
        Me.tbxEmail.TabIndex = 3
        Me.tbxEmail.Visible = False
        '
        'btnUpdate_report_settings
        '
        Me.btnUpdate_report_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate_report_settings.Enabled = False
        Me.btnUpdate_report_settings.Location = New System.Drawing.Point(422, 153)
        Me.btnUpdate_report_settings.Name = "btnUpdate_report_settings"
        Me.btnUpdate_report_settings.Size = New System.Drawing.Size(69, 24)
        Me.btnUpdate_report_settings.TabIndex = 6
        Me.btnUpdate_report_settings.Text = "Uppdatera"
        Me.btnUpdate_report_settings.UseVisualStyleBackColor = True
        '
        'btnRemove_report_settings
        '
        Me.btnRemove_report_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove_report_settings.Location = New System.Drawing.Point(422, 123)
        Me.btnRemove_report_settings.Name = "btnRemove_report_settings"
        Me.btnRemove_report_settings.Size = New System.Drawing.Size(69, 24)
        Me.btnRemove_report_settings.TabIndex = 5
        Me.btnRemove_report_settings.Text = "Ta bort"
        Me.btnRemove_report_settings.UseVisualStyleBackColor = True
        '
        'lblSetting_name
        '
        Me.lblSetting_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSetting_name.Location = New System.Drawing.Point(3, 0)
        Me.lblSetting_name.Name = "lblSetting_name"
        Me.lblSetting_name.Size = New System.Drawing.Size(94, 30)
        Me.lblSetting_name.TabIndex = 10
        Me.lblSetting_name.Text = "Namn:"
        Me.lblSetting_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSchedule_type
        '
        Me.lblSchedule_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSchedule_type.Location = New System.Drawing.Point(3, 30)
        Me.lblSchedule_type.Name = "lblSchedule_type"
        Me.lblSchedule_type.Size = New System.Drawing.Size(94, 30)
        Me.lblSchedule_type.TabIndex = 11
        Me.lblSchedule_type.Text = "Schemaläggning:"
        Me.lblSchedule_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSchedule_type.Visible = False
        '
        'lblEmail
        '
        Me.lblEmail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmail.Location = New System.Drawing.Point(3, 60)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(94, 30)
        Me.lblEmail.TabIndex = 12
        Me.lblEmail.Text = "E-mail:"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblEmail.Visible = False
        '
        'lblSchedule_time
        '
        Me.lblSchedule_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSchedule_time.Location = New System.Drawing.Point(347, 30)
        Me.lblSchedule_time.Name = "lblSchedule_time"
        Me.lblSchedule_time.Size = New System.Drawing.Size(69, 30)
        Me.lblSchedule_time.TabIndex = 13
        Me.lblSchedule_time.Text = "Klockslag:"
        Me.lblSchedule_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSchedule_time.Visible = False
        '
        'btnClear
        '
        Me.btnClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear.Location = New System.Drawing.Point(422, 93)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(69, 24)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Rensa"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'tmrInactivity_timer
        '
        Me.tmrInactivity_timer.Interval = 1000
        '
        'txtFile_name
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtFile_name, 2)
        Me.txtFile_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFile_name.Location = New System.Drawing.Point(103, 183)
        Me.txtFile_name.Name = "txtFile_name"
        Me.txtFile_name.Size = New System.Drawing.Size(238, 21)
        Me.txtFile_name.TabIndex = 19
        '
        'lblFile_name
        '
        Me.lblFile_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFile_name.Location = New System.Drawing.Point(3, 180)
        Me.lblFile_name.Name = "lblFile_name"
        Me.lblFile_name.Size = New System.Drawing.Size(94, 30)
        Me.lblFile_name.TabIndex = 20
        Me.lblFile_name.Text = "Filnamn"
        Me.lblFile_name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAddress
        '
        Me.btnAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAddress.Location = New System.Drawing.Point(347, 153)
        Me.btnAddress.Name = "btnAddress"
        Me.btnAddress.Size = New System.Drawing.Size(69, 24)
        Me.btnAddress.TabIndex = 21
        Me.btnAddress.Text = "Address"
        Me.btnAddress.UseVisualStyleBackColor = True
        '
        'lblFolder
        '
        Me.lblFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFolder.Location = New System.Drawing.Point(3, 150)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(94, 30)
        Me.lblFolder.TabIndex = 22
        Me.lblFolder.Text = "location"
        Me.lblFolder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFolder
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtFolder, 2)
        Me.txtFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFolder.Location = New System.Drawing.Point(103, 153)
        Me.txtFolder.Name = "txtFolder"
        Me.txtFolder.Size = New System.Drawing.Size(238, 21)
        Me.txtFolder.TabIndex = 23
        '
        'btnPDF
        '
        Me.btnPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPDF.Location = New System.Drawing.Point(347, 183)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(69, 24)
        Me.btnPDF.TabIndex = 24
        Me.btnPDF.Text = ".pdf"
        Me.btnPDF.UseVisualStyleBackColor = True
        '
        'lblTo_printer
        '
        Me.lblTo_printer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTo_printer.Location = New System.Drawing.Point(3, 210)
        Me.lblTo_printer.Name = "lblTo_printer"
        Me.lblTo_printer.Size = New System.Drawing.Size(94, 30)
        Me.lblTo_printer.TabIndex = 25
        Me.lblTo_printer.Text = "Till skrivare:"
        Me.lblTo_printer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrint_pages
        '
        Me.lblPrint_pages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrint_pages.Location = New System.Drawing.Point(225, 210)
        Me.lblPrint_pages.Name = "lblPrint_pages"
        Me.lblPrint_pages.Size = New System.Drawing.Size(116, 30)
        Me.lblPrint_pages.TabIndex = 26
        Me.lblPrint_pages.Text = "Pages:"
        Me.lblPrint_pages.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPrinter
        '
        Me.lblPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrinter.Location = New System.Drawing.Point(3, 240)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(94, 30)
        Me.lblPrinter.TabIndex = 27
        Me.lblPrinter.Text = "Printer:"
        Me.lblPrinter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxTo_printer
        '
        Me.cbxTo_printer.AutoSize = True
        Me.cbxTo_printer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTo_printer.Location = New System.Drawing.Point(103, 213)
        Me.cbxTo_printer.Name = "cbxTo_printer"
        Me.cbxTo_printer.Size = New System.Drawing.Size(116, 24)
        Me.cbxTo_printer.TabIndex = 28
        Me.cbxTo_printer.UseVisualStyleBackColor = True
        '
        'nudPrint_pages
        '
        Me.nudPrint_pages.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudPrint_pages.Enabled = False
        Me.nudPrint_pages.Location = New System.Drawing.Point(347, 213)
        Me.nudPrint_pages.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nudPrint_pages.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPrint_pages.Name = "nudPrint_pages"
        Me.nudPrint_pages.Size = New System.Drawing.Size(69, 21)
        Me.nudPrint_pages.TabIndex = 29
        Me.nudPrint_pages.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbxPrinter
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbxPrinter, 3)
        Me.cbxPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPrinter.Enabled = False
        Me.cbxPrinter.FormattingEnabled = True
        Me.cbxPrinter.Location = New System.Drawing.Point(103, 243)
        Me.cbxPrinter.Name = "cbxPrinter"
        Me.cbxPrinter.Size = New System.Drawing.Size(313, 21)
        Me.cbxPrinter.TabIndex = 30
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.seFile_archive_timer, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.cbFile_archive, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFile_archive_timer, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFile_archive, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSetting_name, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmbMessage_group, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPDF, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRemove_report_settings, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxPrinter, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUpdate_report_settings, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSchedule_type, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSave_report_settings, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel_report_settings, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnLoad_report_settings, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.nudPrint_pages, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEmail, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPrint_pages, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxTo_printer, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPrinter, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFolder, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAddress, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFolder, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFile_name, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTo_printer, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxSchedule, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxEmail, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFile_name, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.tbxSelected_name, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblReport_settings_message_group, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSchedule_time, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpTime_picker, 3, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 152)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(494, 305)
        Me.TableLayoutPanel1.TabIndex = 31
        '
        'seFile_archive_timer
        '
        Me.seFile_archive_timer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.seFile_archive_timer.Enabled = False
        Me.seFile_archive_timer.Location = New System.Drawing.Point(347, 273)
        Me.seFile_archive_timer.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.seFile_archive_timer.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.seFile_archive_timer.Name = "seFile_archive_timer"
        Me.seFile_archive_timer.Size = New System.Drawing.Size(69, 21)
        Me.seFile_archive_timer.TabIndex = 38
        Me.seFile_archive_timer.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cbFile_archive
        '
        Me.cbFile_archive.AutoSize = True
        Me.cbFile_archive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbFile_archive.Location = New System.Drawing.Point(103, 273)
        Me.cbFile_archive.Name = "cbFile_archive"
        Me.cbFile_archive.Size = New System.Drawing.Size(116, 24)
        Me.cbFile_archive.TabIndex = 37
        Me.cbFile_archive.UseVisualStyleBackColor = True
        '
        'lblFile_archive_timer
        '
        Me.lblFile_archive_timer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFile_archive_timer.Location = New System.Drawing.Point(225, 270)
        Me.lblFile_archive_timer.Name = "lblFile_archive_timer"
        Me.lblFile_archive_timer.Size = New System.Drawing.Size(116, 30)
        Me.lblFile_archive_timer.TabIndex = 36
        Me.lblFile_archive_timer.Text = "Keep for x days"
        Me.lblFile_archive_timer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFile_archive
        '
        Me.lblFile_archive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFile_archive.Location = New System.Drawing.Point(3, 270)
        Me.lblFile_archive.Name = "lblFile_archive"
        Me.lblFile_archive.Size = New System.Drawing.Size(94, 30)
        Me.lblFile_archive.TabIndex = 35
        Me.lblFile_archive.Text = "Save to archive"
        Me.lblFile_archive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 4)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbxAvailable_for_all, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxInEtouch, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblInEtouch, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblFor_all, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxQuick_report, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblQuick_report, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblUse_custom_xml, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxUse_custom_xml, 7, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 123)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(410, 24)
        Me.TableLayoutPanel2.TabIndex = 32
        '
        'cbxAvailable_for_all
        '
        Me.cbxAvailable_for_all.AutoSize = True
        Me.cbxAvailable_for_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAvailable_for_all.Location = New System.Drawing.Point(312, 3)
        Me.cbxAvailable_for_all.Name = "cbxAvailable_for_all"
        Me.cbxAvailable_for_all.Size = New System.Drawing.Size(13, 18)
        Me.cbxAvailable_for_all.TabIndex = 36
        Me.cbxAvailable_for_all.UseVisualStyleBackColor = True
        '
        'cbxInEtouch
        '
        Me.cbxInEtouch.AutoSize = True
        Me.cbxInEtouch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxInEtouch.Location = New System.Drawing.Point(203, 3)
        Me.cbxInEtouch.Name = "cbxInEtouch"
        Me.cbxInEtouch.Size = New System.Drawing.Size(13, 18)
        Me.cbxInEtouch.TabIndex = 35
        Me.cbxInEtouch.UseVisualStyleBackColor = True
        '
        'lblInEtouch
        '
        Me.lblInEtouch.Appearance.Options.UseTextOptions = True
        Me.lblInEtouch.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblInEtouch.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblInEtouch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInEtouch.Location = New System.Drawing.Point(101, 3)
        Me.lblInEtouch.Name = "lblInEtouch"
        Me.lblInEtouch.Size = New System.Drawing.Size(96, 18)
        Me.lblInEtouch.TabIndex = 34
        Me.lblInEtouch.Text = "I eTouch"
        '
        'lblFor_all
        '
        Me.lblFor_all.Appearance.Options.UseTextOptions = True
        Me.lblFor_all.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFor_all.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFor_all.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFor_all.Location = New System.Drawing.Point(222, 3)
        Me.lblFor_all.Name = "lblFor_all"
        Me.lblFor_all.Size = New System.Drawing.Size(84, 18)
        Me.lblFor_all.TabIndex = 22
        Me.lblFor_all.Text = "Tillgänglig för alla"
        '
        'cbxQuick_report
        '
        Me.cbxQuick_report.AutoSize = True
        Me.cbxQuick_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxQuick_report.Location = New System.Drawing.Point(82, 3)
        Me.cbxQuick_report.Name = "cbxQuick_report"
        Me.cbxQuick_report.Size = New System.Drawing.Size(13, 18)
        Me.cbxQuick_report.TabIndex = 21
        Me.cbxQuick_report.UseVisualStyleBackColor = True
        '
        'lblQuick_report
        '
        Me.lblQuick_report.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblQuick_report.Location = New System.Drawing.Point(3, 0)
        Me.lblQuick_report.Name = "lblQuick_report"
        Me.lblQuick_report.Size = New System.Drawing.Size(73, 24)
        Me.lblQuick_report.TabIndex = 20
        Me.lblQuick_report.Text = "Snabbrapport"
        Me.lblQuick_report.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUse_custom_xml
        '
        Me.lblUse_custom_xml.AutoSize = True
        Me.lblUse_custom_xml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUse_custom_xml.Location = New System.Drawing.Point(331, 0)
        Me.lblUse_custom_xml.Name = "lblUse_custom_xml"
        Me.lblUse_custom_xml.Size = New System.Drawing.Size(57, 24)
        Me.lblUse_custom_xml.TabIndex = 37
        Me.lblUse_custom_xml.Text = "Egen data"
        Me.lblUse_custom_xml.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxUse_custom_xml
        '
        Me.cbxUse_custom_xml.AutoSize = True
        Me.cbxUse_custom_xml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUse_custom_xml.Location = New System.Drawing.Point(394, 3)
        Me.cbxUse_custom_xml.Name = "cbxUse_custom_xml"
        Me.cbxUse_custom_xml.Size = New System.Drawing.Size(13, 18)
        Me.cbxUse_custom_xml.TabIndex = 38
        Me.cbxUse_custom_xml.UseVisualStyleBackColor = True
        '
        'cmbMessage_group
        '
        Me.cmbMessage_group.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbMessage_group.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TableLayoutPanel1.SetColumnSpan(Me.cmbMessage_group, 3)
        Me.cmbMessage_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbMessage_group.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMessage_group.Enabled = False
        Me.cmbMessage_group.FormattingEnabled = True
        Me.cmbMessage_group.Location = New System.Drawing.Point(103, 93)
        Me.cmbMessage_group.Name = "cmbMessage_group"
        Me.cmbMessage_group.Size = New System.Drawing.Size(313, 21)
        Me.cmbMessage_group.TabIndex = 33
        '
        'lblReport_settings_message_group
        '
        Me.lblReport_settings_message_group.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblReport_settings_message_group.Location = New System.Drawing.Point(3, 90)
        Me.lblReport_settings_message_group.Name = "lblReport_settings_message_group"
        Me.lblReport_settings_message_group.Size = New System.Drawing.Size(94, 30)
        Me.lblReport_settings_message_group.TabIndex = 34
        Me.lblReport_settings_message_group.Text = "Meddelandegrupp"
        Me.lblReport_settings_message_group.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmReport_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 465)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.lbxStored_settings)
        Me.IconOptions.Icon = CType(resources.GetObject("frmReport_settings.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(520, 297)
        Me.Name = "frmReport_settings"
        Me.Text = "Inställningar"
        CType(Me.nudPrint_pages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.seFile_archive_timer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbxStored_settings As ListBox
    Friend WithEvents tbxSelected_name As TextBox
    Friend WithEvents btnLoad_report_settings As Button
    Friend WithEvents btnSave_report_settings As Button
    Friend WithEvents btnCancel_report_settings As Button
    Friend WithEvents cbxSchedule As ComboBox
    Friend WithEvents dtpTime_picker As DateTimePicker
    Friend WithEvents tbxEmail As TextBox
    Friend WithEvents btnUpdate_report_settings As Button
    Friend WithEvents btnRemove_report_settings As Button
    Friend WithEvents lblSetting_name As Label
    Friend WithEvents lblSchedule_type As Label
    Friend WithEvents lblEmail As Label
    Friend WithEvents lblSchedule_time As Label
    Friend WithEvents btnClear As Button
    Friend WithEvents tmrInactivity_timer As Timer
    Friend WithEvents txtFile_name As TextBox
    Friend WithEvents lblFile_name As Label
    Friend WithEvents btnAddress As Button
    Friend WithEvents fbdFolder_browser As FolderBrowserDialog
    Friend WithEvents lblFolder As Label
    Friend WithEvents txtFolder As TextBox
    Friend WithEvents btnPDF As Button
    Friend WithEvents lblTo_printer As Label
    Friend WithEvents lblPrint_pages As Label
    Friend WithEvents lblPrinter As Label
    Friend WithEvents cbxTo_printer As CheckBox
    Friend WithEvents nudPrint_pages As NumericUpDown
    Friend WithEvents cbxPrinter As ComboBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents lblQuick_report As Label
    Friend WithEvents cbxAvailable_for_all As CheckBox
    Friend WithEvents cbxInEtouch As CheckBox
    Friend WithEvents lblInEtouch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFor_all As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxQuick_report As CheckBox
    Friend WithEvents lblUse_custom_xml As Label
    Friend WithEvents cbxUse_custom_xml As CheckBox
    Friend WithEvents cmbMessage_group As ComboBox
    Friend WithEvents lblReport_settings_message_group As Label
    Friend WithEvents seFile_archive_timer As NumericUpDown
    Friend WithEvents cbFile_archive As CheckBox
    Friend WithEvents lblFile_archive_timer As Label
    Friend WithEvents lblFile_archive As Label
End Class
