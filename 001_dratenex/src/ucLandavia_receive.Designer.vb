<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLandavia_receive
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnHome = New DevExpress.XtraEditors.SimpleButton()
        Me.lblScan = New DevExpress.XtraEditors.LabelControl()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 3
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.Controls.Add(Me.btnHome, 2, 2)
        Me.tblpMain.Controls.Add(Me.lblScan, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 3
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 6.158833!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 93.84116!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1024, 768)
        Me.tblpMain.TabIndex = 0
        '
        'btnHome
        '
        Me.btnHome.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHome.Appearance.Options.UseFont = True
        Me.btnHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHome.Location = New System.Drawing.Point(877, 620)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(144, 145)
        Me.btnHome.TabIndex = 0
        Me.btnHome.Text = "Backa"
        '
        'lblScan
        '
        Me.lblScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScan.Location = New System.Drawing.Point(3, 3)
        Me.lblScan.Name = "lblScan"
        Me.lblScan.Size = New System.Drawing.Size(431, 32)
        Me.lblScan.TabIndex = 1
        Me.lblScan.Text = "-"
        '
        'ucLandavia_receive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucLandavia_receive"
        Me.Size = New System.Drawing.Size(1024, 768)
        Me.tblpMain.ResumeLayout(False)
        Me.tblpMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnHome As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblScan As DevExpress.XtraEditors.LabelControl
End Class
