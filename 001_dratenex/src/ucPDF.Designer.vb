<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPDF
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.tlpPDF = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPDF_header = New System.Windows.Forms.Label()
        Me.pdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.tlpPDF.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpPDF
        '
        Me.tlpPDF.ColumnCount = 1
        Me.tlpPDF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPDF.Controls.Add(Me.lblPDF_header, 0, 0)
        Me.tlpPDF.Controls.Add(Me.pdfViewer, 0, 1)
        Me.tlpPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpPDF.Location = New System.Drawing.Point(0, 0)
        Me.tlpPDF.Name = "tlpPDF"
        Me.tlpPDF.RowCount = 2
        Me.tlpPDF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpPDF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpPDF.Size = New System.Drawing.Size(413, 333)
        Me.tlpPDF.TabIndex = 0
        '
        'lblPDF_header
        '
        Me.lblPDF_header.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPDF_header.Location = New System.Drawing.Point(3, 0)
        Me.lblPDF_header.Name = "lblPDF_header"
        Me.lblPDF_header.Size = New System.Drawing.Size(407, 50)
        Me.lblPDF_header.TabIndex = 0
        Me.lblPDF_header.Text = "txtPDF_header"
        Me.lblPDF_header.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pdfViewer
        '
        Me.pdfViewer.ContentMarginMode = DevExpress.XtraPdfViewer.PdfContentMarginMode.Auto
        Me.pdfViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pdfViewer.CursorMode = CType(-1, DevExpress.XtraPdfViewer.PdfCursorMode)
        Me.pdfViewer.Location = New System.Drawing.Point(3, 53)
        Me.pdfViewer.Name = "pdfViewer"
        Me.pdfViewer.Size = New System.Drawing.Size(407, 277)
        Me.pdfViewer.TabIndex = 1
        Me.pdfViewer.ZoomMode = DevExpress.XtraPdfViewer.PdfZoomMode.FitToVisible
        '
        'ucPDF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpPDF)
        Me.Name = "ucPDF"
        Me.Size = New System.Drawing.Size(413, 333)
        Me.tlpPDF.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpPDF As TableLayoutPanel
    Friend WithEvents lblPDF_header As Label
    Friend WithEvents pdfViewer As DevExpress.XtraPdfViewer.PdfViewer
End Class
