<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdmin_fensavo_ex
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin_fensavo_ex))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.msClient = New System.Windows.Forms.MenuStrip()
        Me.tsmiFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiFile_exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiBasic_data = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiBasic_palette_types = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiBasic_palette_store_locations = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPalette = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiPalette_list = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.fbdAdmin_document_folder = New System.Windows.Forms.FolderBrowserDialog()
        Me.tabpPalette_types = New System.Windows.Forms.TabPage()
        Me.btnPalette_type_update = New System.Windows.Forms.Button()
        Me.btnPalette_type_edit = New System.Windows.Forms.Button()
        Me.btnPalette_type_delete = New System.Windows.Forms.Button()
        Me.btnPalette_type_save = New System.Windows.Forms.Button()
        Me.btnPalette_type_cancel = New System.Windows.Forms.Button()
        Me.gpbPalette_type = New System.Windows.Forms.GroupBox()
        Me.txtPalette_type_note = New System.Windows.Forms.TextBox()
        Me.dgvPalette_type = New System.Windows.Forms.DataGridView()
        Me.txtPalette_type_id = New System.Windows.Forms.TextBox()
        Me.lblPalette_type_note = New System.Windows.Forms.Label()
        Me.lblPalette_type_description = New System.Windows.Forms.Label()
        Me.txtPalette_type_description = New System.Windows.Forms.TextBox()
        Me.lblPalette_type_id = New System.Windows.Forms.Label()
        Me.gpbPalette_type_head = New System.Windows.Forms.GroupBox()
        Me.picPalette_type = New System.Windows.Forms.PictureBox()
        Me.lblPalette_type_head = New System.Windows.Forms.Label()
        Me.tabAdmin_fensavo_ex = New System.Windows.Forms.TabControl()
        Me.tabpWelcome = New System.Windows.Forms.TabPage()
        Me.tabpPalette_store_loactions = New System.Windows.Forms.TabPage()
        Me.btnPalette_store_locations_update = New System.Windows.Forms.Button()
        Me.btnPalette_store_locations_edit = New System.Windows.Forms.Button()
        Me.btnPalette_store_locations_delete = New System.Windows.Forms.Button()
        Me.btnPalette_store_locations_save = New System.Windows.Forms.Button()
        Me.btnPalette_store_locations_cancel = New System.Windows.Forms.Button()
        Me.gpbPalette_store_locations = New System.Windows.Forms.GroupBox()
        Me.txtPalette_store_locations_p1 = New System.Windows.Forms.TextBox()
        Me.lblPalette_store_locations_p1 = New System.Windows.Forms.Label()
        Me.txtPalette_store_locations_p2 = New System.Windows.Forms.TextBox()
        Me.lblPalette_store_locations_p2 = New System.Windows.Forms.Label()
        Me.txtPalette_store_locations_p3 = New System.Windows.Forms.TextBox()
        Me.lblPalette_store_locations_p3 = New System.Windows.Forms.Label()
        Me.txtPalette_store_locations_RFID = New System.Windows.Forms.TextBox()
        Me.dgvPalette_store_locations = New System.Windows.Forms.DataGridView()
        Me.txtPalette_store_locations_location = New System.Windows.Forms.TextBox()
        Me.lblPalette_store_locations_RFID = New System.Windows.Forms.Label()
        Me.lblPalette_store_locations_status = New System.Windows.Forms.Label()
        Me.txtPalette_store_locations_status = New System.Windows.Forms.TextBox()
        Me.lblPalette_store_locations_location = New System.Windows.Forms.Label()
        Me.gpbPalette_store_locations_head = New System.Windows.Forms.GroupBox()
        Me.picPalette_store_locations = New System.Windows.Forms.PictureBox()
        Me.lblPalette_store_locations_head = New System.Windows.Forms.Label()
        Me.tabpPalettes_list = New System.Windows.Forms.TabPage()
        Me.btnPalette_list_cancel = New System.Windows.Forms.Button()
        Me.gpbPalette_list = New System.Windows.Forms.GroupBox()
        Me.dgvPalette_list = New System.Windows.Forms.DataGridView()
        Me.gpbPalette_list_head = New System.Windows.Forms.GroupBox()
        Me.picPalette_list = New System.Windows.Forms.PictureBox()
        Me.lblPalette_list_head = New System.Windows.Forms.Label()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msClient.SuspendLayout()
        Me.tabpPalette_types.SuspendLayout()
        Me.gpbPalette_type.SuspendLayout()
        CType(Me.dgvPalette_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPalette_type_head.SuspendLayout()
        CType(Me.picPalette_type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAdmin_fensavo_ex.SuspendLayout()
        Me.tabpPalette_store_loactions.SuspendLayout()
        Me.gpbPalette_store_locations.SuspendLayout()
        CType(Me.dgvPalette_store_locations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPalette_store_locations_head.SuspendLayout()
        CType(Me.picPalette_store_locations, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpPalettes_list.SuspendLayout()
        Me.gpbPalette_list.SuspendLayout()
        CType(Me.dgvPalette_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPalette_list_head.SuspendLayout()
        CType(Me.picPalette_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogga
        '
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(867, 8)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 9
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(0, 23)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1015, 33)
        Me.picBackground.TabIndex = 10
        Me.picBackground.TabStop = False
        '
        'msClient
        '
        Me.msClient.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile, Me.tsmiBasic_data, Me.tsmiPalette})
        Me.msClient.Location = New System.Drawing.Point(0, 0)
        Me.msClient.Name = "msClient"
        Me.msClient.Size = New System.Drawing.Size(1016, 24)
        Me.msClient.TabIndex = 12
        Me.msClient.Text = "MenuStrip1"
        '
        'tsmiFile
        '
        Me.tsmiFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile_exit})
        Me.tsmiFile.Name = "tsmiFile"
        Me.tsmiFile.Size = New System.Drawing.Size(37, 20)
        Me.tsmiFile.Text = "&File"
        '
        'tsmiFile_exit
        '
        Me.tsmiFile_exit.Name = "tsmiFile_exit"
        Me.tsmiFile_exit.Size = New System.Drawing.Size(92, 22)
        Me.tsmiFile_exit.Text = "E&xit"
        '
        'tsmiBasic_data
        '
        Me.tsmiBasic_data.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiBasic_palette_types, Me.tsmiBasic_palette_store_locations})
        Me.tsmiBasic_data.Name = "tsmiBasic_data"
        Me.tsmiBasic_data.Size = New System.Drawing.Size(72, 20)
        Me.tsmiBasic_data.Text = "Basic data"
        '
        'tsmiBasic_palette_types
        '
        Me.tsmiBasic_palette_types.Name = "tsmiBasic_palette_types"
        Me.tsmiBasic_palette_types.Size = New System.Drawing.Size(190, 22)
        Me.tsmiBasic_palette_types.Text = "Palette types"
        '
        'tsmiBasic_palette_store_locations
        '
        Me.tsmiBasic_palette_store_locations.Name = "tsmiBasic_palette_store_locations"
        Me.tsmiBasic_palette_store_locations.Size = New System.Drawing.Size(190, 22)
        Me.tsmiBasic_palette_store_locations.Text = "Palette store locations"
        '
        'tsmiPalette
        '
        Me.tsmiPalette.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPalette_list})
        Me.tsmiPalette.Name = "tsmiPalette"
        Me.tsmiPalette.Size = New System.Drawing.Size(55, 20)
        Me.tsmiPalette.Text = "Palette"
        '
        'tsmiPalette_list
        '
        Me.tsmiPalette_list.Name = "tsmiPalette_list"
        Me.tsmiPalette_list.Size = New System.Drawing.Size(152, 22)
        Me.tsmiPalette_list.Text = "List"
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(346, 705)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(304, 20)
        Me.lblMessage.TabIndex = 30
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(972, 709)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(40, 16)
        Me.lblVersion.TabIndex = 31
        Me.lblVersion.Text = "2.3"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabpPalette_types
        '
        Me.tabpPalette_types.Controls.Add(Me.btnPalette_type_update)
        Me.tabpPalette_types.Controls.Add(Me.btnPalette_type_edit)
        Me.tabpPalette_types.Controls.Add(Me.btnPalette_type_delete)
        Me.tabpPalette_types.Controls.Add(Me.btnPalette_type_save)
        Me.tabpPalette_types.Controls.Add(Me.btnPalette_type_cancel)
        Me.tabpPalette_types.Controls.Add(Me.gpbPalette_type)
        Me.tabpPalette_types.Controls.Add(Me.gpbPalette_type_head)
        Me.tabpPalette_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpPalette_types.Name = "tabpPalette_types"
        Me.tabpPalette_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPalette_types.Size = New System.Drawing.Size(1007, 642)
        Me.tabpPalette_types.TabIndex = 12
        Me.tabpPalette_types.Text = "Palette types"
        Me.tabpPalette_types.UseVisualStyleBackColor = True
        '
        'btnPalette_type_update
        '
        Me.btnPalette_type_update.Location = New System.Drawing.Point(528, 611)
        Me.btnPalette_type_update.Name = "btnPalette_type_update"
        Me.btnPalette_type_update.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_type_update.TabIndex = 4
        Me.btnPalette_type_update.Text = "Update"
        Me.btnPalette_type_update.UseVisualStyleBackColor = True
        '
        'btnPalette_type_edit
        '
        Me.btnPalette_type_edit.Location = New System.Drawing.Point(624, 611)
        Me.btnPalette_type_edit.Name = "btnPalette_type_edit"
        Me.btnPalette_type_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_type_edit.TabIndex = 5
        Me.btnPalette_type_edit.Text = "Edit"
        Me.btnPalette_type_edit.UseVisualStyleBackColor = True
        '
        'btnPalette_type_delete
        '
        Me.btnPalette_type_delete.Location = New System.Drawing.Point(720, 611)
        Me.btnPalette_type_delete.Name = "btnPalette_type_delete"
        Me.btnPalette_type_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_type_delete.TabIndex = 6
        Me.btnPalette_type_delete.Text = "Delete"
        Me.btnPalette_type_delete.UseVisualStyleBackColor = True
        '
        'btnPalette_type_save
        '
        Me.btnPalette_type_save.Location = New System.Drawing.Point(816, 611)
        Me.btnPalette_type_save.Name = "btnPalette_type_save"
        Me.btnPalette_type_save.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_type_save.TabIndex = 7
        Me.btnPalette_type_save.Text = "Save new"
        Me.btnPalette_type_save.UseVisualStyleBackColor = True
        '
        'btnPalette_type_cancel
        '
        Me.btnPalette_type_cancel.Location = New System.Drawing.Point(912, 611)
        Me.btnPalette_type_cancel.Name = "btnPalette_type_cancel"
        Me.btnPalette_type_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_type_cancel.TabIndex = 8
        Me.btnPalette_type_cancel.Text = "Cancel"
        Me.btnPalette_type_cancel.UseVisualStyleBackColor = True
        '
        'gpbPalette_type
        '
        Me.gpbPalette_type.Controls.Add(Me.txtPalette_type_note)
        Me.gpbPalette_type.Controls.Add(Me.dgvPalette_type)
        Me.gpbPalette_type.Controls.Add(Me.txtPalette_type_id)
        Me.gpbPalette_type.Controls.Add(Me.lblPalette_type_note)
        Me.gpbPalette_type.Controls.Add(Me.lblPalette_type_description)
        Me.gpbPalette_type.Controls.Add(Me.txtPalette_type_description)
        Me.gpbPalette_type.Controls.Add(Me.lblPalette_type_id)
        Me.gpbPalette_type.Location = New System.Drawing.Point(2, 36)
        Me.gpbPalette_type.Name = "gpbPalette_type"
        Me.gpbPalette_type.Size = New System.Drawing.Size(1003, 563)
        Me.gpbPalette_type.TabIndex = 87
        Me.gpbPalette_type.TabStop = False
        '
        'txtPalette_type_note
        '
        Me.txtPalette_type_note.Location = New System.Drawing.Point(250, 67)
        Me.txtPalette_type_note.MaxLength = 50
        Me.txtPalette_type_note.Name = "txtPalette_type_note"
        Me.txtPalette_type_note.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_type_note.TabIndex = 3
        '
        'dgvPalette_type
        '
        Me.dgvPalette_type.AllowUserToAddRows = False
        Me.dgvPalette_type.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_type.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPalette_type.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPalette_type.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvPalette_type.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPalette_type.Location = New System.Drawing.Point(3, 316)
        Me.dgvPalette_type.MultiSelect = False
        Me.dgvPalette_type.Name = "dgvPalette_type"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_type.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvPalette_type.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPalette_type.Size = New System.Drawing.Size(997, 241)
        Me.dgvPalette_type.TabIndex = 23
        Me.dgvPalette_type.TabStop = False
        '
        'txtPalette_type_id
        '
        Me.txtPalette_type_id.Location = New System.Drawing.Point(250, 15)
        Me.txtPalette_type_id.MaxLength = 10
        Me.txtPalette_type_id.Name = "txtPalette_type_id"
        Me.txtPalette_type_id.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_type_id.TabIndex = 1
        '
        'lblPalette_type_note
        '
        Me.lblPalette_type_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_type_note.Location = New System.Drawing.Point(7, 68)
        Me.lblPalette_type_note.Name = "lblPalette_type_note"
        Me.lblPalette_type_note.Size = New System.Drawing.Size(209, 19)
        Me.lblPalette_type_note.TabIndex = 132
        Me.lblPalette_type_note.Text = "Note"
        '
        'lblPalette_type_description
        '
        Me.lblPalette_type_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_type_description.Location = New System.Drawing.Point(7, 42)
        Me.lblPalette_type_description.Name = "lblPalette_type_description"
        Me.lblPalette_type_description.Size = New System.Drawing.Size(210, 23)
        Me.lblPalette_type_description.TabIndex = 116
        Me.lblPalette_type_description.Text = "Description *"
        '
        'txtPalette_type_description
        '
        Me.txtPalette_type_description.Location = New System.Drawing.Point(250, 41)
        Me.txtPalette_type_description.MaxLength = 50
        Me.txtPalette_type_description.Name = "txtPalette_type_description"
        Me.txtPalette_type_description.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_type_description.TabIndex = 2
        '
        'lblPalette_type_id
        '
        Me.lblPalette_type_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_type_id.Location = New System.Drawing.Point(7, 16)
        Me.lblPalette_type_id.Name = "lblPalette_type_id"
        Me.lblPalette_type_id.Size = New System.Drawing.Size(105, 19)
        Me.lblPalette_type_id.TabIndex = 86
        Me.lblPalette_type_id.Text = "Palette type id *"
        '
        'gpbPalette_type_head
        '
        Me.gpbPalette_type_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPalette_type_head.Controls.Add(Me.picPalette_type)
        Me.gpbPalette_type_head.Controls.Add(Me.lblPalette_type_head)
        Me.gpbPalette_type_head.Location = New System.Drawing.Point(2, 1)
        Me.gpbPalette_type_head.Name = "gpbPalette_type_head"
        Me.gpbPalette_type_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbPalette_type_head.TabIndex = 74
        Me.gpbPalette_type_head.TabStop = False
        '
        'picPalette_type
        '
        Me.picPalette_type.Image = CType(resources.GetObject("picPalette_type.Image"), System.Drawing.Image)
        Me.picPalette_type.Location = New System.Drawing.Point(8, 8)
        Me.picPalette_type.Name = "picPalette_type"
        Me.picPalette_type.Size = New System.Drawing.Size(24, 25)
        Me.picPalette_type.TabIndex = 1
        Me.picPalette_type.TabStop = False
        '
        'lblPalette_type_head
        '
        Me.lblPalette_type_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_type_head.Location = New System.Drawing.Point(34, 10)
        Me.lblPalette_type_head.Name = "lblPalette_type_head"
        Me.lblPalette_type_head.Size = New System.Drawing.Size(460, 20)
        Me.lblPalette_type_head.TabIndex = 0
        Me.lblPalette_type_head.Text = "Define Palette types"
        '
        'tabAdmin_fensavo_ex
        '
        Me.tabAdmin_fensavo_ex.Controls.Add(Me.tabpWelcome)
        Me.tabAdmin_fensavo_ex.Controls.Add(Me.tabpPalette_types)
        Me.tabAdmin_fensavo_ex.Controls.Add(Me.tabpPalette_store_loactions)
        Me.tabAdmin_fensavo_ex.Controls.Add(Me.tabpPalettes_list)
        Me.tabAdmin_fensavo_ex.Location = New System.Drawing.Point(1, 33)
        Me.tabAdmin_fensavo_ex.Name = "tabAdmin_fensavo_ex"
        Me.tabAdmin_fensavo_ex.SelectedIndex = 0
        Me.tabAdmin_fensavo_ex.Size = New System.Drawing.Size(1015, 668)
        Me.tabAdmin_fensavo_ex.TabIndex = 13
        Me.tabAdmin_fensavo_ex.TabStop = False
        '
        'tabpWelcome
        '
        Me.tabpWelcome.Location = New System.Drawing.Point(4, 22)
        Me.tabpWelcome.Name = "tabpWelcome"
        Me.tabpWelcome.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpWelcome.Size = New System.Drawing.Size(1007, 642)
        Me.tabpWelcome.TabIndex = 14
        Me.tabpWelcome.Text = "Welcome"
        Me.tabpWelcome.UseVisualStyleBackColor = True
        '
        'tabpPalette_store_loactions
        '
        Me.tabpPalette_store_loactions.Controls.Add(Me.btnPalette_store_locations_update)
        Me.tabpPalette_store_loactions.Controls.Add(Me.btnPalette_store_locations_edit)
        Me.tabpPalette_store_loactions.Controls.Add(Me.btnPalette_store_locations_delete)
        Me.tabpPalette_store_loactions.Controls.Add(Me.btnPalette_store_locations_save)
        Me.tabpPalette_store_loactions.Controls.Add(Me.btnPalette_store_locations_cancel)
        Me.tabpPalette_store_loactions.Controls.Add(Me.gpbPalette_store_locations)
        Me.tabpPalette_store_loactions.Controls.Add(Me.gpbPalette_store_locations_head)
        Me.tabpPalette_store_loactions.Location = New System.Drawing.Point(4, 22)
        Me.tabpPalette_store_loactions.Name = "tabpPalette_store_loactions"
        Me.tabpPalette_store_loactions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPalette_store_loactions.Size = New System.Drawing.Size(1007, 642)
        Me.tabpPalette_store_loactions.TabIndex = 13
        Me.tabpPalette_store_loactions.Text = "Palette store locations"
        Me.tabpPalette_store_loactions.UseVisualStyleBackColor = True
        '
        'btnPalette_store_locations_update
        '
        Me.btnPalette_store_locations_update.Location = New System.Drawing.Point(530, 605)
        Me.btnPalette_store_locations_update.Name = "btnPalette_store_locations_update"
        Me.btnPalette_store_locations_update.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_store_locations_update.TabIndex = 7
        Me.btnPalette_store_locations_update.Text = "Update"
        Me.btnPalette_store_locations_update.UseVisualStyleBackColor = True
        '
        'btnPalette_store_locations_edit
        '
        Me.btnPalette_store_locations_edit.Location = New System.Drawing.Point(626, 605)
        Me.btnPalette_store_locations_edit.Name = "btnPalette_store_locations_edit"
        Me.btnPalette_store_locations_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_store_locations_edit.TabIndex = 8
        Me.btnPalette_store_locations_edit.Text = "Edit"
        Me.btnPalette_store_locations_edit.UseVisualStyleBackColor = True
        '
        'btnPalette_store_locations_delete
        '
        Me.btnPalette_store_locations_delete.Location = New System.Drawing.Point(722, 605)
        Me.btnPalette_store_locations_delete.Name = "btnPalette_store_locations_delete"
        Me.btnPalette_store_locations_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_store_locations_delete.TabIndex = 9
        Me.btnPalette_store_locations_delete.Text = "Delete"
        Me.btnPalette_store_locations_delete.UseVisualStyleBackColor = True
        '
        'btnPalette_store_locations_save
        '
        Me.btnPalette_store_locations_save.Location = New System.Drawing.Point(818, 605)
        Me.btnPalette_store_locations_save.Name = "btnPalette_store_locations_save"
        Me.btnPalette_store_locations_save.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_store_locations_save.TabIndex = 10
        Me.btnPalette_store_locations_save.Text = "Save new"
        Me.btnPalette_store_locations_save.UseVisualStyleBackColor = True
        '
        'btnPalette_store_locations_cancel
        '
        Me.btnPalette_store_locations_cancel.Location = New System.Drawing.Point(914, 605)
        Me.btnPalette_store_locations_cancel.Name = "btnPalette_store_locations_cancel"
        Me.btnPalette_store_locations_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_store_locations_cancel.TabIndex = 11
        Me.btnPalette_store_locations_cancel.Text = "Cancel"
        Me.btnPalette_store_locations_cancel.UseVisualStyleBackColor = True
        '
        'gpbPalette_store_locations
        '
        Me.gpbPalette_store_locations.Controls.Add(Me.txtPalette_store_locations_p1)
        Me.gpbPalette_store_locations.Controls.Add(Me.lblPalette_store_locations_p1)
        Me.gpbPalette_store_locations.Controls.Add(Me.txtPalette_store_locations_p2)
        Me.gpbPalette_store_locations.Controls.Add(Me.lblPalette_store_locations_p2)
        Me.gpbPalette_store_locations.Controls.Add(Me.txtPalette_store_locations_p3)
        Me.gpbPalette_store_locations.Controls.Add(Me.lblPalette_store_locations_p3)
        Me.gpbPalette_store_locations.Controls.Add(Me.txtPalette_store_locations_RFID)
        Me.gpbPalette_store_locations.Controls.Add(Me.dgvPalette_store_locations)
        Me.gpbPalette_store_locations.Controls.Add(Me.txtPalette_store_locations_location)
        Me.gpbPalette_store_locations.Controls.Add(Me.lblPalette_store_locations_RFID)
        Me.gpbPalette_store_locations.Controls.Add(Me.lblPalette_store_locations_status)
        Me.gpbPalette_store_locations.Controls.Add(Me.txtPalette_store_locations_status)
        Me.gpbPalette_store_locations.Controls.Add(Me.lblPalette_store_locations_location)
        Me.gpbPalette_store_locations.Location = New System.Drawing.Point(2, 36)
        Me.gpbPalette_store_locations.Name = "gpbPalette_store_locations"
        Me.gpbPalette_store_locations.Size = New System.Drawing.Size(1003, 563)
        Me.gpbPalette_store_locations.TabIndex = 88
        Me.gpbPalette_store_locations.TabStop = False
        '
        'txtPalette_store_locations_p1
        '
        Me.txtPalette_store_locations_p1.Location = New System.Drawing.Point(250, 93)
        Me.txtPalette_store_locations_p1.MaxLength = 50
        Me.txtPalette_store_locations_p1.Name = "txtPalette_store_locations_p1"
        Me.txtPalette_store_locations_p1.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_store_locations_p1.TabIndex = 4
        '
        'lblPalette_store_locations_p1
        '
        Me.lblPalette_store_locations_p1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_p1.Location = New System.Drawing.Point(7, 94)
        Me.lblPalette_store_locations_p1.Name = "lblPalette_store_locations_p1"
        Me.lblPalette_store_locations_p1.Size = New System.Drawing.Size(209, 19)
        Me.lblPalette_store_locations_p1.TabIndex = 138
        Me.lblPalette_store_locations_p1.Text = "p1"
        '
        'txtPalette_store_locations_p2
        '
        Me.txtPalette_store_locations_p2.Location = New System.Drawing.Point(250, 119)
        Me.txtPalette_store_locations_p2.MaxLength = 50
        Me.txtPalette_store_locations_p2.Name = "txtPalette_store_locations_p2"
        Me.txtPalette_store_locations_p2.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_store_locations_p2.TabIndex = 5
        '
        'lblPalette_store_locations_p2
        '
        Me.lblPalette_store_locations_p2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_p2.Location = New System.Drawing.Point(7, 120)
        Me.lblPalette_store_locations_p2.Name = "lblPalette_store_locations_p2"
        Me.lblPalette_store_locations_p2.Size = New System.Drawing.Size(209, 19)
        Me.lblPalette_store_locations_p2.TabIndex = 136
        Me.lblPalette_store_locations_p2.Text = "p2"
        '
        'txtPalette_store_locations_p3
        '
        Me.txtPalette_store_locations_p3.Location = New System.Drawing.Point(250, 145)
        Me.txtPalette_store_locations_p3.MaxLength = 50
        Me.txtPalette_store_locations_p3.Name = "txtPalette_store_locations_p3"
        Me.txtPalette_store_locations_p3.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_store_locations_p3.TabIndex = 6
        '
        'lblPalette_store_locations_p3
        '
        Me.lblPalette_store_locations_p3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_p3.Location = New System.Drawing.Point(7, 146)
        Me.lblPalette_store_locations_p3.Name = "lblPalette_store_locations_p3"
        Me.lblPalette_store_locations_p3.Size = New System.Drawing.Size(209, 19)
        Me.lblPalette_store_locations_p3.TabIndex = 134
        Me.lblPalette_store_locations_p3.Text = "p3"
        '
        'txtPalette_store_locations_RFID
        '
        Me.txtPalette_store_locations_RFID.Location = New System.Drawing.Point(250, 67)
        Me.txtPalette_store_locations_RFID.MaxLength = 50
        Me.txtPalette_store_locations_RFID.Name = "txtPalette_store_locations_RFID"
        Me.txtPalette_store_locations_RFID.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_store_locations_RFID.TabIndex = 3
        '
        'dgvPalette_store_locations
        '
        Me.dgvPalette_store_locations.AllowUserToAddRows = False
        Me.dgvPalette_store_locations.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_store_locations.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvPalette_store_locations.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPalette_store_locations.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvPalette_store_locations.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPalette_store_locations.Location = New System.Drawing.Point(3, 316)
        Me.dgvPalette_store_locations.MultiSelect = False
        Me.dgvPalette_store_locations.Name = "dgvPalette_store_locations"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_store_locations.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvPalette_store_locations.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPalette_store_locations.Size = New System.Drawing.Size(997, 241)
        Me.dgvPalette_store_locations.TabIndex = 23
        Me.dgvPalette_store_locations.TabStop = False
        '
        'txtPalette_store_locations_location
        '
        Me.txtPalette_store_locations_location.Location = New System.Drawing.Point(250, 15)
        Me.txtPalette_store_locations_location.MaxLength = 10
        Me.txtPalette_store_locations_location.Name = "txtPalette_store_locations_location"
        Me.txtPalette_store_locations_location.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_store_locations_location.TabIndex = 1
        '
        'lblPalette_store_locations_RFID
        '
        Me.lblPalette_store_locations_RFID.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_RFID.Location = New System.Drawing.Point(7, 68)
        Me.lblPalette_store_locations_RFID.Name = "lblPalette_store_locations_RFID"
        Me.lblPalette_store_locations_RFID.Size = New System.Drawing.Size(209, 19)
        Me.lblPalette_store_locations_RFID.TabIndex = 132
        Me.lblPalette_store_locations_RFID.Text = "RFID"
        '
        'lblPalette_store_locations_status
        '
        Me.lblPalette_store_locations_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_status.Location = New System.Drawing.Point(7, 42)
        Me.lblPalette_store_locations_status.Name = "lblPalette_store_locations_status"
        Me.lblPalette_store_locations_status.Size = New System.Drawing.Size(210, 23)
        Me.lblPalette_store_locations_status.TabIndex = 116
        Me.lblPalette_store_locations_status.Text = "Status"
        '
        'txtPalette_store_locations_status
        '
        Me.txtPalette_store_locations_status.Location = New System.Drawing.Point(250, 41)
        Me.txtPalette_store_locations_status.MaxLength = 50
        Me.txtPalette_store_locations_status.Name = "txtPalette_store_locations_status"
        Me.txtPalette_store_locations_status.Size = New System.Drawing.Size(230, 20)
        Me.txtPalette_store_locations_status.TabIndex = 2
        '
        'lblPalette_store_locations_location
        '
        Me.lblPalette_store_locations_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_location.Location = New System.Drawing.Point(7, 16)
        Me.lblPalette_store_locations_location.Name = "lblPalette_store_locations_location"
        Me.lblPalette_store_locations_location.Size = New System.Drawing.Size(105, 19)
        Me.lblPalette_store_locations_location.TabIndex = 86
        Me.lblPalette_store_locations_location.Text = "Location *"
        '
        'gpbPalette_store_locations_head
        '
        Me.gpbPalette_store_locations_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPalette_store_locations_head.Controls.Add(Me.picPalette_store_locations)
        Me.gpbPalette_store_locations_head.Controls.Add(Me.lblPalette_store_locations_head)
        Me.gpbPalette_store_locations_head.Location = New System.Drawing.Point(2, 1)
        Me.gpbPalette_store_locations_head.Name = "gpbPalette_store_locations_head"
        Me.gpbPalette_store_locations_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbPalette_store_locations_head.TabIndex = 75
        Me.gpbPalette_store_locations_head.TabStop = False
        '
        'picPalette_store_locations
        '
        Me.picPalette_store_locations.Image = CType(resources.GetObject("picPalette_store_locations.Image"), System.Drawing.Image)
        Me.picPalette_store_locations.Location = New System.Drawing.Point(8, 8)
        Me.picPalette_store_locations.Name = "picPalette_store_locations"
        Me.picPalette_store_locations.Size = New System.Drawing.Size(24, 25)
        Me.picPalette_store_locations.TabIndex = 1
        Me.picPalette_store_locations.TabStop = False
        '
        'lblPalette_store_locations_head
        '
        Me.lblPalette_store_locations_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_store_locations_head.Location = New System.Drawing.Point(34, 10)
        Me.lblPalette_store_locations_head.Name = "lblPalette_store_locations_head"
        Me.lblPalette_store_locations_head.Size = New System.Drawing.Size(460, 20)
        Me.lblPalette_store_locations_head.TabIndex = 0
        Me.lblPalette_store_locations_head.Text = "Define Palette store locations"
        '
        'tabpPalettes_list
        '
        Me.tabpPalettes_list.Controls.Add(Me.btnPalette_list_cancel)
        Me.tabpPalettes_list.Controls.Add(Me.gpbPalette_list)
        Me.tabpPalettes_list.Controls.Add(Me.gpbPalette_list_head)
        Me.tabpPalettes_list.Location = New System.Drawing.Point(4, 22)
        Me.tabpPalettes_list.Name = "tabpPalettes_list"
        Me.tabpPalettes_list.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPalettes_list.Size = New System.Drawing.Size(1007, 642)
        Me.tabpPalettes_list.TabIndex = 15
        Me.tabpPalettes_list.Text = "Palette list"
        Me.tabpPalettes_list.UseVisualStyleBackColor = True
        '
        'btnPalette_list_cancel
        '
        Me.btnPalette_list_cancel.Location = New System.Drawing.Point(912, 609)
        Me.btnPalette_list_cancel.Name = "btnPalette_list_cancel"
        Me.btnPalette_list_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnPalette_list_cancel.TabIndex = 90
        Me.btnPalette_list_cancel.Text = "Cancel"
        Me.btnPalette_list_cancel.UseVisualStyleBackColor = True
        '
        'gpbPalette_list
        '
        Me.gpbPalette_list.Controls.Add(Me.dgvPalette_list)
        Me.gpbPalette_list.Location = New System.Drawing.Point(2, 40)
        Me.gpbPalette_list.Name = "gpbPalette_list"
        Me.gpbPalette_list.Size = New System.Drawing.Size(1003, 563)
        Me.gpbPalette_list.TabIndex = 89
        Me.gpbPalette_list.TabStop = False
        '
        'dgvPalette_list
        '
        Me.dgvPalette_list.AllowUserToAddRows = False
        Me.dgvPalette_list.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_list.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvPalette_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPalette_list.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvPalette_list.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvPalette_list.Location = New System.Drawing.Point(5, 15)
        Me.dgvPalette_list.MultiSelect = False
        Me.dgvPalette_list.Name = "dgvPalette_list"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPalette_list.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvPalette_list.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPalette_list.Size = New System.Drawing.Size(992, 538)
        Me.dgvPalette_list.TabIndex = 23
        Me.dgvPalette_list.TabStop = False
        '
        'gpbPalette_list_head
        '
        Me.gpbPalette_list_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbPalette_list_head.Controls.Add(Me.picPalette_list)
        Me.gpbPalette_list_head.Controls.Add(Me.lblPalette_list_head)
        Me.gpbPalette_list_head.Location = New System.Drawing.Point(2, 1)
        Me.gpbPalette_list_head.Name = "gpbPalette_list_head"
        Me.gpbPalette_list_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbPalette_list_head.TabIndex = 76
        Me.gpbPalette_list_head.TabStop = False
        '
        'picPalette_list
        '
        Me.picPalette_list.Image = CType(resources.GetObject("picPalette_list.Image"), System.Drawing.Image)
        Me.picPalette_list.Location = New System.Drawing.Point(8, 8)
        Me.picPalette_list.Name = "picPalette_list"
        Me.picPalette_list.Size = New System.Drawing.Size(24, 25)
        Me.picPalette_list.TabIndex = 1
        Me.picPalette_list.TabStop = False
        '
        'lblPalette_list_head
        '
        Me.lblPalette_list_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPalette_list_head.Location = New System.Drawing.Point(34, 10)
        Me.lblPalette_list_head.Name = "lblPalette_list_head"
        Me.lblPalette_list_head.Size = New System.Drawing.Size(460, 20)
        Me.lblPalette_list_head.TabIndex = 0
        Me.lblPalette_list_head.Text = "Palette list"
        '
        'frmAdmin_fensavo_ex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.tabAdmin_fensavo_ex)
        Me.Controls.Add(Me.msClient)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picBackground)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAdmin_fensavo_ex"
        Me.Text = "Administration fensavo ex"
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msClient.ResumeLayout(False)
        Me.msClient.PerformLayout()
        Me.tabpPalette_types.ResumeLayout(False)
        Me.gpbPalette_type.ResumeLayout(False)
        Me.gpbPalette_type.PerformLayout()
        CType(Me.dgvPalette_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPalette_type_head.ResumeLayout(False)
        CType(Me.picPalette_type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAdmin_fensavo_ex.ResumeLayout(False)
        Me.tabpPalette_store_loactions.ResumeLayout(False)
        Me.gpbPalette_store_locations.ResumeLayout(False)
        Me.gpbPalette_store_locations.PerformLayout()
        CType(Me.dgvPalette_store_locations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPalette_store_locations_head.ResumeLayout(False)
        CType(Me.picPalette_store_locations, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpPalettes_list.ResumeLayout(False)
        Me.gpbPalette_list.ResumeLayout(False)
        CType(Me.dgvPalette_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPalette_list_head.ResumeLayout(False)
        CType(Me.picPalette_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picLogga As System.Windows.Forms.PictureBox
    Friend WithEvents picBackground As System.Windows.Forms.PictureBox
    Friend WithEvents msClient As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmiFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFile_exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiBasic_data As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents fbdAdmin_document_folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents tabpPalette_types As System.Windows.Forms.TabPage
    Friend WithEvents btnPalette_type_update As System.Windows.Forms.Button
    Friend WithEvents btnPalette_type_edit As System.Windows.Forms.Button
    Friend WithEvents btnPalette_type_delete As System.Windows.Forms.Button
    Friend WithEvents btnPalette_type_save As System.Windows.Forms.Button
    Friend WithEvents btnPalette_type_cancel As System.Windows.Forms.Button
    Friend WithEvents gpbPalette_type As System.Windows.Forms.GroupBox
    Friend WithEvents txtPalette_type_note As System.Windows.Forms.TextBox
    Friend WithEvents dgvPalette_type As System.Windows.Forms.DataGridView
    Friend WithEvents txtPalette_type_id As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_type_note As System.Windows.Forms.Label
    Friend WithEvents lblPalette_type_description As System.Windows.Forms.Label
    Friend WithEvents txtPalette_type_description As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_type_id As System.Windows.Forms.Label
    Friend WithEvents gpbPalette_type_head As System.Windows.Forms.GroupBox
    Friend WithEvents picPalette_type As System.Windows.Forms.PictureBox
    Friend WithEvents lblPalette_type_head As System.Windows.Forms.Label
    Friend WithEvents tabAdmin_fensavo_ex As System.Windows.Forms.TabControl
    Friend WithEvents tabpPalette_store_loactions As System.Windows.Forms.TabPage
    Friend WithEvents tsmiBasic_palette_types As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiBasic_palette_store_locations As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPalette_store_locations_update As System.Windows.Forms.Button
    Friend WithEvents btnPalette_store_locations_edit As System.Windows.Forms.Button
    Friend WithEvents btnPalette_store_locations_delete As System.Windows.Forms.Button
    Friend WithEvents btnPalette_store_locations_save As System.Windows.Forms.Button
    Friend WithEvents btnPalette_store_locations_cancel As System.Windows.Forms.Button
    Friend WithEvents gpbPalette_store_locations As System.Windows.Forms.GroupBox
    Friend WithEvents txtPalette_store_locations_RFID As System.Windows.Forms.TextBox
    Friend WithEvents dgvPalette_store_locations As System.Windows.Forms.DataGridView
    Friend WithEvents txtPalette_store_locations_location As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_store_locations_RFID As System.Windows.Forms.Label
    Friend WithEvents lblPalette_store_locations_status As System.Windows.Forms.Label
    Friend WithEvents txtPalette_store_locations_status As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_store_locations_location As System.Windows.Forms.Label
    Friend WithEvents gpbPalette_store_locations_head As System.Windows.Forms.GroupBox
    Friend WithEvents picPalette_store_locations As System.Windows.Forms.PictureBox
    Friend WithEvents lblPalette_store_locations_head As System.Windows.Forms.Label
    Friend WithEvents txtPalette_store_locations_p1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_store_locations_p1 As System.Windows.Forms.Label
    Friend WithEvents txtPalette_store_locations_p2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_store_locations_p2 As System.Windows.Forms.Label
    Friend WithEvents txtPalette_store_locations_p3 As System.Windows.Forms.TextBox
    Friend WithEvents lblPalette_store_locations_p3 As System.Windows.Forms.Label
    Friend WithEvents tabpWelcome As System.Windows.Forms.TabPage
    Friend WithEvents tabpPalettes_list As System.Windows.Forms.TabPage
    Friend WithEvents gpbPalette_list_head As System.Windows.Forms.GroupBox
    Friend WithEvents picPalette_list As System.Windows.Forms.PictureBox
    Friend WithEvents lblPalette_list_head As System.Windows.Forms.Label
    Friend WithEvents gpbPalette_list As System.Windows.Forms.GroupBox
    Friend WithEvents dgvPalette_list As System.Windows.Forms.DataGridView
    Friend WithEvents btnPalette_list_cancel As System.Windows.Forms.Button
    Friend WithEvents tsmiPalette As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPalette_list As System.Windows.Forms.ToolStripMenuItem
End Class
