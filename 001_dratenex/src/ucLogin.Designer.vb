<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLogin
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucLogin))
        Me.tabpSupport_list = New System.Windows.Forms.TabPage()
        Me.gpbLogin = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.cbxAddress = New System.Windows.Forms.ComboBox()
        Me.btnLogin_cancel = New System.Windows.Forms.Button()
        Me.btnLogin_ok = New System.Windows.Forms.Button()
        Me.lblLogin_username = New System.Windows.Forms.Label()
        Me.txtLogin_password = New System.Windows.Forms.TextBox()
        Me.lblLogin_password = New System.Windows.Forms.Label()
        Me.txtLogin_username = New System.Windows.Forms.TextBox()
        Me.btnAdd_server = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.picLogin_sweden = New System.Windows.Forms.PictureBox()
        Me.picLogin_eng = New System.Windows.Forms.PictureBox()
        Me.lblLogin_sweden = New System.Windows.Forms.Label()
        Me.lblLogin_eng = New System.Windows.Forms.Label()
        Me.picLogin_ger = New System.Windows.Forms.PictureBox()
        Me.lblLgoin_ger = New System.Windows.Forms.Label()
        Me.gpbLogin_head = New System.Windows.Forms.GroupBox()
        Me.picLogin = New System.Windows.Forms.PictureBox()
        Me.lblLogin = New System.Windows.Forms.Label()
        Me.btnProxy_settings_cancel = New System.Windows.Forms.Button()
        Me.btnProxy_settings_save = New System.Windows.Forms.Button()
        Me.cbxProxy_settings_expect100continue = New System.Windows.Forms.CheckBox()
        Me.lblProxy_settings_expect100continue = New System.Windows.Forms.Label()
        Me.cbxProxy_settings_on_off = New System.Windows.Forms.CheckBox()
        Me.lblProxy_settings_on_off = New System.Windows.Forms.Label()
        Me.txtProxy_settings_port = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_port = New System.Windows.Forms.Label()
        Me.txtProxy_settings_domain = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_domain = New System.Windows.Forms.Label()
        Me.txtProxy_settings_IP_address = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_IP_address = New System.Windows.Forms.Label()
        Me.txtProxy_settings_password = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_password = New System.Windows.Forms.Label()
        Me.txtProxy_settings_user = New System.Windows.Forms.TextBox()
        Me.lblProxy_settings_user = New System.Windows.Forms.Label()
        Me.gpbProxy_settings_head = New System.Windows.Forms.GroupBox()
        Me.picProxy_settings = New System.Windows.Forms.PictureBox()
        Me.lblProxy_settings = New System.Windows.Forms.Label()
        Me.gpbProxy_settings = New System.Windows.Forms.GroupBox()
        Me.bgwAutologin = New System.ComponentModel.BackgroundWorker()
        Me.tabpSettings = New System.Windows.Forms.TabPage()
        Me.tabLogin = New System.Windows.Forms.TabControl()
        Me.picLogga = New System.Windows.Forms.PictureBox()
        Me.picBackground = New System.Windows.Forms.PictureBox()
        Me.bgwFensavoAlive = New System.ComponentModel.BackgroundWorker()
        Me.tabpSupport_list.SuspendLayout()
        Me.gpbLogin.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.picLogin_sweden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogin_eng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogin_ger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLogin_head.SuspendLayout()
        CType(Me.picLogin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProxy_settings_head.SuspendLayout()
        CType(Me.picProxy_settings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProxy_settings.SuspendLayout()
        Me.tabpSettings.SuspendLayout()
        Me.tabLogin.SuspendLayout()
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabpSupport_list
        '
        Me.tabpSupport_list.Controls.Add(Me.gpbLogin)
        Me.tabpSupport_list.Controls.Add(Me.gpbLogin_head)
        Me.tabpSupport_list.Location = New System.Drawing.Point(4, 22)
        Me.tabpSupport_list.Name = "tabpSupport_list"
        Me.tabpSupport_list.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSupport_list.Size = New System.Drawing.Size(563, 294)
        Me.tabpSupport_list.TabIndex = 0
        Me.tabpSupport_list.Text = "Support list"
        Me.tabpSupport_list.UseVisualStyleBackColor = True
        '
        'gpbLogin
        '
        Me.gpbLogin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLogin.Controls.Add(Me.TableLayoutPanel2)
        Me.gpbLogin.Location = New System.Drawing.Point(6, 55)
        Me.gpbLogin.Name = "gpbLogin"
        Me.gpbLogin.Size = New System.Drawing.Size(551, 233)
        Me.gpbLogin.TabIndex = 1
        Me.gpbLogin.TabStop = False
        Me.gpbLogin.Text = "Login"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 300.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(545, 213)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblServer, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxAddress, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.btnLogin_cancel, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.btnLogin_ok, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLogin_username, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLogin_password, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.lblLogin_password, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtLogin_username, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.btnAdd_server, 2, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(303, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(294, 207)
        Me.TableLayoutPanel3.TabIndex = 25
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(3, 0)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(94, 23)
        Me.lblServer.TabIndex = 21
        Me.lblServer.Text = "&Server"
        Me.lblServer.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cbxAddress
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cbxAddress, 2)
        Me.cbxAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxAddress.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxAddress.FormattingEnabled = True
        Me.cbxAddress.Location = New System.Drawing.Point(3, 28)
        Me.cbxAddress.Name = "cbxAddress"
        Me.cbxAddress.Size = New System.Drawing.Size(194, 21)
        Me.cbxAddress.TabIndex = 20
        '
        'btnLogin_cancel
        '
        Me.btnLogin_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnLogin_cancel.Location = New System.Drawing.Point(103, 153)
        Me.btnLogin_cancel.Name = "btnLogin_cancel"
        Me.btnLogin_cancel.Size = New System.Drawing.Size(94, 23)
        Me.btnLogin_cancel.TabIndex = 19
        Me.btnLogin_cancel.Text = "&Cancel"
        '
        'btnLogin_ok
        '
        Me.btnLogin_ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnLogin_ok.Location = New System.Drawing.Point(3, 153)
        Me.btnLogin_ok.Name = "btnLogin_ok"
        Me.btnLogin_ok.Size = New System.Drawing.Size(94, 23)
        Me.btnLogin_ok.TabIndex = 18
        Me.btnLogin_ok.Text = "&OK"
        '
        'lblLogin_username
        '
        Me.lblLogin_username.Location = New System.Drawing.Point(3, 50)
        Me.lblLogin_username.Name = "lblLogin_username"
        Me.lblLogin_username.Size = New System.Drawing.Size(94, 23)
        Me.lblLogin_username.TabIndex = 6
        Me.lblLogin_username.Text = "&User name"
        Me.lblLogin_username.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLogin_password
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtLogin_password, 2)
        Me.txtLogin_password.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogin_password.Location = New System.Drawing.Point(3, 128)
        Me.txtLogin_password.Name = "txtLogin_password"
        Me.txtLogin_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLogin_password.Size = New System.Drawing.Size(194, 21)
        Me.txtLogin_password.TabIndex = 9
        '
        'lblLogin_password
        '
        Me.lblLogin_password.Location = New System.Drawing.Point(3, 99)
        Me.lblLogin_password.Name = "lblLogin_password"
        Me.lblLogin_password.Size = New System.Drawing.Size(94, 23)
        Me.lblLogin_password.TabIndex = 8
        Me.lblLogin_password.Text = "&Password"
        Me.lblLogin_password.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLogin_username
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtLogin_username, 2)
        Me.txtLogin_username.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogin_username.Location = New System.Drawing.Point(3, 78)
        Me.txtLogin_username.Name = "txtLogin_username"
        Me.txtLogin_username.Size = New System.Drawing.Size(194, 21)
        Me.txtLogin_username.TabIndex = 0
        '
        'btnAdd_server
        '
        Me.btnAdd_server.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdd_server.Location = New System.Drawing.Point(200, 25)
        Me.btnAdd_server.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdd_server.Name = "btnAdd_server"
        Me.btnAdd_server.Size = New System.Drawing.Size(25, 25)
        Me.btnAdd_server.TabIndex = 22
        Me.btnAdd_server.Text = "+"
        Me.btnAdd_server.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 350.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.picLogin_sweden, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.picLogin_eng, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLogin_sweden, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLogin_eng, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.picLogin_ger, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLgoin_ger, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(294, 207)
        Me.TableLayoutPanel1.TabIndex = 23
        '
        'picLogin_sweden
        '
        Me.picLogin_sweden.Image = CType(resources.GetObject("picLogin_sweden.Image"), System.Drawing.Image)
        Me.picLogin_sweden.Location = New System.Drawing.Point(3, 3)
        Me.picLogin_sweden.Name = "picLogin_sweden"
        Me.picLogin_sweden.Size = New System.Drawing.Size(32, 32)
        Me.picLogin_sweden.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogin_sweden.TabIndex = 12
        Me.picLogin_sweden.TabStop = False
        '
        'picLogin_eng
        '
        Me.picLogin_eng.Image = CType(resources.GetObject("picLogin_eng.Image"), System.Drawing.Image)
        Me.picLogin_eng.Location = New System.Drawing.Point(3, 72)
        Me.picLogin_eng.Name = "picLogin_eng"
        Me.picLogin_eng.Size = New System.Drawing.Size(32, 32)
        Me.picLogin_eng.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogin_eng.TabIndex = 14
        Me.picLogin_eng.TabStop = False
        '
        'lblLogin_sweden
        '
        Me.lblLogin_sweden.Location = New System.Drawing.Point(53, 0)
        Me.lblLogin_sweden.Name = "lblLogin_sweden"
        Me.lblLogin_sweden.Size = New System.Drawing.Size(251, 34)
        Me.lblLogin_sweden.TabIndex = 13
        Me.lblLogin_sweden.Text = "Välkommen till Fensavo maskinuppföljning."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Logga in för att påbörja ditt arbete! "
        Me.lblLogin_sweden.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLogin_eng
        '
        Me.lblLogin_eng.Location = New System.Drawing.Point(53, 69)
        Me.lblLogin_eng.Name = "lblLogin_eng"
        Me.lblLogin_eng.Size = New System.Drawing.Size(251, 34)
        Me.lblLogin_eng.TabIndex = 15
        Me.lblLogin_eng.Text = "Welcome to Fensavo machine reporting system."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Please login to start your work! "
        Me.lblLogin_eng.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picLogin_ger
        '
        Me.picLogin_ger.Image = CType(resources.GetObject("picLogin_ger.Image"), System.Drawing.Image)
        Me.picLogin_ger.Location = New System.Drawing.Point(3, 141)
        Me.picLogin_ger.Name = "picLogin_ger"
        Me.picLogin_ger.Size = New System.Drawing.Size(32, 32)
        Me.picLogin_ger.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLogin_ger.TabIndex = 17
        Me.picLogin_ger.TabStop = False
        '
        'lblLgoin_ger
        '
        Me.lblLgoin_ger.Location = New System.Drawing.Point(53, 138)
        Me.lblLgoin_ger.Name = "lblLgoin_ger"
        Me.lblLgoin_ger.Size = New System.Drawing.Size(251, 34)
        Me.lblLgoin_ger.TabIndex = 16
        Me.lblLgoin_ger.Text = "Willkommen zum Fensavo"
        Me.lblLgoin_ger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gpbLogin_head
        '
        Me.gpbLogin_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbLogin_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbLogin_head.Controls.Add(Me.picLogin)
        Me.gpbLogin_head.Controls.Add(Me.lblLogin)
        Me.gpbLogin_head.Location = New System.Drawing.Point(6, 20)
        Me.gpbLogin_head.Name = "gpbLogin_head"
        Me.gpbLogin_head.Size = New System.Drawing.Size(551, 35)
        Me.gpbLogin_head.TabIndex = 73
        Me.gpbLogin_head.TabStop = False
        '
        'picLogin
        '
        Me.picLogin.Image = CType(resources.GetObject("picLogin.Image"), System.Drawing.Image)
        Me.picLogin.Location = New System.Drawing.Point(8, 8)
        Me.picLogin.Name = "picLogin"
        Me.picLogin.Size = New System.Drawing.Size(24, 24)
        Me.picLogin.TabIndex = 1
        Me.picLogin.TabStop = False
        '
        'lblLogin
        '
        Me.lblLogin.AutoSize = True
        Me.lblLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLogin.Location = New System.Drawing.Point(38, 10)
        Me.lblLogin.Name = "lblLogin"
        Me.lblLogin.Size = New System.Drawing.Size(53, 20)
        Me.lblLogin.TabIndex = 0
        Me.lblLogin.Text = "Login"
        '
        'btnProxy_settings_cancel
        '
        Me.btnProxy_settings_cancel.Location = New System.Drawing.Point(443, 94)
        Me.btnProxy_settings_cancel.Name = "btnProxy_settings_cancel"
        Me.btnProxy_settings_cancel.Size = New System.Drawing.Size(90, 25)
        Me.btnProxy_settings_cancel.TabIndex = 127
        Me.btnProxy_settings_cancel.Text = "Cancel"
        Me.btnProxy_settings_cancel.UseVisualStyleBackColor = True
        '
        'btnProxy_settings_save
        '
        Me.btnProxy_settings_save.Location = New System.Drawing.Point(443, 36)
        Me.btnProxy_settings_save.Name = "btnProxy_settings_save"
        Me.btnProxy_settings_save.Size = New System.Drawing.Size(90, 25)
        Me.btnProxy_settings_save.TabIndex = 126
        Me.btnProxy_settings_save.Text = "Save"
        Me.btnProxy_settings_save.UseVisualStyleBackColor = True
        '
        'cbxProxy_settings_expect100continue
        '
        Me.cbxProxy_settings_expect100continue.AutoSize = True
        Me.cbxProxy_settings_expect100continue.Location = New System.Drawing.Point(170, 145)
        Me.cbxProxy_settings_expect100continue.Name = "cbxProxy_settings_expect100continue"
        Me.cbxProxy_settings_expect100continue.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_expect100continue.TabIndex = 125
        Me.cbxProxy_settings_expect100continue.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_expect100continue
        '
        Me.lblProxy_settings_expect100continue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_expect100continue.Location = New System.Drawing.Point(6, 143)
        Me.lblProxy_settings_expect100continue.Name = "lblProxy_settings_expect100continue"
        Me.lblProxy_settings_expect100continue.Size = New System.Drawing.Size(148, 19)
        Me.lblProxy_settings_expect100continue.TabIndex = 124
        Me.lblProxy_settings_expect100continue.Text = "Expect100Continue"
        '
        'cbxProxy_settings_on_off
        '
        Me.cbxProxy_settings_on_off.AutoSize = True
        Me.cbxProxy_settings_on_off.Location = New System.Drawing.Point(170, 193)
        Me.cbxProxy_settings_on_off.Name = "cbxProxy_settings_on_off"
        Me.cbxProxy_settings_on_off.Size = New System.Drawing.Size(15, 14)
        Me.cbxProxy_settings_on_off.TabIndex = 120
        Me.cbxProxy_settings_on_off.UseVisualStyleBackColor = True
        '
        'lblProxy_settings_on_off
        '
        Me.lblProxy_settings_on_off.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_on_off.Location = New System.Drawing.Point(6, 191)
        Me.lblProxy_settings_on_off.Name = "lblProxy_settings_on_off"
        Me.lblProxy_settings_on_off.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_on_off.TabIndex = 119
        Me.lblProxy_settings_on_off.Text = "On/off"
        '
        'txtProxy_settings_port
        '
        Me.txtProxy_settings_port.Location = New System.Drawing.Point(170, 119)
        Me.txtProxy_settings_port.Name = "txtProxy_settings_port"
        Me.txtProxy_settings_port.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_port.TabIndex = 5
        '
        'lblProxy_settings_port
        '
        Me.lblProxy_settings_port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_port.Location = New System.Drawing.Point(6, 120)
        Me.lblProxy_settings_port.Name = "lblProxy_settings_port"
        Me.lblProxy_settings_port.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_port.TabIndex = 118
        Me.lblProxy_settings_port.Text = "Port number"
        '
        'txtProxy_settings_domain
        '
        Me.txtProxy_settings_domain.Location = New System.Drawing.Point(170, 67)
        Me.txtProxy_settings_domain.Name = "txtProxy_settings_domain"
        Me.txtProxy_settings_domain.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_domain.TabIndex = 3
        '
        'lblProxy_settings_domain
        '
        Me.lblProxy_settings_domain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_domain.Location = New System.Drawing.Point(6, 68)
        Me.lblProxy_settings_domain.Name = "lblProxy_settings_domain"
        Me.lblProxy_settings_domain.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_domain.TabIndex = 116
        Me.lblProxy_settings_domain.Text = "Domain"
        '
        'txtProxy_settings_IP_address
        '
        Me.txtProxy_settings_IP_address.Location = New System.Drawing.Point(170, 93)
        Me.txtProxy_settings_IP_address.Name = "txtProxy_settings_IP_address"
        Me.txtProxy_settings_IP_address.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_IP_address.TabIndex = 4
        '
        'lblProxy_settings_IP_address
        '
        Me.lblProxy_settings_IP_address.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_IP_address.Location = New System.Drawing.Point(6, 94)
        Me.lblProxy_settings_IP_address.Name = "lblProxy_settings_IP_address"
        Me.lblProxy_settings_IP_address.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_IP_address.TabIndex = 114
        Me.lblProxy_settings_IP_address.Text = "IP address"
        '
        'txtProxy_settings_password
        '
        Me.txtProxy_settings_password.Location = New System.Drawing.Point(170, 41)
        Me.txtProxy_settings_password.Name = "txtProxy_settings_password"
        Me.txtProxy_settings_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtProxy_settings_password.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_password.TabIndex = 2
        '
        'lblProxy_settings_password
        '
        Me.lblProxy_settings_password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_password.Location = New System.Drawing.Point(6, 42)
        Me.lblProxy_settings_password.Name = "lblProxy_settings_password"
        Me.lblProxy_settings_password.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_password.TabIndex = 112
        Me.lblProxy_settings_password.Text = "Password"
        '
        'txtProxy_settings_user
        '
        Me.txtProxy_settings_user.Location = New System.Drawing.Point(170, 15)
        Me.txtProxy_settings_user.Name = "txtProxy_settings_user"
        Me.txtProxy_settings_user.Size = New System.Drawing.Size(230, 21)
        Me.txtProxy_settings_user.TabIndex = 1
        '
        'lblProxy_settings_user
        '
        Me.lblProxy_settings_user.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings_user.Location = New System.Drawing.Point(6, 16)
        Me.lblProxy_settings_user.Name = "lblProxy_settings_user"
        Me.lblProxy_settings_user.Size = New System.Drawing.Size(105, 19)
        Me.lblProxy_settings_user.TabIndex = 86
        Me.lblProxy_settings_user.Text = "Username"
        '
        'gpbProxy_settings_head
        '
        Me.gpbProxy_settings_head.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbProxy_settings_head.BackColor = System.Drawing.Color.Transparent
        Me.gpbProxy_settings_head.Controls.Add(Me.picProxy_settings)
        Me.gpbProxy_settings_head.Controls.Add(Me.lblProxy_settings)
        Me.gpbProxy_settings_head.Location = New System.Drawing.Point(1, 1)
        Me.gpbProxy_settings_head.Name = "gpbProxy_settings_head"
        Me.gpbProxy_settings_head.Size = New System.Drawing.Size(743, 35)
        Me.gpbProxy_settings_head.TabIndex = 80
        Me.gpbProxy_settings_head.TabStop = False
        '
        'picProxy_settings
        '
        Me.picProxy_settings.Image = CType(resources.GetObject("picProxy_settings.Image"), System.Drawing.Image)
        Me.picProxy_settings.Location = New System.Drawing.Point(8, 8)
        Me.picProxy_settings.Name = "picProxy_settings"
        Me.picProxy_settings.Size = New System.Drawing.Size(24, 25)
        Me.picProxy_settings.TabIndex = 1
        Me.picProxy_settings.TabStop = False
        '
        'lblProxy_settings
        '
        Me.lblProxy_settings.AutoSize = True
        Me.lblProxy_settings.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProxy_settings.Location = New System.Drawing.Point(34, 10)
        Me.lblProxy_settings.Name = "lblProxy_settings"
        Me.lblProxy_settings.Size = New System.Drawing.Size(121, 20)
        Me.lblProxy_settings.TabIndex = 0
        Me.lblProxy_settings.Text = "Proxy settings"
        '
        'gpbProxy_settings
        '
        Me.gpbProxy_settings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbProxy_settings.Controls.Add(Me.btnProxy_settings_cancel)
        Me.gpbProxy_settings.Controls.Add(Me.btnProxy_settings_save)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_expect100continue)
        Me.gpbProxy_settings.Controls.Add(Me.cbxProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_on_off)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_port)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_domain)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_IP_address)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_password)
        Me.gpbProxy_settings.Controls.Add(Me.txtProxy_settings_user)
        Me.gpbProxy_settings.Controls.Add(Me.lblProxy_settings_user)
        Me.gpbProxy_settings.Location = New System.Drawing.Point(1, 40)
        Me.gpbProxy_settings.Name = "gpbProxy_settings"
        Me.gpbProxy_settings.Size = New System.Drawing.Size(536, 187)
        Me.gpbProxy_settings.TabIndex = 86
        Me.gpbProxy_settings.TabStop = False
        '
        'bgwAutologin
        '
        '
        'tabpSettings
        '
        Me.tabpSettings.Controls.Add(Me.gpbProxy_settings)
        Me.tabpSettings.Controls.Add(Me.gpbProxy_settings_head)
        Me.tabpSettings.Location = New System.Drawing.Point(4, 22)
        Me.tabpSettings.Name = "tabpSettings"
        Me.tabpSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpSettings.Size = New System.Drawing.Size(563, 294)
        Me.tabpSettings.TabIndex = 4
        Me.tabpSettings.Text = "Settings"
        Me.tabpSettings.UseVisualStyleBackColor = True
        '
        'tabLogin
        '
        Me.tabLogin.Controls.Add(Me.tabpSupport_list)
        Me.tabLogin.Controls.Add(Me.tabpSettings)
        Me.tabLogin.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabLogin.Location = New System.Drawing.Point(0, 0)
        Me.tabLogin.Margin = New System.Windows.Forms.Padding(0)
        Me.tabLogin.Multiline = True
        Me.tabLogin.Name = "tabLogin"
        Me.tabLogin.SelectedIndex = 0
        Me.tabLogin.Size = New System.Drawing.Size(571, 320)
        Me.tabLogin.TabIndex = 79
        Me.tabLogin.TabStop = False
        '
        'picLogga
        '
        Me.picLogga.Image = CType(resources.GetObject("picLogga.Image"), System.Drawing.Image)
        Me.picLogga.Location = New System.Drawing.Point(421, -12)
        Me.picLogga.Name = "picLogga"
        Me.picLogga.Size = New System.Drawing.Size(160, 48)
        Me.picLogga.TabIndex = 80
        Me.picLogga.TabStop = False
        '
        'picBackground
        '
        Me.picBackground.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picBackground.BackColor = System.Drawing.Color.White
        Me.picBackground.Image = CType(resources.GetObject("picBackground.Image"), System.Drawing.Image)
        Me.picBackground.Location = New System.Drawing.Point(3, -3)
        Me.picBackground.Name = "picBackground"
        Me.picBackground.Size = New System.Drawing.Size(476, 38)
        Me.picBackground.TabIndex = 78
        Me.picBackground.TabStop = False
        '
        'bgwFensavoAlive
        '
        '
        'ucLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.picLogga)
        Me.Controls.Add(Me.tabLogin)
        Me.Controls.Add(Me.picBackground)
        Me.Name = "ucLogin"
        Me.Size = New System.Drawing.Size(571, 320)
        Me.tabpSupport_list.ResumeLayout(False)
        Me.gpbLogin.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.picLogin_sweden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogin_eng, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogin_ger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLogin_head.ResumeLayout(False)
        Me.gpbLogin_head.PerformLayout()
        CType(Me.picLogin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProxy_settings_head.ResumeLayout(False)
        Me.gpbProxy_settings_head.PerformLayout()
        CType(Me.picProxy_settings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProxy_settings.ResumeLayout(False)
        Me.gpbProxy_settings.PerformLayout()
        Me.tabpSettings.ResumeLayout(False)
        Me.tabLogin.ResumeLayout(False)
        CType(Me.picLogga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBackground, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabpSupport_list As TabPage
    Friend WithEvents gpbLogin As GroupBox
    Friend WithEvents btnAdd_server As Button
    Friend WithEvents lblServer As Label
    Friend WithEvents cbxAddress As ComboBox
    Friend WithEvents btnLogin_cancel As Button
    Friend WithEvents btnLogin_ok As Button
    Friend WithEvents picLogin_ger As PictureBox
    Friend WithEvents lblLgoin_ger As Label
    Friend WithEvents lblLogin_eng As Label
    Friend WithEvents picLogin_eng As PictureBox
    Friend WithEvents lblLogin_sweden As Label
    Friend WithEvents picLogin_sweden As PictureBox
    Friend WithEvents txtLogin_password As TextBox
    Friend WithEvents txtLogin_username As TextBox
    Friend WithEvents lblLogin_password As Label
    Friend WithEvents lblLogin_username As Label
    Friend WithEvents gpbLogin_head As GroupBox
    Friend WithEvents picLogin As PictureBox
    Friend WithEvents lblLogin As Label
    Friend WithEvents btnProxy_settings_cancel As Button
    Friend WithEvents btnProxy_settings_save As Button
    Friend WithEvents cbxProxy_settings_expect100continue As CheckBox
    Friend WithEvents lblProxy_settings_expect100continue As Label
    Friend WithEvents cbxProxy_settings_on_off As CheckBox
    Friend WithEvents lblProxy_settings_on_off As Label
    Friend WithEvents txtProxy_settings_port As TextBox
    Friend WithEvents lblProxy_settings_port As Label
    Friend WithEvents txtProxy_settings_domain As TextBox
    Friend WithEvents lblProxy_settings_domain As Label
    Friend WithEvents txtProxy_settings_IP_address As TextBox
    Friend WithEvents lblProxy_settings_IP_address As Label
    Friend WithEvents txtProxy_settings_password As TextBox
    Friend WithEvents lblProxy_settings_password As Label
    Friend WithEvents txtProxy_settings_user As TextBox
    Friend WithEvents lblProxy_settings_user As Label
    Friend WithEvents gpbProxy_settings_head As GroupBox
    Friend WithEvents picProxy_settings As PictureBox
    Friend WithEvents lblProxy_settings As Label
    Friend WithEvents gpbProxy_settings As GroupBox
    Friend WithEvents bgwAutologin As System.ComponentModel.BackgroundWorker
    Friend WithEvents tabpSettings As TabPage
    Friend WithEvents picLogga As PictureBox
    Friend WithEvents tabLogin As TabControl
    Friend WithEvents picBackground As PictureBox
    Friend WithEvents bgwFensavoAlive As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
End Class
