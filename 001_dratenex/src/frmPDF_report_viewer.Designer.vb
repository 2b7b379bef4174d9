<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmPDF_report_viewer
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
        Me.PdfViewer1 = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.pnlButtons = New System.Windows.Forms.Panel()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcel_raw_data = New DevExpress.XtraEditors.SimpleButton()
        Me.pnlButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'PdfViewer1
        '
        Me.PdfViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer1.Location = New System.Drawing.Point(0, 0)
        Me.PdfViewer1.Name = "PdfViewer1"
        Me.PdfViewer1.Size = New System.Drawing.Size(800, 560)
        Me.PdfViewer1.TabIndex = 0
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnExcel_raw_data)
        Me.pnlButtons.Controls.Add(Me.btnExcel)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(800, 32)
        Me.pnlButtons.TabIndex = 1
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(4, 4)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(120, 24)
        Me.btnExcel.TabIndex = 0
        Me.btnExcel.Text = "Excel"
        Me.btnExcel.Visible = False
        '
        'btnExcel_raw_data
        '
        Me.btnExcel_raw_data.Location = New System.Drawing.Point(130, 4)
        Me.btnExcel_raw_data.Name = "btnExcel_raw_data"
        Me.btnExcel_raw_data.Size = New System.Drawing.Size(120, 24)
        Me.btnExcel_raw_data.TabIndex = 1
        Me.btnExcel_raw_data.Text = "Excel (data)"
        Me.btnExcel_raw_data.Visible = False
        '
        'frmPDF_report_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 592)
        Me.Controls.Add(Me.PdfViewer1)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "frmPDF_report_viewer"
        Me.Text = "Report"
        Me.pnlButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents pnlButtons As System.Windows.Forms.Panel
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcel_raw_data As DevExpress.XtraEditors.SimpleButton
End Class
