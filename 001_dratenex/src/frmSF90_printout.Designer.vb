<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF90_printout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF90_printout))
        Me.lblSelected_machine_id_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelected_machine_id = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelected_pallet_no_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblSelected_pallet_no = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear_start_file = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear_scanned_data = New DevExpress.XtraEditors.SimpleButton()
        Me.lblPallet_qty = New DevExpress.XtraEditors.LabelControl()
        Me.lblReprinting = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPrinter_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblMedia_header = New DevExpress.XtraEditors.LabelControl()
        Me.lblPallet_type = New DevExpress.XtraEditors.LabelControl()
        Me.txtScan_data = New DevExpress.XtraEditors.TextEdit()
        Me.txtPallet_qty = New DevExpress.XtraEditors.TextEdit()
        Me.lblPallet_type_header = New DevExpress.XtraEditors.LabelControl()
        Me.cbxMedia = New System.Windows.Forms.ComboBox()
        Me.btnReprint = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxPrinter = New System.Windows.Forms.ComboBox()
        Me.lblOrdinal_header = New System.Windows.Forms.Label()
        Me.lblOrdinal = New System.Windows.Forms.Label()
        Me.lblBtw_file_used = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblBTW_file_header = New System.Windows.Forms.Label()
        Me.lblPath_where_file_is_created_header = New System.Windows.Forms.Label()
        Me.lblPath_where_file_is_created = New System.Windows.Forms.Label()
        Me.lblMapped_excel_row_header = New System.Windows.Forms.Label()
        Me.lblMapped_excel_row = New System.Windows.Forms.Label()
        Me.btnAdmin = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtScan_data.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPallet_qty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSelected_machine_id_header
        '
        Me.lblSelected_machine_id_header.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected_machine_id_header.Appearance.Options.UseFont = True
        Me.lblSelected_machine_id_header.Appearance.Options.UseTextOptions = True
        Me.lblSelected_machine_id_header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSelected_machine_id_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSelected_machine_id_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelected_machine_id_header.Location = New System.Drawing.Point(3, 3)
        Me.lblSelected_machine_id_header.Name = "lblSelected_machine_id_header"
        Me.lblSelected_machine_id_header.Size = New System.Drawing.Size(160, 34)
        Me.lblSelected_machine_id_header.TabIndex = 1
        Me.lblSelected_machine_id_header.Text = "MaskinID"
        '
        'lblSelected_machine_id
        '
        Me.lblSelected_machine_id.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected_machine_id.Appearance.Options.UseFont = True
        Me.lblSelected_machine_id.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblSelected_machine_id, 2)
        Me.lblSelected_machine_id.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelected_machine_id.Location = New System.Drawing.Point(169, 3)
        Me.lblSelected_machine_id.Name = "lblSelected_machine_id"
        Me.lblSelected_machine_id.Size = New System.Drawing.Size(326, 34)
        Me.lblSelected_machine_id.TabIndex = 2
        '
        'lblSelected_pallet_no_header
        '
        Me.lblSelected_pallet_no_header.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected_pallet_no_header.Appearance.Options.UseFont = True
        Me.lblSelected_pallet_no_header.Appearance.Options.UseTextOptions = True
        Me.lblSelected_pallet_no_header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSelected_pallet_no_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSelected_pallet_no_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelected_pallet_no_header.Location = New System.Drawing.Point(3, 43)
        Me.lblSelected_pallet_no_header.Name = "lblSelected_pallet_no_header"
        Me.lblSelected_pallet_no_header.Size = New System.Drawing.Size(160, 34)
        Me.lblSelected_pallet_no_header.TabIndex = 3
        Me.lblSelected_pallet_no_header.Text = "Pallnummer"
        '
        'lblSelected_pallet_no
        '
        Me.lblSelected_pallet_no.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelected_pallet_no.Appearance.Options.UseFont = True
        Me.lblSelected_pallet_no.Appearance.Options.UseTextOptions = True
        Me.lblSelected_pallet_no.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblSelected_pallet_no.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblSelected_pallet_no, 2)
        Me.lblSelected_pallet_no.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSelected_pallet_no.Location = New System.Drawing.Point(169, 43)
        Me.lblSelected_pallet_no.Name = "lblSelected_pallet_no"
        Me.lblSelected_pallet_no.Size = New System.Drawing.Size(326, 34)
        Me.lblSelected_pallet_no.TabIndex = 4
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPrint.Location = New System.Drawing.Point(169, 261)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(160, 58)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Skriv ut"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(501, 261)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(163, 58)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Stäng"
        '
        'btnClear_start_file
        '
        Me.btnClear_start_file.Location = New System.Drawing.Point(501, 3)
        Me.btnClear_start_file.Name = "btnClear_start_file"
        Me.btnClear_start_file.Size = New System.Drawing.Size(86, 23)
        Me.btnClear_start_file.TabIndex = 7
        Me.btnClear_start_file.Text = "Rensa startfil"
        Me.btnClear_start_file.Visible = False
        '
        'btnClear_scanned_data
        '
        Me.btnClear_scanned_data.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.btnClear_scanned_data.Appearance.Options.UseFont = True
        Me.btnClear_scanned_data.Appearance.Options.UseTextOptions = True
        Me.btnClear_scanned_data.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnClear_scanned_data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClear_scanned_data.Location = New System.Drawing.Point(3, 261)
        Me.btnClear_scanned_data.Name = "btnClear_scanned_data"
        Me.btnClear_scanned_data.Size = New System.Drawing.Size(160, 58)
        Me.btnClear_scanned_data.TabIndex = 8
        Me.btnClear_scanned_data.Text = "Rensa skannad data"
        '
        'lblPallet_qty
        '
        Me.lblPallet_qty.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPallet_qty.Appearance.Options.UseFont = True
        Me.lblPallet_qty.Appearance.Options.UseTextOptions = True
        Me.lblPallet_qty.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPallet_qty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPallet_qty.Location = New System.Drawing.Point(501, 43)
        Me.lblPallet_qty.Name = "lblPallet_qty"
        Me.lblPallet_qty.Size = New System.Drawing.Size(163, 25)
        Me.lblPallet_qty.TabIndex = 10
        Me.lblPallet_qty.Text = "Antal i pall"
        '
        'lblReprinting
        '
        Me.lblReprinting.AutoSize = True
        Me.lblReprinting.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblReprinting.ForeColor = System.Drawing.Color.Red
        Me.lblReprinting.Location = New System.Drawing.Point(501, 120)
        Me.lblReprinting.Name = "lblReprinting"
        Me.lblReprinting.Size = New System.Drawing.Size(74, 13)
        Me.lblReprinting.TabIndex = 11
        Me.lblReprinting.Text = "Återutskrift"
        Me.lblReprinting.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblPrinter_header, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClose, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear_scanned_data, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPrint, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMedia_header, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPallet_type, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtScan_data, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblReprinting, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSelected_machine_id_header, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPallet_qty, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSelected_pallet_no_header, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSelected_pallet_no, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPallet_qty, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSelected_machine_id, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClear_start_file, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPallet_type_header, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxMedia, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnReprint, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxPrinter, 1, 5)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, -1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 18.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(667, 345)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'lblPrinter_header
        '
        Me.lblPrinter_header.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrinter_header.Appearance.Options.UseFont = True
        Me.lblPrinter_header.Appearance.Options.UseTextOptions = True
        Me.lblPrinter_header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPrinter_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPrinter_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrinter_header.Location = New System.Drawing.Point(3, 181)
        Me.lblPrinter_header.Name = "lblPrinter_header"
        Me.lblPrinter_header.Size = New System.Drawing.Size(160, 34)
        Me.lblPrinter_header.TabIndex = 15
        Me.lblPrinter_header.Text = "Skrivare"
        '
        'lblMedia_header
        '
        Me.lblMedia_header.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedia_header.Appearance.Options.UseFont = True
        Me.lblMedia_header.Appearance.Options.UseTextOptions = True
        Me.lblMedia_header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblMedia_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMedia_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMedia_header.Location = New System.Drawing.Point(3, 141)
        Me.lblMedia_header.Name = "lblMedia_header"
        Me.lblMedia_header.Size = New System.Drawing.Size(160, 34)
        Me.lblMedia_header.TabIndex = 14
        Me.lblMedia_header.Text = "Media"
        '
        'lblPallet_type
        '
        Me.lblPallet_type.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPallet_type.Appearance.Options.UseFont = True
        Me.lblPallet_type.Appearance.Options.UseTextOptions = True
        Me.lblPallet_type.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPallet_type.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblPallet_type, 2)
        Me.lblPallet_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPallet_type.Location = New System.Drawing.Point(169, 83)
        Me.lblPallet_type.Name = "lblPallet_type"
        Me.lblPallet_type.Size = New System.Drawing.Size(326, 34)
        Me.lblPallet_type.TabIndex = 13
        '
        'txtScan_data
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtScan_data, 4)
        Me.txtScan_data.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtScan_data.Location = New System.Drawing.Point(3, 221)
        Me.txtScan_data.Name = "txtScan_data"
        Me.txtScan_data.Size = New System.Drawing.Size(661, 20)
        Me.txtScan_data.TabIndex = 0
        '
        'txtPallet_qty
        '
        Me.txtPallet_qty.Location = New System.Drawing.Point(501, 83)
        Me.txtPallet_qty.Name = "txtPallet_qty"
        Me.txtPallet_qty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPallet_qty.Properties.Appearance.Options.UseFont = True
        Me.txtPallet_qty.Size = New System.Drawing.Size(122, 32)
        Me.txtPallet_qty.TabIndex = 9
        '
        'lblPallet_type_header
        '
        Me.lblPallet_type_header.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPallet_type_header.Appearance.Options.UseFont = True
        Me.lblPallet_type_header.Appearance.Options.UseTextOptions = True
        Me.lblPallet_type_header.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblPallet_type_header.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPallet_type_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPallet_type_header.Location = New System.Drawing.Point(3, 83)
        Me.lblPallet_type_header.Name = "lblPallet_type_header"
        Me.lblPallet_type_header.Size = New System.Drawing.Size(160, 34)
        Me.lblPallet_type_header.TabIndex = 12
        Me.lblPallet_type_header.Text = "Palltyp"
        '
        'cbxMedia
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbxMedia, 3)
        Me.cbxMedia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxMedia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxMedia.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cbxMedia.FormattingEnabled = True
        Me.cbxMedia.Location = New System.Drawing.Point(169, 141)
        Me.cbxMedia.Name = "cbxMedia"
        Me.cbxMedia.Size = New System.Drawing.Size(495, 27)
        Me.cbxMedia.TabIndex = 16
        '
        'btnReprint
        '
        Me.btnReprint.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.btnReprint.Appearance.Options.UseFont = True
        Me.btnReprint.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReprint.Location = New System.Drawing.Point(335, 261)
        Me.btnReprint.Name = "btnReprint"
        Me.btnReprint.Size = New System.Drawing.Size(160, 58)
        Me.btnReprint.TabIndex = 17
        Me.btnReprint.Text = "Återutskrift"
        '
        'cbxPrinter
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbxPrinter, 3)
        Me.cbxPrinter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxPrinter.DropDownWidth = 450
        Me.cbxPrinter.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.cbxPrinter.FormattingEnabled = True
        Me.cbxPrinter.Location = New System.Drawing.Point(169, 181)
        Me.cbxPrinter.Name = "cbxPrinter"
        Me.cbxPrinter.Size = New System.Drawing.Size(495, 27)
        Me.cbxPrinter.TabIndex = 18
        '
        'lblOrdinal_header
        '
        Me.lblOrdinal_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrdinal_header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOrdinal_header.Location = New System.Drawing.Point(3, 0)
        Me.lblOrdinal_header.Name = "lblOrdinal_header"
        Me.lblOrdinal_header.Size = New System.Drawing.Size(155, 25)
        Me.lblOrdinal_header.TabIndex = 19
        Me.lblOrdinal_header.Text = "Ordningsnummer"
        Me.lblOrdinal_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOrdinal
        '
        Me.lblOrdinal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblOrdinal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOrdinal.Location = New System.Drawing.Point(164, 0)
        Me.lblOrdinal.Name = "lblOrdinal"
        Me.lblOrdinal.Size = New System.Drawing.Size(155, 25)
        Me.lblOrdinal.TabIndex = 20
        Me.lblOrdinal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBtw_file_used
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblBtw_file_used, 4)
        Me.lblBtw_file_used.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBtw_file_used.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBtw_file_used.Location = New System.Drawing.Point(164, 25)
        Me.lblBtw_file_used.Name = "lblBtw_file_used"
        Me.lblBtw_file_used.Size = New System.Drawing.Size(500, 25)
        Me.lblBtw_file_used.TabIndex = 21
        Me.lblBtw_file_used.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.18379!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.1838!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.264813!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.1838!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.1838!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblOrdinal_header, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblOrdinal, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblBtw_file_used, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblBTW_file_header, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPath_where_file_is_created_header, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPath_where_file_is_created, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMapped_excel_row_header, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lblMapped_excel_row, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.btnAdmin, 4, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 350)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(667, 160)
        Me.TableLayoutPanel2.TabIndex = 13
        '
        'lblBTW_file_header
        '
        Me.lblBTW_file_header.AutoSize = True
        Me.lblBTW_file_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBTW_file_header.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBTW_file_header.Location = New System.Drawing.Point(3, 25)
        Me.lblBTW_file_header.Name = "lblBTW_file_header"
        Me.lblBTW_file_header.Size = New System.Drawing.Size(155, 25)
        Me.lblBTW_file_header.TabIndex = 22
        Me.lblBTW_file_header.Text = "BTW-fil"
        Me.lblBTW_file_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPath_where_file_is_created_header
        '
        Me.lblPath_where_file_is_created_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPath_where_file_is_created_header.Location = New System.Drawing.Point(3, 75)
        Me.lblPath_where_file_is_created_header.Name = "lblPath_where_file_is_created_header"
        Me.lblPath_where_file_is_created_header.Size = New System.Drawing.Size(155, 25)
        Me.lblPath_where_file_is_created_header.TabIndex = 25
        Me.lblPath_where_file_is_created_header.Text = "Sökväg där fil skapas"
        Me.lblPath_where_file_is_created_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPath_where_file_is_created
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblPath_where_file_is_created, 4)
        Me.lblPath_where_file_is_created.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPath_where_file_is_created.Location = New System.Drawing.Point(164, 75)
        Me.lblPath_where_file_is_created.Name = "lblPath_where_file_is_created"
        Me.lblPath_where_file_is_created.Size = New System.Drawing.Size(500, 25)
        Me.lblPath_where_file_is_created.TabIndex = 26
        '
        'lblMapped_excel_row_header
        '
        Me.lblMapped_excel_row_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMapped_excel_row_header.Location = New System.Drawing.Point(3, 100)
        Me.lblMapped_excel_row_header.Name = "lblMapped_excel_row_header"
        Me.lblMapped_excel_row_header.Size = New System.Drawing.Size(155, 25)
        Me.lblMapped_excel_row_header.TabIndex = 27
        Me.lblMapped_excel_row_header.Text = "Mappad Excel-rad"
        Me.lblMapped_excel_row_header.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMapped_excel_row
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.lblMapped_excel_row, 4)
        Me.lblMapped_excel_row.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMapped_excel_row.Location = New System.Drawing.Point(164, 100)
        Me.lblMapped_excel_row.Name = "lblMapped_excel_row"
        Me.lblMapped_excel_row.Size = New System.Drawing.Size(500, 25)
        Me.lblMapped_excel_row.TabIndex = 28
        '
        'btnAdmin
        '
        Me.btnAdmin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdmin.Location = New System.Drawing.Point(507, 3)
        Me.btnAdmin.Name = "btnAdmin"
        Me.btnAdmin.Size = New System.Drawing.Size(157, 19)
        Me.btnAdmin.TabIndex = 19
        Me.btnAdmin.Text = "Admin"
        Me.btnAdmin.Visible = False
        '
        'frmSF90_printout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 522)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSF90_printout.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("frmSF90_printout.IconOptions.Image"), System.Drawing.Image)
        Me.Name = "frmSF90_printout"
        Me.Text = "Utskrift SF90 pallflagga"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.txtScan_data.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPallet_qty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtScan_data As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSelected_machine_id_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelected_machine_id As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelected_pallet_no_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSelected_pallet_no As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnConfig As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear_start_file As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear_scanned_data As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPallet_qty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPallet_qty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReprinting As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPrinter_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMedia_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPallet_type As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPallet_type_header As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxMedia As Windows.Forms.ComboBox
    Friend WithEvents btnReprint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents lblOrdinal_header As System.Windows.Forms.Label
    Friend WithEvents lblOrdinal As System.Windows.Forms.Label
    Friend WithEvents lblBtw_file_used As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblBTW_file_header As System.Windows.Forms.Label
    Friend WithEvents lblPath_where_file_is_created_header As System.Windows.Forms.Label
    Friend WithEvents lblPath_where_file_is_created As System.Windows.Forms.Label
    Friend WithEvents lblMapped_excel_row_header As System.Windows.Forms.Label
    Friend WithEvents lblMapped_excel_row As System.Windows.Forms.Label
    Friend WithEvents btnAdmin As DevExpress.XtraEditors.SimpleButton
End Class
