Partial Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        '
        'lblDefine_parts_partinfo_38
        '
        Me.lblDefine_parts_partinfo_38.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_38.Name = "lblDefine_parts_partinfo_38"
        Me.lblDefine_parts_partinfo_38.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_38.TabIndex = 250
        Me.lblDefine_parts_partinfo_38.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_32
        '
        Me.txtDefine_parts_partinfo_32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_32.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_32.MaxLength = 50
        Me.txtDefine_parts_partinfo_32.Name = "txtDefine_parts_partinfo_32"
        Me.txtDefine_parts_partinfo_32.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_32.TabIndex = 237
        '
        'lblDefine_parts_partinfo_37
        '
        Me.lblDefine_parts_partinfo_37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_37.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_37.Name = "lblDefine_parts_partinfo_37"
        Me.lblDefine_parts_partinfo_37.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_37.TabIndex = 248
        Me.lblDefine_parts_partinfo_37.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_31
        '
        Me.txtDefine_parts_partinfo_31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_31.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_31.MaxLength = 50
        Me.txtDefine_parts_partinfo_31.Name = "txtDefine_parts_partinfo_31"
        Me.txtDefine_parts_partinfo_31.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_31.TabIndex = 235
        '
        'tabpDefine_parts_subpage_6
        '
        Me.tabpDefine_parts_subpage_6.Controls.Add(Me.TableLayoutPanel25)
        Me.tabpDefine_parts_subpage_6.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_6.Name = "tabpDefine_parts_subpage_6"
        Me.tabpDefine_parts_subpage_6.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_6.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_6.TabIndex = 5
        Me.tabpDefine_parts_subpage_6.Text = "TabPage4"
        Me.tabpDefine_parts_subpage_6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_41, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_50, 1, 9)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_42, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_49, 1, 8)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_50, 0, 9)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_48, 1, 7)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_43, 0, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_47, 1, 6)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_44, 0, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_46, 1, 5)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_49, 0, 8)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_45, 1, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_45, 0, 4)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_44, 1, 3)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_46, 0, 5)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_43, 1, 2)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_48, 0, 7)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_42, 1, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.lblDefine_parts_partinfo_47, 0, 6)
        Me.TableLayoutPanel25.Controls.Add(Me.txtDefine_parts_partinfo_41, 1, 0)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel25.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.RowCount = 10
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(971, 337)
        Me.TableLayoutPanel25.TabIndex = 255
        '
        'lblDefine_parts_partinfo_41
        '
        Me.lblDefine_parts_partinfo_41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_41.Location = New System.Drawing.Point(3, 0)
        Me.lblDefine_parts_partinfo_41.Name = "lblDefine_parts_partinfo_41"
        Me.lblDefine_parts_partinfo_41.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_41.TabIndex = 236
        Me.lblDefine_parts_partinfo_41.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_50
        '
        Me.txtDefine_parts_partinfo_50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_50.Location = New System.Drawing.Point(391, 300)
        Me.txtDefine_parts_partinfo_50.MaxLength = 50
        Me.txtDefine_parts_partinfo_50.Name = "txtDefine_parts_partinfo_50"
        Me.txtDefine_parts_partinfo_50.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_50.TabIndex = 253
        '
        'lblDefine_parts_partinfo_42
        '
        Me.lblDefine_parts_partinfo_42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_42.Location = New System.Drawing.Point(3, 33)
        Me.lblDefine_parts_partinfo_42.Name = "lblDefine_parts_partinfo_42"
        Me.lblDefine_parts_partinfo_42.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_42.TabIndex = 238
        Me.lblDefine_parts_partinfo_42.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_49
        '
        Me.txtDefine_parts_partinfo_49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_49.Location = New System.Drawing.Point(391, 267)
        Me.txtDefine_parts_partinfo_49.MaxLength = 50
        Me.txtDefine_parts_partinfo_49.Name = "txtDefine_parts_partinfo_49"
        Me.txtDefine_parts_partinfo_49.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_49.TabIndex = 251
        '
        'lblDefine_parts_partinfo_50
        '
        Me.lblDefine_parts_partinfo_50.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_50.Location = New System.Drawing.Point(3, 297)
        Me.lblDefine_parts_partinfo_50.Name = "lblDefine_parts_partinfo_50"
        Me.lblDefine_parts_partinfo_50.Size = New System.Drawing.Size(382, 40)
        Me.lblDefine_parts_partinfo_50.TabIndex = 254
        Me.lblDefine_parts_partinfo_50.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_48
        '
        Me.txtDefine_parts_partinfo_48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_48.Location = New System.Drawing.Point(391, 234)
        Me.txtDefine_parts_partinfo_48.MaxLength = 50
        Me.txtDefine_parts_partinfo_48.Name = "txtDefine_parts_partinfo_48"
        Me.txtDefine_parts_partinfo_48.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_48.TabIndex = 249
        '
        'lblDefine_parts_partinfo_43
        '
        Me.lblDefine_parts_partinfo_43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_43.Location = New System.Drawing.Point(3, 66)
        Me.lblDefine_parts_partinfo_43.Name = "lblDefine_parts_partinfo_43"
        Me.lblDefine_parts_partinfo_43.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_43.TabIndex = 240
        Me.lblDefine_parts_partinfo_43.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_47
        '
        Me.txtDefine_parts_partinfo_47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_47.Location = New System.Drawing.Point(391, 201)
        Me.txtDefine_parts_partinfo_47.MaxLength = 50
        Me.txtDefine_parts_partinfo_47.Name = "txtDefine_parts_partinfo_47"
        Me.txtDefine_parts_partinfo_47.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_47.TabIndex = 247
        '
        'lblDefine_parts_partinfo_44
        '
        Me.lblDefine_parts_partinfo_44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_44.Location = New System.Drawing.Point(3, 99)
        Me.lblDefine_parts_partinfo_44.Name = "lblDefine_parts_partinfo_44"
        Me.lblDefine_parts_partinfo_44.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_44.TabIndex = 242
        Me.lblDefine_parts_partinfo_44.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_46
        '
        Me.txtDefine_parts_partinfo_46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_46.Location = New System.Drawing.Point(391, 168)
        Me.txtDefine_parts_partinfo_46.MaxLength = 50
        Me.txtDefine_parts_partinfo_46.Name = "txtDefine_parts_partinfo_46"
        Me.txtDefine_parts_partinfo_46.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_46.TabIndex = 245
        '
        'lblDefine_parts_partinfo_49
        '
        Me.lblDefine_parts_partinfo_49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_49.Location = New System.Drawing.Point(3, 264)
        Me.lblDefine_parts_partinfo_49.Name = "lblDefine_parts_partinfo_49"
        Me.lblDefine_parts_partinfo_49.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_49.TabIndex = 252
        Me.lblDefine_parts_partinfo_49.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_45
        '
        Me.txtDefine_parts_partinfo_45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_45.Location = New System.Drawing.Point(391, 135)
        Me.txtDefine_parts_partinfo_45.MaxLength = 50
        Me.txtDefine_parts_partinfo_45.Name = "txtDefine_parts_partinfo_45"
        Me.txtDefine_parts_partinfo_45.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_45.TabIndex = 243
        '
        'lblDefine_parts_partinfo_45
        '
        Me.lblDefine_parts_partinfo_45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_45.Location = New System.Drawing.Point(3, 132)
        Me.lblDefine_parts_partinfo_45.Name = "lblDefine_parts_partinfo_45"
        Me.lblDefine_parts_partinfo_45.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_45.TabIndex = 244
        Me.lblDefine_parts_partinfo_45.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_44
        '
        Me.txtDefine_parts_partinfo_44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_44.Location = New System.Drawing.Point(391, 102)
        Me.txtDefine_parts_partinfo_44.MaxLength = 50
        Me.txtDefine_parts_partinfo_44.Name = "txtDefine_parts_partinfo_44"
        Me.txtDefine_parts_partinfo_44.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_44.TabIndex = 241
        '
        'lblDefine_parts_partinfo_46
        '
        Me.lblDefine_parts_partinfo_46.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_46.Location = New System.Drawing.Point(3, 165)
        Me.lblDefine_parts_partinfo_46.Name = "lblDefine_parts_partinfo_46"
        Me.lblDefine_parts_partinfo_46.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_46.TabIndex = 246
        Me.lblDefine_parts_partinfo_46.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_43
        '
        Me.txtDefine_parts_partinfo_43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_43.Location = New System.Drawing.Point(391, 69)
        Me.txtDefine_parts_partinfo_43.MaxLength = 50
        Me.txtDefine_parts_partinfo_43.Name = "txtDefine_parts_partinfo_43"
        Me.txtDefine_parts_partinfo_43.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_43.TabIndex = 239
        '
        'lblDefine_parts_partinfo_48
        '
        Me.lblDefine_parts_partinfo_48.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_48.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_48.Name = "lblDefine_parts_partinfo_48"
        Me.lblDefine_parts_partinfo_48.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_48.TabIndex = 250
        Me.lblDefine_parts_partinfo_48.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_42
        '
        Me.txtDefine_parts_partinfo_42.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_42.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_42.MaxLength = 50
        Me.txtDefine_parts_partinfo_42.Name = "txtDefine_parts_partinfo_42"
        Me.txtDefine_parts_partinfo_42.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_42.TabIndex = 237
        '
        'lblDefine_parts_partinfo_47
        '
        Me.lblDefine_parts_partinfo_47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_47.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_47.Name = "lblDefine_parts_partinfo_47"
        Me.lblDefine_parts_partinfo_47.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_47.TabIndex = 248
        Me.lblDefine_parts_partinfo_47.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_41
        '
        Me.txtDefine_parts_partinfo_41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_41.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_41.MaxLength = 50
        Me.txtDefine_parts_partinfo_41.Name = "txtDefine_parts_partinfo_41"
        Me.txtDefine_parts_partinfo_41.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_41.TabIndex = 235
        '
        'tabpDefine_parts_subpage_7
        '
        Me.tabpDefine_parts_subpage_7.Controls.Add(Me.TableLayoutPanel26)
        Me.tabpDefine_parts_subpage_7.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_7.Name = "tabpDefine_parts_subpage_7"
        Me.tabpDefine_parts_subpage_7.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_7.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_7.TabIndex = 6
        Me.tabpDefine_parts_subpage_7.Text = "TabPage5"
        Me.tabpDefine_parts_subpage_7.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_51, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_60, 1, 9)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_52, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_59, 1, 8)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_60, 0, 9)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_58, 1, 7)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_53, 0, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_57, 1, 6)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_54, 0, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_56, 1, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_59, 0, 8)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_55, 1, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_55, 0, 4)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_54, 1, 3)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_56, 0, 5)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_53, 1, 2)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_58, 0, 7)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_52, 1, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.lblDefine_parts_partinfo_57, 0, 6)
        Me.TableLayoutPanel26.Controls.Add(Me.txtDefine_parts_partinfo_51, 1, 0)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel26.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.RowCount = 10
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(971, 337)
        Me.TableLayoutPanel26.TabIndex = 255
        '
        'lblDefine_parts_partinfo_51
        '
        Me.lblDefine_parts_partinfo_51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_51.Location = New System.Drawing.Point(3, 0)
        Me.lblDefine_parts_partinfo_51.Name = "lblDefine_parts_partinfo_51"
        Me.lblDefine_parts_partinfo_51.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_51.TabIndex = 236
        Me.lblDefine_parts_partinfo_51.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_60
        '
        Me.txtDefine_parts_partinfo_60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_60.Location = New System.Drawing.Point(391, 300)
        Me.txtDefine_parts_partinfo_60.MaxLength = 50
        Me.txtDefine_parts_partinfo_60.Name = "txtDefine_parts_partinfo_60"
        Me.txtDefine_parts_partinfo_60.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_60.TabIndex = 253
        '
        'lblDefine_parts_partinfo_52
        '
        Me.lblDefine_parts_partinfo_52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_52.Location = New System.Drawing.Point(3, 33)
        Me.lblDefine_parts_partinfo_52.Name = "lblDefine_parts_partinfo_52"
        Me.lblDefine_parts_partinfo_52.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_52.TabIndex = 238
        Me.lblDefine_parts_partinfo_52.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_59
        '
        Me.txtDefine_parts_partinfo_59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_59.Location = New System.Drawing.Point(391, 267)
        Me.txtDefine_parts_partinfo_59.MaxLength = 50
        Me.txtDefine_parts_partinfo_59.Name = "txtDefine_parts_partinfo_59"
        Me.txtDefine_parts_partinfo_59.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_59.TabIndex = 251
        '
        'lblDefine_parts_partinfo_60
        '
        Me.lblDefine_parts_partinfo_60.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_60.Location = New System.Drawing.Point(3, 297)
        Me.lblDefine_parts_partinfo_60.Name = "lblDefine_parts_partinfo_60"
        Me.lblDefine_parts_partinfo_60.Size = New System.Drawing.Size(382, 40)
        Me.lblDefine_parts_partinfo_60.TabIndex = 254
        Me.lblDefine_parts_partinfo_60.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_58
        '
        Me.txtDefine_parts_partinfo_58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_58.Location = New System.Drawing.Point(391, 234)
        Me.txtDefine_parts_partinfo_58.MaxLength = 50
        Me.txtDefine_parts_partinfo_58.Name = "txtDefine_parts_partinfo_58"
        Me.txtDefine_parts_partinfo_58.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_58.TabIndex = 249
        '
        'lblDefine_parts_partinfo_53
        '
        Me.lblDefine_parts_partinfo_53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_53.Location = New System.Drawing.Point(3, 66)
        Me.lblDefine_parts_partinfo_53.Name = "lblDefine_parts_partinfo_53"
        Me.lblDefine_parts_partinfo_53.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_53.TabIndex = 240
        Me.lblDefine_parts_partinfo_53.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_57
        '
        Me.txtDefine_parts_partinfo_57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_57.Location = New System.Drawing.Point(391, 201)
        Me.txtDefine_parts_partinfo_57.MaxLength = 50
        Me.txtDefine_parts_partinfo_57.Name = "txtDefine_parts_partinfo_57"
        Me.txtDefine_parts_partinfo_57.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_57.TabIndex = 247
        '
        'lblDefine_parts_partinfo_54
        '
        Me.lblDefine_parts_partinfo_54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_54.Location = New System.Drawing.Point(3, 99)
        Me.lblDefine_parts_partinfo_54.Name = "lblDefine_parts_partinfo_54"
        Me.lblDefine_parts_partinfo_54.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_54.TabIndex = 242
        Me.lblDefine_parts_partinfo_54.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_56
        '
        Me.txtDefine_parts_partinfo_56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_56.Location = New System.Drawing.Point(391, 168)
        Me.txtDefine_parts_partinfo_56.MaxLength = 50
        Me.txtDefine_parts_partinfo_56.Name = "txtDefine_parts_partinfo_56"
        Me.txtDefine_parts_partinfo_56.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_56.TabIndex = 245
        '
        'lblDefine_parts_partinfo_59
        '
        Me.lblDefine_parts_partinfo_59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_59.Location = New System.Drawing.Point(3, 264)
        Me.lblDefine_parts_partinfo_59.Name = "lblDefine_parts_partinfo_59"
        Me.lblDefine_parts_partinfo_59.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_59.TabIndex = 252
        Me.lblDefine_parts_partinfo_59.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_55
        '
        Me.txtDefine_parts_partinfo_55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_55.Location = New System.Drawing.Point(391, 135)
        Me.txtDefine_parts_partinfo_55.MaxLength = 50
        Me.txtDefine_parts_partinfo_55.Name = "txtDefine_parts_partinfo_55"
        Me.txtDefine_parts_partinfo_55.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_55.TabIndex = 243
        '
        'lblDefine_parts_partinfo_55
        '
        Me.lblDefine_parts_partinfo_55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_55.Location = New System.Drawing.Point(3, 132)
        Me.lblDefine_parts_partinfo_55.Name = "lblDefine_parts_partinfo_55"
        Me.lblDefine_parts_partinfo_55.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_55.TabIndex = 244
        Me.lblDefine_parts_partinfo_55.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_54
        '
        Me.txtDefine_parts_partinfo_54.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_54.Location = New System.Drawing.Point(391, 102)
        Me.txtDefine_parts_partinfo_54.MaxLength = 50
        Me.txtDefine_parts_partinfo_54.Name = "txtDefine_parts_partinfo_54"
        Me.txtDefine_parts_partinfo_54.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_54.TabIndex = 241
        '
        'lblDefine_parts_partinfo_56
        '
        Me.lblDefine_parts_partinfo_56.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_56.Location = New System.Drawing.Point(3, 165)
        Me.lblDefine_parts_partinfo_56.Name = "lblDefine_parts_partinfo_56"
        Me.lblDefine_parts_partinfo_56.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_56.TabIndex = 246
        Me.lblDefine_parts_partinfo_56.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_53
        '
        Me.txtDefine_parts_partinfo_53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_53.Location = New System.Drawing.Point(391, 69)
        Me.txtDefine_parts_partinfo_53.MaxLength = 50
        Me.txtDefine_parts_partinfo_53.Name = "txtDefine_parts_partinfo_53"
        Me.txtDefine_parts_partinfo_53.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_53.TabIndex = 239
        '
        'lblDefine_parts_partinfo_58
        '
        Me.lblDefine_parts_partinfo_58.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_58.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_58.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_58.Name = "lblDefine_parts_partinfo_58"
        Me.lblDefine_parts_partinfo_58.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_58.TabIndex = 250
        Me.lblDefine_parts_partinfo_58.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_52
        '
        Me.txtDefine_parts_partinfo_52.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_52.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_52.MaxLength = 50
        Me.txtDefine_parts_partinfo_52.Name = "txtDefine_parts_partinfo_52"
        Me.txtDefine_parts_partinfo_52.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_52.TabIndex = 237
        '
        'lblDefine_parts_partinfo_57
        '
        Me.lblDefine_parts_partinfo_57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_57.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_57.Name = "lblDefine_parts_partinfo_57"
        Me.lblDefine_parts_partinfo_57.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_57.TabIndex = 248
        Me.lblDefine_parts_partinfo_57.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_51
        '
        Me.txtDefine_parts_partinfo_51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_51.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_51.MaxLength = 50
        Me.txtDefine_parts_partinfo_51.Name = "txtDefine_parts_partinfo_51"
        Me.txtDefine_parts_partinfo_51.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_51.TabIndex = 235
        '
        'tabpDefine_parts_subpage_8
        '
        Me.tabpDefine_parts_subpage_8.Controls.Add(Me.TableLayoutPanel27)
        Me.tabpDefine_parts_subpage_8.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_8.Name = "tabpDefine_parts_subpage_8"
        Me.tabpDefine_parts_subpage_8.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_8.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_8.TabIndex = 7
        Me.tabpDefine_parts_subpage_8.Text = "TabPage6"
        Me.tabpDefine_parts_subpage_8.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel27
        '
        Me.TableLayoutPanel27.ColumnCount = 2
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel27.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_61, 0, 0)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_70, 1, 9)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_62, 0, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_69, 1, 8)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_70, 0, 9)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_68, 1, 7)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_63, 0, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_67, 1, 6)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_64, 0, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_66, 1, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_69, 0, 8)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_65, 1, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_65, 0, 4)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_64, 1, 3)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_66, 0, 5)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_63, 1, 2)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_68, 0, 7)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_62, 1, 1)
        Me.TableLayoutPanel27.Controls.Add(Me.lblDefine_parts_partinfo_67, 0, 6)
        Me.TableLayoutPanel27.Controls.Add(Me.txtDefine_parts_partinfo_61, 1, 0)
        Me.TableLayoutPanel27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel27.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel27.Name = "TableLayoutPanel27"
        Me.TableLayoutPanel27.RowCount = 10
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel27.Size = New System.Drawing.Size(971, 337)
        Me.TableLayoutPanel27.TabIndex = 255
        '
        'lblDefine_parts_partinfo_61
        '
        Me.lblDefine_parts_partinfo_61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_61.Location = New System.Drawing.Point(3, 0)
        Me.lblDefine_parts_partinfo_61.Name = "lblDefine_parts_partinfo_61"
        Me.lblDefine_parts_partinfo_61.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_61.TabIndex = 236
        Me.lblDefine_parts_partinfo_61.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_70
        '
        Me.txtDefine_parts_partinfo_70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_70.Location = New System.Drawing.Point(391, 300)
        Me.txtDefine_parts_partinfo_70.MaxLength = 50
        Me.txtDefine_parts_partinfo_70.Name = "txtDefine_parts_partinfo_70"
        Me.txtDefine_parts_partinfo_70.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_70.TabIndex = 253
        '
        'lblDefine_parts_partinfo_62
        '
        Me.lblDefine_parts_partinfo_62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_62.Location = New System.Drawing.Point(3, 33)
        Me.lblDefine_parts_partinfo_62.Name = "lblDefine_parts_partinfo_62"
        Me.lblDefine_parts_partinfo_62.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_62.TabIndex = 238
        Me.lblDefine_parts_partinfo_62.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_69
        '
        Me.txtDefine_parts_partinfo_69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_69.Location = New System.Drawing.Point(391, 267)
        Me.txtDefine_parts_partinfo_69.MaxLength = 50
        Me.txtDefine_parts_partinfo_69.Name = "txtDefine_parts_partinfo_69"
        Me.txtDefine_parts_partinfo_69.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_69.TabIndex = 251
        '
        'lblDefine_parts_partinfo_70
        '
        Me.lblDefine_parts_partinfo_70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_70.Location = New System.Drawing.Point(3, 297)
        Me.lblDefine_parts_partinfo_70.Name = "lblDefine_parts_partinfo_70"
        Me.lblDefine_parts_partinfo_70.Size = New System.Drawing.Size(382, 40)
        Me.lblDefine_parts_partinfo_70.TabIndex = 254
        Me.lblDefine_parts_partinfo_70.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_68
        '
        Me.txtDefine_parts_partinfo_68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_68.Location = New System.Drawing.Point(391, 234)
        Me.txtDefine_parts_partinfo_68.MaxLength = 50
        Me.txtDefine_parts_partinfo_68.Name = "txtDefine_parts_partinfo_68"
        Me.txtDefine_parts_partinfo_68.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_68.TabIndex = 249
        '
        'lblDefine_parts_partinfo_63
        '
        Me.lblDefine_parts_partinfo_63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_63.Location = New System.Drawing.Point(3, 66)
        Me.lblDefine_parts_partinfo_63.Name = "lblDefine_parts_partinfo_63"
        Me.lblDefine_parts_partinfo_63.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_63.TabIndex = 240
        Me.lblDefine_parts_partinfo_63.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_67
        '
        Me.txtDefine_parts_partinfo_67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_67.Location = New System.Drawing.Point(391, 201)
        Me.txtDefine_parts_partinfo_67.MaxLength = 50
        Me.txtDefine_parts_partinfo_67.Name = "txtDefine_parts_partinfo_67"
        Me.txtDefine_parts_partinfo_67.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_67.TabIndex = 247
        '
        'lblDefine_parts_partinfo_64
        '
        Me.lblDefine_parts_partinfo_64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_64.Location = New System.Drawing.Point(3, 99)
        Me.lblDefine_parts_partinfo_64.Name = "lblDefine_parts_partinfo_64"
        Me.lblDefine_parts_partinfo_64.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_64.TabIndex = 242
        Me.lblDefine_parts_partinfo_64.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_66
        '
        Me.txtDefine_parts_partinfo_66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_66.Location = New System.Drawing.Point(391, 168)
        Me.txtDefine_parts_partinfo_66.MaxLength = 50
        Me.txtDefine_parts_partinfo_66.Name = "txtDefine_parts_partinfo_66"
        Me.txtDefine_parts_partinfo_66.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_66.TabIndex = 245
        '
        'lblDefine_parts_partinfo_69
        '
        Me.lblDefine_parts_partinfo_69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_69.Location = New System.Drawing.Point(3, 264)
        Me.lblDefine_parts_partinfo_69.Name = "lblDefine_parts_partinfo_69"
        Me.lblDefine_parts_partinfo_69.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_69.TabIndex = 252
        Me.lblDefine_parts_partinfo_69.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_65
        '
        Me.txtDefine_parts_partinfo_65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_65.Location = New System.Drawing.Point(391, 135)
        Me.txtDefine_parts_partinfo_65.MaxLength = 50
        Me.txtDefine_parts_partinfo_65.Name = "txtDefine_parts_partinfo_65"
        Me.txtDefine_parts_partinfo_65.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_65.TabIndex = 243
        '
        'lblDefine_parts_partinfo_65
        '
        Me.lblDefine_parts_partinfo_65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_65.Location = New System.Drawing.Point(3, 132)
        Me.lblDefine_parts_partinfo_65.Name = "lblDefine_parts_partinfo_65"
        Me.lblDefine_parts_partinfo_65.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_65.TabIndex = 244
        Me.lblDefine_parts_partinfo_65.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_64
        '
        Me.txtDefine_parts_partinfo_64.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_64.Location = New System.Drawing.Point(391, 102)
        Me.txtDefine_parts_partinfo_64.MaxLength = 50
        Me.txtDefine_parts_partinfo_64.Name = "txtDefine_parts_partinfo_64"
        Me.txtDefine_parts_partinfo_64.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_64.TabIndex = 241
        '
        'lblDefine_parts_partinfo_66
        '
        Me.lblDefine_parts_partinfo_66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_66.Location = New System.Drawing.Point(3, 165)
        Me.lblDefine_parts_partinfo_66.Name = "lblDefine_parts_partinfo_66"
        Me.lblDefine_parts_partinfo_66.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_66.TabIndex = 246
        Me.lblDefine_parts_partinfo_66.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_63
        '
        Me.txtDefine_parts_partinfo_63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_63.Location = New System.Drawing.Point(391, 69)
        Me.txtDefine_parts_partinfo_63.MaxLength = 50
        Me.txtDefine_parts_partinfo_63.Name = "txtDefine_parts_partinfo_63"
        Me.txtDefine_parts_partinfo_63.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_63.TabIndex = 239
        '
        'lblDefine_parts_partinfo_68
        '
        Me.lblDefine_parts_partinfo_68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_68.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_68.Name = "lblDefine_parts_partinfo_68"
        Me.lblDefine_parts_partinfo_68.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_68.TabIndex = 250
        Me.lblDefine_parts_partinfo_68.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_62
        '
        Me.txtDefine_parts_partinfo_62.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_62.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_62.MaxLength = 50
        Me.txtDefine_parts_partinfo_62.Name = "txtDefine_parts_partinfo_62"
        Me.txtDefine_parts_partinfo_62.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_62.TabIndex = 237
        '
        'lblDefine_parts_partinfo_67
        '
        Me.lblDefine_parts_partinfo_67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_67.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_67.Name = "lblDefine_parts_partinfo_67"
        Me.lblDefine_parts_partinfo_67.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_67.TabIndex = 248
        Me.lblDefine_parts_partinfo_67.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_61
        '
        Me.txtDefine_parts_partinfo_61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_61.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_61.MaxLength = 50
        Me.txtDefine_parts_partinfo_61.Name = "txtDefine_parts_partinfo_61"
        Me.txtDefine_parts_partinfo_61.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_61.TabIndex = 235
        '
        'tabpDefine_parts_subpage_9
        '
        Me.tabpDefine_parts_subpage_9.Controls.Add(Me.TableLayoutPanel28)
        Me.tabpDefine_parts_subpage_9.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_9.Name = "tabpDefine_parts_subpage_9"
        Me.tabpDefine_parts_subpage_9.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpDefine_parts_subpage_9.Size = New System.Drawing.Size(977, 343)
        Me.tabpDefine_parts_subpage_9.TabIndex = 8
        Me.tabpDefine_parts_subpage_9.Text = "TabPage7"
        Me.tabpDefine_parts_subpage_9.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel28
        '
        Me.TableLayoutPanel28.ColumnCount = 2
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel28.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_71, 0, 0)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_80, 1, 9)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_72, 0, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_79, 1, 8)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_80, 0, 9)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_78, 1, 7)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_73, 0, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_77, 1, 6)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_74, 0, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_76, 1, 5)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_79, 0, 8)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_75, 1, 4)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_75, 0, 4)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_74, 1, 3)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_76, 0, 5)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_73, 1, 2)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_78, 0, 7)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_72, 1, 1)
        Me.TableLayoutPanel28.Controls.Add(Me.lblDefine_parts_partinfo_77, 0, 6)
        Me.TableLayoutPanel28.Controls.Add(Me.txtDefine_parts_partinfo_71, 1, 0)
        Me.TableLayoutPanel28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel28.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel28.Name = "TableLayoutPanel28"
        Me.TableLayoutPanel28.RowCount = 10
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel28.Size = New System.Drawing.Size(971, 337)
        Me.TableLayoutPanel28.TabIndex = 255
        '
        'lblDefine_parts_partinfo_71
        '
        Me.lblDefine_parts_partinfo_71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_71.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_71.Location = New System.Drawing.Point(3, 0)
        Me.lblDefine_parts_partinfo_71.Name = "lblDefine_parts_partinfo_71"
        Me.lblDefine_parts_partinfo_71.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_71.TabIndex = 236
        Me.lblDefine_parts_partinfo_71.Text = "Partinfo 11"
        '
        'txtDefine_parts_partinfo_80
        '
        Me.txtDefine_parts_partinfo_80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_80.Location = New System.Drawing.Point(391, 300)
        Me.txtDefine_parts_partinfo_80.MaxLength = 50
        Me.txtDefine_parts_partinfo_80.Name = "txtDefine_parts_partinfo_80"
        Me.txtDefine_parts_partinfo_80.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_80.TabIndex = 253
        '
        'lblDefine_parts_partinfo_72
        '
        Me.lblDefine_parts_partinfo_72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_72.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_72.Location = New System.Drawing.Point(3, 33)
        Me.lblDefine_parts_partinfo_72.Name = "lblDefine_parts_partinfo_72"
        Me.lblDefine_parts_partinfo_72.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_72.TabIndex = 238
        Me.lblDefine_parts_partinfo_72.Text = "Partinfo 2"
        '
        'txtDefine_parts_partinfo_79
        '
        Me.txtDefine_parts_partinfo_79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_79.Location = New System.Drawing.Point(391, 267)
        Me.txtDefine_parts_partinfo_79.MaxLength = 50
        Me.txtDefine_parts_partinfo_79.Name = "txtDefine_parts_partinfo_79"
        Me.txtDefine_parts_partinfo_79.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_79.TabIndex = 251
        '
        'lblDefine_parts_partinfo_80
        '
        Me.lblDefine_parts_partinfo_80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_80.Location = New System.Drawing.Point(3, 297)
        Me.lblDefine_parts_partinfo_80.Name = "lblDefine_parts_partinfo_80"
        Me.lblDefine_parts_partinfo_80.Size = New System.Drawing.Size(382, 40)
        Me.lblDefine_parts_partinfo_80.TabIndex = 254
        Me.lblDefine_parts_partinfo_80.Text = "Partinfo 10"
        '
        'txtDefine_parts_partinfo_78
        '
        Me.txtDefine_parts_partinfo_78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_78.Location = New System.Drawing.Point(391, 234)
        Me.txtDefine_parts_partinfo_78.MaxLength = 50
        Me.txtDefine_parts_partinfo_78.Name = "txtDefine_parts_partinfo_78"
        Me.txtDefine_parts_partinfo_78.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_78.TabIndex = 249
        '
        'lblDefine_parts_partinfo_73
        '
        Me.lblDefine_parts_partinfo_73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_73.Location = New System.Drawing.Point(3, 66)
        Me.lblDefine_parts_partinfo_73.Name = "lblDefine_parts_partinfo_73"
        Me.lblDefine_parts_partinfo_73.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_73.TabIndex = 240
        Me.lblDefine_parts_partinfo_73.Text = "Partinfo 3"
        '
        'txtDefine_parts_partinfo_77
        '
        Me.txtDefine_parts_partinfo_77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_77.Location = New System.Drawing.Point(391, 201)
        Me.txtDefine_parts_partinfo_77.MaxLength = 50
        Me.txtDefine_parts_partinfo_77.Name = "txtDefine_parts_partinfo_77"
        Me.txtDefine_parts_partinfo_77.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_77.TabIndex = 247
        '
        'lblDefine_parts_partinfo_74
        '
        Me.lblDefine_parts_partinfo_74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_74.Location = New System.Drawing.Point(3, 99)
        Me.lblDefine_parts_partinfo_74.Name = "lblDefine_parts_partinfo_74"
        Me.lblDefine_parts_partinfo_74.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_74.TabIndex = 242
        Me.lblDefine_parts_partinfo_74.Text = "Partinfo 4"
        '
        'txtDefine_parts_partinfo_76
        '
        Me.txtDefine_parts_partinfo_76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_76.Location = New System.Drawing.Point(391, 168)
        Me.txtDefine_parts_partinfo_76.MaxLength = 50
        Me.txtDefine_parts_partinfo_76.Name = "txtDefine_parts_partinfo_76"
        Me.txtDefine_parts_partinfo_76.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_76.TabIndex = 245
        '
        'lblDefine_parts_partinfo_79
        '
        Me.lblDefine_parts_partinfo_79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_79.Location = New System.Drawing.Point(3, 264)
        Me.lblDefine_parts_partinfo_79.Name = "lblDefine_parts_partinfo_79"
        Me.lblDefine_parts_partinfo_79.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_79.TabIndex = 252
        Me.lblDefine_parts_partinfo_79.Text = "Partinfo 9"
        '
        'txtDefine_parts_partinfo_75
        '
        Me.txtDefine_parts_partinfo_75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_75.Location = New System.Drawing.Point(391, 135)
        Me.txtDefine_parts_partinfo_75.MaxLength = 50
        Me.txtDefine_parts_partinfo_75.Name = "txtDefine_parts_partinfo_75"
        Me.txtDefine_parts_partinfo_75.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_75.TabIndex = 243
        '
        'lblDefine_parts_partinfo_75
        '
        Me.lblDefine_parts_partinfo_75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_75.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_75.Location = New System.Drawing.Point(3, 132)
        Me.lblDefine_parts_partinfo_75.Name = "lblDefine_parts_partinfo_75"
        Me.lblDefine_parts_partinfo_75.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_75.TabIndex = 244
        Me.lblDefine_parts_partinfo_75.Text = "Partinfo 5"
        '
        'txtDefine_parts_partinfo_74
        '
        Me.txtDefine_parts_partinfo_74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_74.Location = New System.Drawing.Point(391, 102)
        Me.txtDefine_parts_partinfo_74.MaxLength = 50
        Me.txtDefine_parts_partinfo_74.Name = "txtDefine_parts_partinfo_74"
        Me.txtDefine_parts_partinfo_74.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_74.TabIndex = 241
        '
        'lblDefine_parts_partinfo_76
        '
        Me.lblDefine_parts_partinfo_76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_76.Location = New System.Drawing.Point(3, 165)
        Me.lblDefine_parts_partinfo_76.Name = "lblDefine_parts_partinfo_76"
        Me.lblDefine_parts_partinfo_76.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_76.TabIndex = 246
        Me.lblDefine_parts_partinfo_76.Text = "Partinfo 6"
        '
        'txtDefine_parts_partinfo_73
        '
        Me.txtDefine_parts_partinfo_73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_73.Location = New System.Drawing.Point(391, 69)
        Me.txtDefine_parts_partinfo_73.MaxLength = 50
        Me.txtDefine_parts_partinfo_73.Name = "txtDefine_parts_partinfo_73"
        Me.txtDefine_parts_partinfo_73.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_73.TabIndex = 239
        '
        'lblDefine_parts_partinfo_78
        '
        Me.lblDefine_parts_partinfo_78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_78.Location = New System.Drawing.Point(3, 231)
        Me.lblDefine_parts_partinfo_78.Name = "lblDefine_parts_partinfo_78"
        Me.lblDefine_parts_partinfo_78.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_78.TabIndex = 250
        Me.lblDefine_parts_partinfo_78.Text = "Partinfo 8"
        '
        'txtDefine_parts_partinfo_72
        '
        Me.txtDefine_parts_partinfo_72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_72.Location = New System.Drawing.Point(391, 36)
        Me.txtDefine_parts_partinfo_72.MaxLength = 50
        Me.txtDefine_parts_partinfo_72.Name = "txtDefine_parts_partinfo_72"
        Me.txtDefine_parts_partinfo_72.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_72.TabIndex = 237
        '
        'lblDefine_parts_partinfo_77
        '
        Me.lblDefine_parts_partinfo_77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDefine_parts_partinfo_77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefine_parts_partinfo_77.Location = New System.Drawing.Point(3, 198)
        Me.lblDefine_parts_partinfo_77.Name = "lblDefine_parts_partinfo_77"
        Me.lblDefine_parts_partinfo_77.Size = New System.Drawing.Size(382, 33)
        Me.lblDefine_parts_partinfo_77.TabIndex = 248
        Me.lblDefine_parts_partinfo_77.Text = "Partinfo 7"
        '
        'txtDefine_parts_partinfo_71
        '
        Me.txtDefine_parts_partinfo_71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDefine_parts_partinfo_71.Location = New System.Drawing.Point(391, 3)
        Me.txtDefine_parts_partinfo_71.MaxLength = 50
        Me.txtDefine_parts_partinfo_71.Name = "txtDefine_parts_partinfo_71"
        Me.txtDefine_parts_partinfo_71.Size = New System.Drawing.Size(577, 21)
        Me.txtDefine_parts_partinfo_71.TabIndex = 235
        '
        'tabpDefine_parts_subpage_10
        '
        Me.tabpDefine_parts_subpage_10.Controls.Add(Me.TableLayoutPanel29)
        Me.tabpDefine_parts_subpage_10.Location = New System.Drawing.Point(4, 22)
        Me.tabpDefine_parts_subpage_10.Name = "tabpDefine_parts_subpage_10"
    End Sub

End Class
