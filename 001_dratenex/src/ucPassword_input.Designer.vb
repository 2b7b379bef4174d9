<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPassword_input
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl esitää Dispose-metodin roskien keruun yhteydessä. Käyttäjän lisättävien toimien suorittaminen roskien keruun yhteydessä
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Tarvitaan Windows Forms Designerille.
    Private components As System.ComponentModel.IContainer

    'HUOMAUTUS: seuraava proseduuri vaaditaan Windows Forms Designeria varten
    'Windows Form Designer avulla voit muokata sitä.  
    'Älä muokkaa sitä editorin koodin avulla.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPassword_input))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCurrent_password = New DevExpress.XtraEditors.TextEdit()
        Me.pePassword_2_status = New DevExpress.XtraEditors.PictureEdit()
        Me.lblPassword_2_label = New DevExpress.XtraEditors.LabelControl()
        Me.lblPassword_1_label = New DevExpress.XtraEditors.LabelControl()
        Me.tePassword_1 = New DevExpress.XtraEditors.TextEdit()
        Me.tePassword_2 = New DevExpress.XtraEditors.TextEdit()
        Me.pePassword_1_status = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCurrent_password = New System.Windows.Forms.Label()
        Me.icImageCollection = New DevExpress.Utils.ImageCollection(Me.components)
        Me.tblpMain.SuspendLayout()
        CType(Me.txtCurrent_password.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pePassword_2_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePassword_1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tePassword_2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pePassword_1_status.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.icImageCollection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 4
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 146.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Controls.Add(Me.txtCurrent_password, 1, 0)
        Me.tblpMain.Controls.Add(Me.pePassword_2_status, 2, 2)
        Me.tblpMain.Controls.Add(Me.lblPassword_2_label, 0, 2)
        Me.tblpMain.Controls.Add(Me.lblPassword_1_label, 0, 1)
        Me.tblpMain.Controls.Add(Me.tePassword_1, 1, 1)
        Me.tblpMain.Controls.Add(Me.tePassword_2, 1, 2)
        Me.tblpMain.Controls.Add(Me.pePassword_1_status, 2, 1)
        Me.tblpMain.Controls.Add(Me.lblCurrent_password, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 4
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.tblpMain.Size = New System.Drawing.Size(301, 84)
        Me.tblpMain.TabIndex = 0
        '
        'txtCurrent_password
        '
        Me.txtCurrent_password.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCurrent_password.Location = New System.Drawing.Point(120, 3)
        Me.txtCurrent_password.Name = "txtCurrent_password"
        Me.txtCurrent_password.Properties.MaxLength = 50
        Me.txtCurrent_password.Properties.UseSystemPasswordChar = True
        Me.txtCurrent_password.Size = New System.Drawing.Size(140, 20)
        Me.txtCurrent_password.TabIndex = 1
        '
        'pePassword_2_status
        '
        Me.pePassword_2_status.EditValue = resources.GetObject("pePassword_2_status.EditValue")
        Me.pePassword_2_status.Location = New System.Drawing.Point(266, 53)
        Me.pePassword_2_status.Name = "pePassword_2_status"
        Me.pePassword_2_status.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pePassword_2_status.Properties.Appearance.Options.UseBackColor = True
        Me.pePassword_2_status.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.pePassword_2_status.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.pePassword_2_status.Size = New System.Drawing.Size(19, 19)
        Me.pePassword_2_status.TabIndex = 5
        '
        'lblPassword_2_label
        '
        Me.lblPassword_2_label.Appearance.Options.UseTextOptions = True
        Me.lblPassword_2_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPassword_2_label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPassword_2_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPassword_2_label.Location = New System.Drawing.Point(3, 53)
        Me.lblPassword_2_label.Name = "lblPassword_2_label"
        Me.lblPassword_2_label.Size = New System.Drawing.Size(111, 19)
        Me.lblPassword_2_label.TabIndex = 1
        Me.lblPassword_2_label.Text = "Enter password again:"
        '
        'lblPassword_1_label
        '
        Me.lblPassword_1_label.Appearance.Options.UseTextOptions = True
        Me.lblPassword_1_label.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPassword_1_label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPassword_1_label.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPassword_1_label.Location = New System.Drawing.Point(3, 28)
        Me.lblPassword_1_label.Name = "lblPassword_1_label"
        Me.lblPassword_1_label.Size = New System.Drawing.Size(111, 19)
        Me.lblPassword_1_label.TabIndex = 0
        Me.lblPassword_1_label.Text = "Enter password:"
        '
        'tePassword_1
        '
        Me.tePassword_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tePassword_1.Location = New System.Drawing.Point(120, 28)
        Me.tePassword_1.Name = "tePassword_1"
        Me.tePassword_1.Properties.MaxLength = 50
        Me.tePassword_1.Properties.UseSystemPasswordChar = True
        Me.tePassword_1.Size = New System.Drawing.Size(140, 20)
        Me.tePassword_1.TabIndex = 2
        '
        'tePassword_2
        '
        Me.tePassword_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tePassword_2.Location = New System.Drawing.Point(120, 53)
        Me.tePassword_2.Name = "tePassword_2"
        Me.tePassword_2.Properties.MaxLength = 50
        Me.tePassword_2.Properties.UseSystemPasswordChar = True
        Me.tePassword_2.Size = New System.Drawing.Size(140, 20)
        Me.tePassword_2.TabIndex = 3
        '
        'pePassword_1_status
        '
        Me.pePassword_1_status.EditValue = resources.GetObject("pePassword_1_status.EditValue")
        Me.pePassword_1_status.Location = New System.Drawing.Point(266, 28)
        Me.pePassword_1_status.Name = "pePassword_1_status"
        Me.pePassword_1_status.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.pePassword_1_status.Properties.Appearance.Options.UseBackColor = True
        Me.pePassword_1_status.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.pePassword_1_status.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.pePassword_1_status.Size = New System.Drawing.Size(19, 19)
        Me.pePassword_1_status.TabIndex = 4
        '
        'lblCurrent_password
        '
        Me.lblCurrent_password.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCurrent_password.Location = New System.Drawing.Point(3, 0)
        Me.lblCurrent_password.Name = "lblCurrent_password"
        Me.lblCurrent_password.Size = New System.Drawing.Size(111, 25)
        Me.lblCurrent_password.TabIndex = 6
        Me.lblCurrent_password.Text = "Current password"
        Me.lblCurrent_password.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'icImageCollection
        '
        Me.icImageCollection.ImageStream = CType(resources.GetObject("icImageCollection.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.icImageCollection.Images.SetKeyName(0, "apply_16x16.png")
        Me.icImageCollection.Images.SetKeyName(1, "cancel_16x16.png")
        '
        'ucPassword_input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucPassword_input"
        Me.Size = New System.Drawing.Size(301, 84)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        CType(Me.txtCurrent_password.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pePassword_2_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePassword_1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tePassword_2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pePassword_1_status.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.icImageCollection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents lblPassword_2_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPassword_1_label As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tePassword_1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tePassword_2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pePassword_2_status As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pePassword_1_status As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents icImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents txtCurrent_password As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCurrent_password As Label
End Class
