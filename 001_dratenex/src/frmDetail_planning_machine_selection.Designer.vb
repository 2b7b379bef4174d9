<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetail_planning_machine_selection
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetail_planning_machine_selection))
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.rgMain = New DevExpress.XtraEditors.RadioGroup()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.tblpMain.SuspendLayout()
        CType(Me.rgMain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain.Controls.Add(Me.rgMain, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnOk, 2, 1)
        Me.tblpMain.Controls.Add(Me.btnCancel, 0, 1)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tblpMain.Size = New System.Drawing.Size(274, 151)
        Me.tblpMain.TabIndex = 2
        '
        'rgMain
        '
        Me.tblpMain.SetColumnSpan(Me.rgMain, 3)
        Me.rgMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rgMain.Location = New System.Drawing.Point(3, 3)
        Me.rgMain.Name = "rgMain"
        Me.rgMain.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("M50", "M50/M51"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M53", "M53"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M54", "M54"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M60", "M60"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M61", "M61"), New DevExpress.XtraEditors.Controls.RadioGroupItem("M520", "M520")})
        Me.rgMain.Size = New System.Drawing.Size(268, 115)
        Me.rgMain.TabIndex = 0
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Location = New System.Drawing.Point(177, 124)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(94, 24)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(3, 124)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Avbryt"
        '
        'frmDetail_planning_machine_selection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 151)
        Me.Controls.Add(Me.tblpMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(290, 190)
        Me.MinimumSize = New System.Drawing.Size(290, 190)
        Me.Name = "frmDetail_planning_machine_selection"
        Me.Text = "Val av maskin"
        Me.tblpMain.ResumeLayout(False)
        CType(Me.rgMain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents rgMain As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
