<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF132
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF132))
        Me.tabcSF132 = New System.Windows.Forms.TabControl()
        Me.tabpSF131_scan_baseroll = New System.Windows.Forms.TabPage()
        Me.tlpScan_baserolls_layout = New System.Windows.Forms.TableLayoutPanel()
        Me.txtScan_baseroll_from_machine = New System.Windows.Forms.TextBox()
        Me.lblScan_baseroll_from_machine = New System.Windows.Forms.Label()
        Me.txtScan_baseroll_barcode_value = New System.Windows.Forms.TextBox()
        Me.lblSF132_scan_baseroll_barcode_lower_text = New System.Windows.Forms.Label()
        Me.lblScan_baseroll_barcode = New System.Windows.Forms.Label()
        Me.pbSF132_lower_barcode_verified = New System.Windows.Forms.PictureBox()
        Me.pbSF132_upper_barcode_verified = New System.Windows.Forms.PictureBox()
        Me.lblSF132_scan_baseroll_barcode_upper_text = New System.Windows.Forms.Label()
        Me.lblScan_baseroll_ID = New System.Windows.Forms.Label()
        Me.txtScan_baseroll_ID_value = New System.Windows.Forms.TextBox()
        Me.lblScan_baseroll_weight = New System.Windows.Forms.Label()
        Me.txtScan_baseroll_weight_value = New System.Windows.Forms.TextBox()
        Me.lblScan_baseroll_part_no = New System.Windows.Forms.Label()
        Me.txtScan_baseroll_part_no_value = New System.Windows.Forms.TextBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.tabpSF131_quality_ok = New System.Windows.Forms.TabPage()
        Me.tlpSF338 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSF338_gold_roll = New System.Windows.Forms.Button()
        Me.btnSF338_scrap = New System.Windows.Forms.Button()
        Me.btnSF338_deviation = New System.Windows.Forms.Button()
        Me.lblSF132_quality_ok_scanned_barcode_ok = New System.Windows.Forms.Label()
        Me.btnSF132_quality_ok_no = New System.Windows.Forms.Button()
        Me.btnSF132_quality_ok_yes = New System.Windows.Forms.Button()
        Me.tabpSF131_deviation_part = New System.Windows.Forms.TabPage()
        Me.tabpSF131_sign_employee = New System.Windows.Forms.TabPage()
        Me.txtSF131_sign_employee = New System.Windows.Forms.TextBox()
        Me.lblSF131_sign_employee_header = New System.Windows.Forms.Label()
        Me.lblSF132_header = New System.Windows.Forms.Label()
        Me.gpbScan_baseroll_header = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnSF132_cancel = New System.Windows.Forms.Button()
        Me.btnSF132_next = New System.Windows.Forms.Button()
        Me.btnSF132_previous = New System.Windows.Forms.Button()
        Me.txtSF131_scanned_contents = New System.Windows.Forms.TextBox()
        Me.tmrSF132 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tabcSF132.SuspendLayout()
        Me.tabpSF131_scan_baseroll.SuspendLayout()
        Me.tlpScan_baserolls_layout.SuspendLayout()
        CType(Me.pbSF132_lower_barcode_verified, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSF132_upper_barcode_verified, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpSF131_quality_ok.SuspendLayout()
        Me.tlpSF338.SuspendLayout()
        Me.tabpSF131_sign_employee.SuspendLayout()
        Me.gpbScan_baseroll_header.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabcSF132
        '
        Me.tabcSF132.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabcSF132.Controls.Add(Me.tabpSF131_scan_baseroll)
        Me.tabcSF132.Controls.Add(Me.tabpSF131_quality_ok)
        Me.tabcSF132.Controls.Add(Me.tabpSF131_deviation_part)
        Me.tabcSF132.Controls.Add(Me.tabpSF131_sign_employee)
        Me.tabcSF132.Location = New System.Drawing.Point(12, 68)
        Me.tabcSF132.Name = "tabcSF132"
        Me.tabcSF132.SelectedIndex = 0
        Me.tabcSF132.Size = New System.Drawing.Size(994, 536)
        Me.tabcSF132.TabIndex = 0
        '
        'tabpSF131_scan_baseroll
        '
        Me.tabpSF131_scan_baseroll.Controls.Add(Me.tlpScan_baserolls_layout)
        Me.tabpSF131_scan_baseroll.Controls.Add(Me.lblInfo)
        Me.tabpSF131_scan_baseroll.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF131_scan_baseroll.Name = "tabpSF131_scan_baseroll"
        Me.tabpSF131_scan_baseroll.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF131_scan_baseroll.Size = New System.Drawing.Size(986, 510)
        Me.tabpSF131_scan_baseroll.TabIndex = 0
        Me.tabpSF131_scan_baseroll.Text = "tabpSF132_scan_baseroll"
        Me.tabpSF131_scan_baseroll.UseVisualStyleBackColor = True
        '
        'tlpScan_baserolls_layout
        '
        Me.tlpScan_baserolls_layout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpScan_baserolls_layout.ColumnCount = 2
        Me.tlpScan_baserolls_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tlpScan_baserolls_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.tlpScan_baserolls_layout.Controls.Add(Me.txtScan_baseroll_from_machine, 1, 1)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblScan_baseroll_from_machine, 0, 1)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.txtScan_baseroll_barcode_value, 1, 0)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblSF132_scan_baseroll_barcode_lower_text, 0, 7)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblScan_baseroll_barcode, 0, 0)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.pbSF132_lower_barcode_verified, 1, 7)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.pbSF132_upper_barcode_verified, 1, 6)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblSF132_scan_baseroll_barcode_upper_text, 0, 6)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblScan_baseroll_ID, 0, 4)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.txtScan_baseroll_ID_value, 1, 4)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblScan_baseroll_weight, 0, 3)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.txtScan_baseroll_weight_value, 1, 3)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.lblScan_baseroll_part_no, 0, 2)
        Me.tlpScan_baserolls_layout.Controls.Add(Me.txtScan_baseroll_part_no_value, 1, 2)
        Me.tlpScan_baserolls_layout.Location = New System.Drawing.Point(6, 13)
        Me.tlpScan_baserolls_layout.Name = "tlpScan_baserolls_layout"
        Me.tlpScan_baserolls_layout.RowCount = 8
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpScan_baserolls_layout.Size = New System.Drawing.Size(974, 476)
        Me.tlpScan_baserolls_layout.TabIndex = 13
        '
        'txtScan_baseroll_from_machine
        '
        Me.txtScan_baseroll_from_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScan_baseroll_from_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.txtScan_baseroll_from_machine.Location = New System.Drawing.Point(343, 62)
        Me.txtScan_baseroll_from_machine.Name = "txtScan_baseroll_from_machine"
        Me.txtScan_baseroll_from_machine.Size = New System.Drawing.Size(628, 49)
        Me.txtScan_baseroll_from_machine.TabIndex = 13
        '
        'lblScan_baseroll_from_machine
        '
        Me.lblScan_baseroll_from_machine.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan_baseroll_from_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblScan_baseroll_from_machine.Location = New System.Drawing.Point(3, 59)
        Me.lblScan_baseroll_from_machine.Name = "lblScan_baseroll_from_machine"
        Me.lblScan_baseroll_from_machine.Size = New System.Drawing.Size(334, 59)
        Me.lblScan_baseroll_from_machine.TabIndex = 12
        Me.lblScan_baseroll_from_machine.Text = "From machine"
        '
        'txtScan_baseroll_barcode_value
        '
        Me.txtScan_baseroll_barcode_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScan_baseroll_barcode_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.txtScan_baseroll_barcode_value.Location = New System.Drawing.Point(343, 3)
        Me.txtScan_baseroll_barcode_value.Name = "txtScan_baseroll_barcode_value"
        Me.txtScan_baseroll_barcode_value.Size = New System.Drawing.Size(628, 49)
        Me.txtScan_baseroll_barcode_value.TabIndex = 8
        '
        'lblSF132_scan_baseroll_barcode_lower_text
        '
        Me.lblSF132_scan_baseroll_barcode_lower_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSF132_scan_baseroll_barcode_lower_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF132_scan_baseroll_barcode_lower_text.Location = New System.Drawing.Point(3, 413)
        Me.lblSF132_scan_baseroll_barcode_lower_text.Name = "lblSF132_scan_baseroll_barcode_lower_text"
        Me.lblSF132_scan_baseroll_barcode_lower_text.Size = New System.Drawing.Size(334, 63)
        Me.lblSF132_scan_baseroll_barcode_lower_text.TabIndex = 1
        Me.lblSF132_scan_baseroll_barcode_lower_text.Text = "Barcode"
        '
        'lblScan_baseroll_barcode
        '
        Me.lblScan_baseroll_barcode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan_baseroll_barcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblScan_baseroll_barcode.Location = New System.Drawing.Point(3, 0)
        Me.lblScan_baseroll_barcode.Name = "lblScan_baseroll_barcode"
        Me.lblScan_baseroll_barcode.Size = New System.Drawing.Size(334, 59)
        Me.lblScan_baseroll_barcode.TabIndex = 4
        Me.lblScan_baseroll_barcode.Text = "Scanned barcode"
        '
        'pbSF132_lower_barcode_verified
        '
        Me.pbSF132_lower_barcode_verified.Location = New System.Drawing.Point(343, 416)
        Me.pbSF132_lower_barcode_verified.Name = "pbSF132_lower_barcode_verified"
        Me.pbSF132_lower_barcode_verified.Size = New System.Drawing.Size(100, 50)
        Me.pbSF132_lower_barcode_verified.TabIndex = 14
        Me.pbSF132_lower_barcode_verified.TabStop = False
        '
        'pbSF132_upper_barcode_verified
        '
        Me.pbSF132_upper_barcode_verified.Location = New System.Drawing.Point(343, 357)
        Me.pbSF132_upper_barcode_verified.Name = "pbSF132_upper_barcode_verified"
        Me.pbSF132_upper_barcode_verified.Size = New System.Drawing.Size(100, 50)
        Me.pbSF132_upper_barcode_verified.TabIndex = 15
        Me.pbSF132_upper_barcode_verified.TabStop = False
        '
        'lblSF132_scan_baseroll_barcode_upper_text
        '
        Me.lblSF132_scan_baseroll_barcode_upper_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSF132_scan_baseroll_barcode_upper_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF132_scan_baseroll_barcode_upper_text.Location = New System.Drawing.Point(3, 354)
        Me.lblSF132_scan_baseroll_barcode_upper_text.Name = "lblSF132_scan_baseroll_barcode_upper_text"
        Me.lblSF132_scan_baseroll_barcode_upper_text.Size = New System.Drawing.Size(334, 59)
        Me.lblSF132_scan_baseroll_barcode_upper_text.TabIndex = 0
        Me.lblSF132_scan_baseroll_barcode_upper_text.Text = "Barcode"
        '
        'lblScan_baseroll_ID
        '
        Me.lblScan_baseroll_ID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan_baseroll_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblScan_baseroll_ID.Location = New System.Drawing.Point(3, 236)
        Me.lblScan_baseroll_ID.Name = "lblScan_baseroll_ID"
        Me.lblScan_baseroll_ID.Size = New System.Drawing.Size(334, 59)
        Me.lblScan_baseroll_ID.TabIndex = 7
        Me.lblScan_baseroll_ID.Text = "ID*"
        '
        'txtScan_baseroll_ID_value
        '
        Me.txtScan_baseroll_ID_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScan_baseroll_ID_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.txtScan_baseroll_ID_value.Location = New System.Drawing.Point(343, 239)
        Me.txtScan_baseroll_ID_value.Name = "txtScan_baseroll_ID_value"
        Me.txtScan_baseroll_ID_value.Size = New System.Drawing.Size(628, 49)
        Me.txtScan_baseroll_ID_value.TabIndex = 11
        '
        'lblScan_baseroll_weight
        '
        Me.lblScan_baseroll_weight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan_baseroll_weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblScan_baseroll_weight.Location = New System.Drawing.Point(3, 177)
        Me.lblScan_baseroll_weight.Name = "lblScan_baseroll_weight"
        Me.lblScan_baseroll_weight.Size = New System.Drawing.Size(334, 59)
        Me.lblScan_baseroll_weight.TabIndex = 6
        Me.lblScan_baseroll_weight.Text = "Weight*"
        '
        'txtScan_baseroll_weight_value
        '
        Me.txtScan_baseroll_weight_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScan_baseroll_weight_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.txtScan_baseroll_weight_value.Location = New System.Drawing.Point(343, 180)
        Me.txtScan_baseroll_weight_value.Name = "txtScan_baseroll_weight_value"
        Me.txtScan_baseroll_weight_value.Size = New System.Drawing.Size(628, 49)
        Me.txtScan_baseroll_weight_value.TabIndex = 10
        '
        'lblScan_baseroll_part_no
        '
        Me.lblScan_baseroll_part_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan_baseroll_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblScan_baseroll_part_no.Location = New System.Drawing.Point(3, 118)
        Me.lblScan_baseroll_part_no.Name = "lblScan_baseroll_part_no"
        Me.lblScan_baseroll_part_no.Size = New System.Drawing.Size(334, 59)
        Me.lblScan_baseroll_part_no.TabIndex = 5
        Me.lblScan_baseroll_part_no.Text = "Partnumber*"
        '
        'txtScan_baseroll_part_no_value
        '
        Me.txtScan_baseroll_part_no_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScan_baseroll_part_no_value.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.txtScan_baseroll_part_no_value.Location = New System.Drawing.Point(343, 121)
        Me.txtScan_baseroll_part_no_value.Name = "txtScan_baseroll_part_no_value"
        Me.txtScan_baseroll_part_no_value.Size = New System.Drawing.Size(628, 49)
        Me.txtScan_baseroll_part_no_value.TabIndex = 9
        '
        'lblInfo
        '
        Me.lblInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(656, 494)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(309, 13)
        Me.lblInfo.TabIndex = 12
        Me.lblInfo.Text = "* These fields can be edited manually if the barcode is corrupted"
        '
        'tabpSF131_quality_ok
        '
        Me.tabpSF131_quality_ok.Controls.Add(Me.tlpSF338)
        Me.tabpSF131_quality_ok.Controls.Add(Me.lblSF132_quality_ok_scanned_barcode_ok)
        Me.tabpSF131_quality_ok.Controls.Add(Me.btnSF132_quality_ok_no)
        Me.tabpSF131_quality_ok.Controls.Add(Me.btnSF132_quality_ok_yes)
        Me.tabpSF131_quality_ok.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF131_quality_ok.Name = "tabpSF131_quality_ok"
        Me.tabpSF131_quality_ok.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF131_quality_ok.Size = New System.Drawing.Size(986, 510)
        Me.tabpSF131_quality_ok.TabIndex = 3
        Me.tabpSF131_quality_ok.Text = "tabpSF131_quality_ok"
        Me.tabpSF131_quality_ok.UseVisualStyleBackColor = True
        '
        'tlpSF338
        '
        Me.tlpSF338.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpSF338.ColumnCount = 7
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpSF338.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
        Me.tlpSF338.Controls.Add(Me.btnSF338_gold_roll, 1, 0)
        Me.tlpSF338.Controls.Add(Me.btnSF338_scrap, 5, 0)
        Me.tlpSF338.Controls.Add(Me.btnSF338_deviation, 3, 0)
        Me.tlpSF338.Location = New System.Drawing.Point(0, 325)
        Me.tlpSF338.Name = "tlpSF338"
        Me.tlpSF338.RowCount = 1
        Me.tlpSF338.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpSF338.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 154.0!))
        Me.tlpSF338.Size = New System.Drawing.Size(980, 154)
        Me.tlpSF338.TabIndex = 11
        '
        'btnSF338_gold_roll
        '
        Me.btnSF338_gold_roll.BackColor = System.Drawing.Color.Green
        Me.btnSF338_gold_roll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSF338_gold_roll.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF338_gold_roll.Location = New System.Drawing.Point(63, 3)
        Me.btnSF338_gold_roll.Name = "btnSF338_gold_roll"
        Me.btnSF338_gold_roll.Size = New System.Drawing.Size(240, 148)
        Me.btnSF338_gold_roll.TabIndex = 10
        Me.btnSF338_gold_roll.Text = "Golden roll"
        Me.btnSF338_gold_roll.UseVisualStyleBackColor = False
        '
        'btnSF338_scrap
        '
        Me.btnSF338_scrap.BackColor = System.Drawing.Color.Red
        Me.btnSF338_scrap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSF338_scrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF338_scrap.Location = New System.Drawing.Point(675, 3)
        Me.btnSF338_scrap.Name = "btnSF338_scrap"
        Me.btnSF338_scrap.Size = New System.Drawing.Size(240, 148)
        Me.btnSF338_scrap.TabIndex = 11
        Me.btnSF338_scrap.Text = "Scrap"
        Me.btnSF338_scrap.UseVisualStyleBackColor = False
        '
        'btnSF338_deviation
        '
        Me.btnSF338_deviation.BackColor = System.Drawing.Color.Yellow
        Me.btnSF338_deviation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSF338_deviation.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF338_deviation.Location = New System.Drawing.Point(369, 3)
        Me.btnSF338_deviation.Name = "btnSF338_deviation"
        Me.btnSF338_deviation.Size = New System.Drawing.Size(240, 148)
        Me.btnSF338_deviation.TabIndex = 12
        Me.btnSF338_deviation.Text = "Deviation"
        Me.btnSF338_deviation.UseVisualStyleBackColor = False
        '
        'lblSF132_quality_ok_scanned_barcode_ok
        '
        Me.lblSF132_quality_ok_scanned_barcode_ok.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSF132_quality_ok_scanned_barcode_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold)
        Me.lblSF132_quality_ok_scanned_barcode_ok.Location = New System.Drawing.Point(6, 141)
        Me.lblSF132_quality_ok_scanned_barcode_ok.Name = "lblSF132_quality_ok_scanned_barcode_ok"
        Me.lblSF132_quality_ok_scanned_barcode_ok.Size = New System.Drawing.Size(974, 42)
        Me.lblSF132_quality_ok_scanned_barcode_ok.TabIndex = 10
        Me.lblSF132_quality_ok_scanned_barcode_ok.Text = "Baseroll xxx scanned, quality OK?"
        Me.lblSF132_quality_ok_scanned_barcode_ok.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnSF132_quality_ok_no
        '
        Me.btnSF132_quality_ok_no.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSF132_quality_ok_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF132_quality_ok_no.Location = New System.Drawing.Point(334, 283)
        Me.btnSF132_quality_ok_no.Name = "btnSF132_quality_ok_no"
        Me.btnSF132_quality_ok_no.Size = New System.Drawing.Size(113, 36)
        Me.btnSF132_quality_ok_no.TabIndex = 9
        Me.btnSF132_quality_ok_no.Text = "No"
        Me.btnSF132_quality_ok_no.UseVisualStyleBackColor = True
        '
        'btnSF132_quality_ok_yes
        '
        Me.btnSF132_quality_ok_yes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSF132_quality_ok_yes.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF132_quality_ok_yes.Location = New System.Drawing.Point(526, 283)
        Me.btnSF132_quality_ok_yes.Name = "btnSF132_quality_ok_yes"
        Me.btnSF132_quality_ok_yes.Size = New System.Drawing.Size(113, 36)
        Me.btnSF132_quality_ok_yes.TabIndex = 8
        Me.btnSF132_quality_ok_yes.Text = "Yes"
        Me.btnSF132_quality_ok_yes.UseVisualStyleBackColor = True
        '
        'tabpSF131_deviation_part
        '
        Me.tabpSF131_deviation_part.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF131_deviation_part.Name = "tabpSF131_deviation_part"
        Me.tabpSF131_deviation_part.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSF131_deviation_part.Size = New System.Drawing.Size(986, 510)
        Me.tabpSF131_deviation_part.TabIndex = 1
        Me.tabpSF131_deviation_part.Text = "tabpSF132_deviation_part"
        Me.tabpSF131_deviation_part.UseVisualStyleBackColor = True
        '
        'tabpSF131_sign_employee
        '
        Me.tabpSF131_sign_employee.Controls.Add(Me.txtSF131_sign_employee)
        Me.tabpSF131_sign_employee.Controls.Add(Me.lblSF131_sign_employee_header)
        Me.tabpSF131_sign_employee.Location = New System.Drawing.Point(4, 22)
        Me.tabpSF131_sign_employee.Name = "tabpSF131_sign_employee"
        Me.tabpSF131_sign_employee.Size = New System.Drawing.Size(986, 510)
        Me.tabpSF131_sign_employee.TabIndex = 2
        Me.tabpSF131_sign_employee.Text = "tabpSF132_sign_employee"
        Me.tabpSF131_sign_employee.UseVisualStyleBackColor = True
        '
        'txtSF131_sign_employee
        '
        Me.txtSF131_sign_employee.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSF131_sign_employee.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSF131_sign_employee.Location = New System.Drawing.Point(3, 112)
        Me.txtSF131_sign_employee.Name = "txtSF131_sign_employee"
        Me.txtSF131_sign_employee.Size = New System.Drawing.Size(980, 29)
        Me.txtSF131_sign_employee.TabIndex = 1
        Me.txtSF131_sign_employee.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSF131_sign_employee_header
        '
        Me.lblSF131_sign_employee_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSF131_sign_employee_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblSF131_sign_employee_header.Location = New System.Drawing.Point(3, 46)
        Me.lblSF131_sign_employee_header.Name = "lblSF131_sign_employee_header"
        Me.lblSF131_sign_employee_header.Size = New System.Drawing.Size(980, 47)
        Me.lblSF131_sign_employee_header.TabIndex = 0
        Me.lblSF131_sign_employee_header.Text = "Enter signature"
        Me.lblSF131_sign_employee_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSF132_header
        '
        Me.lblSF132_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSF132_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblSF132_header.Location = New System.Drawing.Point(69, 16)
        Me.lblSF132_header.Name = "lblSF132_header"
        Me.lblSF132_header.Size = New System.Drawing.Size(921, 35)
        Me.lblSF132_header.TabIndex = 1
        Me.lblSF132_header.Text = "Scan baseroll"
        Me.lblSF132_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbScan_baseroll_header
        '
        Me.gpbScan_baseroll_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbScan_baseroll_header.Controls.Add(Me.PictureBox1)
        Me.gpbScan_baseroll_header.Controls.Add(Me.lblSF132_header)
        Me.gpbScan_baseroll_header.Location = New System.Drawing.Point(12, 12)
        Me.gpbScan_baseroll_header.Name = "gpbScan_baseroll_header"
        Me.gpbScan_baseroll_header.Size = New System.Drawing.Size(990, 56)
        Me.gpbScan_baseroll_header.TabIndex = 2
        Me.gpbScan_baseroll_header.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(17, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 34)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnSF132_cancel
        '
        Me.btnSF132_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSF132_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF132_cancel.Location = New System.Drawing.Point(12, 613)
        Me.btnSF132_cancel.Name = "btnSF132_cancel"
        Me.btnSF132_cancel.Size = New System.Drawing.Size(113, 36)
        Me.btnSF132_cancel.TabIndex = 3
        Me.btnSF132_cancel.Text = "Cancel"
        Me.btnSF132_cancel.UseVisualStyleBackColor = True
        '
        'btnSF132_next
        '
        Me.btnSF132_next.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF132_next.Enabled = False
        Me.btnSF132_next.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF132_next.Location = New System.Drawing.Point(868, 606)
        Me.btnSF132_next.Name = "btnSF132_next"
        Me.btnSF132_next.Size = New System.Drawing.Size(113, 53)
        Me.btnSF132_next.TabIndex = 4
        Me.btnSF132_next.Text = "Next"
        Me.btnSF132_next.UseVisualStyleBackColor = True
        '
        'btnSF132_previous
        '
        Me.btnSF132_previous.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF132_previous.Enabled = False
        Me.btnSF132_previous.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSF132_previous.Location = New System.Drawing.Point(659, 606)
        Me.btnSF132_previous.Name = "btnSF132_previous"
        Me.btnSF132_previous.Size = New System.Drawing.Size(180, 53)
        Me.btnSF132_previous.TabIndex = 5
        Me.btnSF132_previous.Text = "Previous"
        Me.btnSF132_previous.UseVisualStyleBackColor = True
        '
        'txtSF131_scanned_contents
        '
        Me.txtSF131_scanned_contents.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSF131_scanned_contents.Location = New System.Drawing.Point(326, 606)
        Me.txtSF131_scanned_contents.Multiline = True
        Me.txtSF131_scanned_contents.Name = "txtSF131_scanned_contents"
        Me.txtSF131_scanned_contents.Size = New System.Drawing.Size(309, 53)
        Me.txtSF131_scanned_contents.TabIndex = 6
        '
        'tmrSF132
        '
        Me.tmrSF132.Enabled = True
        Me.tmrSF132.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(189, 613)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 36)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Testa"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmSF132
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtSF131_scanned_contents)
        Me.Controls.Add(Me.btnSF132_previous)
        Me.Controls.Add(Me.btnSF132_next)
        Me.Controls.Add(Me.btnSF132_cancel)
        Me.Controls.Add(Me.gpbScan_baseroll_header)
        Me.Controls.Add(Me.tabcSF132)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 700)
        Me.Name = "frmSF132"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSF132"
        Me.tabcSF132.ResumeLayout(False)
        Me.tabpSF131_scan_baseroll.ResumeLayout(False)
        Me.tabpSF131_scan_baseroll.PerformLayout()
        Me.tlpScan_baserolls_layout.ResumeLayout(False)
        Me.tlpScan_baserolls_layout.PerformLayout()
        CType(Me.pbSF132_lower_barcode_verified, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSF132_upper_barcode_verified, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpSF131_quality_ok.ResumeLayout(False)
        Me.tlpSF338.ResumeLayout(False)
        Me.tabpSF131_sign_employee.ResumeLayout(False)
        Me.tabpSF131_sign_employee.PerformLayout()
        Me.gpbScan_baseroll_header.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabcSF132 As System.Windows.Forms.TabControl
    Friend WithEvents tabpSF131_scan_baseroll As System.Windows.Forms.TabPage
    Friend WithEvents lblSF132_header As System.Windows.Forms.Label
    Friend WithEvents gpbScan_baseroll_header As System.Windows.Forms.GroupBox
    Friend WithEvents btnSF132_cancel As System.Windows.Forms.Button
    Friend WithEvents btnSF132_next As System.Windows.Forms.Button
    Friend WithEvents btnSF132_previous As System.Windows.Forms.Button
    Friend WithEvents tabpSF131_sign_employee As System.Windows.Forms.TabPage
    Friend WithEvents txtSF131_scanned_contents As System.Windows.Forms.TextBox
    Friend WithEvents tmrSF132 As System.Windows.Forms.Timer
    Friend WithEvents txtScan_baseroll_weight_value As System.Windows.Forms.TextBox
    Friend WithEvents txtScan_baseroll_part_no_value As System.Windows.Forms.TextBox
    Friend WithEvents txtScan_baseroll_barcode_value As System.Windows.Forms.TextBox
    Friend WithEvents lblScan_baseroll_ID As System.Windows.Forms.Label
    Friend WithEvents lblScan_baseroll_weight As System.Windows.Forms.Label
    Friend WithEvents lblScan_baseroll_part_no As System.Windows.Forms.Label
    Friend WithEvents lblScan_baseroll_barcode As System.Windows.Forms.Label
    Friend WithEvents pbSF132_lower_barcode_verified As System.Windows.Forms.PictureBox
    Friend WithEvents pbSF132_upper_barcode_verified As System.Windows.Forms.PictureBox
    Friend WithEvents lblSF132_scan_baseroll_barcode_lower_text As System.Windows.Forms.Label
    Friend WithEvents lblSF132_scan_baseroll_barcode_upper_text As System.Windows.Forms.Label
    Friend WithEvents txtScan_baseroll_ID_value As System.Windows.Forms.TextBox
    Friend WithEvents txtSF131_sign_employee As System.Windows.Forms.TextBox
    Friend WithEvents lblSF131_sign_employee_header As System.Windows.Forms.Label
    Friend WithEvents tabpSF131_deviation_part As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents tabpSF131_quality_ok As System.Windows.Forms.TabPage
    Friend WithEvents lblSF132_quality_ok_scanned_barcode_ok As System.Windows.Forms.Label
    Friend WithEvents btnSF132_quality_ok_no As System.Windows.Forms.Button
    Friend WithEvents btnSF132_quality_ok_yes As System.Windows.Forms.Button
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents tlpScan_baserolls_layout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtScan_baseroll_from_machine As System.Windows.Forms.TextBox
    Friend WithEvents lblScan_baseroll_from_machine As System.Windows.Forms.Label
    Friend WithEvents tlpSF338 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSF338_gold_roll As System.Windows.Forms.Button
    Friend WithEvents btnSF338_scrap As System.Windows.Forms.Button
    Friend WithEvents btnSF338_deviation As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
