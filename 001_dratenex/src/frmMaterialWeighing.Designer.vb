<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterialWeighing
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaterialWeighing))
        Me.tpWeighing = New System.Windows.Forms.TabControl()
        Me.tpWeighing_batch = New System.Windows.Forms.TabPage()
        Me.txtdummy = New System.Windows.Forms.TextBox()
        Me.button_key_slash = New System.Windows.Forms.Button()
        Me.btnStop_text_delete = New System.Windows.Forms.Button()
        Me.button_key_minus = New System.Windows.Forms.Button()
        Me.button_key_shift = New System.Windows.Forms.Button()
        Me.button_key_ae = New System.Windows.Forms.Button()
        Me.button_key_space = New System.Windows.Forms.Button()
        Me.button_key_dot = New System.Windows.Forms.Button()
        Me.button_key_comma = New System.Windows.Forms.Button()
        Me.button_key_m = New System.Windows.Forms.Button()
        Me.button_key_n = New System.Windows.Forms.Button()
        Me.button_key_b = New System.Windows.Forms.Button()
        Me.button_key_v = New System.Windows.Forms.Button()
        Me.button_key_c = New System.Windows.Forms.Button()
        Me.button_key_x = New System.Windows.Forms.Button()
        Me.button_key_z = New System.Windows.Forms.Button()
        Me.button_key_oo = New System.Windows.Forms.Button()
        Me.button_key_l = New System.Windows.Forms.Button()
        Me.button_key_k = New System.Windows.Forms.Button()
        Me.button_key_j = New System.Windows.Forms.Button()
        Me.button_key_h = New System.Windows.Forms.Button()
        Me.button_key_g = New System.Windows.Forms.Button()
        Me.button_key_f = New System.Windows.Forms.Button()
        Me.button_key_d = New System.Windows.Forms.Button()
        Me.button_key_s = New System.Windows.Forms.Button()
        Me.button_key_a = New System.Windows.Forms.Button()
        Me.button_key_aa = New System.Windows.Forms.Button()
        Me.button_key_p = New System.Windows.Forms.Button()
        Me.button_key_o = New System.Windows.Forms.Button()
        Me.button_key_i = New System.Windows.Forms.Button()
        Me.button_key_u = New System.Windows.Forms.Button()
        Me.button_key_y = New System.Windows.Forms.Button()
        Me.button_key_t = New System.Windows.Forms.Button()
        Me.button_key_r = New System.Windows.Forms.Button()
        Me.button_key_e = New System.Windows.Forms.Button()
        Me.button_key_w = New System.Windows.Forms.Button()
        Me.button_key_q = New System.Windows.Forms.Button()
        Me.button_key_plus = New System.Windows.Forms.Button()
        Me.button_key_0 = New System.Windows.Forms.Button()
        Me.button_key_9 = New System.Windows.Forms.Button()
        Me.button_key_8 = New System.Windows.Forms.Button()
        Me.button_key_7 = New System.Windows.Forms.Button()
        Me.button_key_6 = New System.Windows.Forms.Button()
        Me.button_key_5 = New System.Windows.Forms.Button()
        Me.button_key_4 = New System.Windows.Forms.Button()
        Me.button_key_3 = New System.Windows.Forms.Button()
        Me.button_key_2 = New System.Windows.Forms.Button()
        Me.button_key_1 = New System.Windows.Forms.Button()
        Me.gpbMaterial_weighing_batch = New System.Windows.Forms.GroupBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblMaterial_weighing_batch_status = New System.Windows.Forms.Label()
        Me.txtMaterial_weighing_batch_no = New System.Windows.Forms.TextBox()
        Me.lblMaterial_weighing_batch = New System.Windows.Forms.Label()
        Me.tpWeighing_weight = New System.Windows.Forms.TabPage()
        Me.btnMaterial_weighing_key_7 = New System.Windows.Forms.Button()
        Me.btnPallet_flag_dot = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_C = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_0 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_3 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_2 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_1 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_6 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_5 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_4 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_9 = New System.Windows.Forms.Button()
        Me.btnMaterial_weighing_key_8 = New System.Windows.Forms.Button()
        Me.gpbMaterial_weighing_material_properties = New System.Windows.Forms.GroupBox()
        Me.btnMaterialWeighing_width_100 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_width_38 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_MH_weight_76 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_MH_weight_66 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_weight_100 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_weight_90 = New System.Windows.Forms.Button()
        Me.txtMaterialWeighing_scrap_weight = New System.Windows.Forms.TextBox()
        Me.btnMaterialWeighing_weight_80 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_weight_70 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_weight_60 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_width_70 = New System.Windows.Forms.Button()
        Me.btnMaterialWeighing_width_57 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblMaterialWeighing_scrap_amount = New System.Windows.Forms.Label()
        Me.btnMaterial_weighing_report_scrap = New System.Windows.Forms.Button()
        Me.lblMaterialWidth = New System.Windows.Forms.Label()
        Me.lblMaterialWeightToScrap = New System.Windows.Forms.Label()
        Me.lblMaterialWeight = New System.Windows.Forms.Label()
        Me.tpWeighing_login = New System.Windows.Forms.TabPage()
        Me.tpWeighing_login_details = New System.Windows.Forms.GroupBox()
        Me.btnClearIniFile = New System.Windows.Forms.Button()
        Me.btntpWeighing_login_details_save = New System.Windows.Forms.Button()
        Me.tpWeighing_login_details_password = New System.Windows.Forms.Label()
        Me.tpWeighing_login_details_company_id = New System.Windows.Forms.Label()
        Me.txttpWeighing_login_details_company_key = New System.Windows.Forms.TextBox()
        Me.txttpWeighing_login_details_company_id = New System.Windows.Forms.TextBox()
        Me.picTop = New System.Windows.Forms.PictureBox()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.lblMaterial_weighing_top = New System.Windows.Forms.Label()
        Me.tpWeighing.SuspendLayout()
        Me.tpWeighing_batch.SuspendLayout()
        Me.gpbMaterial_weighing_batch.SuspendLayout()
        Me.tpWeighing_weight.SuspendLayout()
        Me.gpbMaterial_weighing_material_properties.SuspendLayout()
        Me.tpWeighing_login.SuspendLayout()
        Me.tpWeighing_login_details.SuspendLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tpWeighing
        '
        Me.tpWeighing.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tpWeighing.Controls.Add(Me.tpWeighing_batch)
        Me.tpWeighing.Controls.Add(Me.tpWeighing_weight)
        Me.tpWeighing.Controls.Add(Me.tpWeighing_login)
        Me.tpWeighing.Location = New System.Drawing.Point(1, 12)
        Me.tpWeighing.Name = "tpWeighing"
        Me.tpWeighing.SelectedIndex = 0
        Me.tpWeighing.Size = New System.Drawing.Size(998, 671)
        Me.tpWeighing.TabIndex = 0
        Me.tpWeighing.TabStop = False
        '
        'tpWeighing_batch
        '
        Me.tpWeighing_batch.Controls.Add(Me.txtdummy)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_slash)
        Me.tpWeighing_batch.Controls.Add(Me.btnStop_text_delete)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_minus)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_shift)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_ae)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_space)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_dot)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_comma)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_m)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_n)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_b)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_v)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_c)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_x)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_z)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_oo)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_l)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_k)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_j)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_h)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_g)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_f)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_d)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_s)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_a)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_aa)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_p)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_o)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_i)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_u)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_y)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_t)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_r)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_e)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_w)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_q)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_plus)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_0)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_9)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_8)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_7)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_6)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_5)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_4)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_3)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_2)
        Me.tpWeighing_batch.Controls.Add(Me.button_key_1)
        Me.tpWeighing_batch.Controls.Add(Me.gpbMaterial_weighing_batch)
        Me.tpWeighing_batch.Location = New System.Drawing.Point(4, 22)
        Me.tpWeighing_batch.Name = "tpWeighing_batch"
        Me.tpWeighing_batch.Padding = New System.Windows.Forms.Padding(3)
        Me.tpWeighing_batch.Size = New System.Drawing.Size(990, 645)
        Me.tpWeighing_batch.TabIndex = 0
        Me.tpWeighing_batch.Text = "Ange batch"
        Me.tpWeighing_batch.UseVisualStyleBackColor = True
        '
        'txtdummy
        '
        Me.txtdummy.Location = New System.Drawing.Point(103, 483)
        Me.txtdummy.Name = "txtdummy"
        Me.txtdummy.Size = New System.Drawing.Size(100, 20)
        Me.txtdummy.TabIndex = 186
        Me.txtdummy.Visible = False
        '
        'button_key_slash
        '
        Me.button_key_slash.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_slash.Location = New System.Drawing.Point(781, 409)
        Me.button_key_slash.Name = "button_key_slash"
        Me.button_key_slash.Size = New System.Drawing.Size(50, 50)
        Me.button_key_slash.TabIndex = 185
        Me.button_key_slash.Text = "/"
        Me.button_key_slash.UseVisualStyleBackColor = True
        '
        'btnStop_text_delete
        '
        Me.btnStop_text_delete.AutoEllipsis = True
        Me.btnStop_text_delete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop_text_delete.Location = New System.Drawing.Point(749, 241)
        Me.btnStop_text_delete.Name = "btnStop_text_delete"
        Me.btnStop_text_delete.Size = New System.Drawing.Size(137, 50)
        Me.btnStop_text_delete.TabIndex = 121
        Me.btnStop_text_delete.Text = "<"
        Me.btnStop_text_delete.UseVisualStyleBackColor = True
        '
        'button_key_minus
        '
        Me.button_key_minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_minus.Location = New System.Drawing.Point(725, 409)
        Me.button_key_minus.Name = "button_key_minus"
        Me.button_key_minus.Size = New System.Drawing.Size(50, 50)
        Me.button_key_minus.TabIndex = 120
        Me.button_key_minus.Text = "-"
        Me.button_key_minus.UseVisualStyleBackColor = True
        '
        'button_key_shift
        '
        Me.button_key_shift.AutoEllipsis = True
        Me.button_key_shift.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_shift.Location = New System.Drawing.Point(133, 409)
        Me.button_key_shift.Name = "button_key_shift"
        Me.button_key_shift.Size = New System.Drawing.Size(82, 50)
        Me.button_key_shift.TabIndex = 119
        Me.button_key_shift.Text = "SHIFT"
        Me.button_key_shift.UseVisualStyleBackColor = True
        '
        'button_key_ae
        '
        Me.button_key_ae.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_ae.Location = New System.Drawing.Point(749, 353)
        Me.button_key_ae.Name = "button_key_ae"
        Me.button_key_ae.Size = New System.Drawing.Size(50, 50)
        Me.button_key_ae.TabIndex = 118
        Me.button_key_ae.Text = "Ä"
        Me.button_key_ae.UseVisualStyleBackColor = True
        '
        'button_key_space
        '
        Me.button_key_space.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_space.Location = New System.Drawing.Point(245, 465)
        Me.button_key_space.Name = "button_key_space"
        Me.button_key_space.Size = New System.Drawing.Size(442, 50)
        Me.button_key_space.TabIndex = 117
        Me.button_key_space.Text = " "
        Me.button_key_space.UseVisualStyleBackColor = True
        '
        'button_key_dot
        '
        Me.button_key_dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_dot.Location = New System.Drawing.Point(669, 409)
        Me.button_key_dot.Name = "button_key_dot"
        Me.button_key_dot.Size = New System.Drawing.Size(50, 50)
        Me.button_key_dot.TabIndex = 116
        Me.button_key_dot.Text = "."
        Me.button_key_dot.UseVisualStyleBackColor = True
        '
        'button_key_comma
        '
        Me.button_key_comma.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_comma.Location = New System.Drawing.Point(613, 409)
        Me.button_key_comma.Name = "button_key_comma"
        Me.button_key_comma.Size = New System.Drawing.Size(50, 50)
        Me.button_key_comma.TabIndex = 115
        Me.button_key_comma.Text = ","
        Me.button_key_comma.UseVisualStyleBackColor = True
        '
        'button_key_m
        '
        Me.button_key_m.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_m.Location = New System.Drawing.Point(557, 409)
        Me.button_key_m.Name = "button_key_m"
        Me.button_key_m.Size = New System.Drawing.Size(50, 50)
        Me.button_key_m.TabIndex = 114
        Me.button_key_m.Text = "M"
        Me.button_key_m.UseVisualStyleBackColor = True
        '
        'button_key_n
        '
        Me.button_key_n.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_n.Location = New System.Drawing.Point(501, 409)
        Me.button_key_n.Name = "button_key_n"
        Me.button_key_n.Size = New System.Drawing.Size(50, 50)
        Me.button_key_n.TabIndex = 113
        Me.button_key_n.Text = "N"
        Me.button_key_n.UseVisualStyleBackColor = True
        '
        'button_key_b
        '
        Me.button_key_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_b.Location = New System.Drawing.Point(445, 409)
        Me.button_key_b.Name = "button_key_b"
        Me.button_key_b.Size = New System.Drawing.Size(50, 50)
        Me.button_key_b.TabIndex = 112
        Me.button_key_b.Text = "B"
        Me.button_key_b.UseVisualStyleBackColor = True
        '
        'button_key_v
        '
        Me.button_key_v.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_v.Location = New System.Drawing.Point(389, 409)
        Me.button_key_v.Name = "button_key_v"
        Me.button_key_v.Size = New System.Drawing.Size(50, 50)
        Me.button_key_v.TabIndex = 111
        Me.button_key_v.Text = "V"
        Me.button_key_v.UseVisualStyleBackColor = True
        '
        'button_key_c
        '
        Me.button_key_c.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_c.Location = New System.Drawing.Point(333, 409)
        Me.button_key_c.Name = "button_key_c"
        Me.button_key_c.Size = New System.Drawing.Size(50, 50)
        Me.button_key_c.TabIndex = 110
        Me.button_key_c.Text = "C"
        Me.button_key_c.UseVisualStyleBackColor = True
        '
        'button_key_x
        '
        Me.button_key_x.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_x.Location = New System.Drawing.Point(277, 409)
        Me.button_key_x.Name = "button_key_x"
        Me.button_key_x.Size = New System.Drawing.Size(50, 50)
        Me.button_key_x.TabIndex = 109
        Me.button_key_x.Text = "X"
        Me.button_key_x.UseVisualStyleBackColor = True
        '
        'button_key_z
        '
        Me.button_key_z.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_z.Location = New System.Drawing.Point(221, 409)
        Me.button_key_z.Name = "button_key_z"
        Me.button_key_z.Size = New System.Drawing.Size(50, 50)
        Me.button_key_z.TabIndex = 108
        Me.button_key_z.Text = "Z"
        Me.button_key_z.UseVisualStyleBackColor = True
        '
        'button_key_oo
        '
        Me.button_key_oo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_oo.Location = New System.Drawing.Point(693, 353)
        Me.button_key_oo.Name = "button_key_oo"
        Me.button_key_oo.Size = New System.Drawing.Size(50, 50)
        Me.button_key_oo.TabIndex = 107
        Me.button_key_oo.Text = "Ö"
        Me.button_key_oo.UseVisualStyleBackColor = True
        '
        'button_key_l
        '
        Me.button_key_l.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_l.Location = New System.Drawing.Point(637, 353)
        Me.button_key_l.Name = "button_key_l"
        Me.button_key_l.Size = New System.Drawing.Size(50, 50)
        Me.button_key_l.TabIndex = 106
        Me.button_key_l.Text = "L"
        Me.button_key_l.UseVisualStyleBackColor = True
        '
        'button_key_k
        '
        Me.button_key_k.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_k.Location = New System.Drawing.Point(581, 353)
        Me.button_key_k.Name = "button_key_k"
        Me.button_key_k.Size = New System.Drawing.Size(50, 50)
        Me.button_key_k.TabIndex = 105
        Me.button_key_k.Text = "K"
        Me.button_key_k.UseVisualStyleBackColor = True
        '
        'button_key_j
        '
        Me.button_key_j.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_j.Location = New System.Drawing.Point(525, 353)
        Me.button_key_j.Name = "button_key_j"
        Me.button_key_j.Size = New System.Drawing.Size(50, 50)
        Me.button_key_j.TabIndex = 104
        Me.button_key_j.Text = "J"
        Me.button_key_j.UseVisualStyleBackColor = True
        '
        'button_key_h
        '
        Me.button_key_h.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_h.Location = New System.Drawing.Point(469, 353)
        Me.button_key_h.Name = "button_key_h"
        Me.button_key_h.Size = New System.Drawing.Size(50, 50)
        Me.button_key_h.TabIndex = 103
        Me.button_key_h.Text = "H"
        Me.button_key_h.UseVisualStyleBackColor = True
        '
        'button_key_g
        '
        Me.button_key_g.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_g.Location = New System.Drawing.Point(413, 353)
        Me.button_key_g.Name = "button_key_g"
        Me.button_key_g.Size = New System.Drawing.Size(50, 50)
        Me.button_key_g.TabIndex = 102
        Me.button_key_g.Text = "G"
        Me.button_key_g.UseVisualStyleBackColor = True
        '
        'button_key_f
        '
        Me.button_key_f.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_f.Location = New System.Drawing.Point(357, 353)
        Me.button_key_f.Name = "button_key_f"
        Me.button_key_f.Size = New System.Drawing.Size(50, 50)
        Me.button_key_f.TabIndex = 101
        Me.button_key_f.Text = "F"
        Me.button_key_f.UseVisualStyleBackColor = True
        '
        'button_key_d
        '
        Me.button_key_d.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_d.Location = New System.Drawing.Point(301, 353)
        Me.button_key_d.Name = "button_key_d"
        Me.button_key_d.Size = New System.Drawing.Size(50, 50)
        Me.button_key_d.TabIndex = 100
        Me.button_key_d.Text = "D"
        Me.button_key_d.UseVisualStyleBackColor = True
        '
        'button_key_s
        '
        Me.button_key_s.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_s.Location = New System.Drawing.Point(245, 353)
        Me.button_key_s.Name = "button_key_s"
        Me.button_key_s.Size = New System.Drawing.Size(50, 50)
        Me.button_key_s.TabIndex = 99
        Me.button_key_s.Text = "S"
        Me.button_key_s.UseVisualStyleBackColor = True
        '
        'button_key_a
        '
        Me.button_key_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_a.Location = New System.Drawing.Point(189, 353)
        Me.button_key_a.Name = "button_key_a"
        Me.button_key_a.Size = New System.Drawing.Size(50, 50)
        Me.button_key_a.TabIndex = 98
        Me.button_key_a.Text = "A"
        Me.button_key_a.UseVisualStyleBackColor = True
        '
        'button_key_aa
        '
        Me.button_key_aa.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_aa.Location = New System.Drawing.Point(725, 297)
        Me.button_key_aa.Name = "button_key_aa"
        Me.button_key_aa.Size = New System.Drawing.Size(50, 50)
        Me.button_key_aa.TabIndex = 97
        Me.button_key_aa.Text = "Å"
        Me.button_key_aa.UseVisualStyleBackColor = True
        '
        'button_key_p
        '
        Me.button_key_p.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_p.Location = New System.Drawing.Point(669, 297)
        Me.button_key_p.Name = "button_key_p"
        Me.button_key_p.Size = New System.Drawing.Size(50, 50)
        Me.button_key_p.TabIndex = 96
        Me.button_key_p.Text = "P"
        Me.button_key_p.UseVisualStyleBackColor = True
        '
        'button_key_o
        '
        Me.button_key_o.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_o.Location = New System.Drawing.Point(613, 297)
        Me.button_key_o.Name = "button_key_o"
        Me.button_key_o.Size = New System.Drawing.Size(50, 50)
        Me.button_key_o.TabIndex = 95
        Me.button_key_o.Text = "O"
        Me.button_key_o.UseVisualStyleBackColor = True
        '
        'button_key_i
        '
        Me.button_key_i.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_i.Location = New System.Drawing.Point(557, 297)
        Me.button_key_i.Name = "button_key_i"
        Me.button_key_i.Size = New System.Drawing.Size(50, 50)
        Me.button_key_i.TabIndex = 94
        Me.button_key_i.Text = "I"
        Me.button_key_i.UseVisualStyleBackColor = True
        '
        'button_key_u
        '
        Me.button_key_u.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_u.Location = New System.Drawing.Point(501, 297)
        Me.button_key_u.Name = "button_key_u"
        Me.button_key_u.Size = New System.Drawing.Size(50, 50)
        Me.button_key_u.TabIndex = 93
        Me.button_key_u.Text = "U"
        Me.button_key_u.UseVisualStyleBackColor = True
        '
        'button_key_y
        '
        Me.button_key_y.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_y.Location = New System.Drawing.Point(445, 297)
        Me.button_key_y.Name = "button_key_y"
        Me.button_key_y.Size = New System.Drawing.Size(50, 50)
        Me.button_key_y.TabIndex = 92
        Me.button_key_y.Text = "Y"
        Me.button_key_y.UseVisualStyleBackColor = True
        '
        'button_key_t
        '
        Me.button_key_t.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_t.Location = New System.Drawing.Point(389, 297)
        Me.button_key_t.Name = "button_key_t"
        Me.button_key_t.Size = New System.Drawing.Size(50, 50)
        Me.button_key_t.TabIndex = 91
        Me.button_key_t.Text = "T"
        Me.button_key_t.UseVisualStyleBackColor = True
        '
        'button_key_r
        '
        Me.button_key_r.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_r.Location = New System.Drawing.Point(333, 297)
        Me.button_key_r.Name = "button_key_r"
        Me.button_key_r.Size = New System.Drawing.Size(50, 50)
        Me.button_key_r.TabIndex = 90
        Me.button_key_r.Text = "R"
        Me.button_key_r.UseVisualStyleBackColor = True
        '
        'button_key_e
        '
        Me.button_key_e.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_e.Location = New System.Drawing.Point(277, 297)
        Me.button_key_e.Name = "button_key_e"
        Me.button_key_e.Size = New System.Drawing.Size(50, 50)
        Me.button_key_e.TabIndex = 89
        Me.button_key_e.Text = "E"
        Me.button_key_e.UseVisualStyleBackColor = True
        '
        'button_key_w
        '
        Me.button_key_w.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_w.Location = New System.Drawing.Point(221, 297)
        Me.button_key_w.Name = "button_key_w"
        Me.button_key_w.Size = New System.Drawing.Size(50, 50)
        Me.button_key_w.TabIndex = 88
        Me.button_key_w.Text = "W"
        Me.button_key_w.UseVisualStyleBackColor = True
        '
        'button_key_q
        '
        Me.button_key_q.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_q.Location = New System.Drawing.Point(165, 297)
        Me.button_key_q.Name = "button_key_q"
        Me.button_key_q.Size = New System.Drawing.Size(50, 50)
        Me.button_key_q.TabIndex = 87
        Me.button_key_q.Text = "Q"
        Me.button_key_q.UseVisualStyleBackColor = True
        '
        'button_key_plus
        '
        Me.button_key_plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_plus.Location = New System.Drawing.Point(693, 241)
        Me.button_key_plus.Name = "button_key_plus"
        Me.button_key_plus.Size = New System.Drawing.Size(50, 50)
        Me.button_key_plus.TabIndex = 86
        Me.button_key_plus.Text = "+"
        Me.button_key_plus.UseVisualStyleBackColor = True
        '
        'button_key_0
        '
        Me.button_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_0.Location = New System.Drawing.Point(637, 241)
        Me.button_key_0.Name = "button_key_0"
        Me.button_key_0.Size = New System.Drawing.Size(50, 50)
        Me.button_key_0.TabIndex = 85
        Me.button_key_0.Text = "0"
        Me.button_key_0.UseVisualStyleBackColor = True
        '
        'button_key_9
        '
        Me.button_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_9.Location = New System.Drawing.Point(581, 241)
        Me.button_key_9.Name = "button_key_9"
        Me.button_key_9.Size = New System.Drawing.Size(50, 50)
        Me.button_key_9.TabIndex = 84
        Me.button_key_9.Text = "9"
        Me.button_key_9.UseVisualStyleBackColor = True
        '
        'button_key_8
        '
        Me.button_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_8.Location = New System.Drawing.Point(525, 241)
        Me.button_key_8.Name = "button_key_8"
        Me.button_key_8.Size = New System.Drawing.Size(50, 50)
        Me.button_key_8.TabIndex = 83
        Me.button_key_8.Text = "8"
        Me.button_key_8.UseVisualStyleBackColor = True
        '
        'button_key_7
        '
        Me.button_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_7.Location = New System.Drawing.Point(469, 241)
        Me.button_key_7.Name = "button_key_7"
        Me.button_key_7.Size = New System.Drawing.Size(50, 50)
        Me.button_key_7.TabIndex = 82
        Me.button_key_7.Text = "7"
        Me.button_key_7.UseVisualStyleBackColor = True
        '
        'button_key_6
        '
        Me.button_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_6.Location = New System.Drawing.Point(413, 241)
        Me.button_key_6.Name = "button_key_6"
        Me.button_key_6.Size = New System.Drawing.Size(50, 50)
        Me.button_key_6.TabIndex = 81
        Me.button_key_6.Text = "6"
        Me.button_key_6.UseVisualStyleBackColor = True
        '
        'button_key_5
        '
        Me.button_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_5.Location = New System.Drawing.Point(357, 241)
        Me.button_key_5.Name = "button_key_5"
        Me.button_key_5.Size = New System.Drawing.Size(50, 50)
        Me.button_key_5.TabIndex = 80
        Me.button_key_5.Text = "5"
        Me.button_key_5.UseVisualStyleBackColor = True
        '
        'button_key_4
        '
        Me.button_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_4.Location = New System.Drawing.Point(301, 241)
        Me.button_key_4.Name = "button_key_4"
        Me.button_key_4.Size = New System.Drawing.Size(50, 50)
        Me.button_key_4.TabIndex = 79
        Me.button_key_4.Text = "4"
        Me.button_key_4.UseVisualStyleBackColor = True
        '
        'button_key_3
        '
        Me.button_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_3.Location = New System.Drawing.Point(245, 241)
        Me.button_key_3.Name = "button_key_3"
        Me.button_key_3.Size = New System.Drawing.Size(50, 50)
        Me.button_key_3.TabIndex = 78
        Me.button_key_3.Text = "3"
        Me.button_key_3.UseVisualStyleBackColor = True
        '
        'button_key_2
        '
        Me.button_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_2.Location = New System.Drawing.Point(189, 241)
        Me.button_key_2.Name = "button_key_2"
        Me.button_key_2.Size = New System.Drawing.Size(50, 50)
        Me.button_key_2.TabIndex = 77
        Me.button_key_2.Text = "2"
        Me.button_key_2.UseVisualStyleBackColor = True
        '
        'button_key_1
        '
        Me.button_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.button_key_1.Location = New System.Drawing.Point(133, 241)
        Me.button_key_1.Name = "button_key_1"
        Me.button_key_1.Size = New System.Drawing.Size(50, 50)
        Me.button_key_1.TabIndex = 76
        Me.button_key_1.Text = "1"
        Me.button_key_1.UseVisualStyleBackColor = True
        '
        'gpbMaterial_weighing_batch
        '
        Me.gpbMaterial_weighing_batch.Controls.Add(Me.btnSearch)
        Me.gpbMaterial_weighing_batch.Controls.Add(Me.lblMaterial_weighing_batch_status)
        Me.gpbMaterial_weighing_batch.Controls.Add(Me.txtMaterial_weighing_batch_no)
        Me.gpbMaterial_weighing_batch.Controls.Add(Me.lblMaterial_weighing_batch)
        Me.gpbMaterial_weighing_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.gpbMaterial_weighing_batch.Location = New System.Drawing.Point(133, 56)
        Me.gpbMaterial_weighing_batch.Name = "gpbMaterial_weighing_batch"
        Me.gpbMaterial_weighing_batch.Size = New System.Drawing.Size(753, 146)
        Me.gpbMaterial_weighing_batch.TabIndex = 2
        Me.gpbMaterial_weighing_batch.TabStop = False
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(616, 62)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(131, 29)
        Me.btnSearch.TabIndex = 3
        Me.btnSearch.Text = "Sök"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'lblMaterial_weighing_batch_status
        '
        Me.lblMaterial_weighing_batch_status.AutoSize = True
        Me.lblMaterial_weighing_batch_status.Location = New System.Drawing.Point(276, 103)
        Me.lblMaterial_weighing_batch_status.Name = "lblMaterial_weighing_batch_status"
        Me.lblMaterial_weighing_batch_status.Size = New System.Drawing.Size(214, 24)
        Me.lblMaterial_weighing_batch_status.TabIndex = 2
        Me.lblMaterial_weighing_batch_status.Text = "Angiven batch saknas"
        '
        'txtMaterial_weighing_batch_no
        '
        Me.txtMaterial_weighing_batch_no.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMaterial_weighing_batch_no.Location = New System.Drawing.Point(56, 62)
        Me.txtMaterial_weighing_batch_no.Name = "txtMaterial_weighing_batch_no"
        Me.txtMaterial_weighing_batch_no.Size = New System.Drawing.Size(554, 29)
        Me.txtMaterial_weighing_batch_no.TabIndex = 0
        '
        'lblMaterial_weighing_batch
        '
        Me.lblMaterial_weighing_batch.AutoSize = True
        Me.lblMaterial_weighing_batch.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaterial_weighing_batch.Location = New System.Drawing.Point(301, 16)
        Me.lblMaterial_weighing_batch.Name = "lblMaterial_weighing_batch"
        Me.lblMaterial_weighing_batch.Size = New System.Drawing.Size(117, 24)
        Me.lblMaterial_weighing_batch.TabIndex = 1
        Me.lblMaterial_weighing_batch.Text = "Ange batch"
        '
        'tpWeighing_weight
        '
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_7)
        Me.tpWeighing_weight.Controls.Add(Me.btnPallet_flag_dot)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_C)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_0)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_3)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_2)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_1)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_6)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_5)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_4)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_9)
        Me.tpWeighing_weight.Controls.Add(Me.btnMaterial_weighing_key_8)
        Me.tpWeighing_weight.Controls.Add(Me.gpbMaterial_weighing_material_properties)
        Me.tpWeighing_weight.Location = New System.Drawing.Point(4, 22)
        Me.tpWeighing_weight.Name = "tpWeighing_weight"
        Me.tpWeighing_weight.Padding = New System.Windows.Forms.Padding(3)
        Me.tpWeighing_weight.Size = New System.Drawing.Size(990, 645)
        Me.tpWeighing_weight.TabIndex = 1
        Me.tpWeighing_weight.Text = "Ange vikt"
        Me.tpWeighing_weight.UseVisualStyleBackColor = True
        '
        'btnMaterial_weighing_key_7
        '
        Me.btnMaterial_weighing_key_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_7.Location = New System.Drawing.Point(353, 328)
        Me.btnMaterial_weighing_key_7.Name = "btnMaterial_weighing_key_7"
        Me.btnMaterial_weighing_key_7.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_7.TabIndex = 209
        Me.btnMaterial_weighing_key_7.TabStop = False
        Me.btnMaterial_weighing_key_7.Text = "7"
        '
        'btnPallet_flag_dot
        '
        Me.btnPallet_flag_dot.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPallet_flag_dot.Location = New System.Drawing.Point(353, 506)
        Me.btnPallet_flag_dot.Name = "btnPallet_flag_dot"
        Me.btnPallet_flag_dot.Size = New System.Drawing.Size(70, 50)
        Me.btnPallet_flag_dot.TabIndex = 208
        Me.btnPallet_flag_dot.TabStop = False
        Me.btnPallet_flag_dot.Text = "."
        '
        'btnMaterial_weighing_key_C
        '
        Me.btnMaterial_weighing_key_C.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_C.Location = New System.Drawing.Point(513, 506)
        Me.btnMaterial_weighing_key_C.Name = "btnMaterial_weighing_key_C"
        Me.btnMaterial_weighing_key_C.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_C.TabIndex = 132
        Me.btnMaterial_weighing_key_C.TabStop = False
        Me.btnMaterial_weighing_key_C.Text = "C"
        '
        'btnMaterial_weighing_key_0
        '
        Me.btnMaterial_weighing_key_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_0.Location = New System.Drawing.Point(433, 506)
        Me.btnMaterial_weighing_key_0.Name = "btnMaterial_weighing_key_0"
        Me.btnMaterial_weighing_key_0.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_0.TabIndex = 131
        Me.btnMaterial_weighing_key_0.TabStop = False
        Me.btnMaterial_weighing_key_0.Text = "0"
        '
        'btnMaterial_weighing_key_3
        '
        Me.btnMaterial_weighing_key_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_3.Location = New System.Drawing.Point(513, 448)
        Me.btnMaterial_weighing_key_3.Name = "btnMaterial_weighing_key_3"
        Me.btnMaterial_weighing_key_3.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_3.TabIndex = 130
        Me.btnMaterial_weighing_key_3.TabStop = False
        Me.btnMaterial_weighing_key_3.Text = "3"
        '
        'btnMaterial_weighing_key_2
        '
        Me.btnMaterial_weighing_key_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_2.Location = New System.Drawing.Point(433, 448)
        Me.btnMaterial_weighing_key_2.Name = "btnMaterial_weighing_key_2"
        Me.btnMaterial_weighing_key_2.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_2.TabIndex = 129
        Me.btnMaterial_weighing_key_2.TabStop = False
        Me.btnMaterial_weighing_key_2.Text = "2"
        '
        'btnMaterial_weighing_key_1
        '
        Me.btnMaterial_weighing_key_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_1.Location = New System.Drawing.Point(353, 448)
        Me.btnMaterial_weighing_key_1.Name = "btnMaterial_weighing_key_1"
        Me.btnMaterial_weighing_key_1.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_1.TabIndex = 128
        Me.btnMaterial_weighing_key_1.TabStop = False
        Me.btnMaterial_weighing_key_1.Text = "1"
        '
        'btnMaterial_weighing_key_6
        '
        Me.btnMaterial_weighing_key_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_6.Location = New System.Drawing.Point(513, 388)
        Me.btnMaterial_weighing_key_6.Name = "btnMaterial_weighing_key_6"
        Me.btnMaterial_weighing_key_6.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_6.TabIndex = 127
        Me.btnMaterial_weighing_key_6.TabStop = False
        Me.btnMaterial_weighing_key_6.Text = "6"
        '
        'btnMaterial_weighing_key_5
        '
        Me.btnMaterial_weighing_key_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_5.Location = New System.Drawing.Point(433, 388)
        Me.btnMaterial_weighing_key_5.Name = "btnMaterial_weighing_key_5"
        Me.btnMaterial_weighing_key_5.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_5.TabIndex = 126
        Me.btnMaterial_weighing_key_5.TabStop = False
        Me.btnMaterial_weighing_key_5.Text = "5"
        '
        'btnMaterial_weighing_key_4
        '
        Me.btnMaterial_weighing_key_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_4.Location = New System.Drawing.Point(353, 388)
        Me.btnMaterial_weighing_key_4.Name = "btnMaterial_weighing_key_4"
        Me.btnMaterial_weighing_key_4.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_4.TabIndex = 125
        Me.btnMaterial_weighing_key_4.TabStop = False
        Me.btnMaterial_weighing_key_4.Text = "4"
        '
        'btnMaterial_weighing_key_9
        '
        Me.btnMaterial_weighing_key_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_9.Location = New System.Drawing.Point(513, 328)
        Me.btnMaterial_weighing_key_9.Name = "btnMaterial_weighing_key_9"
        Me.btnMaterial_weighing_key_9.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_9.TabIndex = 124
        Me.btnMaterial_weighing_key_9.TabStop = False
        Me.btnMaterial_weighing_key_9.Text = "9"
        '
        'btnMaterial_weighing_key_8
        '
        Me.btnMaterial_weighing_key_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMaterial_weighing_key_8.Location = New System.Drawing.Point(433, 328)
        Me.btnMaterial_weighing_key_8.Name = "btnMaterial_weighing_key_8"
        Me.btnMaterial_weighing_key_8.Size = New System.Drawing.Size(70, 50)
        Me.btnMaterial_weighing_key_8.TabIndex = 123
        Me.btnMaterial_weighing_key_8.TabStop = False
        Me.btnMaterial_weighing_key_8.Text = "8"
        '
        'gpbMaterial_weighing_material_properties
        '
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_width_100)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_width_38)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_MH_weight_76)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_MH_weight_66)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_weight_100)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_weight_90)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.txtMaterialWeighing_scrap_weight)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_weight_80)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_weight_70)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_weight_60)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_width_70)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterialWeighing_width_57)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.Label2)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.lblMaterialWeighing_scrap_amount)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.btnMaterial_weighing_report_scrap)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.lblMaterialWidth)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.lblMaterialWeightToScrap)
        Me.gpbMaterial_weighing_material_properties.Controls.Add(Me.lblMaterialWeight)
        Me.gpbMaterial_weighing_material_properties.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.gpbMaterial_weighing_material_properties.Location = New System.Drawing.Point(7, 36)
        Me.gpbMaterial_weighing_material_properties.Name = "gpbMaterial_weighing_material_properties"
        Me.gpbMaterial_weighing_material_properties.Size = New System.Drawing.Size(977, 259)
        Me.gpbMaterial_weighing_material_properties.TabIndex = 0
        Me.gpbMaterial_weighing_material_properties.TabStop = False
        Me.gpbMaterial_weighing_material_properties.Text = "Ange materialegenskaper"
        '
        'btnMaterialWeighing_width_100
        '
        Me.btnMaterialWeighing_width_100.Location = New System.Drawing.Point(351, 123)
        Me.btnMaterialWeighing_width_100.Name = "btnMaterialWeighing_width_100"
        Me.btnMaterialWeighing_width_100.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_width_100.TabIndex = 21
        Me.btnMaterialWeighing_width_100.Text = "100"
        Me.btnMaterialWeighing_width_100.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_width_38
        '
        Me.btnMaterialWeighing_width_38.Location = New System.Drawing.Point(137, 123)
        Me.btnMaterialWeighing_width_38.Name = "btnMaterialWeighing_width_38"
        Me.btnMaterialWeighing_width_38.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_width_38.TabIndex = 20
        Me.btnMaterialWeighing_width_38.Text = "38"
        Me.btnMaterialWeighing_width_38.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_MH_weight_76
        '
        Me.btnMaterialWeighing_MH_weight_76.Location = New System.Drawing.Point(228, 73)
        Me.btnMaterialWeighing_MH_weight_76.Name = "btnMaterialWeighing_MH_weight_76"
        Me.btnMaterialWeighing_MH_weight_76.Size = New System.Drawing.Size(85, 32)
        Me.btnMaterialWeighing_MH_weight_76.TabIndex = 19
        Me.btnMaterialWeighing_MH_weight_76.Text = "M/H76"
        Me.btnMaterialWeighing_MH_weight_76.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_MH_weight_66
        '
        Me.btnMaterialWeighing_MH_weight_66.Location = New System.Drawing.Point(137, 73)
        Me.btnMaterialWeighing_MH_weight_66.Name = "btnMaterialWeighing_MH_weight_66"
        Me.btnMaterialWeighing_MH_weight_66.Size = New System.Drawing.Size(85, 32)
        Me.btnMaterialWeighing_MH_weight_66.TabIndex = 18
        Me.btnMaterialWeighing_MH_weight_66.Text = "M/H66"
        Me.btnMaterialWeighing_MH_weight_66.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_weight_100
        '
        Me.btnMaterialWeighing_weight_100.Location = New System.Drawing.Point(421, 35)
        Me.btnMaterialWeighing_weight_100.Name = "btnMaterialWeighing_weight_100"
        Me.btnMaterialWeighing_weight_100.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_weight_100.TabIndex = 17
        Me.btnMaterialWeighing_weight_100.Text = "100"
        Me.btnMaterialWeighing_weight_100.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_weight_90
        '
        Me.btnMaterialWeighing_weight_90.Location = New System.Drawing.Point(350, 35)
        Me.btnMaterialWeighing_weight_90.Name = "btnMaterialWeighing_weight_90"
        Me.btnMaterialWeighing_weight_90.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_weight_90.TabIndex = 16
        Me.btnMaterialWeighing_weight_90.Text = "90"
        Me.btnMaterialWeighing_weight_90.UseVisualStyleBackColor = True
        '
        'txtMaterialWeighing_scrap_weight
        '
        Me.txtMaterialWeighing_scrap_weight.Location = New System.Drawing.Point(222, 181)
        Me.txtMaterialWeighing_scrap_weight.Name = "txtMaterialWeighing_scrap_weight"
        Me.txtMaterialWeighing_scrap_weight.Size = New System.Drawing.Size(149, 29)
        Me.txtMaterialWeighing_scrap_weight.TabIndex = 0
        '
        'btnMaterialWeighing_weight_80
        '
        Me.btnMaterialWeighing_weight_80.Location = New System.Drawing.Point(279, 35)
        Me.btnMaterialWeighing_weight_80.Name = "btnMaterialWeighing_weight_80"
        Me.btnMaterialWeighing_weight_80.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_weight_80.TabIndex = 15
        Me.btnMaterialWeighing_weight_80.Text = "80"
        Me.btnMaterialWeighing_weight_80.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_weight_70
        '
        Me.btnMaterialWeighing_weight_70.Location = New System.Drawing.Point(208, 35)
        Me.btnMaterialWeighing_weight_70.Name = "btnMaterialWeighing_weight_70"
        Me.btnMaterialWeighing_weight_70.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_weight_70.TabIndex = 14
        Me.btnMaterialWeighing_weight_70.Text = "70"
        Me.btnMaterialWeighing_weight_70.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_weight_60
        '
        Me.btnMaterialWeighing_weight_60.Location = New System.Drawing.Point(137, 35)
        Me.btnMaterialWeighing_weight_60.Name = "btnMaterialWeighing_weight_60"
        Me.btnMaterialWeighing_weight_60.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_weight_60.TabIndex = 13
        Me.btnMaterialWeighing_weight_60.Text = "60"
        Me.btnMaterialWeighing_weight_60.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_width_70
        '
        Me.btnMaterialWeighing_width_70.Location = New System.Drawing.Point(279, 123)
        Me.btnMaterialWeighing_width_70.Name = "btnMaterialWeighing_width_70"
        Me.btnMaterialWeighing_width_70.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_width_70.TabIndex = 12
        Me.btnMaterialWeighing_width_70.Text = "70"
        Me.btnMaterialWeighing_width_70.UseVisualStyleBackColor = True
        '
        'btnMaterialWeighing_width_57
        '
        Me.btnMaterialWeighing_width_57.Location = New System.Drawing.Point(208, 123)
        Me.btnMaterialWeighing_width_57.Name = "btnMaterialWeighing_width_57"
        Me.btnMaterialWeighing_width_57.Size = New System.Drawing.Size(65, 32)
        Me.btnMaterialWeighing_width_57.TabIndex = 11
        Me.btnMaterialWeighing_width_57.Text = "57"
        Me.btnMaterialWeighing_width_57.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(642, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(249, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Beräknad kassation meter"
        '
        'lblMaterialWeighing_scrap_amount
        '
        Me.lblMaterialWeighing_scrap_amount.AutoSize = True
        Me.lblMaterialWeighing_scrap_amount.Location = New System.Drawing.Point(718, 100)
        Me.lblMaterialWeighing_scrap_amount.Name = "lblMaterialWeighing_scrap_amount"
        Me.lblMaterialWeighing_scrap_amount.Size = New System.Drawing.Size(43, 24)
        Me.lblMaterialWeighing_scrap_amount.TabIndex = 9
        Me.lblMaterialWeighing_scrap_amount.Text = "535"
        '
        'btnMaterial_weighing_report_scrap
        '
        Me.btnMaterial_weighing_report_scrap.Location = New System.Drawing.Point(646, 168)
        Me.btnMaterial_weighing_report_scrap.Name = "btnMaterial_weighing_report_scrap"
        Me.btnMaterial_weighing_report_scrap.Size = New System.Drawing.Size(245, 40)
        Me.btnMaterial_weighing_report_scrap.TabIndex = 8
        Me.btnMaterial_weighing_report_scrap.TabStop = False
        Me.btnMaterial_weighing_report_scrap.Text = "Rapportera kassation"
        Me.btnMaterial_weighing_report_scrap.UseVisualStyleBackColor = True
        '
        'lblMaterialWidth
        '
        Me.lblMaterialWidth.AutoSize = True
        Me.lblMaterialWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaterialWidth.Location = New System.Drawing.Point(21, 127)
        Me.lblMaterialWidth.Name = "lblMaterialWidth"
        Me.lblMaterialWidth.Size = New System.Drawing.Size(66, 24)
        Me.lblMaterialWidth.TabIndex = 3
        Me.lblMaterialWidth.Text = "Bredd"
        '
        'lblMaterialWeightToScrap
        '
        Me.lblMaterialWeightToScrap.AutoSize = True
        Me.lblMaterialWeightToScrap.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaterialWeightToScrap.Location = New System.Drawing.Point(21, 184)
        Me.lblMaterialWeightToScrap.Name = "lblMaterialWeightToScrap"
        Me.lblMaterialWeightToScrap.Size = New System.Drawing.Size(201, 24)
        Me.lblMaterialWeightToScrap.TabIndex = 2
        Me.lblMaterialWeightToScrap.Text = "Vikt att kassera gram"
        '
        'lblMaterialWeight
        '
        Me.lblMaterialWeight.AutoSize = True
        Me.lblMaterialWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblMaterialWeight.Location = New System.Drawing.Point(21, 35)
        Me.lblMaterialWeight.Name = "lblMaterialWeight"
        Me.lblMaterialWeight.Size = New System.Drawing.Size(113, 24)
        Me.lblMaterialWeight.TabIndex = 0
        Me.lblMaterialWeight.Text = "Materialvikt"
        '
        'tpWeighing_login
        '
        Me.tpWeighing_login.Controls.Add(Me.tpWeighing_login_details)
        Me.tpWeighing_login.Location = New System.Drawing.Point(4, 22)
        Me.tpWeighing_login.Name = "tpWeighing_login"
        Me.tpWeighing_login.Size = New System.Drawing.Size(990, 645)
        Me.tpWeighing_login.TabIndex = 2
        Me.tpWeighing_login.Text = "Login"
        Me.tpWeighing_login.UseVisualStyleBackColor = True
        '
        'tpWeighing_login_details
        '
        Me.tpWeighing_login_details.Controls.Add(Me.btnClearIniFile)
        Me.tpWeighing_login_details.Controls.Add(Me.btntpWeighing_login_details_save)
        Me.tpWeighing_login_details.Controls.Add(Me.tpWeighing_login_details_password)
        Me.tpWeighing_login_details.Controls.Add(Me.tpWeighing_login_details_company_id)
        Me.tpWeighing_login_details.Controls.Add(Me.txttpWeighing_login_details_company_key)
        Me.tpWeighing_login_details.Controls.Add(Me.txttpWeighing_login_details_company_id)
        Me.tpWeighing_login_details.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.tpWeighing_login_details.Location = New System.Drawing.Point(9, 20)
        Me.tpWeighing_login_details.Name = "tpWeighing_login_details"
        Me.tpWeighing_login_details.Size = New System.Drawing.Size(410, 290)
        Me.tpWeighing_login_details.TabIndex = 0
        Me.tpWeighing_login_details.TabStop = False
        Me.tpWeighing_login_details.Text = "Inloggningsuppgifter"
        '
        'btnClearIniFile
        '
        Me.btnClearIniFile.Location = New System.Drawing.Point(19, 140)
        Me.btnClearIniFile.Name = "btnClearIniFile"
        Me.btnClearIniFile.Size = New System.Drawing.Size(157, 34)
        Me.btnClearIniFile.TabIndex = 4
        Me.btnClearIniFile.Text = "Rensa startfil"
        Me.btnClearIniFile.UseVisualStyleBackColor = True
        '
        'btntpWeighing_login_details_save
        '
        Me.btntpWeighing_login_details_save.Location = New System.Drawing.Point(280, 140)
        Me.btntpWeighing_login_details_save.Name = "btntpWeighing_login_details_save"
        Me.btntpWeighing_login_details_save.Size = New System.Drawing.Size(124, 34)
        Me.btntpWeighing_login_details_save.TabIndex = 3
        Me.btntpWeighing_login_details_save.Text = "Spara"
        Me.btntpWeighing_login_details_save.UseVisualStyleBackColor = True
        '
        'tpWeighing_login_details_password
        '
        Me.tpWeighing_login_details_password.AutoSize = True
        Me.tpWeighing_login_details_password.Location = New System.Drawing.Point(15, 89)
        Me.tpWeighing_login_details_password.Name = "tpWeighing_login_details_password"
        Me.tpWeighing_login_details_password.Size = New System.Drawing.Size(98, 24)
        Me.tpWeighing_login_details_password.TabIndex = 3
        Me.tpWeighing_login_details_password.Text = "Lösenord"
        '
        'tpWeighing_login_details_company_id
        '
        Me.tpWeighing_login_details_company_id.AutoSize = True
        Me.tpWeighing_login_details_company_id.Location = New System.Drawing.Point(15, 49)
        Me.tpWeighing_login_details_company_id.Name = "tpWeighing_login_details_company_id"
        Me.tpWeighing_login_details_company_id.Size = New System.Drawing.Size(169, 24)
        Me.tpWeighing_login_details_company_id.TabIndex = 2
        Me.tpWeighing_login_details_company_id.Text = "Företagsnummer"
        '
        'txttpWeighing_login_details_company_key
        '
        Me.txttpWeighing_login_details_company_key.Location = New System.Drawing.Point(199, 86)
        Me.txttpWeighing_login_details_company_key.Name = "txttpWeighing_login_details_company_key"
        Me.txttpWeighing_login_details_company_key.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txttpWeighing_login_details_company_key.Size = New System.Drawing.Size(100, 29)
        Me.txttpWeighing_login_details_company_key.TabIndex = 1
        '
        'txttpWeighing_login_details_company_id
        '
        Me.txttpWeighing_login_details_company_id.Location = New System.Drawing.Point(199, 46)
        Me.txttpWeighing_login_details_company_id.Name = "txttpWeighing_login_details_company_id"
        Me.txttpWeighing_login_details_company_id.Size = New System.Drawing.Size(100, 29)
        Me.txttpWeighing_login_details_company_id.TabIndex = 0
        '
        'picTop
        '
        Me.picTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTop.BackColor = System.Drawing.Color.White
        Me.picTop.Image = CType(resources.GetObject("picTop.Image"), System.Drawing.Image)
        Me.picTop.Location = New System.Drawing.Point(1, 1)
        Me.picTop.Name = "picTop"
        Me.picTop.Size = New System.Drawing.Size(998, 43)
        Me.picTop.TabIndex = 74
        Me.picTop.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(650, -16)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(153, 50)
        Me.picLogga.TabIndex = 76
        Me.picLogga.TabStop = False
        '
        'lblMaterial_weighing_top
        '
        Me.lblMaterial_weighing_top.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMaterial_weighing_top.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblMaterial_weighing_top.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaterial_weighing_top.Location = New System.Drawing.Point(800, 2)
        Me.lblMaterial_weighing_top.Name = "lblMaterial_weighing_top"
        Me.lblMaterial_weighing_top.Size = New System.Drawing.Size(195, 30)
        Me.lblMaterial_weighing_top.TabIndex = 77
        Me.lblMaterial_weighing_top.Text = "Materialvägning"
        Me.lblMaterial_weighing_top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMaterialWeighing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 679)
        Me.Controls.Add(Me.lblMaterial_weighing_top)
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.tpWeighing)
        Me.Controls.Add(Me.picTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1019, 718)
        Me.MinimumSize = New System.Drawing.Size(1019, 718)
        Me.Name = "frmMaterialWeighing"
        Me.Text = "frmMaterialWeighing"
        Me.tpWeighing.ResumeLayout(False)
        Me.tpWeighing_batch.ResumeLayout(False)
        Me.tpWeighing_batch.PerformLayout()
        Me.gpbMaterial_weighing_batch.ResumeLayout(False)
        Me.gpbMaterial_weighing_batch.PerformLayout()
        Me.tpWeighing_weight.ResumeLayout(False)
        Me.gpbMaterial_weighing_material_properties.ResumeLayout(False)
        Me.gpbMaterial_weighing_material_properties.PerformLayout()
        Me.tpWeighing_login.ResumeLayout(False)
        Me.tpWeighing_login_details.ResumeLayout(False)
        Me.tpWeighing_login_details.PerformLayout()
        CType(Me.picTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tpWeighing As TabControl
    Friend WithEvents tpWeighing_batch As TabPage
    Friend WithEvents tpWeighing_weight As TabPage
    Friend WithEvents lblMaterial_weighing_batch As Label
    Friend WithEvents txtMaterial_weighing_batch_no As TextBox
    Friend WithEvents gpbMaterial_weighing_batch As GroupBox
    Friend WithEvents button_key_minus As Button
    Friend WithEvents button_key_shift As Button
    Friend WithEvents button_key_ae As Button
    Friend WithEvents button_key_space As Button
    Friend WithEvents button_key_dot As Button
    Friend WithEvents button_key_comma As Button
    Friend WithEvents button_key_m As Button
    Friend WithEvents button_key_n As Button
    Friend WithEvents button_key_b As Button
    Friend WithEvents button_key_v As Button
    Friend WithEvents button_key_c As Button
    Friend WithEvents button_key_x As Button
    Friend WithEvents button_key_z As Button
    Friend WithEvents button_key_oo As Button
    Friend WithEvents button_key_l As Button
    Friend WithEvents button_key_k As Button
    Friend WithEvents button_key_j As Button
    Friend WithEvents button_key_h As Button
    Friend WithEvents button_key_g As Button
    Friend WithEvents button_key_f As Button
    Friend WithEvents button_key_d As Button
    Friend WithEvents button_key_s As Button
    Friend WithEvents button_key_a As Button
    Friend WithEvents button_key_aa As Button
    Friend WithEvents button_key_p As Button
    Friend WithEvents button_key_o As Button
    Friend WithEvents button_key_i As Button
    Friend WithEvents button_key_u As Button
    Friend WithEvents button_key_y As Button
    Friend WithEvents button_key_t As Button
    Friend WithEvents button_key_r As Button
    Friend WithEvents button_key_e As Button
    Friend WithEvents button_key_w As Button
    Friend WithEvents button_key_q As Button
    Friend WithEvents button_key_plus As Button
    Friend WithEvents button_key_0 As Button
    Friend WithEvents button_key_9 As Button
    Friend WithEvents button_key_8 As Button
    Friend WithEvents button_key_7 As Button
    Friend WithEvents button_key_6 As Button
    Friend WithEvents button_key_5 As Button
    Friend WithEvents button_key_4 As Button
    Friend WithEvents button_key_3 As Button
    Friend WithEvents button_key_2 As Button
    Friend WithEvents button_key_1 As Button
    Friend WithEvents btnStop_text_delete As Button
    Friend WithEvents gpbMaterial_weighing_material_properties As GroupBox
    Friend WithEvents lblMaterialWeightToScrap As Label
    Friend WithEvents lblMaterialWeight As Label
    Friend WithEvents lblMaterialWidth As Label
    Friend WithEvents btnMaterial_weighing_report_scrap As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents lblMaterialWeighing_scrap_amount As Label
    Friend WithEvents btnMaterialWeighing_weight_80 As Button
    Friend WithEvents btnMaterialWeighing_weight_70 As Button
    Friend WithEvents btnMaterialWeighing_weight_60 As Button
    Friend WithEvents btnMaterialWeighing_width_70 As Button
    Friend WithEvents btnMaterialWeighing_width_57 As Button
    Friend WithEvents txtMaterialWeighing_scrap_weight As TextBox
    Friend WithEvents picTop As PictureBox
    Friend WithEvents tpWeighing_login As TabPage
    Friend WithEvents tpWeighing_login_details As GroupBox
    Friend WithEvents tpWeighing_login_details_password As Label
    Friend WithEvents tpWeighing_login_details_company_id As Label
    Friend WithEvents txttpWeighing_login_details_company_key As TextBox
    Friend WithEvents txttpWeighing_login_details_company_id As TextBox
    Friend WithEvents btntpWeighing_login_details_save As Button
    Friend WithEvents lblMaterial_weighing_batch_status As Label
    Friend WithEvents button_key_slash As Button
    Friend WithEvents btnMaterial_weighing_key_C As Button
    Friend WithEvents btnMaterial_weighing_key_0 As Button
    Friend WithEvents btnMaterial_weighing_key_3 As Button
    Friend WithEvents btnMaterial_weighing_key_2 As Button
    Friend WithEvents btnMaterial_weighing_key_1 As Button
    Friend WithEvents btnMaterial_weighing_key_6 As Button
    Friend WithEvents btnMaterial_weighing_key_5 As Button
    Friend WithEvents btnMaterial_weighing_key_4 As Button
    Friend WithEvents btnMaterial_weighing_key_9 As Button
    Friend WithEvents btnMaterial_weighing_key_8 As Button
    Friend WithEvents btnClearIniFile As Button
    Friend WithEvents btnPallet_flag_dot As Button
    Friend WithEvents txtdummy As TextBox
    Friend WithEvents btnMaterial_weighing_key_7 As Button
    Friend WithEvents btnSearch As Button
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents lblMaterial_weighing_top As Label
    Friend WithEvents btnMaterialWeighing_MH_weight_76 As Button
    Friend WithEvents btnMaterialWeighing_MH_weight_66 As Button
    Friend WithEvents btnMaterialWeighing_weight_100 As Button
    Friend WithEvents btnMaterialWeighing_weight_90 As Button
    Friend WithEvents btnMaterialWeighing_width_100 As Button
    Friend WithEvents btnMaterialWeighing_width_38 As Button
End Class
