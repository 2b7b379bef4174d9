<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLandavia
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
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReceive = New DevExpress.XtraEditors.SimpleButton()
        Me.ucSend = New dratenex.ucLandavia_send()
        Me.ucReceive = New dratenex.ucLandavia_receive()
        Me.tblpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 2
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain.Controls.Add(Me.btnSend, 0, 0)
        Me.tblpMain.Controls.Add(Me.btnReceive, 1, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.Padding = New System.Windows.Forms.Padding(50)
        Me.tblpMain.RowCount = 1
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain.Size = New System.Drawing.Size(1024, 768)
        Me.tblpMain.TabIndex = 0
        '
        'btnSend
        '
        Me.btnSend.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Appearance.Options.UseFont = True
        Me.btnSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSend.Location = New System.Drawing.Point(70, 70)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(20)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(422, 628)
        Me.btnSend.TabIndex = 0
        Me.btnSend.Text = "Skicka"
        '
        'btnReceive
        '
        Me.btnReceive.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReceive.Appearance.Options.UseFont = True
        Me.btnReceive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReceive.Location = New System.Drawing.Point(532, 70)
        Me.btnReceive.Margin = New System.Windows.Forms.Padding(20)
        Me.btnReceive.Name = "btnReceive"
        Me.btnReceive.Size = New System.Drawing.Size(422, 628)
        Me.btnReceive.TabIndex = 1
        Me.btnReceive.Text = "Ta emot"
        '
        'ucSend
        '
        Me.ucSend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucSend.Location = New System.Drawing.Point(0, 0)
        Me.ucSend.Name = "ucSend"
        Me.ucSend.Size = New System.Drawing.Size(1024, 768)
        Me.ucSend.TabIndex = 1
        Me.ucSend.Visible = False
        '
        'ucReceive
        '
        Me.ucReceive.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucReceive.Location = New System.Drawing.Point(0, 0)
        Me.ucReceive.Name = "ucReceive"
        Me.ucReceive.Size = New System.Drawing.Size(1024, 768)
        Me.ucReceive.TabIndex = 2
        Me.ucReceive.Visible = False
        '
        'frmLandavia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.tblpMain)
        Me.Controls.Add(Me.ucSend)
        Me.Controls.Add(Me.ucReceive)
        Me.Name = "frmLandavia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Landavia"
        Me.tblpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReceive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ucSend As dratenex.ucLandavia_send
    Friend WithEvents ucReceive As dratenex.ucLandavia_receive
End Class
