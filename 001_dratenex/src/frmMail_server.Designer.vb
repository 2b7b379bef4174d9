<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMail_server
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMail_server))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDefault = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTest = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.txtServer = New DevExpress.XtraEditors.TextEdit()
        Me.txtPort = New DevExpress.XtraEditors.TextEdit()
        Me.txtLogin = New DevExpress.XtraEditors.TextEdit()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.lblServer = New DevExpress.XtraEditors.LabelControl()
        Me.lblPort = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmail_sender = New DevExpress.XtraEditors.LabelControl()
        Me.lblPassword = New DevExpress.XtraEditors.LabelControl()
        Me.lblSender = New DevExpress.XtraEditors.LabelControl()
        Me.teSender = New DevExpress.XtraEditors.TextEdit()
        Me.cbxUse_tls = New System.Windows.Forms.CheckBox()
        CType(Me.txtServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.teSender.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(12, 170)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        '
        'btnDefault
        '
        Me.btnDefault.Location = New System.Drawing.Point(191, 170)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(75, 23)
        Me.btnDefault.TabIndex = 5
        Me.btnDefault.Text = "Default"
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(272, 170)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(75, 23)
        Me.btnTest.TabIndex = 6
        Me.btnTest.Text = "Test"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(353, 170)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(133, 12)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(295, 20)
        Me.txtServer.TabIndex = 8
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(133, 38)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(295, 20)
        Me.txtPort.TabIndex = 9
        '
        'txtLogin
        '
        Me.txtLogin.Location = New System.Drawing.Point(133, 64)
        Me.txtLogin.Name = "txtLogin"
        Me.txtLogin.Size = New System.Drawing.Size(295, 20)
        Me.txtLogin.TabIndex = 10
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(133, 90)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(295, 20)
        Me.txtPassword.TabIndex = 11
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(91, 15)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(36, 13)
        Me.lblServer.TabIndex = 12
        Me.lblServer.Text = "Server:"
        '
        'lblPort
        '
        Me.lblPort.Location = New System.Drawing.Point(103, 41)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(24, 13)
        Me.lblPort.TabIndex = 13
        Me.lblPort.Text = "Port:"
        '
        'lblEmail_sender
        '
        Me.lblEmail_sender.Location = New System.Drawing.Point(98, 67)
        Me.lblEmail_sender.Name = "lblEmail_sender"
        Me.lblEmail_sender.Size = New System.Drawing.Size(29, 13)
        Me.lblEmail_sender.TabIndex = 14
        Me.lblEmail_sender.Text = "Login:"
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(77, 93)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(50, 13)
        Me.lblPassword.TabIndex = 15
        Me.lblPassword.Text = "Password:"
        '
        'lblSender
        '
        Me.lblSender.Location = New System.Drawing.Point(89, 119)
        Me.lblSender.Name = "lblSender"
        Me.lblSender.Size = New System.Drawing.Size(38, 13)
        Me.lblSender.TabIndex = 17
        Me.lblSender.Text = "Sender:"
        '
        'teSender
        '
        Me.teSender.Location = New System.Drawing.Point(133, 116)
        Me.teSender.Name = "teSender"
        Me.teSender.Size = New System.Drawing.Size(295, 20)
        Me.teSender.TabIndex = 16
        '
        'cbxUse_tls
        '
        Me.cbxUse_tls.AutoSize = True
        Me.cbxUse_tls.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbxUse_tls.Location = New System.Drawing.Point(100, 142)
        Me.cbxUse_tls.Name = "cbxUse_tls"
        Me.cbxUse_tls.Size = New System.Drawing.Size(47, 17)
        Me.cbxUse_tls.TabIndex = 18
        Me.cbxUse_tls.Text = "TLS:"
        Me.cbxUse_tls.UseVisualStyleBackColor = True
        '
        'frmMail_server
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 205)
        Me.Controls.Add(Me.cbxUse_tls)
        Me.Controls.Add(Me.lblSender)
        Me.Controls.Add(Me.teSender)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblEmail_sender)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.lblServer)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtLogin)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnDefault)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMail_server"
        Me.Text = "Mail server"
        CType(Me.txtServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.teSender.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDefault As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPort As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLogin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblServer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPort As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmail_sender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSender As DevExpress.XtraEditors.LabelControl
    Friend WithEvents teSender As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxUse_tls As CheckBox
End Class
