<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmOpc_fensavo_local
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txtLocal_server = New DevExpress.XtraEditors.TextEdit()
        Me.lblLocal_server = New DevExpress.XtraEditors.LabelControl()
        Me.btnTest = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLocal_pw = New DevExpress.XtraEditors.TextEdit()
        Me.txtLocal_login = New DevExpress.XtraEditors.TextEdit()
        Me.lblLocal_login = New DevExpress.XtraEditors.LabelControl()
        Me.lblLocal_pw = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLocal_settings_get_data = New System.ComponentModel.BackgroundWorker()
        CType(Me.txtLocal_server.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocal_pw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocal_login.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLocal_server
        '
        Me.txtLocal_server.Location = New System.Drawing.Point(91, 9)
        Me.txtLocal_server.Name = "txtLocal_server"
        Me.txtLocal_server.Size = New System.Drawing.Size(214, 20)
        Me.txtLocal_server.TabIndex = 0
        '
        'lblLocal_server
        '
        Me.lblLocal_server.Location = New System.Drawing.Point(12, 12)
        Me.lblLocal_server.Name = "lblLocal_server"
        Me.lblLocal_server.Size = New System.Drawing.Size(58, 13)
        Me.lblLocal_server.TabIndex = 1
        Me.lblLocal_server.Text = "Local server"
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(149, 87)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(75, 23)
        Me.btnTest.TabIndex = 2
        Me.btnTest.Text = "Test"
        '
        'txtLocal_pw
        '
        Me.txtLocal_pw.Location = New System.Drawing.Point(91, 61)
        Me.txtLocal_pw.Name = "txtLocal_pw"
        Me.txtLocal_pw.Size = New System.Drawing.Size(214, 20)
        Me.txtLocal_pw.TabIndex = 3
        '
        'txtLocal_login
        '
        Me.txtLocal_login.Location = New System.Drawing.Point(91, 35)
        Me.txtLocal_login.Name = "txtLocal_login"
        Me.txtLocal_login.Size = New System.Drawing.Size(214, 20)
        Me.txtLocal_login.TabIndex = 4
        '
        'lblLocal_login
        '
        Me.lblLocal_login.Location = New System.Drawing.Point(12, 38)
        Me.lblLocal_login.Name = "lblLocal_login"
        Me.lblLocal_login.Size = New System.Drawing.Size(49, 13)
        Me.lblLocal_login.TabIndex = 5
        Me.lblLocal_login.Text = "Local login"
        '
        'lblLocal_pw
        '
        Me.lblLocal_pw.Location = New System.Drawing.Point(12, 64)
        Me.lblLocal_pw.Name = "lblLocal_pw"
        Me.lblLocal_pw.Size = New System.Drawing.Size(73, 13)
        Me.lblLocal_pw.TabIndex = 6
        Me.lblLocal_pw.Text = "Local password"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(230, 87)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 7
        Me.btnUpdate.Text = "Update"
        '
        'frmOpc_fensavo_local
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(315, 117)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblLocal_pw)
        Me.Controls.Add(Me.lblLocal_login)
        Me.Controls.Add(Me.txtLocal_login)
        Me.Controls.Add(Me.txtLocal_pw)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.lblLocal_server)
        Me.Controls.Add(Me.txtLocal_server)
        Me.Name = "frmOpc_fensavo_local"
        Me.Text = "Fensavo local"
        CType(Me.txtLocal_server.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocal_pw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocal_login.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtLocal_server As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLocal_server As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnTest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLocal_pw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLocal_login As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLocal_login As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLocal_pw As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLocal_settings_get_data As System.ComponentModel.BackgroundWorker
End Class
