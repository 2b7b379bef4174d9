Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart25()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdmin))
        Me.tabpDefine_parts_subpage_10.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_10.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_10.TabIndex = 9
        Me.tabpDefine_parts_subpage_10.Text = "TabPage8"
        Me.tabpDefine_parts_subpage_10.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel29
        '
        Me.TableLayoutPanel29.ColumnCount = 2
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel29.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_81, 0, 0)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_90, 1, 9)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_82, 0, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_89, 1, 8)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_90, 0, 9)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_88, 1, 7)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_83, 0, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_87, 1, 6)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_84, 0, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_86, 1, 5)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_89, 0, 8)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_85, 1, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_85, 0, 4)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_84, 1, 3)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_86, 0, 5)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_83, 1, 2)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_88, 0, 7)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_82, 1, 1)
        Me.TableLayoutPanel29.Controls.Add(Me.lblDefine_parts_partinfo_87, 0, 6)
        Me.TableLayoutPanel29.Controls.Add(Me.txtDefine_parts_partinfo_81, 1, 0)
        Me.TableLayoutPanel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel29.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel29.Name = "TableLayoutPanel29"
        Me.TableLayoutPanel29.RowCount = 10
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel29.Size = New System.Drawing.Size(971, 337)
        Me.TableLayoutPanel29.TabIndex = 255
        '
        'lblDefine_parts_partinfo_81
        '
        Me.lblDefine_parts_partinfo_81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_81.Location = New System.Drawing.Point(3, 0)
        Me.lblDefine_parts_partinfo_81.Name = "lblDefine_parts_partinfo_81"
        Me.lblDefine_parts_partinfo_81.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_81.TabIndex = 236
        Me.lblDefine_parts_partinfo_81.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_90
        '
        Me.txtDefine_parts_partinfo_90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_90.Location = New System.Drawing.Point(391, 300)
        Me.txtDefine_parts_partinfo_90.MaxLength = 50
        Me.txtDefine_parts_partinfo_90.Name = "txtDefine_parts_partinfo_90"
        Me.txtDefine_parts_partinfo_90.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_90.TabIndex = 253
        '
        'lblDefine_parts_partinfo_82
        '
        Me.lblDefine_parts_partinfo_82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_82.Location = New System.Drawing.Point(3, 33)
        Me.lblDefine_parts_partinfo_82.Name = "lblDefine_parts_partinfo_82"
        Me.lblDefine_parts_partinfo_82.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_82.TabIndex = 238
        Me.lblDefine_parts_partinfo_82.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_89
        '
        Me.txtDefine_parts_partinfo_89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_89.Location = New System.Drawing.Point(391, 267)
        Me.txtDefine_parts_partinfo_89.MaxLength = 50
        Me.txtDefine_parts_partinfo_89.Name = "txtDefine_parts_partinfo_89"
        Me.txtDefine_parts_partinfo_89.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_89.TabIndex = 251
        '
        'lblDefine_parts_partinfo_90
        '
        Me.lblDefine_parts_partinfo_90.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_90.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_90.Location = New System.Drawing.Point(3, 297)
        Me.lblDefine_parts_partinfo_90.Name = "lblDefine_parts_partinfo_90"
        Me.lblDefine_parts_partinfo_90.Size = New System.Drawing.Size(382, 40)
        Me.lblDefine_parts_partinfo_90.TabIndex = 254
        Me.lblDefine_parts_partinfo_90.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_88
        '
        Me.txtDefine_parts_partinfo_88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_88.Location = New System.Drawing.Point(391, 234)
        Me.txtDefine_parts_partinfo_88.MaxLength = 50
        Me.txtDefine_parts_partinfo_88.Name = "txtDefine_parts_partinfo_88"
        Me.txtDefine_parts_partinfo_88.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_88.TabIndex = 249
        '
        'lblDefine_parts_partinfo_83
        '
        Me.lblDefine_parts_partinfo_83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_83.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_83.Location = New System.Drawing.Point(3, 66)
        Me.lblDefine_parts_partinfo_83.Name = "lblDefine_parts_partinfo_83"
        Me.lblDefine_parts_partinfo_83.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_83.TabIndex = 240
        Me.lblDefine_parts_partinfo_83.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_87
        '
        Me.txtDefine_parts_partinfo_87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_87.Location = New System.Drawing.Point(391, 201)
        Me.txtDefine_parts_partinfo_87.MaxLength = 50
        Me.txtDefine_parts_partinfo_87.Name = "txtDefine_parts_partinfo_87"
        Me.txtDefine_parts_partinfo_87.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_87.TabIndex = 247
        '
        'lblDefine_parts_partinfo_84
        '
        Me.lblDefine_parts_partinfo_84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_84.Location = New System.Drawing.Point(3, 99)
        Me.lblDefine_parts_partinfo_84.Name = "lblDefine_parts_partinfo_84"
        Me.lblDefine_parts_partinfo_84.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_84.TabIndex = 242
        Me.lblDefine_parts_partinfo_84.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_86
        '
        Me.txtDefine_parts_partinfo_86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_86.Location = New System.Drawing.Point(391, 168)
        Me.txtDefine_parts_partinfo_86.MaxLength = 50
        Me.txtDefine_parts_partinfo_86.Name = "txtDefine_parts_partinfo_86"
        Me.txtDefine_parts_partinfo_86.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_86.TabIndex = 245
        '
        'lblDefine_parts_partinfo_89
        '
        Me.lblDefine_parts_partinfo_89.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_89.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_89.Location = New System.Drawing.Point(3, 264)
        Me.lblDefine_parts_partinfo_89.Name = "lblDefine_parts_partinfo_89"
        Me.lblDefine_parts_partinfo_89.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_89.TabIndex = 252
        Me.lblDefine_parts_partinfo_89.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_85
        '
        Me.txtDefine_parts_partinfo_85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_85.Location = New System.Drawing.Point(391, 135)
        Me.txtDefine_parts_partinfo_85.MaxLength = 50
        Me.txtDefine_parts_partinfo_85.Name = "txtDefine_parts_partinfo_85"
        Me.txtDefine_parts_partinfo_85.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_85.TabIndex = 243
        '
        'lblDefine_parts_partinfo_85
        '
        Me.lblDefine_parts_partinfo_85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_85.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_85.Location = New System.Drawing.Point(3, 132)
        Me.lblDefine_parts_partinfo_85.Name = "lblDefine_parts_partinfo_85"
        Me.lblDefine_parts_partinfo_85.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_85.TabIndex = 244
        Me.lblDefine_parts_partinfo_85.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_84
        '
        Me.txtDefine_parts_partinfo_84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_84.Location = New System.Drawing.Point(391, 102)
        Me.txtDefine_parts_partinfo_84.MaxLength = 50
        Me.txtDefine_parts_partinfo_84.Name = "txtDefine_parts_partinfo_84"
        Me.txtDefine_parts_partinfo_84.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_84.TabIndex = 241
        '
        'lblDefine_parts_partinfo_86
        '
        Me.lblDefine_parts_partinfo_86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_86.Location = New System.Drawing.Point(3, 165)
        Me.lblDefine_parts_partinfo_86.Name = "lblDefine_parts_partinfo_86"
        Me.lblDefine_parts_partinfo_86.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_86.TabIndex = 246
        Me.lblDefine_parts_partinfo_86.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_83
        '
        Me.txtDefine_parts_partinfo_83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_83.Location = New System.Drawing.Point(391, 69)
        Me.txtDefine_parts_partinfo_83.MaxLength = 50
        Me.txtDefine_parts_partinfo_83.Name = "txtDefine_parts_partinfo_83"
        Me.txtDefine_parts_partinfo_83.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_83.TabIndex = 239
        '
        'lblDefine_parts_partinfo_88
        '
        Me.lblDefine_parts_partinfo_88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_88.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_88.Name = "lblDefine_parts_partinfo_88"
        Me.lblDefine_parts_partinfo_88.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_88.TabIndex = 250
        Me.lblDefine_parts_partinfo_88.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_82
        '
        Me.txtDefine_parts_partinfo_82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_82.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_82.MaxLength = 50
        Me.txtDefine_parts_partinfo_82.Name = "txtDefine_parts_partinfo_82"
        Me.txtDefine_parts_partinfo_82.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_82.TabIndex = 237
        '
        'lblDefine_parts_partinfo_87
        '
        Me.lblDefine_parts_partinfo_87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_87.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_87.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_87.Name = "lblDefine_parts_partinfo_87"
        Me.lblDefine_parts_partinfo_87.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_87.TabIndex = 248
        Me.lblDefine_parts_partinfo_87.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_81
        '
        Me.txtDefine_parts_partinfo_81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_81.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_81.MaxLength = 50
        Me.txtDefine_parts_partinfo_81.Name = "txtDefine_parts_partinfo_81"
        Me.txtDefine_parts_partinfo_81.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_81.TabIndex = 235
        '
        'tabpDefine_parts_subpage_11
        '
        Me.tabpDefine_parts_subpage_11.Controls.Add(Me.TableLayoutPanel30)
        Me.tabpDefine_parts_subpage_11.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_11.Name = "tabpDefine_parts_subpage_11"
        Me.tabpDefine_parts_subpage_11.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_11.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_11.TabIndex = 10
        Me.tabpDefine_parts_subpage_11.Text = "TabPage9"
        Me.tabpDefine_parts_subpage_11.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel30
        '
        Me.TableLayoutPanel30.ColumnCount = 2
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel30.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_91, 0, 0)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_100, 1, 9)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_92, 0, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_99, 1, 8)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_100, 0, 9)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_98, 1, 7)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_93, 0, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_97, 1, 6)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_94, 0, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_96, 1, 5)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_99, 0, 8)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_95, 1, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_95, 0, 4)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_94, 1, 3)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_96, 0, 5)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_93, 1, 2)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_98, 0, 7)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_92, 1, 1)
        Me.TableLayoutPanel30.Controls.Add(Me.lblDefine_parts_partinfo_97, 0, 6)
        Me.TableLayoutPanel30.Controls.Add(Me.txtDefine_parts_partinfo_91, 1, 0)
        Me.TableLayoutPanel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel30.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel30.Name = "TableLayoutPanel30"
        Me.TableLayoutPanel30.RowCount = 10
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel30.Size = New System.Drawing.Size(971, 337)
        Me.TableLayoutPanel30.TabIndex = 255
        '
        'lblDefine_parts_partinfo_91
        '
        Me.lblDefine_parts_partinfo_91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_91.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_91.Location = New System.Drawing.Point(3, 0)
        Me.lblDefine_parts_partinfo_91.Name = "lblDefine_parts_partinfo_91"
        Me.lblDefine_parts_partinfo_91.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_91.TabIndex = 236
        Me.lblDefine_parts_partinfo_91.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_100
        '
        Me.txtDefine_parts_partinfo_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_100.Location = New System.Drawing.Point(391, 300)
        Me.txtDefine_parts_partinfo_100.MaxLength = 50
        Me.txtDefine_parts_partinfo_100.Name = "txtDefine_parts_partinfo_100"
        Me.txtDefine_parts_partinfo_100.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_100.TabIndex = 253
        '
        'lblDefine_parts_partinfo_92
        '
        Me.lblDefine_parts_partinfo_92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_92.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_92.Location = New System.Drawing.Point(3, 33)
        Me.lblDefine_parts_partinfo_92.Name = "lblDefine_parts_partinfo_92"
        Me.lblDefine_parts_partinfo_92.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_92.TabIndex = 238
        Me.lblDefine_parts_partinfo_92.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_99
        '
        Me.txtDefine_parts_partinfo_99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_99.Location = New System.Drawing.Point(391, 267)
        Me.txtDefine_parts_partinfo_99.MaxLength = 50
        Me.txtDefine_parts_partinfo_99.Name = "txtDefine_parts_partinfo_99"
        Me.txtDefine_parts_partinfo_99.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_99.TabIndex = 251
        '
        'lblDefine_parts_partinfo_100
        '
        Me.lblDefine_parts_partinfo_100.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_100.Location = New System.Drawing.Point(3, 297)
        Me.lblDefine_parts_partinfo_100.Name = "lblDefine_parts_partinfo_100"
        Me.lblDefine_parts_partinfo_100.Size = New System.Drawing.Size(382, 40)
        Me.lblDefine_parts_partinfo_100.TabIndex = 254
        Me.lblDefine_parts_partinfo_100.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_98
        '
        Me.txtDefine_parts_partinfo_98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_98.Location = New System.Drawing.Point(391, 234)
        Me.txtDefine_parts_partinfo_98.MaxLength = 50
        Me.txtDefine_parts_partinfo_98.Name = "txtDefine_parts_partinfo_98"
        Me.txtDefine_parts_partinfo_98.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_98.TabIndex = 249
        '
        'lblDefine_parts_partinfo_93
        '
        Me.lblDefine_parts_partinfo_93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_93.Location = New System.Drawing.Point(3, 66)
        Me.lblDefine_parts_partinfo_93.Name = "lblDefine_parts_partinfo_93"
        Me.lblDefine_parts_partinfo_93.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_93.TabIndex = 240
        Me.lblDefine_parts_partinfo_93.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_97
        '
        Me.txtDefine_parts_partinfo_97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_97.Location = New System.Drawing.Point(391, 201)
        Me.txtDefine_parts_partinfo_97.MaxLength = 50
        Me.txtDefine_parts_partinfo_97.Name = "txtDefine_parts_partinfo_97"
        Me.txtDefine_parts_partinfo_97.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_97.TabIndex = 247
        '
        'lblDefine_parts_partinfo_94
        '
        Me.lblDefine_parts_partinfo_94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_94.Location = New System.Drawing.Point(3, 99)
        Me.lblDefine_parts_partinfo_94.Name = "lblDefine_parts_partinfo_94"
        Me.lblDefine_parts_partinfo_94.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_94.TabIndex = 242
        Me.lblDefine_parts_partinfo_94.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_96
        '
        Me.txtDefine_parts_partinfo_96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_96.Location = New System.Drawing.Point(391, 168)
        Me.txtDefine_parts_partinfo_96.MaxLength = 50
        Me.txtDefine_parts_partinfo_96.Name = "txtDefine_parts_partinfo_96"
        Me.txtDefine_parts_partinfo_96.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_96.TabIndex = 245
        '
        'lblDefine_parts_partinfo_99
        '
        Me.lblDefine_parts_partinfo_99.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_99.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_99.Location = New System.Drawing.Point(3, 264)
        Me.lblDefine_parts_partinfo_99.Name = "lblDefine_parts_partinfo_99"
        Me.lblDefine_parts_partinfo_99.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_99.TabIndex = 252
        Me.lblDefine_parts_partinfo_99.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_95
        '
        Me.txtDefine_parts_partinfo_95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_95.Location = New System.Drawing.Point(391, 135)
        Me.txtDefine_parts_partinfo_95.MaxLength = 50
        Me.txtDefine_parts_partinfo_95.Name = "txtDefine_parts_partinfo_95"
        Me.txtDefine_parts_partinfo_95.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_95.TabIndex = 243
        '
        'lblDefine_parts_partinfo_95
        '
        Me.lblDefine_parts_partinfo_95.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_95.Location = New System.Drawing.Point(3, 132)
        Me.lblDefine_parts_partinfo_95.Name = "lblDefine_parts_partinfo_95"
        Me.lblDefine_parts_partinfo_95.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_95.TabIndex = 244
        Me.lblDefine_parts_partinfo_95.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_94
        '
        Me.txtDefine_parts_partinfo_94.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_94.Location = New System.Drawing.Point(391, 102)
        Me.txtDefine_parts_partinfo_94.MaxLength = 50
        Me.txtDefine_parts_partinfo_94.Name = "txtDefine_parts_partinfo_94"
        Me.txtDefine_parts_partinfo_94.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_94.TabIndex = 241
        '
        'lblDefine_parts_partinfo_96
        '
        Me.lblDefine_parts_partinfo_96.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_96.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_96.Location = New System.Drawing.Point(3, 165)
        Me.lblDefine_parts_partinfo_96.Name = "lblDefine_parts_partinfo_96"
        Me.lblDefine_parts_partinfo_96.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_96.TabIndex = 246
        Me.lblDefine_parts_partinfo_96.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_93
        '
        Me.txtDefine_parts_partinfo_93.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_93.Location = New System.Drawing.Point(391, 69)
        Me.txtDefine_parts_partinfo_93.MaxLength = 50
        Me.txtDefine_parts_partinfo_93.Name = "txtDefine_parts_partinfo_93"
        Me.txtDefine_parts_partinfo_93.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_93.TabIndex = 239
        '
        'lblDefine_parts_partinfo_98
        '
        Me.lblDefine_parts_partinfo_98.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_98.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_98.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_98.Name = "lblDefine_parts_partinfo_98"
        Me.lblDefine_parts_partinfo_98.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_98.TabIndex = 250
        Me.lblDefine_parts_partinfo_98.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_92
        '
        Me.txtDefine_parts_partinfo_92.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_92.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_92.MaxLength = 50
        Me.txtDefine_parts_partinfo_92.Name = "txtDefine_parts_partinfo_92"
        Me.txtDefine_parts_partinfo_92.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_92.TabIndex = 237
        '
        'lblDefine_parts_partinfo_97
        '
        Me.lblDefine_parts_partinfo_97.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_97.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_97.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_97.Name = "lblDefine_parts_partinfo_97"
        Me.lblDefine_parts_partinfo_97.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_97.TabIndex = 248
        Me.lblDefine_parts_partinfo_97.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_91
        '
        Me.txtDefine_parts_partinfo_91.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_91.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_91.MaxLength = 50
        Me.txtDefine_parts_partinfo_91.Name = "txtDefine_parts_partinfo_91"
        Me.txtDefine_parts_partinfo_91.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_91.TabIndex = 235
        '
        'btnParts_save
        '
        Me.btnParts_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParts_save.Location = New System.Drawing.Point(804, 606)
        Me.btnParts_save.Name = "btnParts_save"
        Me.btnParts_save.Size = New System.Drawing.Size(90, 25)
        Me.btnParts_save.TabIndex = 19
        Me.btnParts_save.Text = "Save new"
        Me.btnParts_save.UseVisualStyleBackColor = True
        '
        'btnParts_cancel
        '
        Me.btnParts_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnParts_cancel.Location = New System.Drawing.Point(900, 606)
        Me.btnParts_cancel.Name = "btnParts_cancel"
        Me.btnParts_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnParts_cancel.TabIndex = 20
        Me.btnParts_cancel.Text = "Cancel"
        Me.btnParts_cancel.UseVisualStyleBackColor = True
        '
        'gpbParts_head
        '
        Me.gpbParts_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbParts_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbParts_head.Controls.Add(Me.lblParts)
        Me.gpbParts_head.Controls.Add(Me.picParts)
        Me.gpbParts_head.Location = New System.Drawing.Point(1, 0)
        Me.gpbParts_head.Name = "gpbParts_head"
        Me.gpbParts_head.Size = New System.Drawing.Size(1002, 34)
        Me.gpbParts_head.TabIndex = 153
        Me.gpbParts_head.TabStop = False
        '
        'lblParts
        '
        Me.lblParts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParts.Location = New System.Drawing.Point(34, 10)
        Me.lblParts.Name = "lblParts"
        Me.lblParts.Size = New System.Drawing.Size(460, 25)
        Me.lblParts.TabIndex = 0
        Me.lblParts.Text = "Define Parts"
        '
        'picParts
        '
        Me.picParts.Image = CType(resources.GetObject("picParts.Image"), System.Drawing.Image)
        Me.picParts.Location = New System.Drawing.Point(8, 8)
        Me.picParts.Name = "picParts"
        Me.picParts.Size = New System.Drawing.Size(31, 25)
        Me.picParts.TabIndex = 150
        Me.picParts.TabStop = False
        '
        'tabpPart_type
        '
        Me.tabpPart_type.Controls.Add(Me.GroupBox18)
        Me.tabpPart_type.Controls.Add(Me.lblPart_type_id)
        Me.tabpPart_type.Controls.Add(Me.txtPart_type_id)
        Me.tabpPart_type.Controls.Add(Me.lblPart_type_note)
        Me.tabpPart_type.Controls.Add(Me.txtPart_type_note)
        Me.tabpPart_type.Controls.Add(Me.lblPart_type_description)
        Me.tabpPart_type.Controls.Add(Me.txtPart_type_description)
        Me.tabpPart_type.Controls.Add(Me.gcPart_type)
        Me.tabpPart_type.Controls.Add(Me.btnPart_type_update)
        Me.tabpPart_type.Controls.Add(Me.btnPart_type_edit)
        Me.tabpPart_type.Controls.Add(Me.btnPart_type_delete)
        Me.tabpPart_type.Controls.Add(Me.btnPart_type_save)
        Me.tabpPart_type.Controls.Add(Me.btnPart_type_cancel)
        Me.tabpPart_type.Location = New System.Drawing.Point(4, 22)
        Me.tabpPart_type.Name = "tabpPart_type"
        Me.tabpPart_type.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpPart_type.Size = New System.Drawing.Size(999, 637)
        Me.tabpPart_type.TabIndex = 95
        Me.tabpPart_type.Text = "Part type"
        Me.tabpPart_type.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox18.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox18.Controls.Add(Me.PictureBox11)
        Me.GroupBox18.Controls.Add(Me.lblPart_type_header)
        Me.GroupBox18.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(1002, 35)
        Me.GroupBox18.TabIndex = 154
        Me.GroupBox18.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(5, 9)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(24, 25)
        Me.PictureBox11.TabIndex = 150
        Me.PictureBox11.TabStop = False
        '
        'lblPart_type_header
        '
        Me.lblPart_type_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPart_type_header.Location = New System.Drawing.Point(34, 10)
        Me.lblPart_type_header.Name = "lblPart_type_header"
        Me.lblPart_type_header.Size = New System.Drawing.Size(460, 20)
        Me.lblPart_type_header.TabIndex = 0
        Me.lblPart_type_header.Text = "Define Parts"
        '
        'lblPart_type_id
        '
        Me.lblPart_type_id.Location = New System.Drawing.Point(7, 47)
        Me.lblPart_type_id.Name = "lblPart_type_id"
        Me.lblPart_type_id.Size = New System.Drawing.Size(59, 13)
        Me.lblPart_type_id.TabIndex = 11
        Me.lblPart_type_id.Text = "Part type ID"
        '
        'txtPart_type_id
        '
        Me.txtPart_type_id.Location = New System.Drawing.Point(101, 44)
        Me.txtPart_type_id.Name = "txtPart_type_id"
        Me.txtPart_type_id.Size = New System.Drawing.Size(344, 20)
        Me.txtPart_type_id.TabIndex = 1
        '
        'lblPart_type_note
        '
        Me.lblPart_type_note.Location = New System.Drawing.Point(6, 99)
        Me.lblPart_type_note.Name = "lblPart_type_note"
        Me.lblPart_type_note.Size = New System.Drawing.Size(23, 13)
        Me.lblPart_type_note.TabIndex = 9
        Me.lblPart_type_note.Text = "Note"
        '
        'txtPart_type_note
        '
        Me.txtPart_type_note.Location = New System.Drawing.Point(101, 96)
        Me.txtPart_type_note.Name = "txtPart_type_note"
        Me.txtPart_type_note.Size = New System.Drawing.Size(344, 20)
        Me.txtPart_type_note.TabIndex = 3
        '
        'lblPart_type_description
        '
        Me.lblPart_type_description.Location = New System.Drawing.Point(7, 73)
        Me.lblPart_type_description.Name = "lblPart_type_description"
        Me.lblPart_type_description.Size = New System.Drawing.Size(53, 13)
        Me.lblPart_type_description.TabIndex = 7
        Me.lblPart_type_description.Text = "Description"
        '
        'txtPart_type_description
        '
        Me.txtPart_type_description.Location = New System.Drawing.Point(101, 70)
        Me.txtPart_type_description.Name = "txtPart_type_description"
        Me.txtPart_type_description.Properties.Mask.EditMask = "MaxLength = 50"
        Me.txtPart_type_description.Size = New System.Drawing.Size(344, 20)
        Me.txtPart_type_description.TabIndex = 2
        '
        'gcPart_type
        '
        Me.gcPart_type.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPart_type.Location = New System.Drawing.Point(7, 122)
        Me.gcPart_type.MainView = Me.gvPart_type
        Me.gcPart_type.Name = "gcPart_type"
        Me.gcPart_type.Size = New System.Drawing.Size(992, 485)
        Me.gcPart_type.TabIndex = 9
        Me.gcPart_type.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvPart_type})
        '
        'gvPart_type
        '
        Me.gvPart_type.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvPart_type.Appearance.OddRow.Options.UseBackColor = True
        Me.gvPart_type.GridControl = Me.gcPart_type
        Me.gvPart_type.Name = "gvPart_type"
        Me.gvPart_type.OptionsBehavior.Editable = False
        Me.gvPart_type.OptionsView.EnableAppearanceOddRow = True
        Me.gvPart_type.OptionsView.ShowGroupPanel = False
        '
        'btnPart_type_update
        '
        Me.btnPart_type_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPart_type_update.Location = New System.Drawing.Point(602, 613)
        Me.btnPart_type_update.Name = "btnPart_type_update"
        Me.btnPart_type_update.Size = New System.Drawing.Size(75, 23)
        Me.btnPart_type_update.TabIndex = 4
        Me.btnPart_type_update.Text = "Update"
        '
        'btnPart_type_edit
        '
        Me.btnPart_type_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPart_type_edit.Location = New System.Drawing.Point(683, 613)
        Me.btnPart_type_edit.Name = "btnPart_type_edit"
        Me.btnPart_type_edit.Size = New System.Drawing.Size(75, 23)
        Me.btnPart_type_edit.TabIndex = 5
        Me.btnPart_type_edit.Text = "Edit"
        '
        'btnPart_type_delete
        '
        Me.btnPart_type_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPart_type_delete.Location = New System.Drawing.Point(764, 613)
        Me.btnPart_type_delete.Name = "btnPart_type_delete"
        Me.btnPart_type_delete.Size = New System.Drawing.Size(75, 23)
        Me.btnPart_type_delete.TabIndex = 6
        Me.btnPart_type_delete.Text = "Delete"
        '
        'btnPart_type_save
        '
        Me.btnPart_type_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPart_type_save.Location = New System.Drawing.Point(845, 613)
        Me.btnPart_type_save.Name = "btnPart_type_save"
        Me.btnPart_type_save.Size = New System.Drawing.Size(75, 23)
        Me.btnPart_type_save.TabIndex = 7
        Me.btnPart_type_save.Text = "Save"
        '
        'btnPart_type_cancel
        '
        Me.btnPart_type_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPart_type_cancel.Location = New System.Drawing.Point(926, 613)
        Me.btnPart_type_cancel.Name = "btnPart_type_cancel"
        Me.btnPart_type_cancel.Size = New System.Drawing.Size(75, 23)
        Me.btnPart_type_cancel.TabIndex = 8
        Me.btnPart_type_cancel.Text = "Cancel"
        '
        'tabpOrder_types
        '
        Me.tabpOrder_types.Controls.Add(Me.btnOrder_types_update)
        Me.tabpOrder_types.Controls.Add(Me.btnOrder_types_edit)
        Me.tabpOrder_types.Controls.Add(Me.btnOrder_types_delete)
        Me.tabpOrder_types.Controls.Add(Me.btnOrder_types_save)
        Me.tabpOrder_types.Controls.Add(Me.btnOrder_types_cancel)
        Me.tabpOrder_types.Controls.Add(Me.gpbOrder_types)
        Me.tabpOrder_types.Controls.Add(Me.gpbOrder_types_head)
        Me.tabpOrder_types.Location = New System.Drawing.Point(4, 22)
        Me.tabpOrder_types.Name = "tabpOrder_types"
        Me.tabpOrder_types.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpOrder_types.Size = New System.Drawing.Size(999, 637)
        Me.tabpOrder_types.TabIndex = 37
        Me.tabpOrder_types.Text = "Order types"
        Me.tabpOrder_types.UseVisualStyleBackColor = True
        '
        'btnOrder_types_update
        '
        Me.btnOrder_types_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_types_update.Location = New System.Drawing.Point(529, 609)
        Me.btnOrder_types_update.Name = "btnOrder_types_update"
        Me.btnOrder_types_update.Size = New System.Drawing.Size(90, 25)
        Me.btnOrder_types_update.TabIndex = 4
        Me.btnOrder_types_update.Text = "Update"
        Me.btnOrder_types_update.UseVisualStyleBackColor = True
        '
        'btnOrder_types_edit
        '
        Me.btnOrder_types_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_types_edit.Location = New System.Drawing.Point(625, 609)
        Me.btnOrder_types_edit.Name = "btnOrder_types_edit"
        Me.btnOrder_types_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnOrder_types_edit.TabIndex = 5
        Me.btnOrder_types_edit.Text = "Edit"
        Me.btnOrder_types_edit.UseVisualStyleBackColor = True
        '
        'btnOrder_types_delete
        '
        Me.btnOrder_types_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_types_delete.Location = New System.Drawing.Point(721, 609)
        Me.btnOrder_types_delete.Name = "btnOrder_types_delete"
        Me.btnOrder_types_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnOrder_types_delete.TabIndex = 6
        Me.btnOrder_types_delete.Text = "Delete"
        Me.btnOrder_types_delete.UseVisualStyleBackColor = True
        '
        'btnOrder_types_save
        '
        Me.btnOrder_types_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_types_save.Location = New System.Drawing.Point(817, 609)
        Me.btnOrder_types_save.Name = "btnOrder_types_save"
        Me.btnOrder_types_save.Size = New System.Drawing.Size(90, 25)
        Me.btnOrder_types_save.TabIndex = 7
        Me.btnOrder_types_save.Text = "Save new"
        Me.btnOrder_types_save.UseVisualStyleBackColor = True
        '
        'btnOrder_types_cancel
        '
        Me.btnOrder_types_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_types_cancel.Location = New System.Drawing.Point(913, 609)
        Me.btnOrder_types_cancel.Name = "btnOrder_types_cancel"
        Me.btnOrder_types_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnOrder_types_cancel.TabIndex = 8
        Me.btnOrder_types_cancel.Text = "Cancel"
        Me.btnOrder_types_cancel.UseVisualStyleBackColor = True
        '
        'gpbOrder_types
        '
        Me.gpbOrder_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_types.Controls.Add(Me.txtOrder_types_note)
        Me.gpbOrder_types.Controls.Add(Me.dgvOrder_types)
        Me.gpbOrder_types.Controls.Add(Me.txtOrder_types_id)
        Me.gpbOrder_types.Controls.Add(Me.lblOrder_types_note)
        Me.gpbOrder_types.Controls.Add(Me.lblOrder_types_description)
        Me.gpbOrder_types.Controls.Add(Me.txtOrder_types_description)
        Me.gpbOrder_types.Controls.Add(Me.lblOrder_types_id)
        Me.gpbOrder_types.Location = New System.Drawing.Point(2, 40)
        Me.gpbOrder_types.Name = "gpbOrder_types"
        Me.gpbOrder_types.Size = New System.Drawing.Size(1003, 563)
        Me.gpbOrder_types.TabIndex = 155
        Me.gpbOrder_types.TabStop = False
        '
        'txtOrder_types_note
        '
        Me.txtOrder_types_note.Location = New System.Drawing.Point(250, 67)
        Me.txtOrder_types_note.MaxLength = 50
        Me.txtOrder_types_note.Name = "txtOrder_types_note"
        Me.txtOrder_types_note.Size = New System.Drawing.Size(230, 21)
        Me.txtOrder_types_note.TabIndex = 3
        '
        'dgvOrder_types
        '
        Me.dgvOrder_types.AllowUserToAddRows = False
        Me.dgvOrder_types.AllowUserToDeleteRows = False
        Me.dgvOrder_types.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvOrder_types.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrder_types.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvOrder_types.Location = New System.Drawing.Point(3, 264)
        Me.dgvOrder_types.MultiSelect = False
        Me.dgvOrder_types.Name = "dgvOrder_types"
        Me.dgvOrder_types.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvOrder_types.Size = New System.Drawing.Size(997, 293)
        Me.dgvOrder_types.TabIndex = 23
        Me.dgvOrder_types.TabStop = False
        '
        'txtOrder_types_id
        '
        Me.txtOrder_types_id.Location = New System.Drawing.Point(250, 15)
        Me.txtOrder_types_id.MaxLength = 10
        Me.txtOrder_types_id.Name = "txtOrder_types_id"
        Me.txtOrder_types_id.Size = New System.Drawing.Size(230, 21)
        Me.txtOrder_types_id.TabIndex = 1
        '
        'lblOrder_types_note
        '
        Me.lblOrder_types_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_types_note.Location = New System.Drawing.Point(6, 68)
        Me.lblOrder_types_note.Name = "lblOrder_types_note"
        Me.lblOrder_types_note.Size = New System.Drawing.Size(209, 19)
        Me.lblOrder_types_note.TabIndex = 132
        Me.lblOrder_types_note.Text = "Notes"
        '
        'lblOrder_types_description
        '
        Me.lblOrder_types_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_types_description.Location = New System.Drawing.Point(6, 42)
        Me.lblOrder_types_description.Name = "lblOrder_types_description"
        Me.lblOrder_types_description.Size = New System.Drawing.Size(210, 23)
        Me.lblOrder_types_description.TabIndex = 116
        Me.lblOrder_types_description.Text = "Description *"
        '
        'txtOrder_types_description
        '
        Me.txtOrder_types_description.Location = New System.Drawing.Point(250, 41)
        Me.txtOrder_types_description.MaxLength = 50
        Me.txtOrder_types_description.Name = "txtOrder_types_description"
        Me.txtOrder_types_description.Size = New System.Drawing.Size(230, 21)
        Me.txtOrder_types_description.TabIndex = 2
        '
        'lblOrder_types_id
        '
        Me.lblOrder_types_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_types_id.Location = New System.Drawing.Point(6, 16)
        Me.lblOrder_types_id.Name = "lblOrder_types_id"
        Me.lblOrder_types_id.Size = New System.Drawing.Size(235, 19)
        Me.lblOrder_types_id.TabIndex = 86
        Me.lblOrder_types_id.Text = "Order type ID *"
        '
        'gpbOrder_types_head
        '
        Me.gpbOrder_types_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbOrder_types_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbOrder_types_head.Controls.Add(Me.picOrder_types)
        Me.gpbOrder_types_head.Controls.Add(Me.lblOrder_types_head)
        Me.gpbOrder_types_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbOrder_types_head.Name = "gpbOrder_types_head"
        Me.gpbOrder_types_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbOrder_types_head.TabIndex = 154
        Me.gpbOrder_types_head.TabStop = False
        '
        'picOrder_types
        '
        Me.picOrder_types.Image = CType(resources.GetObject("picOrder_types.Image"), System.Drawing.Image)
        Me.picOrder_types.Location = New System.Drawing.Point(5, 9)
        Me.picOrder_types.Name = "picOrder_types"
        Me.picOrder_types.Size = New System.Drawing.Size(24, 25)
        Me.picOrder_types.TabIndex = 150
        Me.picOrder_types.TabStop = False
        '
        'lblOrder_types_head
        '
        Me.lblOrder_types_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrder_types_head.Location = New System.Drawing.Point(34, 10)
        Me.lblOrder_types_head.Name = "lblOrder_types_head"
        Me.lblOrder_types_head.Size = New System.Drawing.Size(460, 20)
        Me.lblOrder_types_head.TabIndex = 0
        Me.lblOrder_types_head.Text = "Define Order types"
        '
        'tabpColor
        '
        Me.tabpColor.Controls.Add(Me.btnColor_update)
        Me.tabpColor.Controls.Add(Me.btnColor_edit)
        Me.tabpColor.Controls.Add(Me.btnColor_delete)
        Me.tabpColor.Controls.Add(Me.btnColor_save)
        Me.tabpColor.Controls.Add(Me.btnColor_cancel)
        Me.tabpColor.Controls.Add(Me.gpbColor)
        Me.tabpColor.Controls.Add(Me.gpbColor_head)
        Me.tabpColor.Location = New System.Drawing.Point(4, 22)
        Me.tabpColor.Name = "tabpColor"
        Me.tabpColor.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpColor.Size = New System.Drawing.Size(999, 637)
        Me.tabpColor.TabIndex = 38
        Me.tabpColor.Text = "Color"
        Me.tabpColor.UseVisualStyleBackColor = True
        '
        'btnColor_update
        '
        Me.btnColor_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnColor_update.Location = New System.Drawing.Point(531, 609)
        Me.btnColor_update.Name = "btnColor_update"
        Me.btnColor_update.Size = New System.Drawing.Size(90, 25)
        Me.btnColor_update.TabIndex = 4
        Me.btnColor_update.Text = "Update"
        Me.btnColor_update.UseVisualStyleBackColor = True
        '
        'btnColor_edit
        '
        Me.btnColor_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnColor_edit.Location = New System.Drawing.Point(627, 609)
        Me.btnColor_edit.Name = "btnColor_edit"
        Me.btnColor_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnColor_edit.TabIndex = 5
        Me.btnColor_edit.Text = "Edit"
        Me.btnColor_edit.UseVisualStyleBackColor = True
        '
        'btnColor_delete
        '
        Me.btnColor_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnColor_delete.Location = New System.Drawing.Point(723, 609)
        Me.btnColor_delete.Name = "btnColor_delete"
        Me.btnColor_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnColor_delete.TabIndex = 6
        Me.btnColor_delete.Text = "Delete"
        Me.btnColor_delete.UseVisualStyleBackColor = True
        '
        'btnColor_save
        '
        Me.btnColor_save.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnColor_save.Location = New System.Drawing.Point(819, 609)
        Me.btnColor_save.Name = "btnColor_save"
        Me.btnColor_save.Size = New System.Drawing.Size(90, 25)
        Me.btnColor_save.TabIndex = 7
        Me.btnColor_save.Text = "Save new"
        Me.btnColor_save.UseVisualStyleBackColor = True
        '
        'btnColor_cancel
        '
        Me.btnColor_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnColor_cancel.Location = New System.Drawing.Point(915, 609)
        Me.btnColor_cancel.Name = "btnColor_cancel"
        Me.btnColor_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnColor_cancel.TabIndex = 8
        Me.btnColor_cancel.Text = "Cancel"
        Me.btnColor_cancel.UseVisualStyleBackColor = True
        '
        'gpbColor
        '
        Me.gpbColor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbColor.Controls.Add(Me.txtColor_note)
        Me.gpbColor.Controls.Add(Me.dgvColor)
        Me.gpbColor.Controls.Add(Me.txtColor_id)
        Me.gpbColor.Controls.Add(Me.lblColor_note)
        Me.gpbColor.Controls.Add(Me.lblColor_description)
        Me.gpbColor.Controls.Add(Me.txtColor_description)
        Me.gpbColor.Controls.Add(Me.lblColor_id)
        Me.gpbColor.Location = New System.Drawing.Point(2, 40)
        Me.gpbColor.Name = "gpbColor"
        Me.gpbColor.Size = New System.Drawing.Size(1003, 563)
        Me.gpbColor.TabIndex = 156
        Me.gpbColor.TabStop = False
        '
        'txtColor_note
        '
        Me.txtColor_note.Location = New System.Drawing.Point(250, 67)
        Me.txtColor_note.MaxLength = 50
        Me.txtColor_note.Name = "txtColor_note"
        Me.txtColor_note.Size = New System.Drawing.Size(230, 21)
        Me.txtColor_note.TabIndex = 3
        '
        'dgvColor
        '
        Me.dgvColor.AllowUserToAddRows = False
        Me.dgvColor.AllowUserToDeleteRows = False
        Me.dgvColor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvColor.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvColor.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvColor.Location = New System.Drawing.Point(3, 93)
        Me.dgvColor.MultiSelect = False
        Me.dgvColor.Name = "dgvColor"
        Me.dgvColor.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvColor.Size = New System.Drawing.Size(997, 464)
        Me.dgvColor.TabIndex = 23
        Me.dgvColor.TabStop = False
        '
        'txtColor_id
        '
        Me.txtColor_id.Location = New System.Drawing.Point(250, 15)
        Me.txtColor_id.MaxLength = 10
        Me.txtColor_id.Name = "txtColor_id"
        Me.txtColor_id.Size = New System.Drawing.Size(230, 21)
        Me.txtColor_id.TabIndex = 1
        '
        'lblColor_note
        '
        Me.lblColor_note.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColor_note.Location = New System.Drawing.Point(6, 68)
        Me.lblColor_note.Name = "lblColor_note"
        Me.lblColor_note.Size = New System.Drawing.Size(209, 19)
        Me.lblColor_note.TabIndex = 132
        Me.lblColor_note.Text = "Notes"
        '
        'lblColor_description
        '
        Me.lblColor_description.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColor_description.Location = New System.Drawing.Point(6, 42)
        Me.lblColor_description.Name = "lblColor_description"
        Me.lblColor_description.Size = New System.Drawing.Size(210, 23)
        Me.lblColor_description.TabIndex = 116
        Me.lblColor_description.Text = "Description *"
        '
        'txtColor_description
        '
        Me.txtColor_description.Location = New System.Drawing.Point(250, 41)
        Me.txtColor_description.MaxLength = 50
        Me.txtColor_description.Name = "txtColor_description"
        Me.txtColor_description.Size = New System.Drawing.Size(230, 21)
        Me.txtColor_description.TabIndex = 2
        '
        'lblColor_id
        '
        Me.lblColor_id.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColor_id.Location = New System.Drawing.Point(6, 16)
        Me.lblColor_id.Name = "lblColor_id"
        Me.lblColor_id.Size = New System.Drawing.Size(235, 19)
        Me.lblColor_id.TabIndex = 86
        Me.lblColor_id.Text = "Color ID *"
        '
        'gpbColor_head
        '
        Me.gpbColor_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbColor_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbColor_head.Controls.Add(Me.picColor)
        Me.gpbColor_head.Controls.Add(Me.lblColor_head)
        Me.gpbColor_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbColor_head.Name = "gpbColor_head"
        Me.gpbColor_head.Size = New System.Drawing.Size(1002, 35)
        Me.gpbColor_head.TabIndex = 155
        Me.gpbColor_head.TabStop = False
        '
        'picColor
        '
        Me.picColor.Image = CType(resources.GetObject("picColor.Image"), System.Drawing.Image)
        Me.picColor.Location = New System.Drawing.Point(5, 9)
        Me.picColor.Name = "picColor"
        Me.picColor.Size = New System.Drawing.Size(24, 25)
        Me.picColor.TabIndex = 150
        Me.picColor.TabStop = False
        '
        'lblColor_head
        '
        Me.lblColor_head.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColor_head.Location = New System.Drawing.Point(34, 10)
        Me.lblColor_head.Name = "lblColor_head"
        Me.lblColor_head.Size = New System.Drawing.Size(460, 20)
        Me.lblColor_head.TabIndex = 0
        Me.lblColor_head.Text = "Define Colors"
        '
        'tabpConsumption_tool_cabin
        '
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.btnCabin_update)
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.btnCabin_edit)
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.btnCabin_delete)
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.btnCabin_save)
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.btnCabin_cancel)
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.gpbCabin)
        Me.tabpConsumption_tool_cabin.Controls.Add(Me.gpbCabin_head)
        Me.tabpConsumption_tool_cabin.Location = New System.Drawing.Point(4, 22)
        Me.tabpConsumption_tool_cabin.Name = "tabpConsumption_tool_cabin"
        Me.tabpConsumption_tool_cabin.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpConsumption_tool_cabin.Size = New System.Drawing.Size(999, 637)
        Me.tabpConsumption_tool_cabin.TabIndex = 39
        Me.tabpConsumption_tool_cabin.Text = "Cabin"
        Me.tabpConsumption_tool_cabin.UseVisualStyleBackColor = True
        '
        'btnCabin_update
        '
        Me.btnCabin_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCabin_update.Location = New System.Drawing.Point(530, 609)
        Me.btnCabin_update.Name = "btnCabin_update"
        Me.btnCabin_update.Size = New System.Drawing.Size(90, 25)
        Me.btnCabin_update.TabIndex = 6
        Me.btnCabin_update.Text = "Update"
        Me.btnCabin_update.UseVisualStyleBackColor = True
        '
        'btnCabin_edit
        '
        Me.btnCabin_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCabin_edit.Location = New System.Drawing.Point(626, 609)
        Me.btnCabin_edit.Name = "btnCabin_edit"
        Me.btnCabin_edit.Size = New System.Drawing.Size(90, 25)
        Me.btnCabin_edit.TabIndex = 7
        Me.btnCabin_edit.Text = "Edit"
        Me.btnCabin_edit.UseVisualStyleBackColor = True
        '
        'btnCabin_delete
        '
        Me.btnCabin_delete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCabin_delete.Location = New System.Drawing.Point(722, 609)
        Me.btnCabin_delete.Name = "btnCabin_delete"
        Me.btnCabin_delete.Size = New System.Drawing.Size(90, 25)
        Me.btnCabin_delete.TabIndex = 8
    End Sub

End Class
