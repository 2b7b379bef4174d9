<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssembly_admin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssembly_admin))
        Me.tcTabControl = New System.Windows.Forms.TabControl()
        Me.tpArticles = New System.Windows.Forms.TabPage()
        Me.tpInstructions = New System.Windows.Forms.TabPage()
        Me.tpOpc_items = New System.Windows.Forms.TabPage()
        Me.tpFensavo_settings = New System.Windows.Forms.TabPage()
        Me.gbxMachine_link = New System.Windows.Forms.GroupBox()
        Me.btnSave_machine_link = New System.Windows.Forms.Button()
        Me.lblUse_machine_link = New System.Windows.Forms.Label()
        Me.tbxLinked_machine = New System.Windows.Forms.TextBox()
        Me.cbxUse_machine_link = New System.Windows.Forms.CheckBox()
        Me.gbxLogging = New System.Windows.Forms.GroupBox()
        Me.cbTo_database = New System.Windows.Forms.CheckBox()
        Me.cbTo_file = New System.Windows.Forms.CheckBox()
        Me.gbxIni = New System.Windows.Forms.GroupBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave_settings = New System.Windows.Forms.Button()
        Me.lbxMachines = New System.Windows.Forms.ListBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.tbxPassword = New System.Windows.Forms.TextBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblUsername = New System.Windows.Forms.Label()
        Me.tbxUser_name = New System.Windows.Forms.TextBox()
        Me.gbxFensavo_settings = New System.Windows.Forms.GroupBox()
        Me.btnUpdate_fensavo = New System.Windows.Forms.Button()
        Me.btnRemove_settings = New System.Windows.Forms.Button()
        Me.tpDivision = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbxCompany_id = New System.Windows.Forms.TextBox()
        Me.tcTabControl.SuspendLayout()
        Me.tpFensavo_settings.SuspendLayout()
        Me.gbxMachine_link.SuspendLayout()
        Me.gbxLogging.SuspendLayout()
        Me.gbxIni.SuspendLayout()
        Me.gbxFensavo_settings.SuspendLayout()
        Me.SuspendLayout()
        '
        'tcTabControl
        '
        Me.tcTabControl.Controls.Add(Me.tpArticles)
        Me.tcTabControl.Controls.Add(Me.tpInstructions)
        Me.tcTabControl.Controls.Add(Me.tpOpc_items)
        Me.tcTabControl.Controls.Add(Me.tpFensavo_settings)
        Me.tcTabControl.Controls.Add(Me.tpDivision)
        Me.tcTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcTabControl.Location = New System.Drawing.Point(0, 0)
        Me.tcTabControl.Name = "tcTabControl"
        Me.tcTabControl.SelectedIndex = 0
        Me.tcTabControl.Size = New System.Drawing.Size(1060, 598)
        Me.tcTabControl.TabIndex = 0
        '
        'tpArticles
        '
        Me.tpArticles.Location = New System.Drawing.Point(4, 22)
        Me.tpArticles.Name = "tpArticles"
        Me.tpArticles.Padding = New System.Windows.Forms.Padding(3)
        Me.tpArticles.Size = New System.Drawing.Size(1052, 572)
        Me.tpArticles.TabIndex = 0
        Me.tpArticles.Text = "Articles"
        Me.tpArticles.UseVisualStyleBackColor = True
        '
        'tpInstructions
        '
        Me.tpInstructions.Location = New System.Drawing.Point(4, 22)
        Me.tpInstructions.Name = "tpInstructions"
        Me.tpInstructions.Padding = New System.Windows.Forms.Padding(3)
        Me.tpInstructions.Size = New System.Drawing.Size(1052, 572)
        Me.tpInstructions.TabIndex = 1
        Me.tpInstructions.Text = "Instructions"
        Me.tpInstructions.UseVisualStyleBackColor = True
        '
        'tpOpc_items
        '
        Me.tpOpc_items.Location = New System.Drawing.Point(4, 22)
        Me.tpOpc_items.Name = "tpOpc_items"
        Me.tpOpc_items.Padding = New System.Windows.Forms.Padding(3)
        Me.tpOpc_items.Size = New System.Drawing.Size(1052, 572)
        Me.tpOpc_items.TabIndex = 2
        Me.tpOpc_items.Text = "OPC Items"
        Me.tpOpc_items.UseVisualStyleBackColor = True
        '
        'tpFensavo_settings
        '
        Me.tpFensavo_settings.Controls.Add(Me.gbxMachine_link)
        Me.tpFensavo_settings.Controls.Add(Me.gbxLogging)
        Me.tpFensavo_settings.Controls.Add(Me.gbxIni)
        Me.tpFensavo_settings.Controls.Add(Me.gbxFensavo_settings)
        Me.tpFensavo_settings.Location = New System.Drawing.Point(4, 22)
        Me.tpFensavo_settings.Name = "tpFensavo_settings"
        Me.tpFensavo_settings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFensavo_settings.Size = New System.Drawing.Size(1052, 572)
        Me.tpFensavo_settings.TabIndex = 3
        Me.tpFensavo_settings.Text = "Fensavo Settings"
        Me.tpFensavo_settings.UseVisualStyleBackColor = True
        '
        'gbxMachine_link
        '
        Me.gbxMachine_link.Controls.Add(Me.btnSave_machine_link)
        Me.gbxMachine_link.Controls.Add(Me.lblUse_machine_link)
        Me.gbxMachine_link.Controls.Add(Me.tbxLinked_machine)
        Me.gbxMachine_link.Controls.Add(Me.cbxUse_machine_link)
        Me.gbxMachine_link.Location = New System.Drawing.Point(214, 217)
        Me.gbxMachine_link.Name = "gbxMachine_link"
        Me.gbxMachine_link.Size = New System.Drawing.Size(200, 106)
        Me.gbxMachine_link.TabIndex = 5
        Me.gbxMachine_link.TabStop = False
        Me.gbxMachine_link.Text = "Machine link"
        '
        'btnSave_machine_link
        '
        Me.btnSave_machine_link.Location = New System.Drawing.Point(119, 77)
        Me.btnSave_machine_link.Name = "btnSave_machine_link"
        Me.btnSave_machine_link.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_machine_link.TabIndex = 3
        Me.btnSave_machine_link.Text = "Save"
        Me.btnSave_machine_link.UseVisualStyleBackColor = True
        '
        'lblUse_machine_link
        '
        Me.lblUse_machine_link.AutoSize = True
        Me.lblUse_machine_link.Location = New System.Drawing.Point(31, 45)
        Me.lblUse_machine_link.Name = "lblUse_machine_link"
        Me.lblUse_machine_link.Size = New System.Drawing.Size(70, 13)
        Me.lblUse_machine_link.TabIndex = 2
        Me.lblUse_machine_link.Text = "Machine link:"
        '
        'tbxLinked_machine
        '
        Me.tbxLinked_machine.Enabled = False
        Me.tbxLinked_machine.Location = New System.Drawing.Point(107, 42)
        Me.tbxLinked_machine.Name = "tbxLinked_machine"
        Me.tbxLinked_machine.Size = New System.Drawing.Size(87, 20)
        Me.tbxLinked_machine.TabIndex = 1
        '
        'cbxUse_machine_link
        '
        Me.cbxUse_machine_link.AutoSize = True
        Me.cbxUse_machine_link.Location = New System.Drawing.Point(14, 19)
        Me.cbxUse_machine_link.Name = "cbxUse_machine_link"
        Me.cbxUse_machine_link.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cbxUse_machine_link.Size = New System.Drawing.Size(110, 17)
        Me.cbxUse_machine_link.TabIndex = 0
        Me.cbxUse_machine_link.Text = ":Use machine link"
        Me.cbxUse_machine_link.UseVisualStyleBackColor = True
        '
        'gbxLogging
        '
        Me.gbxLogging.Controls.Add(Me.cbTo_database)
        Me.gbxLogging.Controls.Add(Me.cbTo_file)
        Me.gbxLogging.Location = New System.Drawing.Point(214, 129)
        Me.gbxLogging.Name = "gbxLogging"
        Me.gbxLogging.Size = New System.Drawing.Size(200, 82)
        Me.gbxLogging.TabIndex = 4
        Me.gbxLogging.TabStop = False
        Me.gbxLogging.Text = "Logging"
        '
        'cbTo_database
        '
        Me.cbTo_database.AutoSize = True
        Me.cbTo_database.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbTo_database.Location = New System.Drawing.Point(6, 51)
        Me.cbTo_database.Name = "cbTo_database"
        Me.cbTo_database.Size = New System.Drawing.Size(89, 17)
        Me.cbTo_database.TabIndex = 1
        Me.cbTo_database.Text = "To database:"
        Me.cbTo_database.UseVisualStyleBackColor = True
        '
        'cbTo_file
        '
        Me.cbTo_file.AutoSize = True
        Me.cbTo_file.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbTo_file.Enabled = False
        Me.cbTo_file.Location = New System.Drawing.Point(37, 28)
        Me.cbTo_file.Name = "cbTo_file"
        Me.cbTo_file.Size = New System.Drawing.Size(58, 17)
        Me.cbTo_file.TabIndex = 0
        Me.cbTo_file.Text = "To file:"
        Me.cbTo_file.UseVisualStyleBackColor = True
        '
        'gbxIni
        '
        Me.gbxIni.Controls.Add(Me.Label1)
        Me.gbxIni.Controls.Add(Me.tbxCompany_id)
        Me.gbxIni.Controls.Add(Me.btnDelete)
        Me.gbxIni.Controls.Add(Me.btnSave_settings)
        Me.gbxIni.Controls.Add(Me.lbxMachines)
        Me.gbxIni.Controls.Add(Me.btnLogin)
        Me.gbxIni.Controls.Add(Me.tbxPassword)
        Me.gbxIni.Controls.Add(Me.lblPassword)
        Me.gbxIni.Controls.Add(Me.lblUsername)
        Me.gbxIni.Controls.Add(Me.tbxUser_name)
        Me.gbxIni.Location = New System.Drawing.Point(8, 6)
        Me.gbxIni.Name = "gbxIni"
        Me.gbxIni.Size = New System.Drawing.Size(200, 558)
        Me.gbxIni.TabIndex = 3
        Me.gbxIni.TabStop = False
        Me.gbxIni.Text = "Settings"
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(6, 528)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnSave_settings
        '
        Me.btnSave_settings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave_settings.Enabled = False
        Me.btnSave_settings.Location = New System.Drawing.Point(119, 528)
        Me.btnSave_settings.Name = "btnSave_settings"
        Me.btnSave_settings.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_settings.TabIndex = 6
        Me.btnSave_settings.Text = "Save"
        Me.btnSave_settings.UseVisualStyleBackColor = True
        '
        'lbxMachines
        '
        Me.lbxMachines.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbxMachines.FormattingEnabled = True
        Me.lbxMachines.Location = New System.Drawing.Point(6, 128)
        Me.lbxMachines.Name = "lbxMachines"
        Me.lbxMachines.Size = New System.Drawing.Size(188, 394)
        Me.lbxMachines.TabIndex = 5
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(119, 99)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(75, 23)
        Me.btnLogin.TabIndex = 4
        Me.btnLogin.Text = "Login"
        Me.btnLogin.UseVisualStyleBackColor = True
        '
        'tbxPassword
        '
        Me.tbxPassword.Location = New System.Drawing.Point(70, 71)
        Me.tbxPassword.Name = "tbxPassword"
        Me.tbxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbxPassword.Size = New System.Drawing.Size(124, 20)
        Me.tbxPassword.TabIndex = 3
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(8, 74)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(56, 13)
        Me.lblPassword.TabIndex = 2
        Me.lblPassword.Text = "Password:"
        '
        'lblUsername
        '
        Me.lblUsername.AutoSize = True
        Me.lblUsername.Location = New System.Drawing.Point(6, 43)
        Me.lblUsername.Name = "lblUsername"
        Me.lblUsername.Size = New System.Drawing.Size(58, 13)
        Me.lblUsername.TabIndex = 1
        Me.lblUsername.Text = "Username:"
        '
        'tbxUser_name
        '
        Me.tbxUser_name.Location = New System.Drawing.Point(70, 40)
        Me.tbxUser_name.Name = "tbxUser_name"
        Me.tbxUser_name.Size = New System.Drawing.Size(124, 20)
        Me.tbxUser_name.TabIndex = 0
        '
        'gbxFensavo_settings
        '
        Me.gbxFensavo_settings.Controls.Add(Me.btnUpdate_fensavo)
        Me.gbxFensavo_settings.Controls.Add(Me.btnRemove_settings)
        Me.gbxFensavo_settings.Location = New System.Drawing.Point(214, 6)
        Me.gbxFensavo_settings.Name = "gbxFensavo_settings"
        Me.gbxFensavo_settings.Size = New System.Drawing.Size(200, 117)
        Me.gbxFensavo_settings.TabIndex = 2
        Me.gbxFensavo_settings.TabStop = False
        Me.gbxFensavo_settings.Text = "Fensavo"
        '
        'btnUpdate_fensavo
        '
        Me.btnUpdate_fensavo.Location = New System.Drawing.Point(31, 19)
        Me.btnUpdate_fensavo.Name = "btnUpdate_fensavo"
        Me.btnUpdate_fensavo.Size = New System.Drawing.Size(137, 38)
        Me.btnUpdate_fensavo.TabIndex = 1
        Me.btnUpdate_fensavo.Text = "Update"
        Me.btnUpdate_fensavo.UseVisualStyleBackColor = True
        '
        'btnRemove_settings
        '
        Me.btnRemove_settings.Location = New System.Drawing.Point(31, 63)
        Me.btnRemove_settings.Name = "btnRemove_settings"
        Me.btnRemove_settings.Size = New System.Drawing.Size(137, 38)
        Me.btnRemove_settings.TabIndex = 0
        Me.btnRemove_settings.Text = "Remove start file"
        Me.btnRemove_settings.UseVisualStyleBackColor = True
        '
        'tpDivision
        '
        Me.tpDivision.Location = New System.Drawing.Point(4, 22)
        Me.tpDivision.Name = "tpDivision"
        Me.tpDivision.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDivision.Size = New System.Drawing.Size(1052, 572)
        Me.tpDivision.TabIndex = 4
        Me.tpDivision.Text = "Vision"
        Me.tpDivision.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Företag:"
        '
        'tbxCompany_id
        '
        Me.tbxCompany_id.Location = New System.Drawing.Point(70, 14)
        Me.tbxCompany_id.Name = "tbxCompany_id"
        Me.tbxCompany_id.Size = New System.Drawing.Size(124, 20)
        Me.tbxCompany_id.TabIndex = 8
        '
        'frmAssembly_admin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1060, 598)
        Me.Controls.Add(Me.tcTabControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAssembly_admin"
        Me.Text = "Admin"
        Me.tcTabControl.ResumeLayout(False)
        Me.tpFensavo_settings.ResumeLayout(False)
        Me.gbxMachine_link.ResumeLayout(False)
        Me.gbxMachine_link.PerformLayout()
        Me.gbxLogging.ResumeLayout(False)
        Me.gbxLogging.PerformLayout()
        Me.gbxIni.ResumeLayout(False)
        Me.gbxIni.PerformLayout()
        Me.gbxFensavo_settings.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tcTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tpArticles As System.Windows.Forms.TabPage
    Friend WithEvents tpInstructions As System.Windows.Forms.TabPage
    Friend WithEvents tpOpc_items As System.Windows.Forms.TabPage
    Friend WithEvents tpFensavo_settings As System.Windows.Forms.TabPage
    Friend WithEvents gbxIni As System.Windows.Forms.GroupBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblUsername As System.Windows.Forms.Label
    Friend WithEvents tbxUser_name As System.Windows.Forms.TextBox
    Friend WithEvents gbxFensavo_settings As System.Windows.Forms.GroupBox
    Friend WithEvents btnUpdate_fensavo As System.Windows.Forms.Button
    Friend WithEvents btnRemove_settings As System.Windows.Forms.Button
    Friend WithEvents btnSave_settings As System.Windows.Forms.Button
    Friend WithEvents lbxMachines As System.Windows.Forms.ListBox
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents tbxPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents tpDivision As System.Windows.Forms.TabPage
    Friend WithEvents gbxLogging As System.Windows.Forms.GroupBox
    Friend WithEvents cbTo_database As System.Windows.Forms.CheckBox
    Friend WithEvents cbTo_file As System.Windows.Forms.CheckBox
    Friend WithEvents gbxMachine_link As System.Windows.Forms.GroupBox
    Friend WithEvents lblUse_machine_link As System.Windows.Forms.Label
    Friend WithEvents tbxLinked_machine As System.Windows.Forms.TextBox
    Friend WithEvents cbxUse_machine_link As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave_machine_link As System.Windows.Forms.Button
    Friend WithEvents Label1 As Label
    Friend WithEvents tbxCompany_id As TextBox
End Class
