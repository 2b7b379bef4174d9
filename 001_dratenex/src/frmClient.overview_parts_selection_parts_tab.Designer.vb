Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.lblOverview_parts_machine_eff1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head16)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head14)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head13)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head7)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head12)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head11)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head9)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head8)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head6)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head5)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head4)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head3)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head2)
        Me.Panel4.Controls.Add(Me.lblOverview_parts_head10)
        Me.Panel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(166, 97)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(800, 47)
        Me.Panel4.TabIndex = 128
        '
        'lblOverview_parts_head16
        '
        Me.lblOverview_parts_head16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head16.Location = New System.Drawing.Point(773, 0)
        Me.lblOverview_parts_head16.Name = "lblOverview_parts_head16"
        Me.lblOverview_parts_head16.Size = New System.Drawing.Size(25, 44)
        Me.lblOverview_parts_head16.TabIndex = 36
        Me.lblOverview_parts_head16.Text = "Op"
        Me.lblOverview_parts_head16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head14
        '
        Me.lblOverview_parts_head14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head14.Location = New System.Drawing.Point(332, 1)
        Me.lblOverview_parts_head14.Name = "lblOverview_parts_head14"
        Me.lblOverview_parts_head14.Size = New System.Drawing.Size(42, 44)
        Me.lblOverview_parts_head14.TabIndex = 35
        Me.lblOverview_parts_head14.Text = "Scrap qty"
        Me.lblOverview_parts_head14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head13
        '
        Me.lblOverview_parts_head13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head13.Location = New System.Drawing.Point(275, 1)
        Me.lblOverview_parts_head13.Name = "lblOverview_parts_head13"
        Me.lblOverview_parts_head13.Size = New System.Drawing.Size(42, 44)
        Me.lblOverview_parts_head13.TabIndex = 34
        Me.lblOverview_parts_head13.Text = "Man qty"
        Me.lblOverview_parts_head13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head7
        '
        Me.lblOverview_parts_head7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head7.Location = New System.Drawing.Point(441, 1)
        Me.lblOverview_parts_head7.Name = "lblOverview_parts_head7"
        Me.lblOverview_parts_head7.Size = New System.Drawing.Size(45, 44)
        Me.lblOverview_parts_head7.TabIndex = 10
        Me.lblOverview_parts_head7.Text = "Tot time"
        Me.lblOverview_parts_head7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head12
        '
        Me.lblOverview_parts_head12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head12.Location = New System.Drawing.Point(719, 1)
        Me.lblOverview_parts_head12.Name = "lblOverview_parts_head12"
        Me.lblOverview_parts_head12.Size = New System.Drawing.Size(48, 43)
        Me.lblOverview_parts_head12.TabIndex = 14
        Me.lblOverview_parts_head12.Text = "Cycletime"
        Me.lblOverview_parts_head12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head11
        '
        Me.lblOverview_parts_head11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head11.Location = New System.Drawing.Point(659, -1)
        Me.lblOverview_parts_head11.Name = "lblOverview_parts_head11"
        Me.lblOverview_parts_head11.Size = New System.Drawing.Size(54, 44)
        Me.lblOverview_parts_head11.TabIndex = 13
        Me.lblOverview_parts_head11.Text = "Plan c-time"
        Me.lblOverview_parts_head11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head9
        '
        Me.lblOverview_parts_head9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head9.Location = New System.Drawing.Point(555, 1)
        Me.lblOverview_parts_head9.Name = "lblOverview_parts_head9"
        Me.lblOverview_parts_head9.Size = New System.Drawing.Size(41, 44)
        Me.lblOverview_parts_head9.TabIndex = 12
        Me.lblOverview_parts_head9.Text = "Runtime"
        Me.lblOverview_parts_head9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head8
        '
        Me.lblOverview_parts_head8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head8.Location = New System.Drawing.Point(492, 0)
        Me.lblOverview_parts_head8.Name = "lblOverview_parts_head8"
        Me.lblOverview_parts_head8.Size = New System.Drawing.Size(47, 44)
        Me.lblOverview_parts_head8.TabIndex = 11
        Me.lblOverview_parts_head8.Text = "Stoptime"
        Me.lblOverview_parts_head8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head6
        '
        Me.lblOverview_parts_head6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head6.Location = New System.Drawing.Point(380, 1)
        Me.lblOverview_parts_head6.Name = "lblOverview_parts_head6"
        Me.lblOverview_parts_head6.Size = New System.Drawing.Size(55, 44)
        Me.lblOverview_parts_head6.TabIndex = 9
        Me.lblOverview_parts_head6.Text = "Plan time"
        Me.lblOverview_parts_head6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head5
        '
        Me.lblOverview_parts_head5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head5.Location = New System.Drawing.Point(214, 1)
        Me.lblOverview_parts_head5.Name = "lblOverview_parts_head5"
        Me.lblOverview_parts_head5.Size = New System.Drawing.Size(55, 44)
        Me.lblOverview_parts_head5.TabIndex = 8
        Me.lblOverview_parts_head5.Text = "Prod qty m"
        Me.lblOverview_parts_head5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_parts_head4
        '
        Me.lblOverview_parts_head4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head4.Location = New System.Drawing.Point(168, 1)
        Me.lblOverview_parts_head4.Name = "lblOverview_parts_head4"
        Me.lblOverview_parts_head4.Size = New System.Drawing.Size(37, 44)
        Me.lblOverview_parts_head4.TabIndex = 4
        Me.lblOverview_parts_head4.Text = "Plan qty"
        Me.lblOverview_parts_head4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_parts_head3
        '
        Me.lblOverview_parts_head3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head3.Location = New System.Drawing.Point(59, 1)
        Me.lblOverview_parts_head3.Name = "lblOverview_parts_head3"
        Me.lblOverview_parts_head3.Size = New System.Drawing.Size(68, 44)
        Me.lblOverview_parts_head3.TabIndex = 3
        Me.lblOverview_parts_head3.Text = "Starttime"
        Me.lblOverview_parts_head3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_parts_head2
        '
        Me.lblOverview_parts_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head2.Location = New System.Drawing.Point(4, 1)
        Me.lblOverview_parts_head2.Name = "lblOverview_parts_head2"
        Me.lblOverview_parts_head2.Size = New System.Drawing.Size(45, 44)
        Me.lblOverview_parts_head2.TabIndex = 2
        Me.lblOverview_parts_head2.Text = "Workorder"
        Me.lblOverview_parts_head2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_parts_head10
        '
        Me.lblOverview_parts_head10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head10.Location = New System.Drawing.Point(611, 1)
        Me.lblOverview_parts_head10.Name = "lblOverview_parts_head10"
        Me.lblOverview_parts_head10.Size = New System.Drawing.Size(42, 44)
        Me.lblOverview_parts_head10.TabIndex = 6
        Me.lblOverview_parts_head10.Text = "M%"
        Me.lblOverview_parts_head10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpbOverview_parts_selection
        '
        Me.gpbOverview_parts_selection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_parts_selection.Controls.Add(Me.btnOverview_parts_show)
        Me.gpbOverview_parts_selection.Controls.Add(Me.cmbPart_no)
        Me.gpbOverview_parts_selection.Controls.Add(Me.lblOverview_parts_head1)
        Me.gpbOverview_parts_selection.Location = New System.Drawing.Point(166, 41)
        Me.gpbOverview_parts_selection.Name = "gpbOverview_parts_selection"
        Me.gpbOverview_parts_selection.Size = New System.Drawing.Size(831, 50)
        Me.gpbOverview_parts_selection.TabIndex = 127
        Me.gpbOverview_parts_selection.TabStop = False
        Me.gpbOverview_parts_selection.Text = "Selection"
        '
        'btnOverview_parts_show
        '
        Me.btnOverview_parts_show.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOverview_parts_show.Location = New System.Drawing.Point(734, 15)
        Me.btnOverview_parts_show.Name = "btnOverview_parts_show"
        Me.btnOverview_parts_show.Size = New System.Drawing.Size(91, 22)
        Me.btnOverview_parts_show.TabIndex = 28
        Me.btnOverview_parts_show.Text = "Show"
        Me.btnOverview_parts_show.UseVisualStyleBackColor = True
        '
        'cmbPart_no
        '
        Me.cmbPart_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPart_no.FormattingEnabled = True
        Me.cmbPart_no.Location = New System.Drawing.Point(123, 16)
        Me.cmbPart_no.Name = "cmbPart_no"
        Me.cmbPart_no.Size = New System.Drawing.Size(270, 21)
        Me.cmbPart_no.TabIndex = 21
        '
        'lblOverview_parts_head1
        '
        Me.lblOverview_parts_head1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts_head1.Location = New System.Drawing.Point(3, 16)
        Me.lblOverview_parts_head1.Name = "lblOverview_parts_head1"
        Me.lblOverview_parts_head1.Size = New System.Drawing.Size(88, 19)
        Me.lblOverview_parts_head1.TabIndex = 20
        Me.lblOverview_parts_head1.Text = "Partnumber"
        '
        'gpbOverview_parts
        '
        Me.gpbOverview_parts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_parts.BackColor = System.Drawing.Color.Transparent
        Me.gpbOverview_parts.Controls.Add(Me.picOverview_parts)
        Me.gpbOverview_parts.Controls.Add(Me.lblOverview_parts)
        Me.gpbOverview_parts.Location = New System.Drawing.Point(1, 1)
        Me.gpbOverview_parts.Name = "gpbOverview_parts"
        Me.gpbOverview_parts.Size = New System.Drawing.Size(996, 35)
        Me.gpbOverview_parts.TabIndex = 72
        Me.gpbOverview_parts.TabStop = False
        '
        'picOverview_parts
        '
        Me.picOverview_parts.Image = CType(resources.GetObject("picOverview_parts.Image"), System.Drawing.Image)
        Me.picOverview_parts.Location = New System.Drawing.Point(8, 8)
        Me.picOverview_parts.Name = "picOverview_parts"
        Me.picOverview_parts.Size = New System.Drawing.Size(24, 24)
        Me.picOverview_parts.TabIndex = 1
        Me.picOverview_parts.TabStop = False
        '
        'lblOverview_parts
        '
        Me.lblOverview_parts.AutoSize = True
        Me.lblOverview_parts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_parts.Location = New System.Drawing.Point(34, 10)
        Me.lblOverview_parts.Name = "lblOverview_parts"
        Me.lblOverview_parts.Size = New System.Drawing.Size(138, 20)
        Me.lblOverview_parts.TabIndex = 0
        Me.lblOverview_parts.Text = "Overview - Parts"
        '
        'tabpParts
        '
        Me.tabpParts.Controls.Add(Me.gpbParts)
        Me.tabpParts.Controls.Add(Me.gpbParts_head)
        Me.tabpParts.Controls.Add(Me.gpbParts_selection)
        Me.tabpParts.Location = New System.Drawing.Point(4, 22)
        Me.tabpParts.Name = "tabpParts"
        Me.tabpParts.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpParts.Size = New System.Drawing.Size(1000, 656)
        Me.tabpParts.TabIndex = 28
        Me.tabpParts.Text = "Parts"
        Me.tabpParts.UseVisualStyleBackColor = True
        '
        'gpbParts
        '
        Me.gpbParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts.Controls.Add(Me.dgvParts)
        Me.gpbParts.Location = New System.Drawing.Point(166, 249)
        Me.gpbParts.Name = "gpbParts"
        Me.gpbParts.Size = New System.Drawing.Size(825, 394)
        Me.gpbParts.TabIndex = 130
        Me.gpbParts.TabStop = False
        '
        'dgvParts
        '
        Me.dgvParts.AllowUserToAddRows = False
        Me.dgvParts.AllowUserToDeleteRows = False
        Me.dgvParts.AllowUserToOrderColumns = True
        Me.dgvParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvParts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvParts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvParts.Location = New System.Drawing.Point(6, 19)
        Me.dgvParts.Name = "dgvParts"
        Me.dgvParts.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvParts.Size = New System.Drawing.Size(809, 369)
        Me.dgvParts.TabIndex = 15
        '
        'gpbParts_head
        '
        Me.gpbParts_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbParts_head.Controls.Add(Me.picParts)
        Me.gpbParts_head.Controls.Add(Me.lblParts_head)
        Me.gpbParts_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbParts_head.Name = "gpbParts_head"
        Me.gpbParts_head.Size = New System.Drawing.Size(993, 35)
        Me.gpbParts_head.TabIndex = 129
        Me.gpbParts_head.TabStop = False
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(8, 8)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(24, 24)
        Me.picParts.TabIndex = 1
        Me.picParts.TabStop = False
        '
        'lblParts_head
        '
        Me.lblParts_head.AutoSize = True
        Me.lblParts_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_head.Location = New System.Drawing.Point(34, 10)
        Me.lblParts_head.Name = "lblParts_head"
        Me.lblParts_head.Size = New System.Drawing.Size(138, 20)
        Me.lblParts_head.TabIndex = 0
        Me.lblParts_head.Text = "Overview - Parts"
        '
        'gpbParts_selection
        '
        Me.gpbParts_selection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_selection.Controls.Add(Me.btnParts_selection_tool_id_to)
        Me.gpbParts_selection.Controls.Add(Me.btnParts_selection_tool_id_from)
        Me.gpbParts_selection.Controls.Add(Me.btnParts_selection_part_number_to)
        Me.gpbParts_selection.Controls.Add(Me.cmbParts_selection_setup_type_to)
        Me.gpbParts_selection.Controls.Add(Me.cmbParts_selection_setup_type_from)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_setup_type_to)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_setup_type_from)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_op_number_to)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_op_number_from)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_op_number_to)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_op_number_from)
        Me.gpbParts_selection.Controls.Add(Me.cmbParts_selection_machine_id_to)
        Me.gpbParts_selection.Controls.Add(Me.cmbParts_selection_machine_id_from)
        Me.gpbParts_selection.Controls.Add(Me.dtpParts_selection_stop_date)
        Me.gpbParts_selection.Controls.Add(Me.dtpParts_selection_start_date)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_machine_id_to)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_machine_id_from)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_stop_date)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_start_date)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_tool_id_to)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_tool_id_from)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_tool_id_to)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_tool_id_from)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_work_order_no_to)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_work_order_no_to)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_work_order_no_from)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_work_order_no_from)
        Me.gpbParts_selection.Controls.Add(Me.btnParts_selection_part_number_from)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_part_no_to)
        Me.gpbParts_selection.Controls.Add(Me.txtParts_selection_part_no_from)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_part_no_to)
        Me.gpbParts_selection.Controls.Add(Me.btnPart_selection_show)
        Me.gpbParts_selection.Controls.Add(Me.lblParts_selection_part_no_from)
        Me.gpbParts_selection.Location = New System.Drawing.Point(166, 41)
        Me.gpbParts_selection.Name = "gpbParts_selection"
        Me.gpbParts_selection.Size = New System.Drawing.Size(825, 202)
        Me.gpbParts_selection.TabIndex = 128
        Me.gpbParts_selection.TabStop = False
        Me.gpbParts_selection.Text = "Selection"
        '
        'btnParts_selection_tool_id_to
        '
        Me.btnParts_selection_tool_id_to.AutoSize = True
        Me.btnParts_selection_tool_id_to.Image = CType(resources.GetObject("btnParts_selection_tool_id_to.Image"), System.Drawing.Image)
        Me.btnParts_selection_tool_id_to.Location = New System.Drawing.Point(734, 65)
        Me.btnParts_selection_tool_id_to.Name = "btnParts_selection_tool_id_to"
        Me.btnParts_selection_tool_id_to.Size = New System.Drawing.Size(26, 26)
        Me.btnParts_selection_tool_id_to.TabIndex = 10
        Me.btnParts_selection_tool_id_to.UseVisualStyleBackColor = True
        '
        'btnParts_selection_tool_id_from
        '
        Me.btnParts_selection_tool_id_from.AutoSize = True
        Me.btnParts_selection_tool_id_from.Image = CType(resources.GetObject("btnParts_selection_tool_id_from.Image"), System.Drawing.Image)
        Me.btnParts_selection_tool_id_from.Location = New System.Drawing.Point(337, 63)
        Me.btnParts_selection_tool_id_from.Name = "btnParts_selection_tool_id_from"
        Me.btnParts_selection_tool_id_from.Size = New System.Drawing.Size(26, 26)
        Me.btnParts_selection_tool_id_from.TabIndex = 8
        Me.btnParts_selection_tool_id_from.UseVisualStyleBackColor = True
        '
        'btnParts_selection_part_number_to
        '
        Me.btnParts_selection_part_number_to.AutoSize = True
        Me.btnParts_selection_part_number_to.Image = CType(resources.GetObject("btnParts_selection_part_number_to.Image"), System.Drawing.Image)
        Me.btnParts_selection_part_number_to.Location = New System.Drawing.Point(734, 13)
        Me.btnParts_selection_part_number_to.Name = "btnParts_selection_part_number_to"
        Me.btnParts_selection_part_number_to.Size = New System.Drawing.Size(26, 26)
        Me.btnParts_selection_part_number_to.TabIndex = 4
        Me.btnParts_selection_part_number_to.UseVisualStyleBackColor = True
        '
        'cmbParts_selection_setup_type_to
        '
        Me.cmbParts_selection_setup_type_to.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbParts_selection_setup_type_to.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbParts_selection_setup_type_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParts_selection_setup_type_to.FormattingEnabled = True
        Me.cmbParts_selection_setup_type_to.Location = New System.Drawing.Point(548, 172)
        Me.cmbParts_selection_setup_type_to.Name = "cmbParts_selection_setup_type_to"
        Me.cmbParts_selection_setup_type_to.Size = New System.Drawing.Size(180, 21)
        Me.cmbParts_selection_setup_type_to.TabIndex = 18
        '
        'cmbParts_selection_setup_type_from
        '
        Me.cmbParts_selection_setup_type_from.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbParts_selection_setup_type_from.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbParts_selection_setup_type_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParts_selection_setup_type_from.FormattingEnabled = True
        Me.cmbParts_selection_setup_type_from.Location = New System.Drawing.Point(150, 172)
        Me.cmbParts_selection_setup_type_from.Name = "cmbParts_selection_setup_type_from"
        Me.cmbParts_selection_setup_type_from.Size = New System.Drawing.Size(180, 21)
        Me.cmbParts_selection_setup_type_from.TabIndex = 17
        '
        'lblParts_selection_setup_type_to
        '
        Me.lblParts_selection_setup_type_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_setup_type_to.Location = New System.Drawing.Point(369, 173)
        Me.lblParts_selection_setup_type_to.Name = "lblParts_selection_setup_type_to"
        Me.lblParts_selection_setup_type_to.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_setup_type_to.TabIndex = 61
        Me.lblParts_selection_setup_type_to.Text = "Setup type to"
        '
        'lblParts_selection_setup_type_from
        '
        Me.lblParts_selection_setup_type_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_setup_type_from.Location = New System.Drawing.Point(3, 173)
        Me.lblParts_selection_setup_type_from.Name = "lblParts_selection_setup_type_from"
        Me.lblParts_selection_setup_type_from.Size = New System.Drawing.Size(125, 19)
        Me.lblParts_selection_setup_type_from.TabIndex = 60
        Me.lblParts_selection_setup_type_from.Text = "Setup type from"
        '
        'txtParts_selection_op_number_to
        '
        Me.txtParts_selection_op_number_to.Location = New System.Drawing.Point(548, 146)
        Me.txtParts_selection_op_number_to.Name = "txtParts_selection_op_number_to"
        Me.txtParts_selection_op_number_to.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_op_number_to.TabIndex = 16
        '
        'txtParts_selection_op_number_from
        '
        Me.txtParts_selection_op_number_from.Location = New System.Drawing.Point(150, 146)
        Me.txtParts_selection_op_number_from.Name = "txtParts_selection_op_number_from"
        Me.txtParts_selection_op_number_from.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_op_number_from.TabIndex = 15
        '
        'lblParts_selection_op_number_to
        '
        Me.lblParts_selection_op_number_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_op_number_to.Location = New System.Drawing.Point(369, 147)
        Me.lblParts_selection_op_number_to.Name = "lblParts_selection_op_number_to"
        Me.lblParts_selection_op_number_to.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_op_number_to.TabIndex = 57
        Me.lblParts_selection_op_number_to.Text = "Opnumber to"
        '
        'lblParts_selection_op_number_from
        '
        Me.lblParts_selection_op_number_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_op_number_from.Location = New System.Drawing.Point(3, 147)
        Me.lblParts_selection_op_number_from.Name = "lblParts_selection_op_number_from"
        Me.lblParts_selection_op_number_from.Size = New System.Drawing.Size(125, 19)
        Me.lblParts_selection_op_number_from.TabIndex = 56
        Me.lblParts_selection_op_number_from.Text = "Opnumber from"
        '
        'cmbParts_selection_machine_id_to
        '
        Me.cmbParts_selection_machine_id_to.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbParts_selection_machine_id_to.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbParts_selection_machine_id_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParts_selection_machine_id_to.FormattingEnabled = True
        Me.cmbParts_selection_machine_id_to.Location = New System.Drawing.Point(548, 119)
        Me.cmbParts_selection_machine_id_to.Name = "cmbParts_selection_machine_id_to"
        Me.cmbParts_selection_machine_id_to.Size = New System.Drawing.Size(180, 21)
        Me.cmbParts_selection_machine_id_to.TabIndex = 14
        '
        'cmbParts_selection_machine_id_from
        '
        Me.cmbParts_selection_machine_id_from.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbParts_selection_machine_id_from.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbParts_selection_machine_id_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbParts_selection_machine_id_from.FormattingEnabled = True
        Me.cmbParts_selection_machine_id_from.Location = New System.Drawing.Point(150, 119)
        Me.cmbParts_selection_machine_id_from.Name = "cmbParts_selection_machine_id_from"
        Me.cmbParts_selection_machine_id_from.Size = New System.Drawing.Size(180, 21)
        Me.cmbParts_selection_machine_id_from.TabIndex = 13
        '
        'dtpParts_selection_stop_date
        '
        Me.dtpParts_selection_stop_date.Location = New System.Drawing.Point(548, 93)
        Me.dtpParts_selection_stop_date.Name = "dtpParts_selection_stop_date"
        Me.dtpParts_selection_stop_date.Size = New System.Drawing.Size(180, 21)
        Me.dtpParts_selection_stop_date.TabIndex = 12
        '
        'dtpParts_selection_start_date
        '
        Me.dtpParts_selection_start_date.Location = New System.Drawing.Point(150, 93)
        Me.dtpParts_selection_start_date.Name = "dtpParts_selection_start_date"
        Me.dtpParts_selection_start_date.Size = New System.Drawing.Size(180, 21)
        Me.dtpParts_selection_start_date.TabIndex = 11
        '
        'lblParts_selection_machine_id_to
        '
        Me.lblParts_selection_machine_id_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_machine_id_to.Location = New System.Drawing.Point(369, 120)
        Me.lblParts_selection_machine_id_to.Name = "lblParts_selection_machine_id_to"
        Me.lblParts_selection_machine_id_to.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_machine_id_to.TabIndex = 50
        Me.lblParts_selection_machine_id_to.Text = "Machine id to"
        '
        'lblParts_selection_machine_id_from
        '
        Me.lblParts_selection_machine_id_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_machine_id_from.Location = New System.Drawing.Point(3, 120)
        Me.lblParts_selection_machine_id_from.Name = "lblParts_selection_machine_id_from"
        Me.lblParts_selection_machine_id_from.Size = New System.Drawing.Size(125, 19)
        Me.lblParts_selection_machine_id_from.TabIndex = 48
        Me.lblParts_selection_machine_id_from.Text = "Machine id from"
        '
        'lblParts_selection_stop_date
        '
        Me.lblParts_selection_stop_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_stop_date.Location = New System.Drawing.Point(369, 97)
        Me.lblParts_selection_stop_date.Name = "lblParts_selection_stop_date"
        Me.lblParts_selection_stop_date.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_stop_date.TabIndex = 46
        Me.lblParts_selection_stop_date.Text = "Enddate to"
        '
        'lblParts_selection_start_date
        '
        Me.lblParts_selection_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_start_date.Location = New System.Drawing.Point(3, 97)
        Me.lblParts_selection_start_date.Name = "lblParts_selection_start_date"
        Me.lblParts_selection_start_date.Size = New System.Drawing.Size(141, 19)
        Me.lblParts_selection_start_date.TabIndex = 44
        Me.lblParts_selection_start_date.Text = "Enddate from"
        '
        'txtParts_selection_tool_id_to
        '
        Me.txtParts_selection_tool_id_to.Location = New System.Drawing.Point(548, 67)
        Me.txtParts_selection_tool_id_to.Name = "txtParts_selection_tool_id_to"
        Me.txtParts_selection_tool_id_to.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_tool_id_to.TabIndex = 9
        '
        'txtParts_selection_tool_id_from
        '
        Me.txtParts_selection_tool_id_from.Location = New System.Drawing.Point(150, 67)
        Me.txtParts_selection_tool_id_from.Name = "txtParts_selection_tool_id_from"
        Me.txtParts_selection_tool_id_from.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_tool_id_from.TabIndex = 7
        '
        'lblParts_selection_tool_id_to
        '
        Me.lblParts_selection_tool_id_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_tool_id_to.Location = New System.Drawing.Point(369, 68)
        Me.lblParts_selection_tool_id_to.Name = "lblParts_selection_tool_id_to"
        Me.lblParts_selection_tool_id_to.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_tool_id_to.TabIndex = 39
        Me.lblParts_selection_tool_id_to.Text = "Tool id to"
        '
        'lblParts_selection_tool_id_from
        '
        Me.lblParts_selection_tool_id_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_tool_id_from.Location = New System.Drawing.Point(3, 68)
        Me.lblParts_selection_tool_id_from.Name = "lblParts_selection_tool_id_from"
        Me.lblParts_selection_tool_id_from.Size = New System.Drawing.Size(125, 19)
        Me.lblParts_selection_tool_id_from.TabIndex = 38
        Me.lblParts_selection_tool_id_from.Text = "Tool id from"
        '
        'txtParts_selection_work_order_no_to
        '
        Me.txtParts_selection_work_order_no_to.Location = New System.Drawing.Point(548, 41)
        Me.txtParts_selection_work_order_no_to.Name = "txtParts_selection_work_order_no_to"
        Me.txtParts_selection_work_order_no_to.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_work_order_no_to.TabIndex = 6
        '
        'lblParts_selection_work_order_no_to
        '
        Me.lblParts_selection_work_order_no_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_work_order_no_to.Location = New System.Drawing.Point(369, 42)
        Me.lblParts_selection_work_order_no_to.Name = "lblParts_selection_work_order_no_to"
        Me.lblParts_selection_work_order_no_to.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_work_order_no_to.TabIndex = 36
        Me.lblParts_selection_work_order_no_to.Text = "Workorder no to"
        '
        'txtParts_selection_work_order_no_from
        '
        Me.txtParts_selection_work_order_no_from.Location = New System.Drawing.Point(150, 41)
        Me.txtParts_selection_work_order_no_from.Name = "txtParts_selection_work_order_no_from"
        Me.txtParts_selection_work_order_no_from.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_work_order_no_from.TabIndex = 5
        '
        'lblParts_selection_work_order_no_from
        '
        Me.lblParts_selection_work_order_no_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_work_order_no_from.Location = New System.Drawing.Point(3, 42)
        Me.lblParts_selection_work_order_no_from.Name = "lblParts_selection_work_order_no_from"
        Me.lblParts_selection_work_order_no_from.Size = New System.Drawing.Size(141, 19)
        Me.lblParts_selection_work_order_no_from.TabIndex = 34
        Me.lblParts_selection_work_order_no_from.Text = "Workorder no from"
        '
        'btnParts_selection_part_number_from
        '
        Me.btnParts_selection_part_number_from.AutoSize = True
        Me.btnParts_selection_part_number_from.Image = CType(resources.GetObject("btnParts_selection_part_number_from.Image"), System.Drawing.Image)
        Me.btnParts_selection_part_number_from.Location = New System.Drawing.Point(336, 11)
        Me.btnParts_selection_part_number_from.Name = "btnParts_selection_part_number_from"
        Me.btnParts_selection_part_number_from.Size = New System.Drawing.Size(26, 26)
        Me.btnParts_selection_part_number_from.TabIndex = 2
        Me.btnParts_selection_part_number_from.UseVisualStyleBackColor = True
        '
        'txtParts_selection_part_no_to
        '
        Me.txtParts_selection_part_no_to.Location = New System.Drawing.Point(548, 15)
        Me.txtParts_selection_part_no_to.Name = "txtParts_selection_part_no_to"
        Me.txtParts_selection_part_no_to.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_part_no_to.TabIndex = 3
        '
        'txtParts_selection_part_no_from
        '
        Me.txtParts_selection_part_no_from.Location = New System.Drawing.Point(150, 15)
        Me.txtParts_selection_part_no_from.Name = "txtParts_selection_part_no_from"
        Me.txtParts_selection_part_no_from.Size = New System.Drawing.Size(180, 21)
        Me.txtParts_selection_part_no_from.TabIndex = 1
        '
        'lblParts_selection_part_no_to
        '
        Me.lblParts_selection_part_no_to.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_part_no_to.Location = New System.Drawing.Point(369, 16)
        Me.lblParts_selection_part_no_to.Name = "lblParts_selection_part_no_to"
        Me.lblParts_selection_part_no_to.Size = New System.Drawing.Size(173, 19)
        Me.lblParts_selection_part_no_to.TabIndex = 29
        Me.lblParts_selection_part_no_to.Text = "Partnumber to"
        '
        'btnPart_selection_show
        '
        Me.btnPart_selection_show.Location = New System.Drawing.Point(740, 174)
        Me.btnPart_selection_show.Name = "btnPart_selection_show"
        Me.btnPart_selection_show.Size = New System.Drawing.Size(79, 22)
        Me.btnPart_selection_show.TabIndex = 19
        Me.btnPart_selection_show.Text = "Show"
        Me.btnPart_selection_show.UseVisualStyleBackColor = True
        '
        'lblParts_selection_part_no_from
        '
        Me.lblParts_selection_part_no_from.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_selection_part_no_from.Location = New System.Drawing.Point(3, 16)
        Me.lblParts_selection_part_no_from.Name = "lblParts_selection_part_no_from"
        Me.lblParts_selection_part_no_from.Size = New System.Drawing.Size(125, 19)
        Me.lblParts_selection_part_no_from.TabIndex = 20
        Me.lblParts_selection_part_no_from.Text = "Partnumber from"
        '
        'tabpParts_detail
        '
        Me.tabpParts_detail.Controls.Add(Me.tblpDetail_parts)
        Me.tabpParts_detail.Controls.Add(Me.gpbParts_detail_head)
        Me.tabpParts_detail.Location = New System.Drawing.Point(4, 22)
        Me.tabpParts_detail.Name = "tabpParts_detail"
        Me.tabpParts_detail.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpParts_detail.Size = New System.Drawing.Size(1000, 656)
        Me.tabpParts_detail.TabIndex = 29
        Me.tabpParts_detail.Text = "Part detail"
        Me.tabpParts_detail.UseVisualStyleBackColor = True
        '
        'tblpDetail_parts
        '
        Me.tblpDetail_parts.ColumnCount = 2
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_order_info, 0, 0)
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_TAK, 0, 6)
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_scrap, 1, 4)
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_order_tool, 0, 4)
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_time, 1, 2)
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_quantity, 1, 0)
        Me.tblpDetail_parts.Controls.Add(Me.gpbParts_detail_setup, 1, 6)
        Me.tblpDetail_parts.Location = New System.Drawing.Point(166, 42)
        Me.tblpDetail_parts.Name = "tblpDetail_parts"
        Me.tblpDetail_parts.RowCount = 10
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.462687!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.43781!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.93035!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.970149!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.643449!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 7.794362!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 4.643449!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.618574!))
        Me.tblpDetail_parts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 23.06397!))
        Me.tblpDetail_parts.Size = New System.Drawing.Size(837, 603)
        Me.tblpDetail_parts.TabIndex = 139
        '
        'gpbParts_detail_order_info
        '
        Me.gpbParts_detail_order_info.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_order_info.Controls.Add(Me.txtParts_detail_cavities)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_cavities_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_start_date_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_start_date)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_op_no)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_op_no_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_work_order_no_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_work_order_no)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_cavity_reduction)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_part_no_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_part_no)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_cavity_reduction_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_stop_date_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_part_description_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_part_description)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_stop_date)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_card_no_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_card_no)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_machine_id_head)
        Me.gpbParts_detail_order_info.Controls.Add(Me.lblParts_detail_machine_id)
        Me.gpbParts_detail_order_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_order_info.Location = New System.Drawing.Point(3, 3)
        Me.gpbParts_detail_order_info.Name = "gpbParts_detail_order_info"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_order_info, 4)
        Me.gpbParts_detail_order_info.Size = New System.Drawing.Size(412, 258)
        Me.gpbParts_detail_order_info.TabIndex = 131
        Me.gpbParts_detail_order_info.TabStop = False
        Me.gpbParts_detail_order_info.Text = "Order info"
        '
        'txtParts_detail_cavities
        '
        Me.txtParts_detail_cavities.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts_detail_cavities.Location = New System.Drawing.Point(128, 132)
        Me.txtParts_detail_cavities.Name = "txtParts_detail_cavities"
        Me.txtParts_detail_cavities.Size = New System.Drawing.Size(125, 17)
        Me.txtParts_detail_cavities.TabIndex = 41
        Me.txtParts_detail_cavities.Text = "2"
        '
        'lblParts_detail_cavities_head
        '
        Me.lblParts_detail_cavities_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_cavities_head.Location = New System.Drawing.Point(128, 109)
        Me.lblParts_detail_cavities_head.Name = "lblParts_detail_cavities_head"
        Me.lblParts_detail_cavities_head.Size = New System.Drawing.Size(149, 20)
        Me.lblParts_detail_cavities_head.TabIndex = 40
        Me.lblParts_detail_cavities_head.Text = "Cavities"
        '
        'lblParts_detail_start_date_head
        '
        Me.lblParts_detail_start_date_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_start_date_head.Location = New System.Drawing.Point(5, 189)
        Me.lblParts_detail_start_date_head.Name = "lblParts_detail_start_date_head"
        Me.lblParts_detail_start_date_head.Size = New System.Drawing.Size(98, 20)
        Me.lblParts_detail_start_date_head.TabIndex = 20
        Me.lblParts_detail_start_date_head.Text = "Startdate"
        '
        'lblParts_detail_start_date
        '
        Me.lblParts_detail_start_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_start_date.Location = New System.Drawing.Point(5, 209)
        Me.lblParts_detail_start_date.Name = "lblParts_detail_start_date"
        Me.lblParts_detail_start_date.Size = New System.Drawing.Size(142, 19)
        Me.lblParts_detail_start_date.TabIndex = 21
        Me.lblParts_detail_start_date.Text = "2007-01-01 12:00"
        '
        'lblParts_detail_op_no
        '
        Me.lblParts_detail_op_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_op_no.Location = New System.Drawing.Point(122, 39)
        Me.lblParts_detail_op_no.Name = "lblParts_detail_op_no"
        Me.lblParts_detail_op_no.Size = New System.Drawing.Size(55, 19)
        Me.lblParts_detail_op_no.TabIndex = 39
        Me.lblParts_detail_op_no.Text = "10"
        '
        'lblParts_detail_op_no_head
        '
        Me.lblParts_detail_op_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_op_no_head.Location = New System.Drawing.Point(122, 19)
        Me.lblParts_detail_op_no_head.Name = "lblParts_detail_op_no_head"
        Me.lblParts_detail_op_no_head.Size = New System.Drawing.Size(98, 20)
        Me.lblParts_detail_op_no_head.TabIndex = 38
        Me.lblParts_detail_op_no_head.Text = "Op number"
        '
        'lblParts_detail_work_order_no_head
        '
        Me.lblParts_detail_work_order_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_work_order_no_head.Location = New System.Drawing.Point(6, 19)
        Me.lblParts_detail_work_order_no_head.Name = "lblParts_detail_work_order_no_head"
        Me.lblParts_detail_work_order_no_head.Size = New System.Drawing.Size(155, 20)
        Me.lblParts_detail_work_order_no_head.TabIndex = 5
        Me.lblParts_detail_work_order_no_head.Text = "Work order no"
        '
        'lblParts_detail_work_order_no
        '
        Me.lblParts_detail_work_order_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_work_order_no.Location = New System.Drawing.Point(6, 40)
        Me.lblParts_detail_work_order_no.Name = "lblParts_detail_work_order_no"
        Me.lblParts_detail_work_order_no.Size = New System.Drawing.Size(83, 16)
        Me.lblParts_detail_work_order_no.TabIndex = 6
        Me.lblParts_detail_work_order_no.Text = "34378"
        '
        'lblParts_detail_cavity_reduction
        '
        Me.lblParts_detail_cavity_reduction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_cavity_reduction.Location = New System.Drawing.Point(128, 85)
        Me.lblParts_detail_cavity_reduction.Name = "lblParts_detail_cavity_reduction"
        Me.lblParts_detail_cavity_reduction.Size = New System.Drawing.Size(125, 17)
        Me.lblParts_detail_cavity_reduction.TabIndex = 37
        Me.lblParts_detail_cavity_reduction.Text = "2"
        '
        'lblParts_detail_part_no_head
        '
        Me.lblParts_detail_part_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_part_no_head.Location = New System.Drawing.Point(6, 109)
        Me.lblParts_detail_part_no_head.Name = "lblParts_detail_part_no_head"
        Me.lblParts_detail_part_no_head.Size = New System.Drawing.Size(102, 20)
        Me.lblParts_detail_part_no_head.TabIndex = 8
        Me.lblParts_detail_part_no_head.Text = "Part no"
        '
        'lblParts_detail_part_no
        '
        Me.lblParts_detail_part_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_part_no.Location = New System.Drawing.Point(6, 129)
        Me.lblParts_detail_part_no.Name = "lblParts_detail_part_no"
        Me.lblParts_detail_part_no.Size = New System.Drawing.Size(111, 20)
        Me.lblParts_detail_part_no.TabIndex = 9
        Me.lblParts_detail_part_no.Text = "787-77"
        '
        'lblParts_detail_cavity_reduction_head
        '
        Me.lblParts_detail_cavity_reduction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_cavity_reduction_head.Location = New System.Drawing.Point(128, 65)
        Me.lblParts_detail_cavity_reduction_head.Name = "lblParts_detail_cavity_reduction_head"
        Me.lblParts_detail_cavity_reduction_head.Size = New System.Drawing.Size(149, 20)
        Me.lblParts_detail_cavity_reduction_head.TabIndex = 36
        Me.lblParts_detail_cavity_reduction_head.Text = "Cavity reduction"
        '
        'lblParts_detail_stop_date_head
        '
        Me.lblParts_detail_stop_date_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_stop_date_head.Location = New System.Drawing.Point(213, 189)
        Me.lblParts_detail_stop_date_head.Name = "lblParts_detail_stop_date_head"
        Me.lblParts_detail_stop_date_head.Size = New System.Drawing.Size(149, 20)
        Me.lblParts_detail_stop_date_head.TabIndex = 22
        Me.lblParts_detail_stop_date_head.Text = "Stopdate"
        '
        'lblParts_detail_part_description_head
        '
        Me.lblParts_detail_part_description_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_part_description_head.Location = New System.Drawing.Point(5, 149)
        Me.lblParts_detail_part_description_head.Name = "lblParts_detail_part_description_head"
        Me.lblParts_detail_part_description_head.Size = New System.Drawing.Size(224, 20)
        Me.lblParts_detail_part_description_head.TabIndex = 10
        Me.lblParts_detail_part_description_head.Text = "Part description"
        '
        'lblParts_detail_part_description
        '
        Me.lblParts_detail_part_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_part_description.Location = New System.Drawing.Point(5, 170)
        Me.lblParts_detail_part_description.Name = "lblParts_detail_part_description"
        Me.lblParts_detail_part_description.Size = New System.Drawing.Size(370, 19)
        Me.lblParts_detail_part_description.TabIndex = 11
        Me.lblParts_detail_part_description.Text = "Skruv Skruv Skruv Skruv"
        '
        'lblParts_detail_stop_date
        '
        Me.lblParts_detail_stop_date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_stop_date.Location = New System.Drawing.Point(213, 209)
        Me.lblParts_detail_stop_date.Name = "lblParts_detail_stop_date"
        Me.lblParts_detail_stop_date.Size = New System.Drawing.Size(149, 24)
        Me.lblParts_detail_stop_date.TabIndex = 23
        Me.lblParts_detail_stop_date.Text = "2007-01-01 12:00"
        '
        'lblParts_detail_card_no_head
        '
        Me.lblParts_detail_card_no_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_card_no_head.Location = New System.Drawing.Point(245, 19)
        Me.lblParts_detail_card_no_head.Name = "lblParts_detail_card_no_head"
        Me.lblParts_detail_card_no_head.Size = New System.Drawing.Size(106, 20)
        Me.lblParts_detail_card_no_head.TabIndex = 34
        Me.lblParts_detail_card_no_head.Text = "Card no"
        '
        'lblParts_detail_card_no
        '
        Me.lblParts_detail_card_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_card_no.Location = New System.Drawing.Point(245, 40)
        Me.lblParts_detail_card_no.Name = "lblParts_detail_card_no"
        Me.lblParts_detail_card_no.Size = New System.Drawing.Size(125, 20)
        Me.lblParts_detail_card_no.TabIndex = 35
        Me.lblParts_detail_card_no.Text = "123456"
        '
        'lblParts_detail_machine_id_head
        '
        Me.lblParts_detail_machine_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_machine_id_head.Location = New System.Drawing.Point(6, 65)
        Me.lblParts_detail_machine_id_head.Name = "lblParts_detail_machine_id_head"
        Me.lblParts_detail_machine_id_head.Size = New System.Drawing.Size(99, 20)
        Me.lblParts_detail_machine_id_head.TabIndex = 25
        Me.lblParts_detail_machine_id_head.Text = "Machine"
        '
        'lblParts_detail_machine_id
        '
        Me.lblParts_detail_machine_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_machine_id.Location = New System.Drawing.Point(6, 85)
        Me.lblParts_detail_machine_id.Name = "lblParts_detail_machine_id"
        Me.lblParts_detail_machine_id.Size = New System.Drawing.Size(111, 18)
        Me.lblParts_detail_machine_id.TabIndex = 26
        Me.lblParts_detail_machine_id.Text = "M1"
        '
        'gpbParts_detail_TAK
        '
        Me.gpbParts_detail_TAK.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_quality)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_quality_head)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_TAK)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_TAK_head)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_speed)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_speed_head)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_machine_eff)
        Me.gpbParts_detail_TAK.Controls.Add(Me.lblParts_detail_machine_eff_head)
        Me.gpbParts_detail_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gpbParts_detail_TAK.Location = New System.Drawing.Point(3, 331)
        Me.gpbParts_detail_TAK.Name = "gpbParts_detail_TAK"
        Me.tblpDetail_parts.SetRowSpan(Me.gpbParts_detail_TAK, 2)
        Me.gpbParts_detail_TAK.Size = New System.Drawing.Size(412, 69)
        Me.gpbParts_detail_TAK.TabIndex = 138
        Me.gpbParts_detail_TAK.TabStop = False
        Me.gpbParts_detail_TAK.Text = "TAK"
        '
        'lblParts_detail_quality
        '
        Me.lblParts_detail_quality.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_quality.Location = New System.Drawing.Point(144, 40)
        Me.lblParts_detail_quality.Name = "lblParts_detail_quality"
        Me.lblParts_detail_quality.Size = New System.Drawing.Size(64, 20)
        Me.lblParts_detail_quality.TabIndex = 81
        Me.lblParts_detail_quality.Text = "100%"
        '
        'lblParts_detail_quality_head
        '
        Me.lblParts_detail_quality_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_quality_head.Location = New System.Drawing.Point(144, 20)
        Me.lblParts_detail_quality_head.Name = "lblParts_detail_quality_head"
        Me.lblParts_detail_quality_head.Size = New System.Drawing.Size(63, 20)
        Me.lblParts_detail_quality_head.TabIndex = 80
        Me.lblParts_detail_quality_head.Text = "TA[K]"
        '
        'lblParts_detail_TAK
        '
        Me.lblParts_detail_TAK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_TAK.Location = New System.Drawing.Point(306, 40)
        Me.lblParts_detail_TAK.Name = "lblParts_detail_TAK"
        Me.lblParts_detail_TAK.Size = New System.Drawing.Size(64, 20)
        Me.lblParts_detail_TAK.TabIndex = 79
        Me.lblParts_detail_TAK.Text = "100%"
        '
        'lblParts_detail_TAK_head
        '
        Me.lblParts_detail_TAK_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_TAK_head.Location = New System.Drawing.Point(307, 20)
        Me.lblParts_detail_TAK_head.Name = "lblParts_detail_TAK_head"
        Me.lblParts_detail_TAK_head.Size = New System.Drawing.Size(63, 20)
        Me.lblParts_detail_TAK_head.TabIndex = 78
        Me.lblParts_detail_TAK_head.Text = "TAK"
        '
        'lblParts_detail_speed
        '
        Me.lblParts_detail_speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts_detail_speed.Location = New System.Drawing.Point(75, 40)
        Me.lblParts_detail_speed.Name = "lblParts_detail_speed"
        Me.lblParts_detail_speed.Size = New System.Drawing.Size(64, 20)
        Me.lblParts_detail_speed.TabIndex = 75
        Me.lblParts_detail_speed.Text = "100%"
        '
        'lblParts_detail_speed_head
        '
        Me.lblParts_detail_speed_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region
End Class
