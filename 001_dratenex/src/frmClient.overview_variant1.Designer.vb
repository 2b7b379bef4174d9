Partial Class frmClient
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        '
        'imgOverview_dep_status12
        '
        Me.imgOverview_dep_status12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.imgOverview_dep_status12.BackColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status12.ForeColor = System.Drawing.Color.Firebrick
        Me.imgOverview_dep_status12.Location = New System.Drawing.Point(123, 3)
        Me.imgOverview_dep_status12.Name = "imgOverview_dep_status12"
        Me.imgOverview_dep_status12.Size = New System.Drawing.Size(14, 15)
        Me.imgOverview_dep_status12.TabIndex = 10
        '
        'gpbOverview_variant1
        '
        Me.gpbOverview_variant1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_variant1.Controls.Add(Me.tblpVariant1)
        Me.gpbOverview_variant1.Location = New System.Drawing.Point(158, 444)
        Me.gpbOverview_variant1.Name = "gpbOverview_variant1"
        Me.gpbOverview_variant1.Size = New System.Drawing.Size(800, 209)
        Me.gpbOverview_variant1.TabIndex = 123
        Me.gpbOverview_variant1.TabStop = False
        Me.gpbOverview_variant1.Text = "Variant 1"
        Me.gpbOverview_variant1.Visible = False
        '
        'tblpVariant1
        '
        Me.tblpVariant1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblpVariant1.ColumnCount = 3
        Me.tblpVariant1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpVariant1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpVariant1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblpVariant1.Controls.Add(Me.gpbOverview_variant1_EE, 2, 0)
        Me.tblpVariant1.Controls.Add(Me.gpbOverview_variant1_KPI, 1, 0)
        Me.tblpVariant1.Controls.Add(Me.gpbOverview_variant1_stop, 0, 0)
        Me.tblpVariant1.Location = New System.Drawing.Point(6, 8)
        Me.tblpVariant1.Name = "tblpVariant1"
        Me.tblpVariant1.RowCount = 1
        Me.tblpVariant1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpVariant1.Size = New System.Drawing.Size(791, 204)
        Me.tblpVariant1.TabIndex = 169
        '
        'gpbOverview_variant1_EE
        '
        Me.gpbOverview_variant1_EE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_KPI8)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_KPI_head2)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_KPI7)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_EE4)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_KPI6)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_EE3)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_KPI5)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_EE2)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_EE1)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.pnlOverview_variant1_EE_head)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.picOverview_variant1_3)
        Me.gpbOverview_variant1_EE.Controls.Add(Me.lblOverview_variant1_3_head)
        Me.gpbOverview_variant1_EE.Location = New System.Drawing.Point(529, 3)
        Me.gpbOverview_variant1_EE.Name = "gpbOverview_variant1_EE"
        Me.gpbOverview_variant1_EE.Size = New System.Drawing.Size(259, 198)
        Me.gpbOverview_variant1_EE.TabIndex = 126
        Me.gpbOverview_variant1_EE.TabStop = False
        '
        'pnlOverview_variant1_KPI8
        '
        Me.pnlOverview_variant1_KPI8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI8.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI8.Controls.Add(Me.picOverview_variant1_KPI8)
        Me.pnlOverview_variant1_KPI8.Controls.Add(Me.lblOverview_variant1_KPI_description8)
        Me.pnlOverview_variant1_KPI8.Location = New System.Drawing.Point(9, 154)
        Me.pnlOverview_variant1_KPI8.Name = "pnlOverview_variant1_KPI8"
        Me.pnlOverview_variant1_KPI8.Size = New System.Drawing.Size(242, 23)
        Me.pnlOverview_variant1_KPI8.TabIndex = 145
        '
        'picOverview_variant1_KPI8
        '
        Me.picOverview_variant1_KPI8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI8.Image = CType(resources.GetObject("picOverview_variant1_KPI8.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI8.Location = New System.Drawing.Point(207, 3)
        Me.picOverview_variant1_KPI8.Name = "picOverview_variant1_KPI8"
        Me.picOverview_variant1_KPI8.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI8.TabIndex = 133
        Me.picOverview_variant1_KPI8.TabStop = False
        '
        'lblOverview_variant1_KPI_description8
        '
        Me.lblOverview_variant1_KPI_description8.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description8.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description8.Name = "lblOverview_variant1_KPI_description8"
        Me.lblOverview_variant1_KPI_description8.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description8.TabIndex = 2
        Me.lblOverview_variant1_KPI_description8.Text = "Description"
        '
        'pnlOverview_variant1_KPI_head2
        '
        Me.pnlOverview_variant1_KPI_head2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI_head2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOverview_variant1_KPI_head2.Controls.Add(Me.lblOverview_variant1_KPI_pic_head2)
        Me.pnlOverview_variant1_KPI_head2.Controls.Add(Me.lblOverview_variant1_KPI_description_head2)
        Me.pnlOverview_variant1_KPI_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOverview_variant1_KPI_head2.Location = New System.Drawing.Point(9, 41)
        Me.pnlOverview_variant1_KPI_head2.Name = "pnlOverview_variant1_KPI_head2"
        Me.pnlOverview_variant1_KPI_head2.Size = New System.Drawing.Size(242, 20)
        Me.pnlOverview_variant1_KPI_head2.TabIndex = 146
        '
        'lblOverview_variant1_KPI_pic_head2
        '
        Me.lblOverview_variant1_KPI_pic_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_pic_head2.Location = New System.Drawing.Point(194, 1)
        Me.lblOverview_variant1_KPI_pic_head2.Name = "lblOverview_variant1_KPI_pic_head2"
        Me.lblOverview_variant1_KPI_pic_head2.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_variant1_KPI_pic_head2.TabIndex = 3
        Me.lblOverview_variant1_KPI_pic_head2.Text = "Picture"
        Me.lblOverview_variant1_KPI_pic_head2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_variant1_KPI_description_head2
        '
        Me.lblOverview_variant1_KPI_description_head2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description_head2.Location = New System.Drawing.Point(2, 1)
        Me.lblOverview_variant1_KPI_description_head2.Name = "lblOverview_variant1_KPI_description_head2"
        Me.lblOverview_variant1_KPI_description_head2.Size = New System.Drawing.Size(122, 15)
        Me.lblOverview_variant1_KPI_description_head2.TabIndex = 2
        Me.lblOverview_variant1_KPI_description_head2.Text = "Description"
        '
        'pnlOverview_variant1_KPI7
        '
        Me.pnlOverview_variant1_KPI7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI7.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI7.Controls.Add(Me.picOverview_variant1_KPI7)
        Me.pnlOverview_variant1_KPI7.Controls.Add(Me.lblOverview_variant1_KPI_description7)
        Me.pnlOverview_variant1_KPI7.Location = New System.Drawing.Point(9, 125)
        Me.pnlOverview_variant1_KPI7.Name = "pnlOverview_variant1_KPI7"
        Me.pnlOverview_variant1_KPI7.Size = New System.Drawing.Size(242, 23)
        Me.pnlOverview_variant1_KPI7.TabIndex = 144
        '
        'picOverview_variant1_KPI7
        '
        Me.picOverview_variant1_KPI7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI7.Image = CType(resources.GetObject("picOverview_variant1_KPI7.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI7.Location = New System.Drawing.Point(207, 3)
        Me.picOverview_variant1_KPI7.Name = "picOverview_variant1_KPI7"
        Me.picOverview_variant1_KPI7.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI7.TabIndex = 133
        Me.picOverview_variant1_KPI7.TabStop = False
        '
        'lblOverview_variant1_KPI_description7
        '
        Me.lblOverview_variant1_KPI_description7.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description7.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description7.Name = "lblOverview_variant1_KPI_description7"
        Me.lblOverview_variant1_KPI_description7.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description7.TabIndex = 2
        Me.lblOverview_variant1_KPI_description7.Text = "Description"
        '
        'pnlOverview_variant1_EE4
        '
        Me.pnlOverview_variant1_EE4.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_EE4.Controls.Add(Me.lblOverview_variant1_EE_EE4)
        Me.pnlOverview_variant1_EE4.Controls.Add(Me.lblOverview_variant1_EE_machine_id4)
        Me.pnlOverview_variant1_EE4.Location = New System.Drawing.Point(9, 154)
        Me.pnlOverview_variant1_EE4.Name = "pnlOverview_variant1_EE4"
        Me.pnlOverview_variant1_EE4.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_EE4.TabIndex = 141
        '
        'lblOverview_variant1_EE_EE4
        '
        Me.lblOverview_variant1_EE_EE4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_EE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_EE4.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_EE_EE4.Name = "lblOverview_variant1_EE_EE4"
        Me.lblOverview_variant1_EE_EE4.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_EE_EE4.TabIndex = 12
        Me.lblOverview_variant1_EE_EE4.Text = "000"
        Me.lblOverview_variant1_EE_EE4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_variant1_EE_machine_id4
        '
        Me.lblOverview_variant1_EE_machine_id4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_machine_id4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_machine_id4.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_EE_machine_id4.Name = "lblOverview_variant1_EE_machine_id4"
        Me.lblOverview_variant1_EE_machine_id4.Size = New System.Drawing.Size(174, 15)
        Me.lblOverview_variant1_EE_machine_id4.TabIndex = 2
        Me.lblOverview_variant1_EE_machine_id4.Text = "Maskin 507"
        '
        'pnlOverview_variant1_KPI6
        '
        Me.pnlOverview_variant1_KPI6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI6.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI6.Controls.Add(Me.picOverview_variant1_KPI6)
        Me.pnlOverview_variant1_KPI6.Controls.Add(Me.lblOverview_variant1_KPI_description6)
        Me.pnlOverview_variant1_KPI6.Location = New System.Drawing.Point(9, 97)
        Me.pnlOverview_variant1_KPI6.Name = "pnlOverview_variant1_KPI6"
        Me.pnlOverview_variant1_KPI6.Size = New System.Drawing.Size(242, 23)
        Me.pnlOverview_variant1_KPI6.TabIndex = 143
        '
        'picOverview_variant1_KPI6
        '
        Me.picOverview_variant1_KPI6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI6.Image = CType(resources.GetObject("picOverview_variant1_KPI6.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI6.Location = New System.Drawing.Point(207, 3)
        Me.picOverview_variant1_KPI6.Name = "picOverview_variant1_KPI6"
        Me.picOverview_variant1_KPI6.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI6.TabIndex = 133
        Me.picOverview_variant1_KPI6.TabStop = False
        '
        'lblOverview_variant1_KPI_description6
        '
        Me.lblOverview_variant1_KPI_description6.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description6.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description6.Name = "lblOverview_variant1_KPI_description6"
        Me.lblOverview_variant1_KPI_description6.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description6.TabIndex = 2
        Me.lblOverview_variant1_KPI_description6.Text = "Description"
        '
        'pnlOverview_variant1_EE3
        '
        Me.pnlOverview_variant1_EE3.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_EE3.Controls.Add(Me.lblOverview_variant1_EE_EE3)
        Me.pnlOverview_variant1_EE3.Controls.Add(Me.lblOverview_variant1_EE_machine_id3)
        Me.pnlOverview_variant1_EE3.Location = New System.Drawing.Point(9, 125)
        Me.pnlOverview_variant1_EE3.Name = "pnlOverview_variant1_EE3"
        Me.pnlOverview_variant1_EE3.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_EE3.TabIndex = 140
        '
        'lblOverview_variant1_EE_EE3
        '
        Me.lblOverview_variant1_EE_EE3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_EE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_EE3.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_EE_EE3.Name = "lblOverview_variant1_EE_EE3"
        Me.lblOverview_variant1_EE_EE3.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_EE_EE3.TabIndex = 12
        Me.lblOverview_variant1_EE_EE3.Text = "000"
        Me.lblOverview_variant1_EE_EE3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_variant1_EE_machine_id3
        '
        Me.lblOverview_variant1_EE_machine_id3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_machine_id3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_machine_id3.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_EE_machine_id3.Name = "lblOverview_variant1_EE_machine_id3"
        Me.lblOverview_variant1_EE_machine_id3.Size = New System.Drawing.Size(172, 15)
        Me.lblOverview_variant1_EE_machine_id3.TabIndex = 2
        Me.lblOverview_variant1_EE_machine_id3.Text = "Maskin 507"
        '
        'pnlOverview_variant1_KPI5
        '
        Me.pnlOverview_variant1_KPI5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI5.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI5.Controls.Add(Me.picOverview_variant1_KPI5)
        Me.pnlOverview_variant1_KPI5.Controls.Add(Me.lblOverview_variant1_KPI_description5)
        Me.pnlOverview_variant1_KPI5.Location = New System.Drawing.Point(9, 67)
        Me.pnlOverview_variant1_KPI5.Name = "pnlOverview_variant1_KPI5"
        Me.pnlOverview_variant1_KPI5.Size = New System.Drawing.Size(242, 23)
        Me.pnlOverview_variant1_KPI5.TabIndex = 142
        '
        'picOverview_variant1_KPI5
        '
        Me.picOverview_variant1_KPI5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI5.Image = CType(resources.GetObject("picOverview_variant1_KPI5.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI5.Location = New System.Drawing.Point(207, 3)
        Me.picOverview_variant1_KPI5.Name = "picOverview_variant1_KPI5"
        Me.picOverview_variant1_KPI5.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI5.TabIndex = 133
        Me.picOverview_variant1_KPI5.TabStop = False
        '
        'lblOverview_variant1_KPI_description5
        '
        Me.lblOverview_variant1_KPI_description5.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description5.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description5.Name = "lblOverview_variant1_KPI_description5"
        Me.lblOverview_variant1_KPI_description5.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description5.TabIndex = 2
        Me.lblOverview_variant1_KPI_description5.Text = "Description"
        '
        'pnlOverview_variant1_EE2
        '
        Me.pnlOverview_variant1_EE2.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_EE2.Controls.Add(Me.lblOverview_variant1_EE_EE2)
        Me.pnlOverview_variant1_EE2.Controls.Add(Me.lblOverview_variant1_EE_machine_id2)
        Me.pnlOverview_variant1_EE2.Location = New System.Drawing.Point(9, 96)
        Me.pnlOverview_variant1_EE2.Name = "pnlOverview_variant1_EE2"
        Me.pnlOverview_variant1_EE2.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_EE2.TabIndex = 139
        '
        'lblOverview_variant1_EE_EE2
        '
        Me.lblOverview_variant1_EE_EE2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_EE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_EE2.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_EE_EE2.Name = "lblOverview_variant1_EE_EE2"
        Me.lblOverview_variant1_EE_EE2.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_EE_EE2.TabIndex = 12
        Me.lblOverview_variant1_EE_EE2.Text = "000"
        Me.lblOverview_variant1_EE_EE2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_variant1_EE_machine_id2
        '
        Me.lblOverview_variant1_EE_machine_id2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_machine_id2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_machine_id2.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_EE_machine_id2.Name = "lblOverview_variant1_EE_machine_id2"
        Me.lblOverview_variant1_EE_machine_id2.Size = New System.Drawing.Size(174, 15)
        Me.lblOverview_variant1_EE_machine_id2.TabIndex = 2
        Me.lblOverview_variant1_EE_machine_id2.Text = "Maskin 507"
        '
        'pnlOverview_variant1_EE1
        '
        Me.pnlOverview_variant1_EE1.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_EE1.Controls.Add(Me.lblOverview_variant1_EE_EE1)
        Me.pnlOverview_variant1_EE1.Controls.Add(Me.lblOverview_variant1_EE_machine_id1)
        Me.pnlOverview_variant1_EE1.Location = New System.Drawing.Point(9, 67)
        Me.pnlOverview_variant1_EE1.Name = "pnlOverview_variant1_EE1"
        Me.pnlOverview_variant1_EE1.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_EE1.TabIndex = 138
        '
        'lblOverview_variant1_EE_EE1
        '
        Me.lblOverview_variant1_EE_EE1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_EE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_EE1.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_EE_EE1.Name = "lblOverview_variant1_EE_EE1"
        Me.lblOverview_variant1_EE_EE1.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_EE_EE1.TabIndex = 12
        Me.lblOverview_variant1_EE_EE1.Text = "000"
        Me.lblOverview_variant1_EE_EE1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOverview_variant1_EE_machine_id1
        '
        Me.lblOverview_variant1_EE_machine_id1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_EE_machine_id1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_machine_id1.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_EE_machine_id1.Name = "lblOverview_variant1_EE_machine_id1"
        Me.lblOverview_variant1_EE_machine_id1.Size = New System.Drawing.Size(172, 15)
        Me.lblOverview_variant1_EE_machine_id1.TabIndex = 2
        Me.lblOverview_variant1_EE_machine_id1.Text = "Maskin 507"
        '
        'pnlOverview_variant1_EE_head
        '
        Me.pnlOverview_variant1_EE_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOverview_variant1_EE_head.Controls.Add(Me.lblOverview_variant1_EE_persent_head)
        Me.pnlOverview_variant1_EE_head.Controls.Add(Me.lblOverview_variant1_EE_Machine_id_head)
        Me.pnlOverview_variant1_EE_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOverview_variant1_EE_head.Location = New System.Drawing.Point(9, 41)
        Me.pnlOverview_variant1_EE_head.Name = "pnlOverview_variant1_EE_head"
        Me.pnlOverview_variant1_EE_head.Size = New System.Drawing.Size(243, 20)
        Me.pnlOverview_variant1_EE_head.TabIndex = 17
        '
        'lblOverview_variant1_EE_persent_head
        '
        Me.lblOverview_variant1_EE_persent_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_persent_head.Location = New System.Drawing.Point(185, 1)
        Me.lblOverview_variant1_EE_persent_head.Name = "lblOverview_variant1_EE_persent_head"
        Me.lblOverview_variant1_EE_persent_head.Size = New System.Drawing.Size(42, 15)
        Me.lblOverview_variant1_EE_persent_head.TabIndex = 3
        Me.lblOverview_variant1_EE_persent_head.Text = "EE%"
        Me.lblOverview_variant1_EE_persent_head.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_variant1_EE_Machine_id_head
        '
        Me.lblOverview_variant1_EE_Machine_id_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_EE_Machine_id_head.Location = New System.Drawing.Point(4, 1)
        Me.lblOverview_variant1_EE_Machine_id_head.Name = "lblOverview_variant1_EE_Machine_id_head"
        Me.lblOverview_variant1_EE_Machine_id_head.Size = New System.Drawing.Size(122, 15)
        Me.lblOverview_variant1_EE_Machine_id_head.TabIndex = 2
        Me.lblOverview_variant1_EE_Machine_id_head.Text = "Machine"
        '
        'picOverview_variant1_3
        '
        Me.picOverview_variant1_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_3.Image = CType(resources.GetObject("picOverview_variant1_3.Image"), System.Drawing.Image)
        Me.picOverview_variant1_3.Location = New System.Drawing.Point(227, 13)
        Me.picOverview_variant1_3.Name = "picOverview_variant1_3"
        Me.picOverview_variant1_3.Size = New System.Drawing.Size(24, 24)
        Me.picOverview_variant1_3.TabIndex = 5
        Me.picOverview_variant1_3.TabStop = False
        '
        'lblOverview_variant1_3_head
        '
        Me.lblOverview_variant1_3_head.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_3_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_3_head.Location = New System.Drawing.Point(6, 13)
        Me.lblOverview_variant1_3_head.Name = "lblOverview_variant1_3_head"
        Me.lblOverview_variant1_3_head.Size = New System.Drawing.Size(138, 20)
        Me.lblOverview_variant1_3_head.TabIndex = 3
        Me.lblOverview_variant1_3_head.Text = "EE%"
        '
        'gpbOverview_variant1_KPI
        '
        Me.gpbOverview_variant1_KPI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.pnlOverview_variant1_KPI4)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.pnlOverview_variant1_KPI3)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.pnlOverview_variant1_KPI2)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.pnlOverview_variant1_KPI1)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.pnlOverview_variant1_KPI_head)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.picOverview_variant1_2)
        Me.gpbOverview_variant1_KPI.Controls.Add(Me.lblOverview_variant1_2_head)
        Me.gpbOverview_variant1_KPI.Location = New System.Drawing.Point(266, 3)
        Me.gpbOverview_variant1_KPI.Name = "gpbOverview_variant1_KPI"
        Me.gpbOverview_variant1_KPI.Size = New System.Drawing.Size(257, 198)
        Me.gpbOverview_variant1_KPI.TabIndex = 125
        Me.gpbOverview_variant1_KPI.TabStop = False
        '
        'pnlOverview_variant1_KPI4
        '
        Me.pnlOverview_variant1_KPI4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI4.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI4.Controls.Add(Me.picOverview_variant1_KPI4)
        Me.pnlOverview_variant1_KPI4.Controls.Add(Me.lblOverview_variant1_KPI_description4)
        Me.pnlOverview_variant1_KPI4.Location = New System.Drawing.Point(9, 155)
        Me.pnlOverview_variant1_KPI4.Name = "pnlOverview_variant1_KPI4"
        Me.pnlOverview_variant1_KPI4.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_KPI4.TabIndex = 141
        '
        'picOverview_variant1_KPI4
        '
        Me.picOverview_variant1_KPI4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI4.Image = CType(resources.GetObject("picOverview_variant1_KPI4.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI4.Location = New System.Drawing.Point(208, 3)
        Me.picOverview_variant1_KPI4.Name = "picOverview_variant1_KPI4"
        Me.picOverview_variant1_KPI4.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI4.TabIndex = 133
        Me.picOverview_variant1_KPI4.TabStop = False
        '
        'lblOverview_variant1_KPI_description4
        '
        Me.lblOverview_variant1_KPI_description4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description4.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description4.Name = "lblOverview_variant1_KPI_description4"
        Me.lblOverview_variant1_KPI_description4.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description4.TabIndex = 2
        Me.lblOverview_variant1_KPI_description4.Text = "Description"
        '
        'pnlOverview_variant1_KPI3
        '
        Me.pnlOverview_variant1_KPI3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI3.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI3.Controls.Add(Me.picOverview_variant1_KPI3)
        Me.pnlOverview_variant1_KPI3.Controls.Add(Me.lblOverview_variant1_KPI_description3)
        Me.pnlOverview_variant1_KPI3.Location = New System.Drawing.Point(9, 126)
        Me.pnlOverview_variant1_KPI3.Name = "pnlOverview_variant1_KPI3"
        Me.pnlOverview_variant1_KPI3.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_KPI3.TabIndex = 140
        '
        'picOverview_variant1_KPI3
        '
        Me.picOverview_variant1_KPI3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI3.Image = CType(resources.GetObject("picOverview_variant1_KPI3.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI3.Location = New System.Drawing.Point(208, 3)
        Me.picOverview_variant1_KPI3.Name = "picOverview_variant1_KPI3"
        Me.picOverview_variant1_KPI3.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI3.TabIndex = 133
        Me.picOverview_variant1_KPI3.TabStop = False
        '
        'lblOverview_variant1_KPI_description3
        '
        Me.lblOverview_variant1_KPI_description3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description3.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description3.Name = "lblOverview_variant1_KPI_description3"
        Me.lblOverview_variant1_KPI_description3.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description3.TabIndex = 2
        Me.lblOverview_variant1_KPI_description3.Text = "Description"
        '
        'pnlOverview_variant1_KPI2
        '
        Me.pnlOverview_variant1_KPI2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI2.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI2.Controls.Add(Me.picOverview_variant1_KPI2)
        Me.pnlOverview_variant1_KPI2.Controls.Add(Me.lblOverview_variant1_KPI_description2)
        Me.pnlOverview_variant1_KPI2.Location = New System.Drawing.Point(9, 97)
        Me.pnlOverview_variant1_KPI2.Name = "pnlOverview_variant1_KPI2"
        Me.pnlOverview_variant1_KPI2.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_KPI2.TabIndex = 139
        '
        'picOverview_variant1_KPI2
        '
        Me.picOverview_variant1_KPI2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI2.Image = CType(resources.GetObject("picOverview_variant1_KPI2.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI2.Location = New System.Drawing.Point(208, 3)
        Me.picOverview_variant1_KPI2.Name = "picOverview_variant1_KPI2"
        Me.picOverview_variant1_KPI2.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI2.TabIndex = 133
        Me.picOverview_variant1_KPI2.TabStop = False
        '
        'lblOverview_variant1_KPI_description2
        '
        Me.lblOverview_variant1_KPI_description2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description2.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description2.Name = "lblOverview_variant1_KPI_description2"
        Me.lblOverview_variant1_KPI_description2.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description2.TabIndex = 2
        Me.lblOverview_variant1_KPI_description2.Text = "Description"
        '
        'pnlOverview_variant1_KPI1
        '
        Me.pnlOverview_variant1_KPI1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI1.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_KPI1.Controls.Add(Me.picOverview_variant1_KPI1)
        Me.pnlOverview_variant1_KPI1.Controls.Add(Me.lblOverview_variant1_KPI_description1)
        Me.pnlOverview_variant1_KPI1.Location = New System.Drawing.Point(9, 68)
        Me.pnlOverview_variant1_KPI1.Name = "pnlOverview_variant1_KPI1"
        Me.pnlOverview_variant1_KPI1.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_KPI1.TabIndex = 138
        '
        'picOverview_variant1_KPI1
        '
        Me.picOverview_variant1_KPI1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_KPI1.Image = CType(resources.GetObject("picOverview_variant1_KPI1.Image"), System.Drawing.Image)
        Me.picOverview_variant1_KPI1.Location = New System.Drawing.Point(208, 3)
        Me.picOverview_variant1_KPI1.Name = "picOverview_variant1_KPI1"
        Me.picOverview_variant1_KPI1.Size = New System.Drawing.Size(16, 16)
        Me.picOverview_variant1_KPI1.TabIndex = 133
        Me.picOverview_variant1_KPI1.TabStop = False
        '
        'lblOverview_variant1_KPI_description1
        '
        Me.lblOverview_variant1_KPI_description1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_KPI_description1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description1.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_KPI_description1.Name = "lblOverview_variant1_KPI_description1"
        Me.lblOverview_variant1_KPI_description1.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_KPI_description1.TabIndex = 2
        Me.lblOverview_variant1_KPI_description1.Text = "Description"
        '
        'pnlOverview_variant1_KPI_head
        '
        Me.pnlOverview_variant1_KPI_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_KPI_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOverview_variant1_KPI_head.Controls.Add(Me.lblOverview_variant1_KPI_pic_head)
        Me.pnlOverview_variant1_KPI_head.Controls.Add(Me.lblOverview_variant1_KPI_description_head)
        Me.pnlOverview_variant1_KPI_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOverview_variant1_KPI_head.Location = New System.Drawing.Point(9, 42)
        Me.pnlOverview_variant1_KPI_head.Name = "pnlOverview_variant1_KPI_head"
        Me.pnlOverview_variant1_KPI_head.Size = New System.Drawing.Size(243, 20)
        Me.pnlOverview_variant1_KPI_head.TabIndex = 17
        '
        'lblOverview_variant1_KPI_pic_head
        '
        Me.lblOverview_variant1_KPI_pic_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_variant1_KPI_pic_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_pic_head.Location = New System.Drawing.Point(189, 1)
        Me.lblOverview_variant1_KPI_pic_head.Name = "lblOverview_variant1_KPI_pic_head"
        Me.lblOverview_variant1_KPI_pic_head.Size = New System.Drawing.Size(48, 15)
        Me.lblOverview_variant1_KPI_pic_head.TabIndex = 3
        Me.lblOverview_variant1_KPI_pic_head.Text = "Picture"
        Me.lblOverview_variant1_KPI_pic_head.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_variant1_KPI_description_head
        '
        Me.lblOverview_variant1_KPI_description_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_KPI_description_head.Location = New System.Drawing.Point(2, 1)
        Me.lblOverview_variant1_KPI_description_head.Name = "lblOverview_variant1_KPI_description_head"
        Me.lblOverview_variant1_KPI_description_head.Size = New System.Drawing.Size(122, 15)
        Me.lblOverview_variant1_KPI_description_head.TabIndex = 2
        Me.lblOverview_variant1_KPI_description_head.Text = "Description"
        '
        'picOverview_variant1_2
        '
        Me.picOverview_variant1_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_2.Image = CType(resources.GetObject("picOverview_variant1_2.Image"), System.Drawing.Image)
        Me.picOverview_variant1_2.Location = New System.Drawing.Point(228, 12)
        Me.picOverview_variant1_2.Name = "picOverview_variant1_2"
        Me.picOverview_variant1_2.Size = New System.Drawing.Size(24, 24)
        Me.picOverview_variant1_2.TabIndex = 4
        Me.picOverview_variant1_2.TabStop = False
        '
        'lblOverview_variant1_2_head
        '
        Me.lblOverview_variant1_2_head.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_2_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_2_head.Location = New System.Drawing.Point(6, 14)
        Me.lblOverview_variant1_2_head.Name = "lblOverview_variant1_2_head"
        Me.lblOverview_variant1_2_head.Size = New System.Drawing.Size(212, 22)
        Me.lblOverview_variant1_2_head.TabIndex = 3
        Me.lblOverview_variant1_2_head.Text = "KPI, 0000-00-00"
        '
        'gpbOverview_variant1_stop
        '
        Me.gpbOverview_variant1_stop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.pnlOverview_variant1_stop4)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.pnlOverview_variant1_stop3)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.pnlOverview_variant1_stop2)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.pnlOverview_variant1_stop_head)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.pnlOverview_variant1_stop1)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.lblOverview_variant1_1_head)
        Me.gpbOverview_variant1_stop.Controls.Add(Me.picOverview_variant1_stop)
        Me.gpbOverview_variant1_stop.Location = New System.Drawing.Point(3, 3)
        Me.gpbOverview_variant1_stop.Name = "gpbOverview_variant1_stop"
        Me.gpbOverview_variant1_stop.Size = New System.Drawing.Size(257, 198)
        Me.gpbOverview_variant1_stop.TabIndex = 124
        Me.gpbOverview_variant1_stop.TabStop = False
        '
        'pnlOverview_variant1_stop4
        '
        Me.pnlOverview_variant1_stop4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_stop4.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_stop4.Controls.Add(Me.lblOverview_variant1_stop_stop4)
        Me.pnlOverview_variant1_stop4.Controls.Add(Me.lblOverview_variant1_stop_machine_id4)
        Me.pnlOverview_variant1_stop4.Location = New System.Drawing.Point(9, 155)
        Me.pnlOverview_variant1_stop4.Name = "pnlOverview_variant1_stop4"
        Me.pnlOverview_variant1_stop4.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_stop4.TabIndex = 140
        '
        'lblOverview_variant1_stop_stop4
        '
        Me.lblOverview_variant1_stop_stop4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_variant1_stop_stop4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_stop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_stop4.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_stop_stop4.Name = "lblOverview_variant1_stop_stop4"
        Me.lblOverview_variant1_stop_stop4.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_stop_stop4.TabIndex = 12
        Me.lblOverview_variant1_stop_stop4.Text = "000"
        Me.lblOverview_variant1_stop_stop4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_variant1_stop_machine_id4
        '
        Me.lblOverview_variant1_stop_machine_id4.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_machine_id4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_machine_id4.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_stop_machine_id4.Name = "lblOverview_variant1_stop_machine_id4"
        Me.lblOverview_variant1_stop_machine_id4.Size = New System.Drawing.Size(181, 15)
        Me.lblOverview_variant1_stop_machine_id4.TabIndex = 2
        Me.lblOverview_variant1_stop_machine_id4.Text = "Maskin 507"
        '
        'pnlOverview_variant1_stop3
        '
        Me.pnlOverview_variant1_stop3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_stop3.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_stop3.Controls.Add(Me.lblOverview_variant1_stop_stop3)
        Me.pnlOverview_variant1_stop3.Controls.Add(Me.lblOverview_variant1_stop_machine_id3)
        Me.pnlOverview_variant1_stop3.Location = New System.Drawing.Point(9, 126)
        Me.pnlOverview_variant1_stop3.Name = "pnlOverview_variant1_stop3"
        Me.pnlOverview_variant1_stop3.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_stop3.TabIndex = 139
        '
        'lblOverview_variant1_stop_stop3
        '
        Me.lblOverview_variant1_stop_stop3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_variant1_stop_stop3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_stop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_stop3.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_stop_stop3.Name = "lblOverview_variant1_stop_stop3"
        Me.lblOverview_variant1_stop_stop3.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_stop_stop3.TabIndex = 12
        Me.lblOverview_variant1_stop_stop3.Text = "000"
        Me.lblOverview_variant1_stop_stop3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_variant1_stop_machine_id3
        '
        Me.lblOverview_variant1_stop_machine_id3.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_machine_id3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_machine_id3.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_stop_machine_id3.Name = "lblOverview_variant1_stop_machine_id3"
        Me.lblOverview_variant1_stop_machine_id3.Size = New System.Drawing.Size(181, 15)
        Me.lblOverview_variant1_stop_machine_id3.TabIndex = 2
        Me.lblOverview_variant1_stop_machine_id3.Text = "Maskin 507"
        '
        'pnlOverview_variant1_stop2
        '
        Me.pnlOverview_variant1_stop2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_stop2.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_stop2.Controls.Add(Me.lblOverview_variant1_stop_stop2)
        Me.pnlOverview_variant1_stop2.Controls.Add(Me.lblOverview_variant1_stop_machine_id2)
        Me.pnlOverview_variant1_stop2.Location = New System.Drawing.Point(9, 97)
        Me.pnlOverview_variant1_stop2.Name = "pnlOverview_variant1_stop2"
        Me.pnlOverview_variant1_stop2.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_stop2.TabIndex = 138
        '
        'lblOverview_variant1_stop_stop2
        '
        Me.lblOverview_variant1_stop_stop2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_variant1_stop_stop2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_stop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_stop2.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_stop_stop2.Name = "lblOverview_variant1_stop_stop2"
        Me.lblOverview_variant1_stop_stop2.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_stop_stop2.TabIndex = 12
        Me.lblOverview_variant1_stop_stop2.Text = "000"
        Me.lblOverview_variant1_stop_stop2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_variant1_stop_machine_id2
        '
        Me.lblOverview_variant1_stop_machine_id2.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_machine_id2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_machine_id2.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_stop_machine_id2.Name = "lblOverview_variant1_stop_machine_id2"
        Me.lblOverview_variant1_stop_machine_id2.Size = New System.Drawing.Size(185, 15)
        Me.lblOverview_variant1_stop_machine_id2.TabIndex = 2
        Me.lblOverview_variant1_stop_machine_id2.Text = "Maskin 507"
        '
        'pnlOverview_variant1_stop_head
        '
        Me.pnlOverview_variant1_stop_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_stop_head.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOverview_variant1_stop_head.Controls.Add(Me.lblOverview_variant1_stop_stop_head)
        Me.pnlOverview_variant1_stop_head.Controls.Add(Me.lblOverview_variant1_stop_machine_head)
        Me.pnlOverview_variant1_stop_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlOverview_variant1_stop_head.Location = New System.Drawing.Point(9, 42)
        Me.pnlOverview_variant1_stop_head.Name = "pnlOverview_variant1_stop_head"
        Me.pnlOverview_variant1_stop_head.Size = New System.Drawing.Size(243, 20)
        Me.pnlOverview_variant1_stop_head.TabIndex = 16
        '
        'lblOverview_variant1_stop_stop_head
        '
        Me.lblOverview_variant1_stop_stop_head.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_variant1_stop_stop_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_stop_head.Location = New System.Drawing.Point(189, 1)
        Me.lblOverview_variant1_stop_stop_head.Name = "lblOverview_variant1_stop_stop_head"
        Me.lblOverview_variant1_stop_stop_head.Size = New System.Drawing.Size(42, 15)
        Me.lblOverview_variant1_stop_stop_head.TabIndex = 3
        Me.lblOverview_variant1_stop_stop_head.Text = "Stop"
        Me.lblOverview_variant1_stop_stop_head.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOverview_variant1_stop_machine_head
        '
        Me.lblOverview_variant1_stop_machine_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_machine_head.Location = New System.Drawing.Point(2, 1)
        Me.lblOverview_variant1_stop_machine_head.Name = "lblOverview_variant1_stop_machine_head"
        Me.lblOverview_variant1_stop_machine_head.Size = New System.Drawing.Size(122, 15)
        Me.lblOverview_variant1_stop_machine_head.TabIndex = 2
        Me.lblOverview_variant1_stop_machine_head.Text = "Machine"
        '
        'pnlOverview_variant1_stop1
        '
        Me.pnlOverview_variant1_stop1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_variant1_stop1.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_variant1_stop1.Controls.Add(Me.lblOverview_variant1_stop_stop1)
        Me.pnlOverview_variant1_stop1.Controls.Add(Me.lblOverview_variant1_stop_machine_id1)
        Me.pnlOverview_variant1_stop1.Location = New System.Drawing.Point(9, 68)
        Me.pnlOverview_variant1_stop1.Name = "pnlOverview_variant1_stop1"
        Me.pnlOverview_variant1_stop1.Size = New System.Drawing.Size(243, 23)
        Me.pnlOverview_variant1_stop1.TabIndex = 137
        '
        'lblOverview_variant1_stop_stop1
        '
        Me.lblOverview_variant1_stop_stop1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOverview_variant1_stop_stop1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_stop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_stop1.Location = New System.Drawing.Point(190, 3)
        Me.lblOverview_variant1_stop_stop1.Name = "lblOverview_variant1_stop_stop1"
        Me.lblOverview_variant1_stop_stop1.Size = New System.Drawing.Size(34, 15)
        Me.lblOverview_variant1_stop_stop1.TabIndex = 12
        Me.lblOverview_variant1_stop_stop1.Text = "000"
        Me.lblOverview_variant1_stop_stop1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverview_variant1_stop_machine_id1
        '
        Me.lblOverview_variant1_stop_machine_id1.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_stop_machine_id1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_stop_machine_id1.Location = New System.Drawing.Point(3, 4)
        Me.lblOverview_variant1_stop_machine_id1.Name = "lblOverview_variant1_stop_machine_id1"
        Me.lblOverview_variant1_stop_machine_id1.Size = New System.Drawing.Size(181, 15)
        Me.lblOverview_variant1_stop_machine_id1.TabIndex = 2
        Me.lblOverview_variant1_stop_machine_id1.Text = "Maskin 507"
        '
        'lblOverview_variant1_1_head
        '
        Me.lblOverview_variant1_1_head.BackColor = System.Drawing.Color.Transparent
        Me.lblOverview_variant1_1_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverview_variant1_1_head.Location = New System.Drawing.Point(6, 14)
        Me.lblOverview_variant1_1_head.Name = "lblOverview_variant1_1_head"
        Me.lblOverview_variant1_1_head.Size = New System.Drawing.Size(138, 20)
        Me.lblOverview_variant1_1_head.TabIndex = 3
        Me.lblOverview_variant1_1_head.Text = "Number of stop"
        '
        'picOverview_variant1_stop
        '
        Me.picOverview_variant1_stop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_variant1_stop.Image = CType(resources.GetObject("picOverview_variant1_stop.Image"), System.Drawing.Image)
        Me.picOverview_variant1_stop.Location = New System.Drawing.Point(228, 14)
        Me.picOverview_variant1_stop.Name = "picOverview_variant1_stop"
        Me.picOverview_variant1_stop.Size = New System.Drawing.Size(24, 24)
        Me.picOverview_variant1_stop.TabIndex = 2
        Me.picOverview_variant1_stop.TabStop = False
        '
        'pnlOverview_dep_machine11
        '
        Me.pnlOverview_dep_machine11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOverview_dep_machine11.BackColor = System.Drawing.Color.Silver
        Me.pnlOverview_dep_machine11.Controls.Add(Me.picOverview_dep_my_machines_delete11)
        Me.pnlOverview_dep_machine11.Controls.Add(Me.tlpOverview_dep_machine11)
        Me.pnlOverview_dep_machine11.Location = New System.Drawing.Point(165, 362)
        Me.pnlOverview_dep_machine11.Name = "pnlOverview_dep_machine11"
        Me.pnlOverview_dep_machine11.Size = New System.Drawing.Size(792, 23)
        Me.pnlOverview_dep_machine11.TabIndex = 159
        '
        'picOverview_dep_my_machines_delete11
        '
        Me.picOverview_dep_my_machines_delete11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_my_machines_delete11.Image = CType(resources.GetObject("picOverview_dep_my_machines_delete11.Image"), System.Drawing.Image)
        Me.picOverview_dep_my_machines_delete11.Location = New System.Drawing.Point(764, 3)
        Me.picOverview_dep_my_machines_delete11.Name = "picOverview_dep_my_machines_delete11"
        Me.picOverview_dep_my_machines_delete11.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.picOverview_dep_my_machines_delete11.Size = New System.Drawing.Size(22, 22)
        Me.picOverview_dep_my_machines_delete11.TabIndex = 16
        Me.picOverview_dep_my_machines_delete11.TabStop = False
        '
        'tlpOverview_dep_machine11
        '
        Me.tlpOverview_dep_machine11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOverview_dep_machine11.ColumnCount = 21
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.46!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.53!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.11!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.259998!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.02!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.929998!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.55!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.079998!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOverview_dep_machine11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 555.0!))
        Me.tlpOverview_dep_machine11.Controls.Add(Me.picOverview_dep_log_book11, 20, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.picOverview_dep_machine_priority11, 19, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_ee11, 16, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.picOverview_dep_stop_withoout_stopreason11, 13, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_cav_red11, 18, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.pnlOverview_dep_q11, 8, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_run_ord11, 17, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.picOverview_dep_warning11, 2, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_q11, 9, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.pnlOverview_dep_eff11, 4, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_c2_11, 15, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_machine11, 0, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.picOverview_dep_order_ready_warning11, 1, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_cycle11, 14, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.picOverview_dep_number_of_new_log_book11, 3, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_machine_percent11, 5, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.imgOverview_dep_c_time11, 6, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_stop_reason11, 12, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_stop_time11, 11, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.lblOverview_dep_c_time11, 7, 0)
        Me.tlpOverview_dep_machine11.Controls.Add(Me.imgOverview_dep_status11, 10, 0)
        Me.tlpOverview_dep_machine11.Location = New System.Drawing.Point(0, 0)
        Me.tlpOverview_dep_machine11.Name = "tlpOverview_dep_machine11"
        Me.tlpOverview_dep_machine11.RowCount = 1
        Me.tlpOverview_dep_machine11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpOverview_dep_machine11.Size = New System.Drawing.Size(790, 22)
        Me.tlpOverview_dep_machine11.TabIndex = 125
        '
        'picOverview_dep_log_book11
        '
        Me.picOverview_dep_log_book11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picOverview_dep_log_book11.Image = CType(resources.GetObject("picOverview_dep_log_book11.Image"), System.Drawing.Image)
        Me.picOverview_dep_log_book11.Location = New System.Drawing.Point(771, 3)
        Me.picOverview_dep_log_book11.Name = "picOverview_dep_log_book11"
    End Sub
End Class
