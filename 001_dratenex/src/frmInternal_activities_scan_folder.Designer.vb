<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInternal_activities_scan_folder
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInternal_activities_scan_folder))
        Me.tblpMain_layout = New System.Windows.Forms.TableLayoutPanel()
        Me.btnStart_scan = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.tmrScanner = New System.Windows.Forms.Timer(Me.components)
        Me.tblpMain_layout.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpMain_layout
        '
        Me.tblpMain_layout.ColumnCount = 4
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 177.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 177.0!))
        Me.tblpMain_layout.Controls.Add(Me.btnStart_scan, 0, 1)
        Me.tblpMain_layout.Controls.Add(Me.btnClose, 3, 1)
        Me.tblpMain_layout.Controls.Add(Me.pdfViewer, 0, 0)
        Me.tblpMain_layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain_layout.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain_layout.Name = "tblpMain_layout"
        Me.tblpMain_layout.RowCount = 2
        Me.tblpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tblpMain_layout.Size = New System.Drawing.Size(1008, 721)
        Me.tblpMain_layout.TabIndex = 0
        '
        'btnStart_scan
        '
        Me.btnStart_scan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnStart_scan.Appearance.Options.UseFont = True
        Me.btnStart_scan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStart_scan.Location = New System.Drawing.Point(3, 624)
        Me.btnStart_scan.Name = "btnStart_scan"
        Me.btnStart_scan.Size = New System.Drawing.Size(171, 94)
        Me.btnStart_scan.TabIndex = 0
        Me.btnStart_scan.Text = "Start scan"
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(834, 624)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(171, 94)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'pdfViewer
        '
        Me.tblpMain_layout.SetColumnSpan(Me.pdfViewer, 4)
        Me.pdfViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pdfViewer.Location = New System.Drawing.Point(3, 3)
        Me.pdfViewer.Name = "pdfViewer"
        Me.pdfViewer.Size = New System.Drawing.Size(1002, 615)
        Me.pdfViewer.TabIndex = 2
        '
        'tmrScanner
        '
        Me.tmrScanner.Interval = 1000
        '
        'frmInternal_activities_scan_folder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 721)
        Me.Controls.Add(Me.tblpMain_layout)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmInternal_activities_scan_folder"
        Me.Text = "frmInternal_activities_scan_folder"
        Me.tblpMain_layout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpMain_layout As TableLayoutPanel
    Friend WithEvents btnStart_scan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pdfViewer As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents tmrScanner As Timer
End Class
