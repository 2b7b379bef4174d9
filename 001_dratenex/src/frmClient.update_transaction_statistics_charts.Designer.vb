Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'Obs krävs av Windows Form-designer
    'Den kan ändras med Windows Form-designer.  
    'Ändra den inte med kodredigeringsprogrammet.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart31()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Dim Annotation1 As dotnetCHARTING.WinForms.Annotation = New dotnetCHARTING.WinForms.Annotation()
        Dim BoxHeaderOptions13 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions14 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions15 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim View3D3 As dotnetCHARTING.WinForms.View3D = New dotnetCHARTING.WinForms.View3D()
        Dim Annotation2 As dotnetCHARTING.WinForms.Annotation = New dotnetCHARTING.WinForms.Annotation()
        Dim BoxHeaderOptions16 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions17 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions18 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim View3D4 As dotnetCHARTING.WinForms.View3D = New dotnetCHARTING.WinForms.View3D()
        Dim Annotation3 As dotnetCHARTING.WinForms.Annotation = New dotnetCHARTING.WinForms.Annotation()
        Dim BoxHeaderOptions19 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions20 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions21 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim View3D5 As dotnetCHARTING.WinForms.View3D = New dotnetCHARTING.WinForms.View3D()
        Dim Annotation4 As dotnetCHARTING.WinForms.Annotation = New dotnetCHARTING.WinForms.Annotation()
        Dim BoxHeaderOptions22 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        Dim BoxHeaderOptions23 As dotnetCHARTING.WinForms.BoxHeaderOptions = New dotnetCHARTING.WinForms.BoxHeaderOptions()
        lblUpdate_transactions_counter2_head.Size = New System.Drawing.Size(105, 19)
        lblUpdate_transactions_counter2_head.TabIndex = 112
        lblUpdate_transactions_counter2_head.Text = "Counter 2 (C2)"
        '
        'lblUpdate_transactions_status_head
        '
        lblUpdate_transactions_status_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_status_head.Location = New System.Drawing.Point(6, 284)
        lblUpdate_transactions_status_head.Name = "lblUpdate_transactions_status_head"
        lblUpdate_transactions_status_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_status_head.TabIndex = 111
        lblUpdate_transactions_status_head.Text = "Status"
        '
        'lblUpdate_transactions_io9
        '
        lblUpdate_transactions_io9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io9.Location = New System.Drawing.Point(167, 263)
        lblUpdate_transactions_io9.Name = "lblUpdate_transactions_io9"
        lblUpdate_transactions_io9.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io9.TabIndex = 110
        lblUpdate_transactions_io9.Text = "0"
        '
        'lblUpdate_transactions_io9_head
        '
        lblUpdate_transactions_io9_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io9_head.Location = New System.Drawing.Point(6, 263)
        lblUpdate_transactions_io9_head.Name = "lblUpdate_transactions_io9_head"
        lblUpdate_transactions_io9_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io9_head.TabIndex = 109
        lblUpdate_transactions_io9_head.Text = "io9"
        '
        'lblUpdate_transactions_io8
        '
        lblUpdate_transactions_io8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io8.Location = New System.Drawing.Point(167, 244)
        lblUpdate_transactions_io8.Name = "lblUpdate_transactions_io8"
        lblUpdate_transactions_io8.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io8.TabIndex = 108
        lblUpdate_transactions_io8.Text = "0"
        '
        'lblUpdate_transactions_io8_head
        '
        lblUpdate_transactions_io8_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io8_head.Location = New System.Drawing.Point(6, 244)
        lblUpdate_transactions_io8_head.Name = "lblUpdate_transactions_io8_head"
        lblUpdate_transactions_io8_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io8_head.TabIndex = 107
        lblUpdate_transactions_io8_head.Text = "io8"
        '
        'lblUpdate_transactions_io7
        '
        lblUpdate_transactions_io7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io7.Location = New System.Drawing.Point(167, 225)
        lblUpdate_transactions_io7.Name = "lblUpdate_transactions_io7"
        lblUpdate_transactions_io7.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io7.TabIndex = 106
        lblUpdate_transactions_io7.Text = "0"
        '
        'lblUpdate_transactions_io7_head
        '
        lblUpdate_transactions_io7_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io7_head.Location = New System.Drawing.Point(6, 225)
        lblUpdate_transactions_io7_head.Name = "lblUpdate_transactions_io7_head"
        lblUpdate_transactions_io7_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io7_head.TabIndex = 105
        lblUpdate_transactions_io7_head.Text = "io7"
        '
        'lblUpdate_transactions_io6
        '
        lblUpdate_transactions_io6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io6.Location = New System.Drawing.Point(167, 206)
        lblUpdate_transactions_io6.Name = "lblUpdate_transactions_io6"
        lblUpdate_transactions_io6.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io6.TabIndex = 104
        lblUpdate_transactions_io6.Text = "0"
        '
        'lblUpdate_transactions_io6_head
        '
        lblUpdate_transactions_io6_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io6_head.Location = New System.Drawing.Point(6, 206)
        lblUpdate_transactions_io6_head.Name = "lblUpdate_transactions_io6_head"
        lblUpdate_transactions_io6_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io6_head.TabIndex = 103
        lblUpdate_transactions_io6_head.Text = "io6"
        '
        'lblUpdate_transactions_io5
        '
        lblUpdate_transactions_io5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io5.Location = New System.Drawing.Point(167, 187)
        lblUpdate_transactions_io5.Name = "lblUpdate_transactions_io5"
        lblUpdate_transactions_io5.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io5.TabIndex = 102
        lblUpdate_transactions_io5.Text = "0"
        '
        'lblUpdate_transactions_io5_head
        '
        lblUpdate_transactions_io5_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io5_head.Location = New System.Drawing.Point(6, 187)
        lblUpdate_transactions_io5_head.Name = "lblUpdate_transactions_io5_head"
        lblUpdate_transactions_io5_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io5_head.TabIndex = 101
        lblUpdate_transactions_io5_head.Text = "io5"
        '
        'lblUpdate_transactions_io4
        '
        lblUpdate_transactions_io4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io4.Location = New System.Drawing.Point(167, 168)
        lblUpdate_transactions_io4.Name = "lblUpdate_transactions_io4"
        lblUpdate_transactions_io4.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io4.TabIndex = 100
        lblUpdate_transactions_io4.Text = "0"
        '
        'lblUpdate_transactions_io4_head
        '
        lblUpdate_transactions_io4_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io4_head.Location = New System.Drawing.Point(6, 168)
        lblUpdate_transactions_io4_head.Name = "lblUpdate_transactions_io4_head"
        lblUpdate_transactions_io4_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io4_head.TabIndex = 99
        lblUpdate_transactions_io4_head.Text = "io4"
        '
        'lblUpdate_transactions_io3
        '
        lblUpdate_transactions_io3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io3.Location = New System.Drawing.Point(167, 149)
        lblUpdate_transactions_io3.Name = "lblUpdate_transactions_io3"
        lblUpdate_transactions_io3.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io3.TabIndex = 98
        lblUpdate_transactions_io3.Text = "0"
        '
        'lblUpdate_transactions_io3_head
        '
        lblUpdate_transactions_io3_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io3_head.Location = New System.Drawing.Point(6, 149)
        lblUpdate_transactions_io3_head.Name = "lblUpdate_transactions_io3_head"
        lblUpdate_transactions_io3_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io3_head.TabIndex = 97
        lblUpdate_transactions_io3_head.Text = "io3"
        '
        'lblUpdate_transactions_io2
        '
        lblUpdate_transactions_io2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io2.Location = New System.Drawing.Point(167, 130)
        lblUpdate_transactions_io2.Name = "lblUpdate_transactions_io2"
        lblUpdate_transactions_io2.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io2.TabIndex = 96
        lblUpdate_transactions_io2.Text = "0"
        '
        'lblUpdate_transactions_io2_head
        '
        lblUpdate_transactions_io2_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io2_head.Location = New System.Drawing.Point(6, 130)
        lblUpdate_transactions_io2_head.Name = "lblUpdate_transactions_io2_head"
        lblUpdate_transactions_io2_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io2_head.TabIndex = 95
        lblUpdate_transactions_io2_head.Text = "io2"
        '
        'lblUpdate_transactions_io1
        '
        lblUpdate_transactions_io1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io1.Location = New System.Drawing.Point(167, 111)
        lblUpdate_transactions_io1.Name = "lblUpdate_transactions_io1"
        lblUpdate_transactions_io1.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io1.TabIndex = 94
        lblUpdate_transactions_io1.Text = "0"
        '
        'lblUpdate_transactions_io1_head
        '
        lblUpdate_transactions_io1_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io1_head.Location = New System.Drawing.Point(6, 111)
        lblUpdate_transactions_io1_head.Name = "lblUpdate_transactions_io1_head"
        lblUpdate_transactions_io1_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io1_head.TabIndex = 93
        lblUpdate_transactions_io1_head.Text = "io1"
        '
        'lblUpdate_transactions_company_id
        '
        lblUpdate_transactions_company_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_company_id.Location = New System.Drawing.Point(167, 35)
        lblUpdate_transactions_company_id.Name = "lblUpdate_transactions_company_id"
        lblUpdate_transactions_company_id.Size = New System.Drawing.Size(233, 19)
        lblUpdate_transactions_company_id.TabIndex = 92
        lblUpdate_transactions_company_id.Text = "1001"
        '
        'lblUpdate_transactions_company_id_head
        '
        lblUpdate_transactions_company_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_company_id_head.Location = New System.Drawing.Point(6, 35)
        lblUpdate_transactions_company_id_head.Name = "lblUpdate_transactions_company_id_head"
        lblUpdate_transactions_company_id_head.Size = New System.Drawing.Size(105, 19)
        lblUpdate_transactions_company_id_head.TabIndex = 91
        lblUpdate_transactions_company_id_head.Text = "CompanyID"
        '
        'lblUpdate_transactions_record_nr
        '
        lblUpdate_transactions_record_nr.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_record_nr.Location = New System.Drawing.Point(167, 16)
        lblUpdate_transactions_record_nr.Name = "lblUpdate_transactions_record_nr"
        lblUpdate_transactions_record_nr.Size = New System.Drawing.Size(233, 19)
        lblUpdate_transactions_record_nr.TabIndex = 90
        lblUpdate_transactions_record_nr.Text = "12345678"
        '
        'lblUpdate_transactions_record_nr_head
        '
        lblUpdate_transactions_record_nr_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_record_nr_head.Location = New System.Drawing.Point(6, 16)
        lblUpdate_transactions_record_nr_head.Name = "lblUpdate_transactions_record_nr_head"
        lblUpdate_transactions_record_nr_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_record_nr_head.TabIndex = 89
        lblUpdate_transactions_record_nr_head.Text = "Record number"
        '
        'txtUpdate_transactions_counter1
        '
        txtUpdate_transactions_counter1.Location = New System.Drawing.Point(170, 309)
        txtUpdate_transactions_counter1.Name = "txtUpdate_transactions_counter1"
        txtUpdate_transactions_counter1.Size = New System.Drawing.Size(230, 21)
        txtUpdate_transactions_counter1.TabIndex = 2
        '
        'lblUpdate_transactions_machine
        '
        lblUpdate_transactions_machine.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_machine.Location = New System.Drawing.Point(167, 54)
        lblUpdate_transactions_machine.Name = "lblUpdate_transactions_machine"
        lblUpdate_transactions_machine.Size = New System.Drawing.Size(233, 19)
        lblUpdate_transactions_machine.TabIndex = 87
        lblUpdate_transactions_machine.Text = "Machine"
        '
        'lblUpdate_transactions_counter1_head
        '
        lblUpdate_transactions_counter1_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_counter1_head.Location = New System.Drawing.Point(6, 310)
        lblUpdate_transactions_counter1_head.Name = "lblUpdate_transactions_counter1_head"
        lblUpdate_transactions_counter1_head.Size = New System.Drawing.Size(105, 19)
        lblUpdate_transactions_counter1_head.TabIndex = 86
        lblUpdate_transactions_counter1_head.Text = "Counter 1 (C1)"
        '
        'lblUpdate_transactions_machine_head
        '
        lblUpdate_transactions_machine_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_machine_head.Location = New System.Drawing.Point(6, 54)
        lblUpdate_transactions_machine_head.Name = "lblUpdate_transactions_machine_head"
        lblUpdate_transactions_machine_head.Size = New System.Drawing.Size(105, 19)
        lblUpdate_transactions_machine_head.TabIndex = 85
        lblUpdate_transactions_machine_head.Text = "Machine"
        '
        'lblUpdate_transactions_io0
        '
        lblUpdate_transactions_io0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io0.Location = New System.Drawing.Point(167, 92)
        lblUpdate_transactions_io0.Name = "lblUpdate_transactions_io0"
        lblUpdate_transactions_io0.Size = New System.Drawing.Size(193, 19)
        lblUpdate_transactions_io0.TabIndex = 84
        lblUpdate_transactions_io0.Text = "0"
        '
        'cmbUpdate_transactions_status
        '
        cmbUpdate_transactions_status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        cmbUpdate_transactions_status.FormattingEnabled = True
        cmbUpdate_transactions_status.Items.AddRange(New Object() {"R", "S"})
        cmbUpdate_transactions_status.Location = New System.Drawing.Point(170, 282)
        cmbUpdate_transactions_status.Name = "cmbUpdate_transactions_status"
        cmbUpdate_transactions_status.Size = New System.Drawing.Size(98, 21)
        cmbUpdate_transactions_status.TabIndex = 1
        '
        'lblUpdate_transactions_io0_head
        '
        lblUpdate_transactions_io0_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_io0_head.Location = New System.Drawing.Point(6, 92)
        lblUpdate_transactions_io0_head.Name = "lblUpdate_transactions_io0_head"
        lblUpdate_transactions_io0_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_io0_head.TabIndex = 5
        lblUpdate_transactions_io0_head.Text = "io0"
        '
        'lblUpdate_transactions_trans_time
        '
        lblUpdate_transactions_trans_time.BackColor = System.Drawing.Color.Transparent
        lblUpdate_transactions_trans_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_trans_time.Location = New System.Drawing.Point(167, 74)
        lblUpdate_transactions_trans_time.Name = "lblUpdate_transactions_trans_time"
        lblUpdate_transactions_trans_time.Size = New System.Drawing.Size(149, 15)
        lblUpdate_transactions_trans_time.TabIndex = 5
        lblUpdate_transactions_trans_time.Text = "2007-01-01 12:00:00"
        lblUpdate_transactions_trans_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUpdate_transactions_trans_time_head
        '
        lblUpdate_transactions_trans_time_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblUpdate_transactions_trans_time_head.Location = New System.Drawing.Point(6, 73)
        lblUpdate_transactions_trans_time_head.Name = "lblUpdate_transactions_trans_time_head"
        lblUpdate_transactions_trans_time_head.Size = New System.Drawing.Size(134, 19)
        lblUpdate_transactions_trans_time_head.TabIndex = 3
        lblUpdate_transactions_trans_time_head.Text = "Transaction time"
        '
        'gpbUpdate_transaction_head
        '
        gpbUpdate_transaction_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        gpbUpdate_transaction_head.BackColor = System.Drawing.Color.Transparent
        gpbUpdate_transaction_head.Controls.Add(Me.picUpdate_transaction)
        gpbUpdate_transaction_head.Controls.Add(Me.lblUpdate_transaction_head)
        gpbUpdate_transaction_head.Location = New System.Drawing.Point(1, 1)
        gpbUpdate_transaction_head.Name = "gpbUpdate_transaction_head"
        gpbUpdate_transaction_head.Size = New System.Drawing.Size(1002, 35)
        gpbUpdate_transaction_head.TabIndex = 75
        gpbUpdate_transaction_head.TabStop = False
        '
        'picUpdate_transaction
        '
        Me.picUpdate_transaction.Image = CType(resources.GetObject("picUpdate_transaction.Image"), System.Drawing.Image)
        Me.picUpdate_transaction.Location = New System.Drawing.Point(8, 8)
        Me.picUpdate_transaction.Name = "picUpdate_transaction"
        Me.picUpdate_transaction.Size = New System.Drawing.Size(24, 24)
        Me.picUpdate_transaction.TabIndex = 1
        Me.picUpdate_transaction.TabStop = False
        '
        'lblUpdate_transaction_head
        '
        Me.lblUpdate_transaction_head.AutoSize = True
        Me.lblUpdate_transaction_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdate_transaction_head.Location = New System.Drawing.Point(34, 10)
        Me.lblUpdate_transaction_head.Name = "lblUpdate_transaction_head"
        Me.lblUpdate_transaction_head.Size = New System.Drawing.Size(172, 20)
        Me.lblUpdate_transaction_head.TabIndex = 0
        Me.lblUpdate_transaction_head.Text = "Update transactions"
        '
        'tabpStatistics_stop_reason
        '
        tabpStatistics_stop_reason.Controls.Add(Me.TableLayoutPanel2)
        tabpStatistics_stop_reason.Controls.Add(gpbStatistics_stopreason)
        tabpStatistics_stop_reason.Location = New System.Drawing.Point(4, 22)
        tabpStatistics_stop_reason.Name = "tabpStatistics_stop_reason"
        tabpStatistics_stop_reason.Padding = New System.Windows.Forms.Padding(3)
        tabpStatistics_stop_reason.Size = New System.Drawing.Size(1000, 656)
        tabpStatistics_stop_reason.TabIndex = 8
        tabpStatistics_stop_reason.Text = "Statistics stop reason"
        tabpStatistics_stop_reason.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 71.97605!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.02395!))
        Me.TableLayoutPanel2.Controls.Add(Me.chStop_reason, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.chStat_stop_reason_machine, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(166, 42)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(835, 586)
        Me.TableLayoutPanel2.TabIndex = 77
        '
        'chStop_reason
        '
        Me.chStop_reason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        chStop_reason.Background.Color = System.Drawing.Color.White
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style12
        Annotation1.DynamicSize = True
        BoxHeaderOptions13.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions13.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions13.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions13.Shadow.Color = System.Drawing.Color.Transparent
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions13
        CType(Annotation1, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        Annotation1.Orientation = dotnetCHARTING.WinForms.Orientation.Bottom
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Padding = 2
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Shadow.Depth = 1
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Shadow.Visible = False
        Annotation1.Size = New System.Drawing.Size(594, 579)
        CType(Annotation1, dotnetCHARTING.WinForms.Box).Visible = True
        chStop_reason.Box = Annotation1
        chStop_reason.ChartArea.Background.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer))
        chStop_reason.ChartArea.CornerTopLeft = dotnetCHARTING.WinForms.BoxCorner.Square
        chStop_reason.ChartArea.DefaultElement.DefaultSubValue.Line.Color = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(59, Byte), Integer))
        chStop_reason.ChartArea.DefaultElement.DefaultSubValue.Visible = True
        chStop_reason.ChartArea.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        DirectCast(chStop_reason.ChartArea.DefaultElement.SmartLabel, dotnetCHARTING.WinForms.Label).Color = System.Drawing.Color.Empty
        chStop_reason.ChartArea.InteriorLine.Color = System.Drawing.Color.LightGray
        chStop_reason.ChartArea.Label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).CornerBottomRight = dotnetCHARTING.WinForms.BoxCorner.Curved
        chStop_reason.ChartArea.LegendBox.DefaultEntry.DividerLine.Color = System.Drawing.Color.Empty
        BoxHeaderOptions14.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions14.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions14.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions14.Shadow.Color = System.Drawing.Color.Transparent
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions14
        chStop_reason.ChartArea.LegendBox.HeaderEntry.DividerLine.Color = System.Drawing.Color.Gray
        chStop_reason.ChartArea.LegendBox.HeaderEntry.Name = "Name"
        chStop_reason.ChartArea.LegendBox.HeaderEntry.SortOrder = -1
        chStop_reason.ChartArea.LegendBox.HeaderEntry.Value = "Value"
        chStop_reason.ChartArea.LegendBox.HeaderEntry.Visible = False
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chStop_reason.ChartArea.LegendBox.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Padding = 4
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Position = dotnetCHARTING.WinForms.LegendBoxPosition.TopRight
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(chStop_reason.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Visible = True
        chStop_reason.ChartArea.Line.Color = System.Drawing.Color.Gray
        chStop_reason.ChartArea.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        chStop_reason.ChartArea.Shadow.Depth = 1
        chStop_reason.ChartArea.Shadow.ExpandBy = 2.0!
        chStop_reason.ChartArea.StartDateOfYear = New Date(CType(0, Long))
        chStop_reason.ChartArea.TitleBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        BoxHeaderOptions15.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions15.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions15.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions15.Shadow.Color = System.Drawing.Color.Transparent
        chStop_reason.ChartArea.TitleBox.Header = BoxHeaderOptions15
        chStop_reason.ChartArea.TitleBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chStop_reason.ChartArea.TitleBox.Label.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(38, Byte), Integer))
        chStop_reason.ChartArea.TitleBox.Label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        chStop_reason.ChartArea.TitleBox.Label.LineAlignment = System.Drawing.StringAlignment.Center
        chStop_reason.ChartArea.TitleBox.Line.Color = System.Drawing.Color.Gray
        chStop_reason.ChartArea.TitleBox.Shadow.ExpandBy = 2.0!
        chStop_reason.ChartArea.TitleBox.Visible = True
        chStop_reason.ChartArea.XAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        chStop_reason.ChartArea.XAxis.DefaultTick.Line.Length = 3
        chStop_reason.ChartArea.XAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStop_reason.ChartArea.XAxis.MinorTimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Default
        chStop_reason.ChartArea.XAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        chStop_reason.ChartArea.XAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStop_reason.ChartArea.XAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Days
        chStop_reason.ChartArea.XAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        chStop_reason.ChartArea.XAxis.ZeroTick.Line.Length = 3
        chStop_reason.ChartArea.YAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        chStop_reason.ChartArea.YAxis.DefaultTick.Line.Length = 3
        chStop_reason.ChartArea.YAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStop_reason.ChartArea.YAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        chStop_reason.ChartArea.YAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStop_reason.ChartArea.YAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Days
        chStop_reason.ChartArea.YAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        chStop_reason.ChartArea.YAxis.ZeroTick.Line.Length = 3
        chStop_reason.Controls.Add(Me.btnStatistics_stop_reason_pdf)
        chStop_reason.DataGrid = Nothing
        chStop_reason.DefaultElement.DefaultSubValue.Visible = True
        chStop_reason.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        chStop_reason.DefaultShadow.ExpandBy = 2.0!
        chStop_reason.LegacyMode = False
        chStop_reason.Location = New System.Drawing.Point(3, 3)
        chStop_reason.Name = "chStop_reason"
        chStop_reason.NoDataLabel.Text = "No Data"
        chStop_reason.Size = New System.Drawing.Size(595, 580)
        chStop_reason.StartDateOfYear = New Date(CType(0, Long))
        chStop_reason.TabIndex = 75
        chStop_reason.TempDirectory = "C:\Users\devuser\AppData\Local\Temp\"
        chStop_reason.View3D = View3D3
        '
        'btnStatistics_stop_reason_pdf
        '
        Me.btnStatistics_stop_reason_pdf.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStatistics_stop_reason_pdf.Image = CType(resources.GetObject("btnStatistics_stop_reason_pdf.Image"), System.Drawing.Image)
        Me.btnStatistics_stop_reason_pdf.Location = New System.Drawing.Point(553, 538)
        Me.btnStatistics_stop_reason_pdf.Name = "btnStatistics_stop_reason_pdf"
        Me.btnStatistics_stop_reason_pdf.Size = New System.Drawing.Size(42, 42)
        Me.btnStatistics_stop_reason_pdf.TabIndex = 76
        Me.btnStatistics_stop_reason_pdf.UseVisualStyleBackColor = True
        '
        'chStat_stop_reason_machine
        '
        Me.chStat_stop_reason_machine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        chStat_stop_reason_machine.Background.Color = System.Drawing.Color.White
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style12
        Annotation2.DynamicSize = True
        BoxHeaderOptions16.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions16.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions16.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions16.Shadow.Color = System.Drawing.Color.Transparent
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions16
        CType(Annotation2, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        Annotation2.Orientation = dotnetCHARTING.WinForms.Orientation.Bottom
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Padding = 2
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Shadow.Depth = 1
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Shadow.Visible = False
        Annotation2.Size = New System.Drawing.Size(227, 579)
        CType(Annotation2, dotnetCHARTING.WinForms.Box).Visible = True
        chStat_stop_reason_machine.Box = Annotation2
        chStat_stop_reason_machine.ChartArea.Background.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.CornerTopLeft = dotnetCHARTING.WinForms.BoxCorner.Square
        chStat_stop_reason_machine.ChartArea.DefaultElement.DefaultSubValue.Line.Color = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(59, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.DefaultElement.DefaultSubValue.Visible = True
        chStat_stop_reason_machine.ChartArea.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        DirectCast(chStat_stop_reason_machine.ChartArea.DefaultElement.SmartLabel, dotnetCHARTING.WinForms.Label).Color = System.Drawing.Color.Empty
        chStat_stop_reason_machine.ChartArea.InteriorLine.Color = System.Drawing.Color.LightGray
        chStat_stop_reason_machine.ChartArea.Label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).CornerBottomRight = dotnetCHARTING.WinForms.BoxCorner.Curved
        chStat_stop_reason_machine.ChartArea.LegendBox.DefaultEntry.DividerLine.Color = System.Drawing.Color.Empty
        BoxHeaderOptions17.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions17.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions17.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions17.Shadow.Color = System.Drawing.Color.Transparent
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions17
        chStat_stop_reason_machine.ChartArea.LegendBox.HeaderEntry.DividerLine.Color = System.Drawing.Color.Gray
        chStat_stop_reason_machine.ChartArea.LegendBox.HeaderEntry.Name = "Name"
        chStat_stop_reason_machine.ChartArea.LegendBox.HeaderEntry.SortOrder = -1
        chStat_stop_reason_machine.ChartArea.LegendBox.HeaderEntry.Value = "Value"
        chStat_stop_reason_machine.ChartArea.LegendBox.HeaderEntry.Visible = False
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.LegendBox.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Padding = 4
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Position = dotnetCHARTING.WinForms.LegendBoxPosition.TopRight
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(chStat_stop_reason_machine.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Visible = True
        chStat_stop_reason_machine.ChartArea.Line.Color = System.Drawing.Color.Gray
        chStat_stop_reason_machine.ChartArea.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.Shadow.Depth = 1
        chStat_stop_reason_machine.ChartArea.Shadow.ExpandBy = 2.0!
        chStat_stop_reason_machine.ChartArea.StartDateOfYear = New Date(CType(0, Long))
        chStat_stop_reason_machine.ChartArea.TitleBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        BoxHeaderOptions18.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions18.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions18.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions18.Shadow.Color = System.Drawing.Color.Transparent
        chStat_stop_reason_machine.ChartArea.TitleBox.Header = BoxHeaderOptions18
        chStat_stop_reason_machine.ChartArea.TitleBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.TitleBox.Label.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(38, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.TitleBox.Label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        chStat_stop_reason_machine.ChartArea.TitleBox.Label.LineAlignment = System.Drawing.StringAlignment.Center
        chStat_stop_reason_machine.ChartArea.TitleBox.Line.Color = System.Drawing.Color.Gray
        chStat_stop_reason_machine.ChartArea.TitleBox.Shadow.ExpandBy = 2.0!
        chStat_stop_reason_machine.ChartArea.TitleBox.Visible = True
        chStat_stop_reason_machine.ChartArea.XAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.XAxis.DefaultTick.Line.Length = 3
        chStat_stop_reason_machine.ChartArea.XAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStat_stop_reason_machine.ChartArea.XAxis.MinorTimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Default
        chStat_stop_reason_machine.ChartArea.XAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        chStat_stop_reason_machine.ChartArea.XAxis.TimeInterval = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chStat_stop_reason_machine.ChartArea.XAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStat_stop_reason_machine.ChartArea.XAxis.TimeIntervalAdvanced.TimeSpan = System.TimeSpan.Parse("00:00:00")
        chStat_stop_reason_machine.ChartArea.XAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chStat_stop_reason_machine.ChartArea.XAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        chStat_stop_reason_machine.ChartArea.XAxis.ZeroTick.Line.Length = 3
        chStat_stop_reason_machine.ChartArea.YAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        chStat_stop_reason_machine.ChartArea.YAxis.DefaultTick.Line.Length = 3
        chStat_stop_reason_machine.ChartArea.YAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStat_stop_reason_machine.ChartArea.YAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        chStat_stop_reason_machine.ChartArea.YAxis.TimeInterval = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chStat_stop_reason_machine.ChartArea.YAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chStat_stop_reason_machine.ChartArea.YAxis.TimeIntervalAdvanced.TimeSpan = System.TimeSpan.Parse("00:00:00")
        chStat_stop_reason_machine.ChartArea.YAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chStat_stop_reason_machine.ChartArea.YAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        chStat_stop_reason_machine.ChartArea.YAxis.ZeroTick.Line.Length = 3
        chStat_stop_reason_machine.ChartAreaSpacing = 2
        chStat_stop_reason_machine.Controls.Add(Me.btnStatistics_stop_reason_machine_pdf)
        chStat_stop_reason_machine.DataGrid = Nothing
        chStat_stop_reason_machine.DefaultElement.DefaultSubValue.Visible = True
        chStat_stop_reason_machine.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        chStat_stop_reason_machine.DefaultShadow.ExpandBy = 2.0!
        chStat_stop_reason_machine.LegacyMode = False
        chStat_stop_reason_machine.Location = New System.Drawing.Point(604, 3)
        chStat_stop_reason_machine.MarginBottom = 0
        chStat_stop_reason_machine.MarginLeft = 0
        chStat_stop_reason_machine.MarginRight = 0
        chStat_stop_reason_machine.MarginTop = 0
        chStat_stop_reason_machine.Name = "chStat_stop_reason_machine"
        chStat_stop_reason_machine.NoDataLabel.Text = "No Data"
        chStat_stop_reason_machine.Size = New System.Drawing.Size(228, 580)
        chStat_stop_reason_machine.StartDateOfYear = New Date(CType(0, Long))
        chStat_stop_reason_machine.TabIndex = 74
        chStat_stop_reason_machine.TempDirectory = "C:\Documents and Settings\devuser\Lokala inställningar\Temp\"
        chStat_stop_reason_machine.View3D = View3D4
        '
        'btnStatistics_stop_reason_machine_pdf
        '
        Me.btnStatistics_stop_reason_machine_pdf.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStatistics_stop_reason_machine_pdf.Image = CType(resources.GetObject("btnStatistics_stop_reason_machine_pdf.Image"), System.Drawing.Image)
        Me.btnStatistics_stop_reason_machine_pdf.Location = New System.Drawing.Point(189, 538)
        Me.btnStatistics_stop_reason_machine_pdf.Name = "btnStatistics_stop_reason_machine_pdf"
        Me.btnStatistics_stop_reason_machine_pdf.Size = New System.Drawing.Size(42, 42)
        Me.btnStatistics_stop_reason_machine_pdf.TabIndex = 77
        Me.btnStatistics_stop_reason_machine_pdf.UseVisualStyleBackColor = True
        '
        'gpbStatistics_stopreason
        '
        gpbStatistics_stopreason.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        gpbStatistics_stopreason.BackColor = System.Drawing.Color.Transparent
        gpbStatistics_stopreason.Controls.Add(Me.picStatistics_stop_reason)
        gpbStatistics_stopreason.Controls.Add(Me.lblStat_stop_reason)
        gpbStatistics_stopreason.Location = New System.Drawing.Point(1, 1)
        gpbStatistics_stopreason.Name = "gpbStatistics_stopreason"
        gpbStatistics_stopreason.Size = New System.Drawing.Size(1002, 35)
        gpbStatistics_stopreason.TabIndex = 72
        gpbStatistics_stopreason.TabStop = False
        '
        'picStatistics_stop_reason
        '
        Me.picStatistics_stop_reason.Image = CType(resources.GetObject("picStatistics_stop_reason.Image"), System.Drawing.Image)
        Me.picStatistics_stop_reason.Location = New System.Drawing.Point(8, 8)
        Me.picStatistics_stop_reason.Name = "picStatistics_stop_reason"
        Me.picStatistics_stop_reason.Size = New System.Drawing.Size(24, 24)
        Me.picStatistics_stop_reason.TabIndex = 1
        Me.picStatistics_stop_reason.TabStop = False
        '
        'lblStat_stop_reason
        '
        Me.lblStat_stop_reason.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStat_stop_reason.Location = New System.Drawing.Point(34, 10)
        Me.lblStat_stop_reason.Name = "lblStat_stop_reason"
        Me.lblStat_stop_reason.Size = New System.Drawing.Size(962, 20)
        Me.lblStat_stop_reason.TabIndex = 0
        Me.lblStat_stop_reason.Text = "Statistics Stop reason"
        '
        'tabpStatistics_machine_eff
        '
        tabpStatistics_machine_eff.Controls.Add(Me.tblpStat_machine_eff)
        tabpStatistics_machine_eff.Controls.Add(gpbStat_machine_eff)
        tabpStatistics_machine_eff.Location = New System.Drawing.Point(4, 22)
        tabpStatistics_machine_eff.Name = "tabpStatistics_machine_eff"
        tabpStatistics_machine_eff.Padding = New System.Windows.Forms.Padding(3)
        tabpStatistics_machine_eff.Size = New System.Drawing.Size(1000, 656)
        tabpStatistics_machine_eff.TabIndex = 9
        tabpStatistics_machine_eff.Text = "Statistics Machine Eff"
        tabpStatistics_machine_eff.UseVisualStyleBackColor = True
        '
        'tblpStat_machine_eff
        '
        Me.tblpStat_machine_eff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tblpStat_machine_eff.ColumnCount = 2
        Me.tblpStat_machine_eff.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.tblpStat_machine_eff.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tblpStat_machine_eff.Controls.Add(Me.chMachine_eff, 0, 0)
        Me.tblpStat_machine_eff.Controls.Add(Me.chMachine_eff2, 1, 0)
        Me.tblpStat_machine_eff.Location = New System.Drawing.Point(166, 42)
        Me.tblpStat_machine_eff.Name = "tblpStat_machine_eff"
        Me.tblpStat_machine_eff.RowCount = 1
        Me.tblpStat_machine_eff.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpStat_machine_eff.Size = New System.Drawing.Size(837, 603)
        Me.tblpStat_machine_eff.TabIndex = 77
        '
        'chMachine_eff
        '
        Me.chMachine_eff.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        chMachine_eff.Background.Color = System.Drawing.Color.White
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style12
        Annotation3.DynamicSize = True
        BoxHeaderOptions19.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions19.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions19.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions19.Shadow.Color = System.Drawing.Color.Transparent
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions19
        CType(Annotation3, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        Annotation3.Orientation = dotnetCHARTING.WinForms.Orientation.Bottom
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Padding = 2
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Shadow.Depth = 1
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Shadow.Visible = False
        Annotation3.Size = New System.Drawing.Size(662, 596)
        CType(Annotation3, dotnetCHARTING.WinForms.Box).Visible = True
        chMachine_eff.Box = Annotation3
        chMachine_eff.ChartArea.Background.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer))
        chMachine_eff.ChartArea.CornerTopLeft = dotnetCHARTING.WinForms.BoxCorner.Square
        chMachine_eff.ChartArea.DefaultElement.DefaultSubValue.Line.Color = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(59, Byte), Integer))
        chMachine_eff.ChartArea.DefaultElement.DefaultSubValue.Visible = True
        chMachine_eff.ChartArea.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        DirectCast(chMachine_eff.ChartArea.DefaultElement.SmartLabel, dotnetCHARTING.WinForms.Label).Color = System.Drawing.Color.Empty
        chMachine_eff.ChartArea.InteriorLine.Color = System.Drawing.Color.LightGray
        chMachine_eff.ChartArea.Label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).CornerBottomRight = dotnetCHARTING.WinForms.BoxCorner.Curved
        chMachine_eff.ChartArea.LegendBox.DefaultEntry.DividerLine.Color = System.Drawing.Color.Empty
        BoxHeaderOptions20.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions20.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions20.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions20.Shadow.Color = System.Drawing.Color.Transparent
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions20
        chMachine_eff.ChartArea.LegendBox.HeaderEntry.DividerLine.Color = System.Drawing.Color.Gray
        chMachine_eff.ChartArea.LegendBox.HeaderEntry.Name = "Name"
        chMachine_eff.ChartArea.LegendBox.HeaderEntry.SortOrder = -1
        chMachine_eff.ChartArea.LegendBox.HeaderEntry.Value = "Value"
        chMachine_eff.ChartArea.LegendBox.HeaderEntry.Visible = False
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chMachine_eff.ChartArea.LegendBox.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Padding = 4
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Position = dotnetCHARTING.WinForms.LegendBoxPosition.TopRight
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(chMachine_eff.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Visible = True
        chMachine_eff.ChartArea.Line.Color = System.Drawing.Color.Gray
        chMachine_eff.ChartArea.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        chMachine_eff.ChartArea.Shadow.Depth = 1
        chMachine_eff.ChartArea.Shadow.ExpandBy = 2.0!
        chMachine_eff.ChartArea.StartDateOfYear = New Date(CType(0, Long))
        chMachine_eff.ChartArea.TitleBox.Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        BoxHeaderOptions21.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions21.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions21.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions21.Shadow.Color = System.Drawing.Color.Transparent
        chMachine_eff.ChartArea.TitleBox.Header = BoxHeaderOptions21
        chMachine_eff.ChartArea.TitleBox.InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chMachine_eff.ChartArea.TitleBox.Label.Color = System.Drawing.Color.FromArgb(CType(CType(97, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(38, Byte), Integer))
        chMachine_eff.ChartArea.TitleBox.Label.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        chMachine_eff.ChartArea.TitleBox.Label.LineAlignment = System.Drawing.StringAlignment.Center
        chMachine_eff.ChartArea.TitleBox.Line.Color = System.Drawing.Color.Gray
        chMachine_eff.ChartArea.TitleBox.Shadow.ExpandBy = 2.0!
        chMachine_eff.ChartArea.TitleBox.Visible = True
        chMachine_eff.ChartArea.XAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer))
        chMachine_eff.ChartArea.XAxis.DefaultTick.Line.Length = 3
        chMachine_eff.ChartArea.XAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chMachine_eff.ChartArea.XAxis.MinorTimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Default
        chMachine_eff.ChartArea.XAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        chMachine_eff.ChartArea.XAxis.TimeInterval = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chMachine_eff.ChartArea.XAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chMachine_eff.ChartArea.XAxis.TimeIntervalAdvanced.TimeSpan = System.TimeSpan.Parse("00:00:00")
        chMachine_eff.ChartArea.XAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chMachine_eff.ChartArea.XAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        chMachine_eff.ChartArea.XAxis.ZeroTick.Line.Length = 3
        chMachine_eff.ChartArea.YAxis.DefaultTick.GridLine.Color = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        chMachine_eff.ChartArea.YAxis.DefaultTick.Line.Length = 3
        chMachine_eff.ChartArea.YAxis.MinorTimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chMachine_eff.ChartArea.YAxis.ScaleBreakLine.Color = System.Drawing.Color.Gray
        chMachine_eff.ChartArea.YAxis.TimeInterval = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chMachine_eff.ChartArea.YAxis.TimeIntervalAdvanced.Start = New Date(CType(0, Long))
        chMachine_eff.ChartArea.YAxis.TimeIntervalAdvanced.TimeSpan = System.TimeSpan.Parse("00:00:00")
        chMachine_eff.ChartArea.YAxis.TimeIntervalAdvanced.Unit = dotnetCHARTING.WinForms.TimeInterval.Milliseconds
        chMachine_eff.ChartArea.YAxis.ZeroTick.GridLine.Color = System.Drawing.Color.Red
        chMachine_eff.ChartArea.YAxis.ZeroTick.Line.Length = 3
        chMachine_eff.Controls.Add(Me.btnStatistics_machine_eff_pdf)
        chMachine_eff.DataGrid = Nothing
        chMachine_eff.DefaultElement.DefaultSubValue.Visible = True
        chMachine_eff.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        chMachine_eff.DefaultShadow.ExpandBy = 2.0!
        chMachine_eff.LegacyMode = False
        chMachine_eff.Location = New System.Drawing.Point(3, 3)
        chMachine_eff.Name = "chMachine_eff"
        chMachine_eff.NoDataLabel.Text = "No Data"
        chMachine_eff.Size = New System.Drawing.Size(663, 597)
        chMachine_eff.StartDateOfYear = New Date(CType(0, Long))
        chMachine_eff.TabIndex = 74
        chMachine_eff.TempDirectory = "C:\Documents and Settings\devuser\Lokala inställningar\Temp\"
        chMachine_eff.View3D = View3D5
        '
        'btnStatistics_machine_eff_pdf
        '
        Me.btnStatistics_machine_eff_pdf.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStatistics_machine_eff_pdf.Image = CType(resources.GetObject("btnStatistics_machine_eff_pdf.Image"), System.Drawing.Image)
        Me.btnStatistics_machine_eff_pdf.Location = New System.Drawing.Point(618, 555)
        Me.btnStatistics_machine_eff_pdf.Name = "btnStatistics_machine_eff_pdf"
        Me.btnStatistics_machine_eff_pdf.Size = New System.Drawing.Size(42, 42)
        Me.btnStatistics_machine_eff_pdf.TabIndex = 77
        Me.btnStatistics_machine_eff_pdf.UseVisualStyleBackColor = True
        '
        'chMachine_eff2
        '
        Me.chMachine_eff2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        chMachine_eff2.Background.Color = System.Drawing.Color.White
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Background.ShadingEffectMode = dotnetCHARTING.WinForms.ShadingEffectMode.Style12
        Annotation4.DynamicSize = True
        BoxHeaderOptions22.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions22.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions22.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions22.Shadow.Color = System.Drawing.Color.Transparent
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions22
        CType(Annotation4, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        Annotation4.Orientation = dotnetCHARTING.WinForms.Orientation.Bottom
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Padding = 2
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Shadow.Depth = 1
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Shadow.Visible = False
        Annotation4.Size = New System.Drawing.Size(197, 728)
        CType(Annotation4, dotnetCHARTING.WinForms.Box).Visible = True
        chMachine_eff2.Box = Annotation4
        chMachine_eff2.ChartArea.Background.Color = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer))
        chMachine_eff2.ChartArea.CornerTopLeft = dotnetCHARTING.WinForms.BoxCorner.Square
        chMachine_eff2.ChartArea.DefaultElement.DefaultSubValue.Line.Color = System.Drawing.Color.FromArgb(CType(CType(93, Byte), Integer), CType(CType(28, Byte), Integer), CType(CType(59, Byte), Integer))
        chMachine_eff2.ChartArea.DefaultElement.DefaultSubValue.Visible = True
        chMachine_eff2.ChartArea.DefaultElement.LegendEntry.DividerLine.Color = System.Drawing.Color.Empty
        DirectCast(chMachine_eff2.ChartArea.DefaultElement.SmartLabel, dotnetCHARTING.WinForms.Label).Color = System.Drawing.Color.Empty
        chMachine_eff2.ChartArea.InteriorLine.Color = System.Drawing.Color.LightGray
        chMachine_eff2.ChartArea.Label.Font = New System.Drawing.Font("Tahoma", 8.0!)
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Background.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer))
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).CornerBottomRight = dotnetCHARTING.WinForms.BoxCorner.Curved
        chMachine_eff2.ChartArea.LegendBox.DefaultEntry.DividerLine.Color = System.Drawing.Color.Empty
        BoxHeaderOptions23.Background.Color = System.Drawing.Color.White
        BoxHeaderOptions23.Label.Alignment = System.Drawing.StringAlignment.Center
        BoxHeaderOptions23.Line.Color = System.Drawing.Color.Gray
        BoxHeaderOptions23.Shadow.Color = System.Drawing.Color.Transparent
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Header = BoxHeaderOptions23
        chMachine_eff2.ChartArea.LegendBox.HeaderEntry.DividerLine.Color = System.Drawing.Color.Gray
        chMachine_eff2.ChartArea.LegendBox.HeaderEntry.Name = "Name"
        chMachine_eff2.ChartArea.LegendBox.HeaderEntry.SortOrder = -1
        chMachine_eff2.ChartArea.LegendBox.HeaderEntry.Value = "Value"
        chMachine_eff2.ChartArea.LegendBox.HeaderEntry.Visible = False
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).InteriorLine.Color = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        chMachine_eff2.ChartArea.LegendBox.LabelStyle.Font = New System.Drawing.Font("Trebuchet MS", 8.0!)
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Line.Color = System.Drawing.Color.Gray
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Padding = 4
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Position = dotnetCHARTING.WinForms.LegendBoxPosition.TopRight
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Shadow.ExpandBy = 2.0!
        CType(chMachine_eff2.ChartArea.LegendBox, dotnetCHARTING.WinForms.Box).Visible = True
        chMachine_eff2.ChartArea.Line.Color = System.Drawing.Color.Gray
        chMachine_eff2.ChartArea.Shadow.Color = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        chMachine_eff2.ChartArea.Shadow.Depth = 1
        chMachine_eff2.ChartArea.Shadow.ExpandBy = 2.0!
        chMachine_eff2.ChartArea.StartDateOfYear = New Date(CType(0, Long))

    End Sub
End Class
