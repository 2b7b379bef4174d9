Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart40()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading5)
        Me.pnlOverview_allrunning_orders_head.Controls.Add(Me.lblOverview_all_running_orders_heading1)
        Me.pnlOverview_allrunning_orders_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOverview_allrunning_orders_head.Location = New System.Drawing.Point(166, 41)
        Me.pnlOverview_allrunning_orders_head.Name = "pnlOverview_allrunning_orders_head"
        Me.pnlOverview_allrunning_orders_head.Size = New System.Drawing.Size(800, 25)
        Me.pnlOverview_allrunning_orders_head.TabIndex = 73
        '
        'lblOverview_all_running_orders_heading9
        '
        Me.lblOverview_all_running_orders_heading9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading9.Location = New System.Drawing.Point(754, 1)
        Me.lblOverview_all_running_orders_heading9.Name = "lblOverview_all_running_orders_heading9"
        Me.lblOverview_all_running_orders_heading9.Size = New System.Drawing.Size(45, 19)
        Me.lblOverview_all_running_orders_heading9.TabIndex = 12
        Me.lblOverview_all_running_orders_heading9.Text = "Loc"
        '
        'lblOverview_all_running_orders_heading8
        '
        Me.lblOverview_all_running_orders_heading8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading8.Location = New System.Drawing.Point(666, 1)
        Me.lblOverview_all_running_orders_heading8.Name = "lblOverview_all_running_orders_heading8"
        Me.lblOverview_all_running_orders_heading8.Size = New System.Drawing.Size(84, 19)
        Me.lblOverview_all_running_orders_heading8.TabIndex = 11
        Me.lblOverview_all_running_orders_heading8.Text = "Plan qty"
        '
        'lblOverview_all_running_orders_heading7
        '
        Me.lblOverview_all_running_orders_heading7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading7.Location = New System.Drawing.Point(568, 1)
        Me.lblOverview_all_running_orders_heading7.Name = "lblOverview_all_running_orders_heading7"
        Me.lblOverview_all_running_orders_heading7.Size = New System.Drawing.Size(92, 19)
        Me.lblOverview_all_running_orders_heading7.TabIndex = 10
        Me.lblOverview_all_running_orders_heading7.Text = "Prod qty"
        '
        'lblOverview_all_running_orders_heading2
        '
        Me.lblOverview_all_running_orders_heading2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading2.Location = New System.Drawing.Point(107, 1)
        Me.lblOverview_all_running_orders_heading2.Name = "lblOverview_all_running_orders_heading2"
        Me.lblOverview_all_running_orders_heading2.Size = New System.Drawing.Size(78, 19)
        Me.lblOverview_all_running_orders_heading2.TabIndex = 8
        Me.lblOverview_all_running_orders_heading2.Text = "Ordernr"
        '
        'lblOverview_all_running_orders_heading3
        '
        Me.lblOverview_all_running_orders_heading3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading3.Location = New System.Drawing.Point(181, 1)
        Me.lblOverview_all_running_orders_heading3.Name = "lblOverview_all_running_orders_heading3"
        Me.lblOverview_all_running_orders_heading3.Size = New System.Drawing.Size(76, 19)
        Me.lblOverview_all_running_orders_heading3.TabIndex = 6
        Me.lblOverview_all_running_orders_heading3.Text = "Part"
        '
        'lblOverview_all_running_orders_heading4
        '
        Me.lblOverview_all_running_orders_heading4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading4.Location = New System.Drawing.Point(301, 0)
        Me.lblOverview_all_running_orders_heading4.Name = "lblOverview_all_running_orders_heading4"
        Me.lblOverview_all_running_orders_heading4.Size = New System.Drawing.Size(110, 19)
        Me.lblOverview_all_running_orders_heading4.TabIndex = 3
        Me.lblOverview_all_running_orders_heading4.Text = "Machine Eff"
        Me.lblOverview_all_running_orders_heading4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_all_running_orders_heading6
        '
        Me.lblOverview_all_running_orders_heading6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading6.Location = New System.Drawing.Point(498, 1)
        Me.lblOverview_all_running_orders_heading6.Name = "lblOverview_all_running_orders_heading6"
        Me.lblOverview_all_running_orders_heading6.Size = New System.Drawing.Size(64, 19)
        Me.lblOverview_all_running_orders_heading6.TabIndex = 5
        Me.lblOverview_all_running_orders_heading6.Text = "Status"
        '
        'lblOverview_all_running_orders_heading5
        '
        Me.lblOverview_all_running_orders_heading5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading5.Location = New System.Drawing.Point(431, 1)
        Me.lblOverview_all_running_orders_heading5.Name = "lblOverview_all_running_orders_heading5"
        Me.lblOverview_all_running_orders_heading5.Size = New System.Drawing.Size(59, 19)
        Me.lblOverview_all_running_orders_heading5.TabIndex = 4
        Me.lblOverview_all_running_orders_heading5.Text = "C-time"
        '
        'lblOverview_all_running_orders_heading1
        '
        Me.lblOverview_all_running_orders_heading1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_orders_heading1.Location = New System.Drawing.Point(4, 1)
        Me.lblOverview_all_running_orders_heading1.Name = "lblOverview_all_running_orders_heading1"
        Me.lblOverview_all_running_orders_heading1.Size = New System.Drawing.Size(122, 19)
        Me.lblOverview_all_running_orders_heading1.TabIndex = 2
        Me.lblOverview_all_running_orders_heading1.Text = "Machine"
        '
        'gpbOver_view_all_running_order
        '
        Me.gpbOver_view_all_running_order.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOver_view_all_running_order.BackColor = System.Drawing.Color.Transparent
        Me.gpbOver_view_all_running_order.Controls.Add(Me.btnOverview_all_running_order_show_dep)
        Me.gpbOver_view_all_running_order.Controls.Add(Me.cmbOverview_all_running_order_dep)
        Me.gpbOver_view_all_running_order.Controls.Add(Me.lblOverview_all_running_order_cmb_dep)
        Me.gpbOver_view_all_running_order.Controls.Add(Me.picOver_view_all_running_order)
        Me.gpbOver_view_all_running_order.Controls.Add(Me.lblOverview_all_running_order_head)
        Me.gpbOver_view_all_running_order.Location = New System.Drawing.Point(1, 1)
        Me.gpbOver_view_all_running_order.Name = "gpbOver_view_all_running_order"
        Me.gpbOver_view_all_running_order.Size = New System.Drawing.Size(1002, 35)
        Me.gpbOver_view_all_running_order.TabIndex = 72
        Me.gpbOver_view_all_running_order.TabStop = False
        '
        'btnOverview_all_running_order_show_dep
        '
        Me.btnOverview_all_running_order_show_dep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOverview_all_running_order_show_dep.Location = New System.Drawing.Point(908, 9)
        Me.btnOverview_all_running_order_show_dep.Name = "btnOverview_all_running_order_show_dep"
        Me.btnOverview_all_running_order_show_dep.Size = New System.Drawing.Size(75, 20)
        Me.btnOverview_all_running_order_show_dep.TabIndex = 27
        Me.btnOverview_all_running_order_show_dep.Text = "Show"
        Me.btnOverview_all_running_order_show_dep.UseVisualStyleBackColor = True
        '
        'cmbOverview_all_running_order_dep
        '
        Me.cmbOverview_all_running_order_dep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbOverview_all_running_order_dep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOverview_all_running_order_dep.FormattingEnabled = True
        Me.cmbOverview_all_running_order_dep.Location = New System.Drawing.Point(746, 9)
        Me.cmbOverview_all_running_order_dep.Name = "cmbOverview_all_running_order_dep"
        Me.cmbOverview_all_running_order_dep.Size = New System.Drawing.Size(156, 21)
        Me.cmbOverview_all_running_order_dep.TabIndex = 10
        '
        'lblOverview_all_running_order_cmb_dep
        '
        Me.lblOverview_all_running_order_cmb_dep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_all_running_order_cmb_dep.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_all_running_order_cmb_dep.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_order_cmb_dep.Location = New System.Drawing.Point(637, 9)
        Me.lblOverview_all_running_order_cmb_dep.Name = "lblOverview_all_running_order_cmb_dep"
        Me.lblOverview_all_running_order_cmb_dep.Size = New System.Drawing.Size(91, 20)
        Me.lblOverview_all_running_order_cmb_dep.TabIndex = 9
        Me.lblOverview_all_running_order_cmb_dep.Text = "Department"
        '
        'picOver_view_all_running_order
        '
        Me.picOver_view_all_running_order.Image = CType(resources.GetObject("picOver_view_all_running_order.Image"), System.Drawing.Image)
        Me.picOver_view_all_running_order.Location = New System.Drawing.Point(8, 8)
        Me.picOver_view_all_running_order.Name = "picOver_view_all_running_order"
        Me.picOver_view_all_running_order.Size = New System.Drawing.Size(24, 25)
        Me.picOver_view_all_running_order.TabIndex = 1
        Me.picOver_view_all_running_order.TabStop = False
        '
        'lblOverview_all_running_order_head
        '
        Me.lblOverview_all_running_order_head.AutoSize = True
        Me.lblOverview_all_running_order_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_all_running_order_head.Location = New System.Drawing.Point(34, 10)
        Me.lblOverview_all_running_order_head.Name = "lblOverview_all_running_order_head"
        Me.lblOverview_all_running_order_head.Size = New System.Drawing.Size(224, 20)
        Me.lblOverview_all_running_order_head.TabIndex = 0
        Me.lblOverview_all_running_order_head.Text = "Overview all running orders"
        '
        'tabpPlanned_order_text
        '
        Me.tabpPlanned_order_text.Controls.Add(Me.gbData)
        Me.tabpPlanned_order_text.Controls.Add(Me.gbPlanned_order_header)
        Me.tabpPlanned_order_text.Location = New System.Drawing.Point(4, 22)
        Me.tabpPlanned_order_text.Name = "tabpPlanned_order_text"
        Me.tabpPlanned_order_text.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPlanned_order_text.Size = New System.Drawing.Size(1000, 656)
        Me.tabpPlanned_order_text.TabIndex = 31
        Me.tabpPlanned_order_text.Text = "Planned order text"
        Me.tabpPlanned_order_text.UseVisualStyleBackColor = True
        '
        'gbData
        '
        Me.gbData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbData.Location = New System.Drawing.Point(166, 41)
        Me.gbData.Name = "gbData"
        Me.gbData.Size = New System.Drawing.Size(831, 615)
        Me.gbData.TabIndex = 74
        Me.gbData.TabStop = False
        '
        'gbPlanned_order_header
        '
        Me.gbPlanned_order_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbPlanned_order_header.BackColor = System.Drawing.Color.Transparent
        Me.gbPlanned_order_header.Controls.Add(Me.pbPlanned_order_header)
        Me.gbPlanned_order_header.Controls.Add(Me.lblPlanned_order_text_header)
        Me.gbPlanned_order_header.Location = New System.Drawing.Point(1, 1)
        Me.gbPlanned_order_header.Name = "gbPlanned_order_header"
        Me.gbPlanned_order_header.Size = New System.Drawing.Size(1002, 35)
        Me.gbPlanned_order_header.TabIndex = 73
        Me.gbPlanned_order_header.TabStop = False
        '
        'pbPlanned_order_header
        '
        Me.pbPlanned_order_header.Image = CType(resources.GetObject("pbPlanned_order_header.Image"), System.Drawing.Image)
        Me.pbPlanned_order_header.Location = New System.Drawing.Point(8, 8)
        Me.pbPlanned_order_header.Name = "pbPlanned_order_header"
        Me.pbPlanned_order_header.Size = New System.Drawing.Size(24, 25)
        Me.pbPlanned_order_header.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbPlanned_order_header.TabIndex = 1
        Me.pbPlanned_order_header.TabStop = False
        '
        'lblPlanned_order_text_header
        '
        Me.lblPlanned_order_text_header.AutoSize = True
        Me.lblPlanned_order_text_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlanned_order_text_header.Location = New System.Drawing.Point(34, 10)
        Me.lblPlanned_order_text_header.Name = "lblPlanned_order_text_header"
        Me.lblPlanned_order_text_header.Size = New System.Drawing.Size(80, 20)
        Me.lblPlanned_order_text_header.TabIndex = 0
        Me.lblPlanned_order_text_header.Text = "Overview"
        '
        'tabpReport_settings
        '
        Me.tabpReport_settings.Location = New System.Drawing.Point(4, 22)
        Me.tabpReport_settings.Name = "tabpReport_settings"
        Me.tabpReport_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpReport_settings.Size = New System.Drawing.Size(1000, 656)
        Me.tabpReport_settings.TabIndex = 32
        Me.tabpReport_settings.Text = "Report settings"
        Me.tabpReport_settings.UseVisualStyleBackColor = True
        '
        'msClient
        '
        Me.msClient.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile, Me.tsmiOverview, Me.tsmiActivities, Me.tsmiView, Me.tsmiReport, Me.tsmiTools, Me.tsmiHelp, Me.tsmiLog_book, Me.tsmiErp_reporting, Me.tsmiAdmin_tool_menu, Me.tsmiAdmin_customerspecific_menu})
        Me.msClient.Location = New System.Drawing.Point(0, 0)
        Me.msClient.Name = "msClient"
        Me.msClient.Size = New System.Drawing.Size(1008, 24)
        Me.msClient.TabIndex = 11
        Me.msClient.Text = "MenuStrip1"
        '
        'tsmiFile
        '
        Me.tsmiFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile_login, Me.tsmiFile_logout, Me.toolStripSeparator, Me.tsmiFile_exit, Me.tsmiSetOwnPassword, Me.tsmiFile_settings})
        Me.tsmiFile.Name = "tsmiFile"
        Me.tsmiFile.Size = New System.Drawing.Size(37, 20)
        Me.tsmiFile.Text = "&File"
        '
        'tsmiFile_login
        '
        Me.tsmiFile_login.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiFile_login.Name = "tsmiFile_login"
        Me.tsmiFile_login.Size = New System.Drawing.Size(169, 22)
        Me.tsmiFile_login.Text = "&Login"
        '
        'tsmiFile_logout
        '
        Me.tsmiFile_logout.Name = "tsmiFile_logout"
        Me.tsmiFile_logout.Size = New System.Drawing.Size(169, 22)
        Me.tsmiFile_logout.Text = "Logout"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(166, 6)
        '
        'tsmiFile_exit
        '
        Me.tsmiFile_exit.Name = "tsmiFile_exit"
        Me.tsmiFile_exit.Size = New System.Drawing.Size(169, 22)
        Me.tsmiFile_exit.Text = "E&xit"
        '
        'tsmiSetOwnPassword
        '
        Me.tsmiSetOwnPassword.Name = "tsmiSetOwnPassword"
        Me.tsmiSetOwnPassword.Size = New System.Drawing.Size(169, 22)
        Me.tsmiSetOwnPassword.Text = "Set own password"
        '
        'tsmiFile_settings
        '
        Me.tsmiFile_settings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile_settings_skins})
        Me.tsmiFile_settings.Name = "tsmiFile_settings"
        Me.tsmiFile_settings.Size = New System.Drawing.Size(169, 22)
        Me.tsmiFile_settings.Text = "Settings"
        '
        'tsmiFile_settings_skins
        '
        Me.tsmiFile_settings_skins.Name = "tsmiFile_settings_skins"
        Me.tsmiFile_settings_skins.Size = New System.Drawing.Size(101, 22)
        Me.tsmiFile_settings_skins.Text = "Skins"
        '
        'tsmiOverview
        '
        Me.tsmiOverview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOverview_department, Me.tsmiOverview_zone, Me.tsmiOverview_category, Me.tsmiOverview_my_machines, Me.tsmiOverview_part, Me.tsmiOverview_part2, Me.tsmiOverview_priority, Me.ToolStripSeparator2, Me.tsmiOverview_machine, Me.tsmiOverview_finished_orders, Me.tsmiOverview_running_orders, Me.tsmiOverview_scrap, Me.tssOwn_overview, Me.tsmiOwn_overview, Me.tsmiOwn_pivot_graph, Me.tsmiPivotGrid, Me.ToolStripSeparator3, Me.tsmiOverview_settings})
        Me.tsmiOverview.Name = "tsmiOverview"
        Me.tsmiOverview.Size = New System.Drawing.Size(68, 20)
        Me.tsmiOverview.Text = "Overview"
        '
        'tsmiOverview_department
        '
        Me.tsmiOverview_department.Name = "tsmiOverview_department"
        Me.tsmiOverview_department.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_department.Text = "Department"
        '
        'tsmiOverview_zone
        '
        Me.tsmiOverview_zone.Name = "tsmiOverview_zone"
        Me.tsmiOverview_zone.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_zone.Text = "Zone"
        '
        'tsmiOverview_category
        '
        Me.tsmiOverview_category.Name = "tsmiOverview_category"
        Me.tsmiOverview_category.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_category.Text = "Category"
        '
        'tsmiOverview_my_machines
        '
        Me.tsmiOverview_my_machines.Name = "tsmiOverview_my_machines"
        Me.tsmiOverview_my_machines.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_my_machines.Text = "My Machines"
        '
        'tsmiOverview_part
        '
        Me.tsmiOverview_part.Name = "tsmiOverview_part"
        Me.tsmiOverview_part.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_part.Text = "Part"
        '
        'tsmiOverview_part2
        '
        Me.tsmiOverview_part2.Name = "tsmiOverview_part2"
        Me.tsmiOverview_part2.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_part2.Text = "Part 2"
        '
        'tsmiOverview_priority
        '
        Me.tsmiOverview_priority.Name = "tsmiOverview_priority"
        Me.tsmiOverview_priority.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_priority.Text = "Priority"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(163, 6)
        '
        'tsmiOverview_machine
        '
        Me.tsmiOverview_machine.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOverview_machine_add})
        Me.tsmiOverview_machine.Name = "tsmiOverview_machine"
        Me.tsmiOverview_machine.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_machine.Text = "Maskiner"
        '
        'tsmiOverview_machine_add
        '
        Me.tsmiOverview_machine_add.Name = "tsmiOverview_machine_add"
        Me.tsmiOverview_machine_add.Size = New System.Drawing.Size(125, 22)
        Me.tsmiOverview_machine_add.Text = "Lägg till..."
        '
        'tsmiOverview_finished_orders
        '
        Me.tsmiOverview_finished_orders.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOverview_finished_orders_add})
        Me.tsmiOverview_finished_orders.Name = "tsmiOverview_finished_orders"
        Me.tsmiOverview_finished_orders.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_finished_orders.Text = "Avslutade order"
        '
        'tsmiOverview_finished_orders_add
        '
        Me.tsmiOverview_finished_orders_add.Name = "tsmiOverview_finished_orders_add"
        Me.tsmiOverview_finished_orders_add.Size = New System.Drawing.Size(125, 22)
        Me.tsmiOverview_finished_orders_add.Text = "Lägg till..."
        '
        'tsmiOverview_running_orders
        '
        Me.tsmiOverview_running_orders.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOverview_running_orders_add})
        Me.tsmiOverview_running_orders.Name = "tsmiOverview_running_orders"
        Me.tsmiOverview_running_orders.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_running_orders.Text = "Pågående order"
        '
        'tsmiOverview_running_orders_add
        '
        Me.tsmiOverview_running_orders_add.Name = "tsmiOverview_running_orders_add"
        Me.tsmiOverview_running_orders_add.Size = New System.Drawing.Size(125, 22)
        Me.tsmiOverview_running_orders_add.Text = "Lägg till..."
        '
        'tsmiOverview_scrap
        '
        Me.tsmiOverview_scrap.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOverview_scrap_add})
        Me.tsmiOverview_scrap.Name = "tsmiOverview_scrap"
        Me.tsmiOverview_scrap.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_scrap.Text = "Kassationer"
        '
        'tsmiOverview_scrap_add
        '
        Me.tsmiOverview_scrap_add.Name = "tsmiOverview_scrap_add"
        Me.tsmiOverview_scrap_add.Size = New System.Drawing.Size(125, 22)
        Me.tsmiOverview_scrap_add.Text = "Lägg till..."
        '
        'tssOwn_overview
        '
        Me.tssOwn_overview.Name = "tssOwn_overview"
        Me.tssOwn_overview.Size = New System.Drawing.Size(163, 6)
        '
        'tsmiOwn_overview
        '
        Me.tsmiOwn_overview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAdd_own_overview})
        Me.tsmiOwn_overview.Name = "tsmiOwn_overview"
        Me.tsmiOwn_overview.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOwn_overview.Text = "My overviews"
        '
        'tsmiAdd_own_overview
        '
        Me.tsmiAdd_own_overview.Name = "tsmiAdd_own_overview"
        Me.tsmiAdd_own_overview.Size = New System.Drawing.Size(105, 22)
        Me.tsmiAdd_own_overview.Text = "Add..."
        '
        'tsmiOwn_pivot_graph
        '
        Me.tsmiOwn_pivot_graph.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiOwn_pivot_graph_add})
        Me.tsmiOwn_pivot_graph.Name = "tsmiOwn_pivot_graph"
        Me.tsmiOwn_pivot_graph.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOwn_pivot_graph.Text = "Own Pivot/Graph"
        '
        'tsmiOwn_pivot_graph_add
        '
        Me.tsmiOwn_pivot_graph_add.Name = "tsmiOwn_pivot_graph_add"
        Me.tsmiOwn_pivot_graph_add.Size = New System.Drawing.Size(96, 22)
        Me.tsmiOwn_pivot_graph_add.Text = "Add"
        '
        'tsmiPivotGrid
        '
        Me.tsmiPivotGrid.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPivotGridAdd})
        Me.tsmiPivotGrid.Name = "tsmiPivotGrid"
        Me.tsmiPivotGrid.Size = New System.Drawing.Size(166, 22)
        Me.tsmiPivotGrid.Text = "Pivot Grid"
        '
        'tsmiPivotGridAdd
        '
        Me.tsmiPivotGridAdd.Name = "tsmiPivotGridAdd"
        Me.tsmiPivotGridAdd.Size = New System.Drawing.Size(96, 22)
        Me.tsmiPivotGridAdd.Text = "Add"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(163, 6)
        '
        'tsmiOverview_settings
        '
        Me.tsmiOverview_settings.Name = "tsmiOverview_settings"
        Me.tsmiOverview_settings.Size = New System.Drawing.Size(166, 22)
        Me.tsmiOverview_settings.Text = "Settings"
        '
        'tsmiActivities
        '
        Me.tsmiActivities.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiActivities_department, Me.tsmiActivities_zone, Me.tsmiActivities_category, Me.tsmiActivities_my_machines})
        Me.tsmiActivities.Name = "tsmiActivities"
        Me.tsmiActivities.Size = New System.Drawing.Size(67, 20)
        Me.tsmiActivities.Text = "Activities"
        '
        'tsmiActivities_department
        '
        Me.tsmiActivities_department.Name = "tsmiActivities_department"
        Me.tsmiActivities_department.Size = New System.Drawing.Size(145, 22)
        Me.tsmiActivities_department.Text = "Department"
        '
        'tsmiActivities_zone
        '
        Me.tsmiActivities_zone.Name = "tsmiActivities_zone"
        Me.tsmiActivities_zone.Size = New System.Drawing.Size(145, 22)
        Me.tsmiActivities_zone.Text = "Zone"
        '
        'tsmiActivities_category
        '
        Me.tsmiActivities_category.Name = "tsmiActivities_category"
        Me.tsmiActivities_category.Size = New System.Drawing.Size(145, 22)
        Me.tsmiActivities_category.Text = "Category"
        '
        'tsmiActivities_my_machines
        '
        Me.tsmiActivities_my_machines.Name = "tsmiActivities_my_machines"
        Me.tsmiActivities_my_machines.Size = New System.Drawing.Size(145, 22)
        Me.tsmiActivities_my_machines.Text = "My machines"
        '
        'tsmiView
        '
        Me.tsmiView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiView_overview, Me.tsmiView_overview_type, Me.tsmiView_site})
        Me.tsmiView.Name = "tsmiView"
        Me.tsmiView.Size = New System.Drawing.Size(44, 20)
        Me.tsmiView.Text = "View"
        '
        'tsmiView_overview
        '
        Me.tsmiView_overview.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiView_o_per_day, Me.tsmiView_o_per_shift, Me.tsmiView_o_per_24_h, Me.tsmiView_o_calendar})
        Me.tsmiView_overview.Name = "tsmiView_overview"
        Me.tsmiView_overview.Size = New System.Drawing.Size(164, 22)
        Me.tsmiView_overview.Text = "Overview"
        '
        'tsmiView_o_per_day
        '
        Me.tsmiView_o_per_day.Name = "tsmiView_o_per_day"
        Me.tsmiView_o_per_day.Size = New System.Drawing.Size(121, 22)
        Me.tsmiView_o_per_day.Text = "Per day"
        '
        'tsmiView_o_per_shift
        '
        Me.tsmiView_o_per_shift.Name = "tsmiView_o_per_shift"
        Me.tsmiView_o_per_shift.Size = New System.Drawing.Size(121, 22)
        Me.tsmiView_o_per_shift.Text = "Per shift"
        '
        'tsmiView_o_per_24_h
        '
        Me.tsmiView_o_per_24_h.Name = "tsmiView_o_per_24_h"
        Me.tsmiView_o_per_24_h.Size = New System.Drawing.Size(121, 22)
        Me.tsmiView_o_per_24_h.Text = "Per 24 h"
        '
        'tsmiView_o_calendar
        '
        Me.tsmiView_o_calendar.Name = "tsmiView_o_calendar"
        Me.tsmiView_o_calendar.Size = New System.Drawing.Size(121, 22)
        Me.tsmiView_o_calendar.Text = "Calendar"
        '
        'tsmiView_overview_type
        '
        Me.tsmiView_overview_type.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiView_o_type_standard, Me.tsmiView_o_type_variant1})
        Me.tsmiView_overview_type.Name = "tsmiView_overview_type"
        Me.tsmiView_overview_type.Size = New System.Drawing.Size(164, 22)
        Me.tsmiView_overview_type.Text = "Type of Overview"
        '
        'tsmiView_o_type_standard
        '
        Me.tsmiView_o_type_standard.Name = "tsmiView_o_type_standard"
        Me.tsmiView_o_type_standard.Size = New System.Drawing.Size(121, 22)
        Me.tsmiView_o_type_standard.Text = "Standard"
        '
        'tsmiView_o_type_variant1
        '
        Me.tsmiView_o_type_variant1.Name = "tsmiView_o_type_variant1"
        Me.tsmiView_o_type_variant1.Size = New System.Drawing.Size(121, 22)
        Me.tsmiView_o_type_variant1.Text = "Variant 1"
        '
        'tsmiView_site
        '
        Me.tsmiView_site.Name = "tsmiView_site"
        Me.tsmiView_site.Size = New System.Drawing.Size(164, 22)
        Me.tsmiView_site.Text = "Site"
        Me.tsmiView_site.Visible = False
        '
        'tsmiReport
        '
        Me.tsmiReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiReport_machine, Me.tsmiReport_department, Me.tsmiReport_settings, Me.tsmiReport_shift, Me.tsmiPower_bi})
        Me.tsmiReport.Name = "tsmiReport"
        Me.tsmiReport.Size = New System.Drawing.Size(54, 20)
        Me.tsmiReport.Text = "Report"
        '
        'tsmiReport_machine
        '
        Me.tsmiReport_machine.Name = "tsmiReport_machine"
        Me.tsmiReport_machine.Size = New System.Drawing.Size(180, 22)
        Me.tsmiReport_machine.Text = "Machine Reports"
        Me.tsmiReport_machine.Visible = False
        '
        'tsmiReport_department
        '
        Me.tsmiReport_department.Name = "tsmiReport_department"
        Me.tsmiReport_department.Size = New System.Drawing.Size(180, 22)
        Me.tsmiReport_department.Text = "Department Reports"
        '
        'tsmiReport_settings
        '
        Me.tsmiReport_settings.Name = "tsmiReport_settings"
        Me.tsmiReport_settings.Size = New System.Drawing.Size(180, 22)
        Me.tsmiReport_settings.Text = "Report settings"
        '
        'tsmiReport_shift
        '
        Me.tsmiReport_shift.Name = "tsmiReport_shift"
        Me.tsmiReport_shift.Size = New System.Drawing.Size(180, 22)
        Me.tsmiReport_shift.Text = "Shift"
        Me.tsmiReport_shift.Visible = False
        '
        'tsmiPower_bi
        '
        Me.tsmiPower_bi.Name = "tsmiPower_bi"
        Me.tsmiPower_bi.Size = New System.Drawing.Size(180, 22)
        Me.tsmiPower_bi.Text = "Analys .power BI"
        '
        'tsmiTools
        '
        Me.tsmiTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiTools_option, Me.ToolStripSeparator1, Me.tsmiTools_fensavo_ex_admin, Me.tsmiTools_fensavo_ex_sep, Me.tsmiTools_download})
        Me.tsmiTools.Name = "tsmiTools"
        Me.tsmiTools.Size = New System.Drawing.Size(55, 20)
        Me.tsmiTools.Text = "Admin"
        '
        'tsmiTools_option
        '
        Me.tsmiTools_option.Name = "tsmiTools_option"
        Me.tsmiTools_option.Size = New System.Drawing.Size(169, 22)
        Me.tsmiTools_option.Text = "Options"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(166, 6)
        '
        'tsmiTools_fensavo_ex_admin
        '
        Me.tsmiTools_fensavo_ex_admin.Name = "tsmiTools_fensavo_ex_admin"
        Me.tsmiTools_fensavo_ex_admin.Size = New System.Drawing.Size(169, 22)
        Me.tsmiTools_fensavo_ex_admin.Text = "Fensavo ex option"
        '
        'tsmiTools_fensavo_ex_sep
        '
        Me.tsmiTools_fensavo_ex_sep.Name = "tsmiTools_fensavo_ex_sep"
        Me.tsmiTools_fensavo_ex_sep.Size = New System.Drawing.Size(166, 6)
        '
        'tsmiTools_download
        '
        Me.tsmiTools_download.Name = "tsmiTools_download"
        Me.tsmiTools_download.Size = New System.Drawing.Size(169, 22)
        Me.tsmiTools_download.Text = "Update"
        '
        'tsmiHelp
        '
        Me.tsmiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiHelp_help, Me.tsmiHelp_help_sep, Me.tsmiHelp_support, Me.tsmiHelp_support_sep, Me.tsmiHelp_long_distance_support, Me.tsmiHelp_long_distance_support_sep, Me.tsmiChange_log, Me.tsmiSqlHelp_sep, Me.tsmiSqlHelp})
        Me.tsmiHelp.Name = "tsmiHelp"
        Me.tsmiHelp.Size = New System.Drawing.Size(44, 20)
        Me.tsmiHelp.Text = "&Help"
        '
        'tsmiHelp_help
        '
        Me.tsmiHelp_help.Name = "tsmiHelp_help"
        Me.tsmiHelp_help.ShortcutKeyDisplayString = "F1"
        Me.tsmiHelp_help.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.tsmiHelp_help.Size = New System.Drawing.Size(192, 22)
        Me.tsmiHelp_help.Text = "Help"
        '
        'tsmiHelp_help_sep
        '
        Me.tsmiHelp_help_sep.Name = "tsmiHelp_help_sep"
        Me.tsmiHelp_help_sep.Size = New System.Drawing.Size(189, 6)
        '
        'tsmiHelp_support
        '
        Me.tsmiHelp_support.Name = "tsmiHelp_support"
        Me.tsmiHelp_support.Size = New System.Drawing.Size(192, 22)
        Me.tsmiHelp_support.Text = "Support"
        '
        'tsmiHelp_support_sep
        '
        Me.tsmiHelp_support_sep.Name = "tsmiHelp_support_sep"
        Me.tsmiHelp_support_sep.Size = New System.Drawing.Size(189, 6)
        '
        'tsmiHelp_long_distance_support
        '
        Me.tsmiHelp_long_distance_support.Name = "tsmiHelp_long_distance_support"
        Me.tsmiHelp_long_distance_support.Size = New System.Drawing.Size(192, 22)
        Me.tsmiHelp_long_distance_support.Text = "Long distance support"
        '
        'tsmiHelp_long_distance_support_sep
        '
        Me.tsmiHelp_long_distance_support_sep.Name = "tsmiHelp_long_distance_support_sep"
        Me.tsmiHelp_long_distance_support_sep.Size = New System.Drawing.Size(189, 6)
        '
        'tsmiChange_log
        '
        Me.tsmiChange_log.Name = "tsmiChange_log"
        Me.tsmiChange_log.Size = New System.Drawing.Size(192, 22)
        Me.tsmiChange_log.Text = "Change log"
        '
        'tsmiSqlHelp_sep
        '
        Me.tsmiSqlHelp_sep.Name = "tsmiSqlHelp_sep"
        Me.tsmiSqlHelp_sep.Size = New System.Drawing.Size(189, 6)
        Me.tsmiSqlHelp_sep.Visible = False
        '
        'tsmiSqlHelp
        '
        Me.tsmiSqlHelp.Name = "tsmiSqlHelp"
        Me.tsmiSqlHelp.Size = New System.Drawing.Size(192, 22)
        Me.tsmiSqlHelp.Text = "SQL help"
        '
        'tsmiLog_book
        '
        Me.tsmiLog_book.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiLog_book_open})
        Me.tsmiLog_book.Name = "tsmiLog_book"
        Me.tsmiLog_book.Size = New System.Drawing.Size(69, 20)
        Me.tsmiLog_book.Text = "Log book"
        Me.tsmiLog_book.Visible = False
        '
        'tsmiLog_book_open
        '
        Me.tsmiLog_book_open.Name = "tsmiLog_book_open"
        Me.tsmiLog_book_open.Size = New System.Drawing.Size(103, 22)
        Me.tsmiLog_book_open.Text = "Open"
        '
        'tsmiErp_reporting
        '
        Me.tsmiErp_reporting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiErp_reporting_bad_reporting})
        Me.tsmiErp_reporting.Name = "tsmiErp_reporting"
        Me.tsmiErp_reporting.Size = New System.Drawing.Size(94, 20)
        Me.tsmiErp_reporting.Text = "ERP Reporting"
        '
        'tsmiErp_reporting_bad_reporting
        '
        Me.tsmiErp_reporting_bad_reporting.Name = "tsmiErp_reporting_bad_reporting"
        Me.tsmiErp_reporting_bad_reporting.Size = New System.Drawing.Size(149, 22)
        Me.tsmiErp_reporting_bad_reporting.Text = "Bad Reporting"
        '
        'tsmiAdmin_tool_menu
        '
        Me.tsmiAdmin_tool_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAdmin_tool_menu_tools, Me.tsmiAdmin_tool_menu_tool_insert, Me.tsmiAdmin_tool_menu_saved_points})
        Me.tsmiAdmin_tool_menu.Name = "tsmiAdmin_tool_menu"
        Me.tsmiAdmin_tool_menu.Size = New System.Drawing.Size(46, 20)
        Me.tsmiAdmin_tool_menu.Text = "Tools"
        Me.tsmiAdmin_tool_menu.Visible = False
        '
        'tsmiAdmin_tool_menu_tools
        '
        Me.tsmiAdmin_tool_menu_tools.Name = "tsmiAdmin_tool_menu_tools"
        Me.tsmiAdmin_tool_menu_tools.Size = New System.Drawing.Size(141, 22)
        Me.tsmiAdmin_tool_menu_tools.Text = "Tools"
        '
        'tsmiAdmin_tool_menu_tool_insert
        '
        Me.tsmiAdmin_tool_menu_tool_insert.Name = "tsmiAdmin_tool_menu_tool_insert"
        Me.tsmiAdmin_tool_menu_tool_insert.Size = New System.Drawing.Size(141, 22)
        Me.tsmiAdmin_tool_menu_tool_insert.Text = "Tool inserts"
        '
        'tsmiAdmin_tool_menu_saved_points
        '
        Me.tsmiAdmin_tool_menu_saved_points.Name = "tsmiAdmin_tool_menu_saved_points"
        Me.tsmiAdmin_tool_menu_saved_points.Size = New System.Drawing.Size(141, 22)
        Me.tsmiAdmin_tool_menu_saved_points.Text = "Saved points"
        '
        'tsmiAdmin_customerspecific_menu
        '
        Me.tsmiAdmin_customerspecific_menu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no, Me.tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag, Me.tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify})
        Me.tsmiAdmin_customerspecific_menu.Name = "tsmiAdmin_customerspecific_menu"
        Me.tsmiAdmin_customerspecific_menu.Size = New System.Drawing.Size(111, 20)
        Me.tsmiAdmin_customerspecific_menu.Text = "Customerspecific"
        Me.tsmiAdmin_customerspecific_menu.Visible = False
        '
        'tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no
        '
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no.Name = "tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no"
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no.Size = New System.Drawing.Size(218, 22)
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no.Text = "5054_SF90_change_card_no"
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_change_card_no.Visible = False
        '
        'tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag
        '
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag.Name = "tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag"
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag.Size = New System.Drawing.Size(218, 22)
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_modify_pallet_flag.Text = "5054_SF90_modify"
        '
        'tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify
        '
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify.Name = "tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify"
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify.Size = New System.Drawing.Size(218, 22)
        Me.tsmiAdmin_customerspecific_menu_5054_SF90_Box_modify.Text = "5054_SF90_Box_modify"
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(936, 0)
        Me.lblVersion.MaximumSize = New System.Drawing.Size(0, 13)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(71, 13)
        Me.lblVersion.TabIndex = 12
        Me.lblVersion.Text = "1001 3.0 N 1010"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(3, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(873, 16)
        Me.lblMessage.TabIndex = 29
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tmrUpdate_overview
        '
        Me.tmrUpdate_overview.Interval = 60000
        '
        'tmrOverview_variant1
        '
        Me.tmrOverview_variant1.Interval = 119000
        '
        'tmrGet_translation
        '
        Me.tmrGet_translation.Interval = 90000
        '
        'lblMessage2
        '
        Me.lblMessage2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMessage2.AutoSize = True
        Me.lblMessage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.lblMessage2.Location = New System.Drawing.Point(882, 0)
        Me.lblMessage2.MaximumSize = New System.Drawing.Size(0, 13)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(48, 13)
        Me.lblMessage2.TabIndex = 30
        Me.lblMessage2.Text = "message2"
        Me.lblMessage2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrGUI_scroll_list
        '
        Me.tmrGUI_scroll_list.Enabled = True
        Me.tmrGUI_scroll_list.Interval = 500
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.lblMessage, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblVersion, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblMessage2, 1, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(1, 711)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1010, 16)
        Me.TableLayoutPanel4.TabIndex = 31
        '
        'tmrGet_system_messages
        '
        Me.tmrGet_system_messages.Interval = 900000
        '
        'tmrCheck_software_update
        '
        Me.tmrCheck_software_update.Enabled = True
        Me.tmrCheck_software_update.Interval = 1800000
        '
        'tmrSign_in
        '
        Me.tmrSign_in.Enabled = True
        Me.tmrSign_in.Interval = 1800000
        '
        'tmrShow_internal_activity_warning
        '
        Me.tmrShow_internal_activity_warning.Interval = 60000
        '
        'tmrDelete_log_files
        '
        Me.tmrDelete_log_files.Interval = 10000
        '
        'tmrLoadBackgroundData
        '
        Me.tmrLoadBackgroundData.Enabled = True
        Me.tmrLoadBackgroundData.Interval = 60000
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(-1, 23)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(1009, 35)
        Me.picBackground.TabIndex = 4
        Me.picBackground.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(857, 8)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(151, 48)
        Me.picLogga.TabIndex = 8
        Me.picLogga.TabStop = False
        '
        'frmClient
        '
        Me.AcceptButton = Me.btnLogin_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Controls.Add(Me.msClient)
        Me.Controls.Add(Me.tabClient)
        Me.Controls.Add(Me.picBackground)
        Me.Controls.Add(Me.picLogga)
        Me.IconOptions.Icon = CType(resources.GetObject("frmClient.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.Image = CType(resources.GetObject("frmClient.IconOptions.Image"), System.Drawing.Image)
        Me.MainMenuStrip = Me.msClient
        Me.MinimumSize = New System.Drawing.Size(1010, 762)
        Me.Name = "frmClient"
        Me.Text = "fensavo client"
        Me.tabClient.ResumeLayout(False)
        Me.tabpOverview_department.ResumeLayout(False)
        Me.pnlOverview_dep_machine20.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine20.ResumeLayout(False)
        Me.tlpOverview_dep_machine20.PerformLayout()
        CType(Me.picOverview_dep_log_book20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine19.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine19.ResumeLayout(False)
        Me.tlpOverview_dep_machine19.PerformLayout()
        CType(Me.picOverview_dep_log_book19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine18.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine18.ResumeLayout(False)
        Me.tlpOverview_dep_machine18.PerformLayout()
        CType(Me.picOverview_dep_log_book18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine17.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine17.ResumeLayout(False)
        Me.tlpOverview_dep_machine17.PerformLayout()
        CType(Me.picOverview_dep_log_book17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine16.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine16.ResumeLayout(False)
        Me.tlpOverview_dep_machine16.PerformLayout()
        CType(Me.picOverview_dep_log_book16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine15.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine15.ResumeLayout(False)
        Me.tlpOverview_dep_machine15.PerformLayout()
        CType(Me.picOverview_dep_log_book15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine14.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine14.ResumeLayout(False)
        Me.tlpOverview_dep_machine14.PerformLayout()
        CType(Me.picOverview_dep_log_book14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine13.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine13.ResumeLayout(False)
        Me.tlpOverview_dep_machine13.PerformLayout()
        CType(Me.picOverview_dep_log_book13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine12.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine12.ResumeLayout(False)
        Me.tlpOverview_dep_machine12.PerformLayout()
        CType(Me.picOverview_dep_log_book12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOverview_variant1.ResumeLayout(False)
        Me.tblpVariant1.ResumeLayout(False)
        Me.gpbOverview_variant1_EE.ResumeLayout(False)
        Me.pnlOverview_variant1_KPI8.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_KPI_head2.ResumeLayout(False)
        Me.pnlOverview_variant1_KPI7.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_EE4.ResumeLayout(False)
        Me.pnlOverview_variant1_KPI6.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_EE3.ResumeLayout(False)
        Me.pnlOverview_variant1_KPI5.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_EE2.ResumeLayout(False)
        Me.pnlOverview_variant1_EE1.ResumeLayout(False)
        Me.pnlOverview_variant1_EE_head.ResumeLayout(False)
        CType(Me.picOverview_variant1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOverview_variant1_KPI.ResumeLayout(False)
        Me.pnlOverview_variant1_KPI4.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_KPI3.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_KPI2.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_KPI1.ResumeLayout(False)
        CType(Me.picOverview_variant1_KPI1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_variant1_KPI_head.ResumeLayout(False)
        CType(Me.picOverview_variant1_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOverview_variant1_stop.ResumeLayout(False)
        Me.pnlOverview_variant1_stop4.ResumeLayout(False)
        Me.pnlOverview_variant1_stop3.ResumeLayout(False)
        Me.pnlOverview_variant1_stop2.ResumeLayout(False)
        Me.pnlOverview_variant1_stop_head.ResumeLayout(False)
        Me.pnlOverview_variant1_stop1.ResumeLayout(False)
        CType(Me.picOverview_variant1_stop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine11.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine11.ResumeLayout(False)
        Me.tlpOverview_dep_machine11.PerformLayout()
        CType(Me.picOverview_dep_log_book11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine10.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine10.ResumeLayout(False)
        Me.tlpOverview_dep_machine10.PerformLayout()
        CType(Me.picOverview_dep_log_book10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine9.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine9.ResumeLayout(False)
        Me.tlpOverview_dep_machine9.PerformLayout()
        CType(Me.picOverview_dep_log_book9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine8.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine8.ResumeLayout(False)
        Me.tlpOverview_dep_machine8.PerformLayout()
        CType(Me.picOverview_dep_log_book8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine7.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine7.ResumeLayout(False)
        Me.tlpOverview_dep_machine7.PerformLayout()
        CType(Me.picOverview_dep_log_book7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine1.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine1.ResumeLayout(False)
        Me.tlpOverview_dep_machine1.PerformLayout()
        CType(Me.picOverview_dep_log_book1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine6.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine6.ResumeLayout(False)
        Me.tlpOverview_dep_machine6.PerformLayout()
        CType(Me.picOverview_dep_log_book6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine5.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine5.ResumeLayout(False)
        Me.tlpOverview_dep_machine5.PerformLayout()
        CType(Me.picOverview_dep_log_book5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine4.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine4.ResumeLayout(False)
        Me.tlpOverview_dep_machine4.PerformLayout()
        CType(Me.picOverview_dep_log_book4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine3.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine3.ResumeLayout(False)
        Me.tlpOverview_dep_machine3.PerformLayout()
        CType(Me.picOverview_dep_log_book3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_dep_machine2.ResumeLayout(False)
        CType(Me.picOverview_dep_my_machines_delete2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpOverview_dep_machine2.ResumeLayout(False)
        Me.tlpOverview_dep_machine2.PerformLayout()
        CType(Me.picOverview_dep_log_book2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_machine_priority2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_stop_withoout_stopreason2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_warning2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_order_ready_warning2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOverview_dep_number_of_new_log_book2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOverview_dep.ResumeLayout(False)
        CType(Me.picOverview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOverview_head.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.tabpOverview_parts.ResumeLayout(False)
        Me.pnlOverview_parts17.ResumeLayout(False)
        Me.pnlOverview_parts16.ResumeLayout(False)
        Me.pnlOverview_parts15.ResumeLayout(False)


    End Sub


End Class
