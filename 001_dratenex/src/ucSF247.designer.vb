<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF247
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
        Me.grpMain = New DevExpress.XtraEditors.GroupControl()
        Me.tlpUpper = New System.Windows.Forms.TableLayoutPanel()
        Me.btnUP_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNext_op_dep_1_sign = New DevExpress.XtraEditors.TextEdit()
        Me.tePallet_flag_ID = New DevExpress.XtraEditors.TextEdit()
        Me.txtNext_op_dep_2_sign = New DevExpress.XtraEditors.TextEdit()
        Me.txtNext_op_dep_3_sign = New DevExpress.XtraEditors.TextEdit()
        Me.txtNext_op_dep_4_sign = New DevExpress.XtraEditors.TextEdit()
        Me.txtNext_op_dep_5_sign = New DevExpress.XtraEditors.TextEdit()
        Me.lblFlag_ID = New DevExpress.XtraEditors.LabelControl()
        Me.lblNext_op_dep_1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNext_op_dep_2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNext_op_dep_3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNext_op_dep_4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNext_op_dep_5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnReg_trace_info = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxSF90_printer_choice = New System.Windows.Forms.ComboBox()
        Me.lblPrinter = New DevExpress.XtraEditors.LabelControl()
        Me.lblSign = New DevExpress.XtraEditors.LabelControl()
        Me.lblCurrent_op_desc = New DevExpress.XtraEditors.LabelControl()
        Me.txtCurrent_op_sign = New DevExpress.XtraEditors.TextEdit()
        Me.btnRe_print_pallet_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPallet_flag = New DevExpress.XtraEditors.SimpleButton()
        Me.teCurrent_op_time = New DevExpress.XtraEditors.TextEdit()
        Me.teNext_op_dep_1_time = New DevExpress.XtraEditors.TextEdit()
        Me.teNext_op_dep_2_time = New DevExpress.XtraEditors.TextEdit()
        Me.teNext_op_dep_3_time = New DevExpress.XtraEditors.TextEdit()
        Me.teNext_op_dep_4_time = New DevExpress.XtraEditors.TextEdit()
        Me.teNext_op_dep_5_time = New DevExpress.XtraEditors.TextEdit()
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMain.SuspendLayout()
        Me.tlpUpper.SuspendLayout()
        CType(Me.txtNext_op_dep_1_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePallet_flag_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNext_op_dep_2_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNext_op_dep_3_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNext_op_dep_4_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNext_op_dep_5_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCurrent_op_sign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teCurrent_op_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNext_op_dep_1_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNext_op_dep_2_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNext_op_dep_3_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNext_op_dep_4_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teNext_op_dep_5_time.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpMain
        '
        Me.grpMain.Controls.Add(Me.tlpUpper)
        Me.grpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpMain.Location = New System.Drawing.Point(0, 0)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(873, 391)
        Me.grpMain.TabIndex = 1
        '
        'tlpUpper
        '
        Me.tlpUpper.ColumnCount = 4
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpUpper.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpUpper.Controls.Add(Me.btnUP_flag, 0, 9)
        Me.tlpUpper.Controls.Add(Me.txtNext_op_dep_1_sign, 3, 2)
        Me.tlpUpper.Controls.Add(Me.tePallet_flag_ID, 1, 0)
        Me.tlpUpper.Controls.Add(Me.txtNext_op_dep_2_sign, 3, 3)
        Me.tlpUpper.Controls.Add(Me.txtNext_op_dep_3_sign, 3, 4)
        Me.tlpUpper.Controls.Add(Me.txtNext_op_dep_4_sign, 3, 5)
        Me.tlpUpper.Controls.Add(Me.txtNext_op_dep_5_sign, 3, 6)
        Me.tlpUpper.Controls.Add(Me.lblFlag_ID, 0, 0)
        Me.tlpUpper.Controls.Add(Me.lblNext_op_dep_1, 0, 2)
        Me.tlpUpper.Controls.Add(Me.lblNext_op_dep_2, 0, 3)
        Me.tlpUpper.Controls.Add(Me.lblNext_op_dep_3, 0, 4)
        Me.tlpUpper.Controls.Add(Me.lblNext_op_dep_4, 0, 5)
        Me.tlpUpper.Controls.Add(Me.lblNext_op_dep_5, 0, 6)
        Me.tlpUpper.Controls.Add(Me.btnReg_trace_info, 3, 9)
        Me.tlpUpper.Controls.Add(Me.cbxSF90_printer_choice, 1, 7)
        Me.tlpUpper.Controls.Add(Me.lblPrinter, 0, 7)
        Me.tlpUpper.Controls.Add(Me.lblSign, 3, 0)
        Me.tlpUpper.Controls.Add(Me.lblCurrent_op_desc, 0, 1)
        Me.tlpUpper.Controls.Add(Me.txtCurrent_op_sign, 3, 1)
        Me.tlpUpper.Controls.Add(Me.btnRe_print_pallet_flag, 1, 8)
        Me.tlpUpper.Controls.Add(Me.btnPallet_flag, 1, 9)
        Me.tlpUpper.Controls.Add(Me.teCurrent_op_time, 1, 1)
        Me.tlpUpper.Controls.Add(Me.teNext_op_dep_1_time, 1, 2)
        Me.tlpUpper.Controls.Add(Me.teNext_op_dep_2_time, 1, 3)
        Me.tlpUpper.Controls.Add(Me.teNext_op_dep_3_time, 1, 4)
        Me.tlpUpper.Controls.Add(Me.teNext_op_dep_4_time, 1, 5)
        Me.tlpUpper.Controls.Add(Me.teNext_op_dep_5_time, 1, 6)
        Me.tlpUpper.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpUpper.Location = New System.Drawing.Point(2, 23)
        Me.tlpUpper.Name = "tlpUpper"
        Me.tlpUpper.RowCount = 10
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpUpper.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tlpUpper.Size = New System.Drawing.Size(869, 366)
        Me.tlpUpper.TabIndex = 4
        '
        'btnUP_flag
        '
        Me.btnUP_flag.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.btnUP_flag.Appearance.Options.UseFont = True
        Me.btnUP_flag.Location = New System.Drawing.Point(3, 363)
        Me.btnUP_flag.Name = "btnUP_flag"
        Me.btnUP_flag.Size = New System.Drawing.Size(154, 1)
        Me.btnUP_flag.TabIndex = 30
        Me.btnUP_flag.Text = "UP-flagga"
        '
        'txtNext_op_dep_1_sign
        '
        Me.txtNext_op_dep_1_sign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNext_op_dep_1_sign.Location = New System.Drawing.Point(664, 93)
        Me.txtNext_op_dep_1_sign.Name = "txtNext_op_dep_1_sign"
        Me.txtNext_op_dep_1_sign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtNext_op_dep_1_sign.Properties.Appearance.Options.UseFont = True
        Me.txtNext_op_dep_1_sign.Properties.AutoHeight = False
        Me.txtNext_op_dep_1_sign.Size = New System.Drawing.Size(202, 39)
        Me.txtNext_op_dep_1_sign.TabIndex = 9
        '
        'tePallet_flag_ID
        '
        Me.tePallet_flag_ID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tePallet_flag_ID.EditValue = ""
        Me.tePallet_flag_ID.Location = New System.Drawing.Point(303, 3)
        Me.tePallet_flag_ID.Name = "tePallet_flag_ID"
        Me.tePallet_flag_ID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.tePallet_flag_ID.Properties.Appearance.Options.UseFont = True
        Me.tePallet_flag_ID.Properties.Appearance.Options.UseTextOptions = True
        Me.tePallet_flag_ID.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.tePallet_flag_ID.Properties.AutoHeight = False
        Me.tePallet_flag_ID.Size = New System.Drawing.Size(305, 39)
        Me.tePallet_flag_ID.TabIndex = 0
        '
        'txtNext_op_dep_2_sign
        '
        Me.txtNext_op_dep_2_sign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNext_op_dep_2_sign.Location = New System.Drawing.Point(664, 138)
        Me.txtNext_op_dep_2_sign.Name = "txtNext_op_dep_2_sign"
        Me.txtNext_op_dep_2_sign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtNext_op_dep_2_sign.Properties.Appearance.Options.UseFont = True
        Me.txtNext_op_dep_2_sign.Properties.AutoHeight = False
        Me.txtNext_op_dep_2_sign.Size = New System.Drawing.Size(202, 39)
        Me.txtNext_op_dep_2_sign.TabIndex = 1
        '
        'txtNext_op_dep_3_sign
        '
        Me.txtNext_op_dep_3_sign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNext_op_dep_3_sign.Location = New System.Drawing.Point(664, 183)
        Me.txtNext_op_dep_3_sign.Name = "txtNext_op_dep_3_sign"
        Me.txtNext_op_dep_3_sign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtNext_op_dep_3_sign.Properties.Appearance.Options.UseFont = True
        Me.txtNext_op_dep_3_sign.Properties.AutoHeight = False
        Me.txtNext_op_dep_3_sign.Size = New System.Drawing.Size(202, 39)
        Me.txtNext_op_dep_3_sign.TabIndex = 2
        '
        'txtNext_op_dep_4_sign
        '
        Me.txtNext_op_dep_4_sign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNext_op_dep_4_sign.Location = New System.Drawing.Point(664, 228)
        Me.txtNext_op_dep_4_sign.Name = "txtNext_op_dep_4_sign"
        Me.txtNext_op_dep_4_sign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtNext_op_dep_4_sign.Properties.Appearance.Options.UseFont = True
        Me.txtNext_op_dep_4_sign.Properties.AutoHeight = False
        Me.txtNext_op_dep_4_sign.Size = New System.Drawing.Size(202, 39)
        Me.txtNext_op_dep_4_sign.TabIndex = 15
        '
        'txtNext_op_dep_5_sign
        '
        Me.txtNext_op_dep_5_sign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNext_op_dep_5_sign.Location = New System.Drawing.Point(664, 273)
        Me.txtNext_op_dep_5_sign.Name = "txtNext_op_dep_5_sign"
        Me.txtNext_op_dep_5_sign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtNext_op_dep_5_sign.Properties.Appearance.Options.UseFont = True
        Me.txtNext_op_dep_5_sign.Properties.AutoHeight = False
        Me.txtNext_op_dep_5_sign.Size = New System.Drawing.Size(202, 39)
        Me.txtNext_op_dep_5_sign.TabIndex = 16
        '
        'lblFlag_ID
        '
        Me.lblFlag_ID.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblFlag_ID.Appearance.Options.UseFont = True
        Me.lblFlag_ID.Appearance.Options.UseTextOptions = True
        Me.lblFlag_ID.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFlag_ID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFlag_ID.Location = New System.Drawing.Point(3, 3)
        Me.lblFlag_ID.Name = "lblFlag_ID"
        Me.lblFlag_ID.Size = New System.Drawing.Size(294, 39)
        Me.lblFlag_ID.TabIndex = 17
        Me.lblFlag_ID.Text = "Flagg ID"
        '
        'lblNext_op_dep_1
        '
        Me.lblNext_op_dep_1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblNext_op_dep_1.Appearance.Options.UseFont = True
        Me.lblNext_op_dep_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_op_dep_1.Location = New System.Drawing.Point(3, 93)
        Me.lblNext_op_dep_1.Name = "lblNext_op_dep_1"
        Me.lblNext_op_dep_1.Size = New System.Drawing.Size(294, 39)
        Me.lblNext_op_dep_1.TabIndex = 18
        Me.lblNext_op_dep_1.Text = "lblNext_op_dep_1"
        '
        'lblNext_op_dep_2
        '
        Me.lblNext_op_dep_2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblNext_op_dep_2.Appearance.Options.UseFont = True
        Me.lblNext_op_dep_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_op_dep_2.Location = New System.Drawing.Point(3, 138)
        Me.lblNext_op_dep_2.Name = "lblNext_op_dep_2"
        Me.lblNext_op_dep_2.Size = New System.Drawing.Size(294, 39)
        Me.lblNext_op_dep_2.TabIndex = 19
        Me.lblNext_op_dep_2.Text = "lblNext_op_dep_2"
        '
        'lblNext_op_dep_3
        '
        Me.lblNext_op_dep_3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblNext_op_dep_3.Appearance.Options.UseFont = True
        Me.lblNext_op_dep_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_op_dep_3.Location = New System.Drawing.Point(3, 183)
        Me.lblNext_op_dep_3.Name = "lblNext_op_dep_3"
        Me.lblNext_op_dep_3.Size = New System.Drawing.Size(294, 39)
        Me.lblNext_op_dep_3.TabIndex = 20
        Me.lblNext_op_dep_3.Text = "lblNext_op_dep_3"
        '
        'lblNext_op_dep_4
        '
        Me.lblNext_op_dep_4.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblNext_op_dep_4.Appearance.Options.UseFont = True
        Me.lblNext_op_dep_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_op_dep_4.Location = New System.Drawing.Point(3, 228)
        Me.lblNext_op_dep_4.Name = "lblNext_op_dep_4"
        Me.lblNext_op_dep_4.Size = New System.Drawing.Size(294, 39)
        Me.lblNext_op_dep_4.TabIndex = 21
        Me.lblNext_op_dep_4.Text = "lblNext_op_dep_4"
        '
        'lblNext_op_dep_5
        '
        Me.lblNext_op_dep_5.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblNext_op_dep_5.Appearance.Options.UseFont = True
        Me.lblNext_op_dep_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNext_op_dep_5.Location = New System.Drawing.Point(3, 273)
        Me.lblNext_op_dep_5.Name = "lblNext_op_dep_5"
        Me.lblNext_op_dep_5.Size = New System.Drawing.Size(294, 39)
        Me.lblNext_op_dep_5.TabIndex = 22
        Me.lblNext_op_dep_5.Text = "lblNext_op_dep_5"
        '
        'btnReg_trace_info
        '
        Me.btnReg_trace_info.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.btnReg_trace_info.Appearance.Options.UseFont = True
        Me.btnReg_trace_info.Location = New System.Drawing.Point(664, 363)
        Me.btnReg_trace_info.Name = "btnReg_trace_info"
        Me.btnReg_trace_info.Size = New System.Drawing.Size(202, 1)
        Me.btnReg_trace_info.TabIndex = 10
        Me.btnReg_trace_info.Text = "Reg. spårbarhet"
        '
        'cbxSF90_printer_choice
        '
        Me.cbxSF90_printer_choice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSF90_printer_choice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSF90_printer_choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.cbxSF90_printer_choice.FormattingEnabled = True
        Me.cbxSF90_printer_choice.Location = New System.Drawing.Point(303, 318)
        Me.cbxSF90_printer_choice.Name = "cbxSF90_printer_choice"
        Me.cbxSF90_printer_choice.Size = New System.Drawing.Size(305, 33)
        Me.cbxSF90_printer_choice.TabIndex = 194
        '
        'lblPrinter
        '
        Me.lblPrinter.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblPrinter.Appearance.Options.UseFont = True
        Me.lblPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrinter.Location = New System.Drawing.Point(3, 318)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(294, 39)
        Me.lblPrinter.TabIndex = 195
        Me.lblPrinter.Text = "Printer"
        '
        'lblSign
        '
        Me.lblSign.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblSign.Appearance.Options.UseFont = True
        Me.lblSign.Location = New System.Drawing.Point(664, 3)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Size = New System.Drawing.Size(71, 23)
        Me.lblSign.TabIndex = 23
        Me.lblSign.Text = "Signatur"
        '
        'lblCurrent_op_desc
        '
        Me.lblCurrent_op_desc.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.lblCurrent_op_desc.Appearance.Options.UseFont = True
        Me.lblCurrent_op_desc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCurrent_op_desc.Location = New System.Drawing.Point(3, 48)
        Me.lblCurrent_op_desc.Name = "lblCurrent_op_desc"
        Me.lblCurrent_op_desc.Size = New System.Drawing.Size(294, 39)
        Me.lblCurrent_op_desc.TabIndex = 196
        Me.lblCurrent_op_desc.Text = "lblCurrent_op_desc"
        '
        'txtCurrent_op_sign
        '
        Me.txtCurrent_op_sign.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCurrent_op_sign.Location = New System.Drawing.Point(664, 48)
        Me.txtCurrent_op_sign.Name = "txtCurrent_op_sign"
        Me.txtCurrent_op_sign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.txtCurrent_op_sign.Properties.Appearance.Options.UseFont = True
        Me.txtCurrent_op_sign.Properties.AutoHeight = False
        Me.txtCurrent_op_sign.Size = New System.Drawing.Size(202, 39)
        Me.txtCurrent_op_sign.TabIndex = 198
        '
        'btnRe_print_pallet_flag
        '
        Me.btnRe_print_pallet_flag.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.btnRe_print_pallet_flag.Appearance.Options.UseFont = True
        Me.btnRe_print_pallet_flag.Location = New System.Drawing.Point(303, 363)
        Me.btnRe_print_pallet_flag.Name = "btnRe_print_pallet_flag"
        Me.btnRe_print_pallet_flag.Size = New System.Drawing.Size(305, 1)
        Me.btnRe_print_pallet_flag.TabIndex = 199
        Me.btnRe_print_pallet_flag.Text = "Återutskrift pallflagga"
        '
        'btnPallet_flag
        '
        Me.btnPallet_flag.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.btnPallet_flag.Appearance.Options.UseFont = True
        Me.btnPallet_flag.Location = New System.Drawing.Point(303, 363)
        Me.btnPallet_flag.Name = "btnPallet_flag"
        Me.btnPallet_flag.Size = New System.Drawing.Size(305, 1)
        Me.btnPallet_flag.TabIndex = 29
        Me.btnPallet_flag.Text = "Pallflagga"
        '
        'teCurrent_op_time
        '
        Me.teCurrent_op_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teCurrent_op_time.Location = New System.Drawing.Point(303, 48)
        Me.teCurrent_op_time.Name = "teCurrent_op_time"
        Me.teCurrent_op_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teCurrent_op_time.Properties.Appearance.Options.UseFont = True
        Me.teCurrent_op_time.Properties.AutoHeight = False
        Me.teCurrent_op_time.Properties.ReadOnly = True
        Me.teCurrent_op_time.Properties.UseReadOnlyAppearance = False
        Me.teCurrent_op_time.Size = New System.Drawing.Size(305, 39)
        Me.teCurrent_op_time.TabIndex = 200
        '
        'teNext_op_dep_1_time
        '
        Me.teNext_op_dep_1_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teNext_op_dep_1_time.Location = New System.Drawing.Point(303, 93)
        Me.teNext_op_dep_1_time.Name = "teNext_op_dep_1_time"
        Me.teNext_op_dep_1_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teNext_op_dep_1_time.Properties.Appearance.Options.UseFont = True
        Me.teNext_op_dep_1_time.Properties.AutoHeight = False
        Me.teNext_op_dep_1_time.Properties.ReadOnly = True
        Me.teNext_op_dep_1_time.Properties.UseReadOnlyAppearance = False
        Me.teNext_op_dep_1_time.Size = New System.Drawing.Size(305, 39)
        Me.teNext_op_dep_1_time.TabIndex = 201
        '
        'teNext_op_dep_2_time
        '
        Me.teNext_op_dep_2_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teNext_op_dep_2_time.Location = New System.Drawing.Point(303, 138)
        Me.teNext_op_dep_2_time.Name = "teNext_op_dep_2_time"
        Me.teNext_op_dep_2_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teNext_op_dep_2_time.Properties.Appearance.Options.UseFont = True
        Me.teNext_op_dep_2_time.Properties.AutoHeight = False
        Me.teNext_op_dep_2_time.Properties.ReadOnly = True
        Me.teNext_op_dep_2_time.Properties.UseReadOnlyAppearance = False
        Me.teNext_op_dep_2_time.Size = New System.Drawing.Size(305, 39)
        Me.teNext_op_dep_2_time.TabIndex = 202
        '
        'teNext_op_dep_3_time
        '
        Me.teNext_op_dep_3_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teNext_op_dep_3_time.Location = New System.Drawing.Point(303, 183)
        Me.teNext_op_dep_3_time.Name = "teNext_op_dep_3_time"
        Me.teNext_op_dep_3_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teNext_op_dep_3_time.Properties.Appearance.Options.UseFont = True
        Me.teNext_op_dep_3_time.Properties.AutoHeight = False
        Me.teNext_op_dep_3_time.Properties.ReadOnly = True
        Me.teNext_op_dep_3_time.Properties.UseReadOnlyAppearance = False
        Me.teNext_op_dep_3_time.Size = New System.Drawing.Size(305, 39)
        Me.teNext_op_dep_3_time.TabIndex = 203
        '
        'teNext_op_dep_4_time
        '
        Me.teNext_op_dep_4_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teNext_op_dep_4_time.Location = New System.Drawing.Point(303, 228)
        Me.teNext_op_dep_4_time.Name = "teNext_op_dep_4_time"
        Me.teNext_op_dep_4_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teNext_op_dep_4_time.Properties.Appearance.Options.UseFont = True
        Me.teNext_op_dep_4_time.Properties.AutoHeight = False
        Me.teNext_op_dep_4_time.Properties.ReadOnly = True
        Me.teNext_op_dep_4_time.Properties.UseReadOnlyAppearance = False
        Me.teNext_op_dep_4_time.Size = New System.Drawing.Size(305, 39)
        Me.teNext_op_dep_4_time.TabIndex = 204
        '
        'teNext_op_dep_5_time
        '
        Me.teNext_op_dep_5_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teNext_op_dep_5_time.Location = New System.Drawing.Point(303, 273)
        Me.teNext_op_dep_5_time.Name = "teNext_op_dep_5_time"
        Me.teNext_op_dep_5_time.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!)
        Me.teNext_op_dep_5_time.Properties.Appearance.Options.UseFont = True
        Me.teNext_op_dep_5_time.Properties.AutoHeight = False
        Me.teNext_op_dep_5_time.Properties.ReadOnly = True
        Me.teNext_op_dep_5_time.Properties.UseReadOnlyAppearance = False
        Me.teNext_op_dep_5_time.Size = New System.Drawing.Size(305, 39)
        Me.teNext_op_dep_5_time.TabIndex = 205
        '
        'ucSF247
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpMain)
        Me.Name = "ucSF247"
        Me.Size = New System.Drawing.Size(873, 391)
        CType(Me.grpMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMain.ResumeLayout(False)
        Me.tlpUpper.ResumeLayout(False)
        Me.tlpUpper.PerformLayout()
        CType(Me.txtNext_op_dep_1_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePallet_flag_ID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNext_op_dep_2_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNext_op_dep_3_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNext_op_dep_4_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNext_op_dep_5_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrent_op_sign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teCurrent_op_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNext_op_dep_1_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNext_op_dep_2_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNext_op_dep_3_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNext_op_dep_4_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teNext_op_dep_5_time.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tlpUpper As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtNext_op_dep_3_sign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tePallet_flag_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNext_op_dep_2_sign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNext_op_dep_1_sign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnReg_trace_info As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNext_op_dep_4_sign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNext_op_dep_5_sign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFlag_ID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNext_op_dep_1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNext_op_dep_2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNext_op_dep_3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNext_op_dep_4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNext_op_dep_5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSign As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUP_flag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPallet_flag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxSF90_printer_choice As System.Windows.Forms.ComboBox
    Friend WithEvents lblPrinter As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCurrent_op_desc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCurrent_op_sign As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRe_print_pallet_flag As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents teCurrent_op_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teNext_op_dep_1_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teNext_op_dep_2_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teNext_op_dep_3_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teNext_op_dep_4_time As DevExpress.XtraEditors.TextEdit
    Friend WithEvents teNext_op_dep_5_time As DevExpress.XtraEditors.TextEdit
End Class
