<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearch_order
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch_order))
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.gpbSearch_order_header = New System.Windows.Forms.GroupBox()
        Me.lblSearch_order_header = New System.Windows.Forms.Label()
        Me.dgvSearch_results = New System.Windows.Forms.DataGridView()
        Me.btnKey_1 = New System.Windows.Forms.Button()
        Me.btnSearch_order_manually = New System.Windows.Forms.Button()
        Me.txtSearch_order_search_text = New System.Windows.Forms.TextBox()
        Me.btnKey_d = New System.Windows.Forms.Button()
        Me.btnKey_s = New System.Windows.Forms.Button()
        Me.btnKey_q = New System.Windows.Forms.Button()
        Me.btnKey_b = New System.Windows.Forms.Button()
        Me.btnKey_f = New System.Windows.Forms.Button()
        Me.btnKey_n = New System.Windows.Forms.Button()
        Me.btnKey_a = New System.Windows.Forms.Button()
        Me.btnKey_w = New System.Windows.Forms.Button()
        Me.btnKey_delete = New System.Windows.Forms.Button()
        Me.btnKey_plus = New System.Windows.Forms.Button()
        Me.btnKey_g = New System.Windows.Forms.Button()
        Me.btnKey_v = New System.Windows.Forms.Button()
        Me.btnKey_2 = New System.Windows.Forms.Button()
        Me.btnKey_m = New System.Windows.Forms.Button()
        Me.btnKey_aa = New System.Windows.Forms.Button()
        Me.btnKey_e = New System.Windows.Forms.Button()
        Me.btnKey_0 = New System.Windows.Forms.Button()
        Me.btnKey_h = New System.Windows.Forms.Button()
        Me.btnKey_c = New System.Windows.Forms.Button()
        Me.btnKey_3 = New System.Windows.Forms.Button()
        Me.btnKey_comma = New System.Windows.Forms.Button()
        Me.btnKey_p = New System.Windows.Forms.Button()
        Me.btnKey_r = New System.Windows.Forms.Button()
        Me.btnKey_9 = New System.Windows.Forms.Button()
        Me.btnKey_j = New System.Windows.Forms.Button()
        Me.btnKey_x = New System.Windows.Forms.Button()
        Me.btnKey_4 = New System.Windows.Forms.Button()
        Me.btnKey_dot = New System.Windows.Forms.Button()
        Me.btnKey_o = New System.Windows.Forms.Button()
        Me.btnKey_t = New System.Windows.Forms.Button()
        Me.btnKey_dash = New System.Windows.Forms.Button()
        Me.btnKey_8 = New System.Windows.Forms.Button()
        Me.btnKey_k = New System.Windows.Forms.Button()
        Me.btnKey_z = New System.Windows.Forms.Button()
        Me.btnKey_5 = New System.Windows.Forms.Button()
        Me.btnKey_space = New System.Windows.Forms.Button()
        Me.btnKey_i = New System.Windows.Forms.Button()
        Me.btnKey_y = New System.Windows.Forms.Button()
        Me.btnKey_shift = New System.Windows.Forms.Button()
        Me.btnKey_7 = New System.Windows.Forms.Button()
        Me.btnKey_l = New System.Windows.Forms.Button()
        Me.btnKey_oe = New System.Windows.Forms.Button()
        Me.btnKey_6 = New System.Windows.Forms.Button()
        Me.btnKey_ae = New System.Windows.Forms.Button()
        Me.btnKey_u = New System.Windows.Forms.Button()
        Me.btnSearch_order_show_all = New System.Windows.Forms.Button()
        Me.btnSearch_order_cancel = New System.Windows.Forms.Button()
        Me.btnSearch_order_select = New System.Windows.Forms.Button()
        Me.dgvSelected_orders = New System.Windows.Forms.DataGridView()
        Me.btnSearch_order_start = New System.Windows.Forms.Button()
        Me.btnSearch_order_remove_row = New System.Windows.Forms.Button()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch_order_header.SuspendLayout()
        CType(Me.dgvSearch_results, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSelected_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(0, 0)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(1007, 35)
        Me.picTop.TabIndex = 128
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.BackColor = System.Drawing.Color.Transparent
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.InitialImage = CType(resources.GetObject("picLogga.InitialImage"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(859, 0)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(148, 35)
        Me.picLogga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picLogga.TabIndex = 129
        Me.picLogga.TabStop = False
        '
        'gpbSearch_order_header
        '
        Me.gpbSearch_order_header.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbSearch_order_header.Controls.Add(Me.lblSearch_order_header)
        Me.gpbSearch_order_header.Location = New System.Drawing.Point(12, 41)
        Me.gpbSearch_order_header.Name = "gpbSearch_order_header"
        Me.gpbSearch_order_header.Size = New System.Drawing.Size(984, 52)
        Me.gpbSearch_order_header.TabIndex = 176
        Me.gpbSearch_order_header.TabStop = False
        '
        'lblSearch_order_header
        '
        Me.lblSearch_order_header.AutoSize = True
        Me.lblSearch_order_header.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblSearch_order_header.Location = New System.Drawing.Point(6, 16)
        Me.lblSearch_order_header.Name = "lblSearch_order_header"
        Me.lblSearch_order_header.Size = New System.Drawing.Size(272, 24)
        Me.lblSearch_order_header.TabIndex = 0
        Me.lblSearch_order_header.Text = "lblKeyboard_search_header"
        '
        'dgvSearch_results
        '
        Me.dgvSearch_results.AllowUserToAddRows = False
        Me.dgvSearch_results.AllowUserToDeleteRows = False
        Me.dgvSearch_results.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSearch_results.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvSearch_results.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvSearch_results.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSearch_results.ColumnHeadersVisible = False
        Me.dgvSearch_results.Location = New System.Drawing.Point(12, 99)
        Me.dgvSearch_results.MultiSelect = False
        Me.dgvSearch_results.Name = "dgvSearch_results"
        Me.dgvSearch_results.ReadOnly = True
        Me.dgvSearch_results.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSearch_results.Size = New System.Drawing.Size(849, 139)
        Me.dgvSearch_results.TabIndex = 177
        '
        'btnKey_1
        '
        Me.btnKey_1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_1.Location = New System.Drawing.Point(84, 299)
        Me.btnKey_1.Name = "btnKey_1"
        Me.btnKey_1.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_1.TabIndex = 179
        Me.btnKey_1.Text = "1"
        Me.btnKey_1.UseVisualStyleBackColor = True
        '
        'btnSearch_order_manually
        '
        Me.btnSearch_order_manually.AllowDrop = True
        Me.btnSearch_order_manually.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSearch_order_manually.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_order_manually.Location = New System.Drawing.Point(630, 253)
        Me.btnSearch_order_manually.Name = "btnSearch_order_manually"
        Me.btnSearch_order_manually.Size = New System.Drawing.Size(120, 39)
        Me.btnSearch_order_manually.TabIndex = 225
        Me.btnSearch_order_manually.Text = "Sök"
        Me.btnSearch_order_manually.UseVisualStyleBackColor = True
        '
        'txtSearch_order_search_text
        '
        Me.txtSearch_order_search_text.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtSearch_order_search_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSearch_order_search_text.Location = New System.Drawing.Point(372, 263)
        Me.txtSearch_order_search_text.Name = "txtSearch_order_search_text"
        Me.txtSearch_order_search_text.Size = New System.Drawing.Size(252, 29)
        Me.txtSearch_order_search_text.TabIndex = 178
        '
        'btnKey_d
        '
        Me.btnKey_d.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_d.Location = New System.Drawing.Point(252, 411)
        Me.btnKey_d.Name = "btnKey_d"
        Me.btnKey_d.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_d.TabIndex = 203
        Me.btnKey_d.Text = "D"
        Me.btnKey_d.UseVisualStyleBackColor = True
        '
        'btnKey_s
        '
        Me.btnKey_s.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_s.Location = New System.Drawing.Point(196, 411)
        Me.btnKey_s.Name = "btnKey_s"
        Me.btnKey_s.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_s.TabIndex = 202
        Me.btnKey_s.Text = "S"
        Me.btnKey_s.UseVisualStyleBackColor = True
        '
        'btnKey_q
        '
        Me.btnKey_q.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_q.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_q.Location = New System.Drawing.Point(116, 355)
        Me.btnKey_q.Name = "btnKey_q"
        Me.btnKey_q.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_q.TabIndex = 190
        Me.btnKey_q.Text = "Q"
        Me.btnKey_q.UseVisualStyleBackColor = True
        '
        'btnKey_b
        '
        Me.btnKey_b.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_b.Location = New System.Drawing.Point(396, 467)
        Me.btnKey_b.Name = "btnKey_b"
        Me.btnKey_b.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_b.TabIndex = 215
        Me.btnKey_b.Text = "B"
        Me.btnKey_b.UseVisualStyleBackColor = True
        '
        'btnKey_f
        '
        Me.btnKey_f.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_f.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_f.Location = New System.Drawing.Point(308, 411)
        Me.btnKey_f.Name = "btnKey_f"
        Me.btnKey_f.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_f.TabIndex = 204
        Me.btnKey_f.Text = "F"
        Me.btnKey_f.UseVisualStyleBackColor = True
        '
        'btnKey_n
        '
        Me.btnKey_n.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_n.Location = New System.Drawing.Point(452, 467)
        Me.btnKey_n.Name = "btnKey_n"
        Me.btnKey_n.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_n.TabIndex = 216
        Me.btnKey_n.Text = "N"
        Me.btnKey_n.UseVisualStyleBackColor = True
        '
        'btnKey_a
        '
        Me.btnKey_a.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_a.Location = New System.Drawing.Point(140, 411)
        Me.btnKey_a.Name = "btnKey_a"
        Me.btnKey_a.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_a.TabIndex = 201
        Me.btnKey_a.Text = "A"
        Me.btnKey_a.UseVisualStyleBackColor = True
        '
        'btnKey_w
        '
        Me.btnKey_w.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_w.Location = New System.Drawing.Point(172, 355)
        Me.btnKey_w.Name = "btnKey_w"
        Me.btnKey_w.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_w.TabIndex = 191
        Me.btnKey_w.Text = "W"
        Me.btnKey_w.UseVisualStyleBackColor = True
        '
        'btnKey_delete
        '
        Me.btnKey_delete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_delete.AutoEllipsis = True
        Me.btnKey_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_delete.Location = New System.Drawing.Point(700, 299)
        Me.btnKey_delete.Name = "btnKey_delete"
        Me.btnKey_delete.Size = New System.Drawing.Size(107, 50)
        Me.btnKey_delete.TabIndex = 224
        Me.btnKey_delete.Text = "Radera"
        Me.btnKey_delete.UseVisualStyleBackColor = True
        '
        'btnKey_plus
        '
        Me.btnKey_plus.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_plus.Location = New System.Drawing.Point(644, 299)
        Me.btnKey_plus.Name = "btnKey_plus"
        Me.btnKey_plus.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_plus.TabIndex = 189
        Me.btnKey_plus.Text = "+"
        Me.btnKey_plus.UseVisualStyleBackColor = True
        '
        'btnKey_g
        '
        Me.btnKey_g.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_g.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_g.Location = New System.Drawing.Point(364, 411)
        Me.btnKey_g.Name = "btnKey_g"
        Me.btnKey_g.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_g.TabIndex = 205
        Me.btnKey_g.Text = "G"
        Me.btnKey_g.UseVisualStyleBackColor = True
        '
        'btnKey_v
        '
        Me.btnKey_v.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_v.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_v.Location = New System.Drawing.Point(340, 467)
        Me.btnKey_v.Name = "btnKey_v"
        Me.btnKey_v.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_v.TabIndex = 214
        Me.btnKey_v.Text = "V"
        Me.btnKey_v.UseVisualStyleBackColor = True
        '
        'btnKey_2
        '
        Me.btnKey_2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_2.Location = New System.Drawing.Point(140, 299)
        Me.btnKey_2.Name = "btnKey_2"
        Me.btnKey_2.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_2.TabIndex = 180
        Me.btnKey_2.Text = "2"
        Me.btnKey_2.UseVisualStyleBackColor = True
        '
        'btnKey_m
        '
        Me.btnKey_m.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_m.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_m.Location = New System.Drawing.Point(508, 467)
        Me.btnKey_m.Name = "btnKey_m"
        Me.btnKey_m.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_m.TabIndex = 217
        Me.btnKey_m.Text = "M"
        Me.btnKey_m.UseVisualStyleBackColor = True
        '
        'btnKey_aa
        '
        Me.btnKey_aa.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_aa.Location = New System.Drawing.Point(676, 355)
        Me.btnKey_aa.Name = "btnKey_aa"
        Me.btnKey_aa.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_aa.TabIndex = 200
        Me.btnKey_aa.Text = "Å"
        Me.btnKey_aa.UseVisualStyleBackColor = True
        '
        'btnKey_e
        '
        Me.btnKey_e.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_e.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_e.Location = New System.Drawing.Point(228, 355)
        Me.btnKey_e.Name = "btnKey_e"
        Me.btnKey_e.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_e.TabIndex = 192
        Me.btnKey_e.Text = "E"
        Me.btnKey_e.UseVisualStyleBackColor = True
        '
        'btnKey_0
        '
        Me.btnKey_0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_0.Location = New System.Drawing.Point(588, 299)
        Me.btnKey_0.Name = "btnKey_0"
        Me.btnKey_0.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_0.TabIndex = 188
        Me.btnKey_0.Text = "0"
        Me.btnKey_0.UseVisualStyleBackColor = True
        '
        'btnKey_h
        '
        Me.btnKey_h.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_h.Location = New System.Drawing.Point(420, 411)
        Me.btnKey_h.Name = "btnKey_h"
        Me.btnKey_h.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_h.TabIndex = 206
        Me.btnKey_h.Text = "H"
        Me.btnKey_h.UseVisualStyleBackColor = True
        '
        'btnKey_c
        '
        Me.btnKey_c.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_c.Location = New System.Drawing.Point(284, 467)
        Me.btnKey_c.Name = "btnKey_c"
        Me.btnKey_c.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_c.TabIndex = 213
        Me.btnKey_c.Text = "C"
        Me.btnKey_c.UseVisualStyleBackColor = True
        '
        'btnKey_3
        '
        Me.btnKey_3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_3.Location = New System.Drawing.Point(196, 299)
        Me.btnKey_3.Name = "btnKey_3"
        Me.btnKey_3.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_3.TabIndex = 181
        Me.btnKey_3.Text = "3"
        Me.btnKey_3.UseVisualStyleBackColor = True
        '
        'btnKey_comma
        '
        Me.btnKey_comma.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_comma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_comma.Location = New System.Drawing.Point(564, 467)
        Me.btnKey_comma.Name = "btnKey_comma"
        Me.btnKey_comma.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_comma.TabIndex = 218
        Me.btnKey_comma.Text = ","
        Me.btnKey_comma.UseVisualStyleBackColor = True
        '
        'btnKey_p
        '
        Me.btnKey_p.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_p.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_p.Location = New System.Drawing.Point(620, 355)
        Me.btnKey_p.Name = "btnKey_p"
        Me.btnKey_p.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_p.TabIndex = 199
        Me.btnKey_p.Text = "P"
        Me.btnKey_p.UseVisualStyleBackColor = True
        '
        'btnKey_r
        '
        Me.btnKey_r.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_r.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_r.Location = New System.Drawing.Point(284, 355)
        Me.btnKey_r.Name = "btnKey_r"
        Me.btnKey_r.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_r.TabIndex = 193
        Me.btnKey_r.Text = "R"
        Me.btnKey_r.UseVisualStyleBackColor = True
        '
        'btnKey_9
        '
        Me.btnKey_9.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_9.Location = New System.Drawing.Point(532, 299)
        Me.btnKey_9.Name = "btnKey_9"
        Me.btnKey_9.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_9.TabIndex = 187
        Me.btnKey_9.Text = "9"
        Me.btnKey_9.UseVisualStyleBackColor = True
        '
        'btnKey_j
        '
        Me.btnKey_j.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_j.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_j.Location = New System.Drawing.Point(476, 411)
        Me.btnKey_j.Name = "btnKey_j"
        Me.btnKey_j.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_j.TabIndex = 207
        Me.btnKey_j.Text = "J"
        Me.btnKey_j.UseVisualStyleBackColor = True
        '
        'btnKey_x
        '
        Me.btnKey_x.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_x.Location = New System.Drawing.Point(228, 467)
        Me.btnKey_x.Name = "btnKey_x"
        Me.btnKey_x.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_x.TabIndex = 212
        Me.btnKey_x.Text = "X"
        Me.btnKey_x.UseVisualStyleBackColor = True
        '
        'btnKey_4
        '
        Me.btnKey_4.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_4.Location = New System.Drawing.Point(252, 299)
        Me.btnKey_4.Name = "btnKey_4"
        Me.btnKey_4.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_4.TabIndex = 182
        Me.btnKey_4.Text = "4"
        Me.btnKey_4.UseVisualStyleBackColor = True
        '
        'btnKey_dot
        '
        Me.btnKey_dot.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_dot.Location = New System.Drawing.Point(620, 467)
        Me.btnKey_dot.Name = "btnKey_dot"
        Me.btnKey_dot.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_dot.TabIndex = 219
        Me.btnKey_dot.Text = "."
        Me.btnKey_dot.UseVisualStyleBackColor = True
        '
        'btnKey_o
        '
        Me.btnKey_o.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_o.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_o.Location = New System.Drawing.Point(564, 355)
        Me.btnKey_o.Name = "btnKey_o"
        Me.btnKey_o.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_o.TabIndex = 198
        Me.btnKey_o.Text = "O"
        Me.btnKey_o.UseVisualStyleBackColor = True
        '
        'btnKey_t
        '
        Me.btnKey_t.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_t.Location = New System.Drawing.Point(340, 355)
        Me.btnKey_t.Name = "btnKey_t"
        Me.btnKey_t.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_t.TabIndex = 194
        Me.btnKey_t.Text = "T"
        Me.btnKey_t.UseVisualStyleBackColor = True
        '
        'btnKey_dash
        '
        Me.btnKey_dash.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_dash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_dash.Location = New System.Drawing.Point(676, 467)
        Me.btnKey_dash.Name = "btnKey_dash"
        Me.btnKey_dash.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_dash.TabIndex = 223
        Me.btnKey_dash.Text = "-"
        Me.btnKey_dash.UseVisualStyleBackColor = True
        '
        'btnKey_8
        '
        Me.btnKey_8.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_8.Location = New System.Drawing.Point(476, 299)
        Me.btnKey_8.Name = "btnKey_8"
        Me.btnKey_8.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_8.TabIndex = 186
        Me.btnKey_8.Text = "8"
        Me.btnKey_8.UseVisualStyleBackColor = True
        '
        'btnKey_k
        '
        Me.btnKey_k.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_k.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_k.Location = New System.Drawing.Point(532, 411)
        Me.btnKey_k.Name = "btnKey_k"
        Me.btnKey_k.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_k.TabIndex = 208
        Me.btnKey_k.Text = "K"
        Me.btnKey_k.UseVisualStyleBackColor = True
        '
        'btnKey_z
        '
        Me.btnKey_z.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_z.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_z.Location = New System.Drawing.Point(172, 467)
        Me.btnKey_z.Name = "btnKey_z"
        Me.btnKey_z.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_z.TabIndex = 211
        Me.btnKey_z.Text = "Z"
        Me.btnKey_z.UseVisualStyleBackColor = True
        '
        'btnKey_5
        '
        Me.btnKey_5.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_5.Location = New System.Drawing.Point(308, 299)
        Me.btnKey_5.Name = "btnKey_5"
        Me.btnKey_5.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_5.TabIndex = 183
        Me.btnKey_5.Text = "5"
        Me.btnKey_5.UseVisualStyleBackColor = True
        '
        'btnKey_space
        '
        Me.btnKey_space.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_space.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_space.Location = New System.Drawing.Point(196, 523)
        Me.btnKey_space.Name = "btnKey_space"
        Me.btnKey_space.Size = New System.Drawing.Size(442, 50)
        Me.btnKey_space.TabIndex = 220
        Me.btnKey_space.Text = " "
        Me.btnKey_space.UseVisualStyleBackColor = True
        '
        'btnKey_i
        '
        Me.btnKey_i.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_i.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_i.Location = New System.Drawing.Point(508, 355)
        Me.btnKey_i.Name = "btnKey_i"
        Me.btnKey_i.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_i.TabIndex = 197
        Me.btnKey_i.Text = "I"
        Me.btnKey_i.UseVisualStyleBackColor = True
        '
        'btnKey_y
        '
        Me.btnKey_y.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_y.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_y.Location = New System.Drawing.Point(396, 355)
        Me.btnKey_y.Name = "btnKey_y"
        Me.btnKey_y.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_y.TabIndex = 195
        Me.btnKey_y.Text = "Y"
        Me.btnKey_y.UseVisualStyleBackColor = True
        '
        'btnKey_shift
        '
        Me.btnKey_shift.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_shift.AutoEllipsis = True
        Me.btnKey_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_shift.Location = New System.Drawing.Point(84, 467)
        Me.btnKey_shift.Name = "btnKey_shift"
        Me.btnKey_shift.Size = New System.Drawing.Size(82, 50)
        Me.btnKey_shift.TabIndex = 222
        Me.btnKey_shift.Text = "SHIFT"
        Me.btnKey_shift.UseVisualStyleBackColor = True
        '
        'btnKey_7
        '
        Me.btnKey_7.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_7.Location = New System.Drawing.Point(420, 299)
        Me.btnKey_7.Name = "btnKey_7"
        Me.btnKey_7.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_7.TabIndex = 185
        Me.btnKey_7.Text = "7"
        Me.btnKey_7.UseVisualStyleBackColor = True
        '
        'btnKey_l
        '
        Me.btnKey_l.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_l.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_l.Location = New System.Drawing.Point(588, 411)
        Me.btnKey_l.Name = "btnKey_l"
        Me.btnKey_l.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_l.TabIndex = 209
        Me.btnKey_l.Text = "L"
        Me.btnKey_l.UseVisualStyleBackColor = True
        '
        'btnKey_oe
        '
        Me.btnKey_oe.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_oe.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_oe.Location = New System.Drawing.Point(644, 411)
        Me.btnKey_oe.Name = "btnKey_oe"
        Me.btnKey_oe.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_oe.TabIndex = 210
        Me.btnKey_oe.Text = "Ö"
        Me.btnKey_oe.UseVisualStyleBackColor = True
        '
        'btnKey_6
        '
        Me.btnKey_6.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_6.Location = New System.Drawing.Point(364, 299)
        Me.btnKey_6.Name = "btnKey_6"
        Me.btnKey_6.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_6.TabIndex = 184
        Me.btnKey_6.Text = "6"
        Me.btnKey_6.UseVisualStyleBackColor = True
        '
        'btnKey_ae
        '
        Me.btnKey_ae.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_ae.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_ae.Location = New System.Drawing.Point(700, 411)
        Me.btnKey_ae.Name = "btnKey_ae"
        Me.btnKey_ae.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_ae.TabIndex = 221
        Me.btnKey_ae.Text = "Ä"
        Me.btnKey_ae.UseVisualStyleBackColor = True
        '
        'btnKey_u
        '
        Me.btnKey_u.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnKey_u.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnKey_u.Location = New System.Drawing.Point(452, 355)
        Me.btnKey_u.Name = "btnKey_u"
        Me.btnKey_u.Size = New System.Drawing.Size(50, 50)
        Me.btnKey_u.TabIndex = 196
        Me.btnKey_u.Text = "U"
        Me.btnKey_u.UseVisualStyleBackColor = True
        '
        'btnSearch_order_show_all
        '
        Me.btnSearch_order_show_all.AllowDrop = True
        Me.btnSearch_order_show_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_order_show_all.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_order_show_all.Location = New System.Drawing.Point(867, 244)
        Me.btnSearch_order_show_all.Name = "btnSearch_order_show_all"
        Me.btnSearch_order_show_all.Size = New System.Drawing.Size(130, 139)
        Me.btnSearch_order_show_all.TabIndex = 228
        Me.btnSearch_order_show_all.Text = "Visa alla"
        Me.btnSearch_order_show_all.UseVisualStyleBackColor = True
        '
        'btnSearch_order_cancel
        '
        Me.btnSearch_order_cancel.AllowDrop = True
        Me.btnSearch_order_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_order_cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_order_cancel.Location = New System.Drawing.Point(867, 433)
        Me.btnSearch_order_cancel.Name = "btnSearch_order_cancel"
        Me.btnSearch_order_cancel.Size = New System.Drawing.Size(130, 140)
        Me.btnSearch_order_cancel.TabIndex = 227
        Me.btnSearch_order_cancel.Text = "Avbryt"
        Me.btnSearch_order_cancel.UseVisualStyleBackColor = True
        '
        'btnSearch_order_select
        '
        Me.btnSearch_order_select.AllowDrop = True
        Me.btnSearch_order_select.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_order_select.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_order_select.Location = New System.Drawing.Point(867, 99)
        Me.btnSearch_order_select.Name = "btnSearch_order_select"
        Me.btnSearch_order_select.Size = New System.Drawing.Size(130, 139)
        Me.btnSearch_order_select.TabIndex = 226
        Me.btnSearch_order_select.Text = "Välj"
        Me.btnSearch_order_select.UseVisualStyleBackColor = True
        '
        'dgvSelected_orders
        '
        Me.dgvSelected_orders.AllowUserToAddRows = False
        Me.dgvSelected_orders.AllowUserToDeleteRows = False
        Me.dgvSelected_orders.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSelected_orders.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvSelected_orders.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.dgvSelected_orders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSelected_orders.ColumnHeadersVisible = False
        Me.dgvSelected_orders.Location = New System.Drawing.Point(12, 586)
        Me.dgvSelected_orders.MultiSelect = False
        Me.dgvSelected_orders.Name = "dgvSelected_orders"
        Me.dgvSelected_orders.ReadOnly = True
        Me.dgvSelected_orders.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSelected_orders.Size = New System.Drawing.Size(849, 139)
        Me.dgvSelected_orders.TabIndex = 229
        '
        'btnSearch_order_start
        '
        Me.btnSearch_order_start.AllowDrop = True
        Me.btnSearch_order_start.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_order_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_order_start.Location = New System.Drawing.Point(867, 666)
        Me.btnSearch_order_start.Name = "btnSearch_order_start"
        Me.btnSearch_order_start.Size = New System.Drawing.Size(130, 59)
        Me.btnSearch_order_start.TabIndex = 230
        Me.btnSearch_order_start.Text = "Starta"
        Me.btnSearch_order_start.UseVisualStyleBackColor = True
        '
        'btnSearch_order_remove_row
        '
        Me.btnSearch_order_remove_row.AllowDrop = True
        Me.btnSearch_order_remove_row.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch_order_remove_row.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch_order_remove_row.Location = New System.Drawing.Point(867, 586)
        Me.btnSearch_order_remove_row.Name = "btnSearch_order_remove_row"
        Me.btnSearch_order_remove_row.Size = New System.Drawing.Size(130, 59)
        Me.btnSearch_order_remove_row.TabIndex = 231
        Me.btnSearch_order_remove_row.Text = "Radera rad"
        Me.btnSearch_order_remove_row.UseVisualStyleBackColor = True
        '
        'frmSearch_order
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.btnSearch_order_remove_row)
        Me.Controls.Add(Me.btnSearch_order_start)
        Me.Controls.Add(Me.dgvSelected_orders)
        Me.Controls.Add(Me.btnSearch_order_show_all)
        Me.Controls.Add(Me.btnSearch_order_cancel)
        Me.Controls.Add(Me.btnSearch_order_select)
        Me.Controls.Add(Me.btnKey_1)
        Me.Controls.Add(Me.btnSearch_order_manually)
        Me.Controls.Add(Me.txtSearch_order_search_text)
        Me.Controls.Add(Me.btnKey_d)
        Me.Controls.Add(Me.btnKey_s)
        Me.Controls.Add(Me.btnKey_q)
        Me.Controls.Add(Me.btnKey_b)
        Me.Controls.Add(Me.btnKey_f)
        Me.Controls.Add(Me.btnKey_n)
        Me.Controls.Add(Me.btnKey_a)
        Me.Controls.Add(Me.btnKey_w)
        Me.Controls.Add(Me.btnKey_delete)
        Me.Controls.Add(Me.btnKey_plus)
        Me.Controls.Add(Me.btnKey_g)
        Me.Controls.Add(Me.btnKey_v)
        Me.Controls.Add(Me.btnKey_2)
        Me.Controls.Add(Me.btnKey_m)
        Me.Controls.Add(Me.btnKey_aa)
        Me.Controls.Add(Me.btnKey_e)
        Me.Controls.Add(Me.btnKey_0)
        Me.Controls.Add(Me.btnKey_h)
        Me.Controls.Add(Me.btnKey_c)
        Me.Controls.Add(Me.btnKey_3)
        Me.Controls.Add(Me.btnKey_comma)
        Me.Controls.Add(Me.btnKey_p)
        Me.Controls.Add(Me.btnKey_r)
        Me.Controls.Add(Me.btnKey_9)
        Me.Controls.Add(Me.btnKey_j)
        Me.Controls.Add(Me.btnKey_x)
        Me.Controls.Add(Me.btnKey_4)
        Me.Controls.Add(Me.btnKey_dot)
        Me.Controls.Add(Me.btnKey_o)
        Me.Controls.Add(Me.btnKey_t)
        Me.Controls.Add(Me.btnKey_dash)
        Me.Controls.Add(Me.btnKey_8)
        Me.Controls.Add(Me.btnKey_k)
        Me.Controls.Add(Me.btnKey_z)
        Me.Controls.Add(Me.btnKey_5)
        Me.Controls.Add(Me.btnKey_space)
        Me.Controls.Add(Me.btnKey_i)
        Me.Controls.Add(Me.btnKey_y)
        Me.Controls.Add(Me.btnKey_shift)
        Me.Controls.Add(Me.btnKey_7)
        Me.Controls.Add(Me.btnKey_l)
        Me.Controls.Add(Me.btnKey_oe)
        Me.Controls.Add(Me.btnKey_6)
        Me.Controls.Add(Me.btnKey_ae)
        Me.Controls.Add(Me.btnKey_u)
        Me.Controls.Add(Me.dgvSearch_results)
        Me.Controls.Add(Me.gpbSearch_order_header)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.picTop)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSearch_order.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1010, 761)
        Me.Name = "frmSearch_order"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSearch_order"
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch_order_header.ResumeLayout(False)
        Me.gpbSearch_order_header.PerformLayout()
        CType(Me.dgvSearch_results, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSelected_orders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents picTop As PictureBox
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents gpbSearch_order_header As GroupBox
    Friend WithEvents lblSearch_order_header As Label
    Friend WithEvents dgvSearch_results As DataGridView
    Friend WithEvents btnKey_1 As Button
    Friend WithEvents btnSearch_order_manually As Button
    Friend WithEvents txtSearch_order_search_text As TextBox
    Friend WithEvents btnKey_d As Button
    Friend WithEvents btnKey_s As Button
    Friend WithEvents btnKey_q As Button
    Friend WithEvents btnKey_b As Button
    Friend WithEvents btnKey_f As Button
    Friend WithEvents btnKey_n As Button
    Friend WithEvents btnKey_a As Button
    Friend WithEvents btnKey_w As Button
    Friend WithEvents btnKey_delete As Button
    Friend WithEvents btnKey_plus As Button
    Friend WithEvents btnKey_g As Button
    Friend WithEvents btnKey_v As Button
    Friend WithEvents btnKey_2 As Button
    Friend WithEvents btnKey_m As Button
    Friend WithEvents btnKey_aa As Button
    Friend WithEvents btnKey_e As Button
    Friend WithEvents btnKey_0 As Button
    Friend WithEvents btnKey_h As Button
    Friend WithEvents btnKey_c As Button
    Friend WithEvents btnKey_3 As Button
    Friend WithEvents btnKey_comma As Button
    Friend WithEvents btnKey_p As Button
    Friend WithEvents btnKey_r As Button
    Friend WithEvents btnKey_9 As Button
    Friend WithEvents btnKey_j As Button
    Friend WithEvents btnKey_x As Button
    Friend WithEvents btnKey_4 As Button
    Friend WithEvents btnKey_dot As Button
    Friend WithEvents btnKey_o As Button
    Friend WithEvents btnKey_t As Button
    Friend WithEvents btnKey_dash As Button
    Friend WithEvents btnKey_8 As Button
    Friend WithEvents btnKey_k As Button
    Friend WithEvents btnKey_z As Button
    Friend WithEvents btnKey_5 As Button
    Friend WithEvents btnKey_space As Button
    Friend WithEvents btnKey_i As Button
    Friend WithEvents btnKey_y As Button
    Friend WithEvents btnKey_shift As Button
    Friend WithEvents btnKey_7 As Button
    Friend WithEvents btnKey_l As Button
    Friend WithEvents btnKey_oe As Button
    Friend WithEvents btnKey_6 As Button
    Friend WithEvents btnKey_ae As Button
    Friend WithEvents btnKey_u As Button
    Friend WithEvents btnSearch_order_show_all As Button
    Friend WithEvents btnSearch_order_cancel As Button
    Friend WithEvents btnSearch_order_select As Button
    Friend WithEvents dgvSelected_orders As DataGridView
    Friend WithEvents btnSearch_order_start As Button
    Friend WithEvents btnSearch_order_remove_row As Button
End Class
