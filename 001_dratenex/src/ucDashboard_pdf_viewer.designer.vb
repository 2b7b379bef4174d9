<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDashboard_pdf_viewer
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
        Me.components = New System.ComponentModel.Container()
        Me.PdfViewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.SuspendLayout()
        '
        'PdfViewer
        '
        Me.PdfViewer.DetachStreamAfterLoadComplete = True
        Me.PdfViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PdfViewer.Location = New System.Drawing.Point(0, 0)
        Me.PdfViewer.Name = "PdfViewer"
        Me.PdfViewer.NavigationPaneInitialVisibility = DevExpress.XtraPdfViewer.PdfNavigationPaneVisibility.Hidden
        Me.PdfViewer.Size = New System.Drawing.Size(150, 150)
        Me.PdfViewer.TabIndex = 0
        '
        'ucDashboard_pdf_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PdfViewer)
        Me.Name = "ucDashboard_pdf_viewer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PdfViewer As DevExpress.XtraPdfViewer.PdfViewer
End Class
