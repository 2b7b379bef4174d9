<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocument_viewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocument_viewer))
        Me.gpbDocument = New System.Windows.Forms.GroupBox()
        Me.gpbPrint = New System.Windows.Forms.GroupBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.gpbPage = New System.Windows.Forms.GroupBox()
        Me.btnPage_next = New System.Windows.Forms.Button()
        Me.btnPage_last = New System.Windows.Forms.Button()
        Me.btnPage_first = New System.Windows.Forms.Button()
        Me.btnPage_previous = New System.Windows.Forms.Button()
        Me.gpbPanorera = New System.Windows.Forms.GroupBox()
        Me.btnP_right = New System.Windows.Forms.Button()
        Me.btnP_up = New System.Windows.Forms.Button()
        Me.btnP_down = New System.Windows.Forms.Button()
        Me.btnP_left = New System.Windows.Forms.Button()
        Me.gpbZoom = New System.Windows.Forms.GroupBox()
        Me.btnDefault_zoom = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnZoom_big = New System.Windows.Forms.Button()
        Me.btnZoom_small = New System.Windows.Forms.Button()
        Me.tmrPanorera = New System.Windows.Forms.Timer(Me.components)
        Me.gpbDevPDF_viewer = New System.Windows.Forms.GroupBox()
        Me.devPDFDocument_viewer = New DevExpress.XtraPdfViewer.PdfViewer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PdfBarController1 = New DevExpress.XtraPdfViewer.Bars.PdfBarController(Me.components)
        Me.PdfFileOpenBarItem1 = New DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem()
        Me.sscExcelviewer = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.gpbDocument.SuspendLayout()
        Me.gpbPrint.SuspendLayout()
        Me.gpbPage.SuspendLayout()
        Me.gpbPanorera.SuspendLayout()
        Me.gpbZoom.SuspendLayout()
        Me.gpbDevPDF_viewer.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbDocument
        '
        Me.gpbDocument.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDocument.Controls.Add(Me.gpbPrint)
        Me.gpbDocument.Controls.Add(Me.gpbPage)
        Me.gpbDocument.Controls.Add(Me.gpbPanorera)
        Me.gpbDocument.Controls.Add(Me.gpbZoom)
        Me.gpbDocument.Location = New System.Drawing.Point(3, 696)
        Me.gpbDocument.Name = "gpbDocument"
        Me.gpbDocument.Size = New System.Drawing.Size(1187, 92)
        Me.gpbDocument.TabIndex = 11
        Me.gpbDocument.TabStop = False
        '
        'gpbPrint
        '
        Me.gpbPrint.Controls.Add(Me.btnPrint)
        Me.gpbPrint.Location = New System.Drawing.Point(6, 14)
        Me.gpbPrint.Name = "gpbPrint"
        Me.gpbPrint.Size = New System.Drawing.Size(72, 72)
        Me.gpbPrint.TabIndex = 11
        Me.gpbPrint.TabStop = False
        Me.gpbPrint.Text = "Skriv ut"
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(6, 19)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(60, 45)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'gpbPage
        '
        Me.gpbPage.Controls.Add(Me.btnPage_next)
        Me.gpbPage.Controls.Add(Me.btnPage_last)
        Me.gpbPage.Controls.Add(Me.btnPage_first)
        Me.gpbPage.Controls.Add(Me.btnPage_previous)
        Me.gpbPage.Location = New System.Drawing.Point(151, 14)
        Me.gpbPage.Name = "gpbPage"
        Me.gpbPage.Size = New System.Drawing.Size(276, 72)
        Me.gpbPage.TabIndex = 10
        Me.gpbPage.TabStop = False
        Me.gpbPage.Text = "Sida"
        '
        'btnPage_next
        '
        Me.btnPage_next.Image = CType(resources.GetObject("btnPage_next.Image"), System.Drawing.Image)
        Me.btnPage_next.Location = New System.Drawing.Point(138, 18)
        Me.btnPage_next.Name = "btnPage_next"
        Me.btnPage_next.Size = New System.Drawing.Size(60, 45)
        Me.btnPage_next.TabIndex = 2
        Me.btnPage_next.UseVisualStyleBackColor = True
        '
        'btnPage_last
        '
        Me.btnPage_last.Image = CType(resources.GetObject("btnPage_last.Image"), System.Drawing.Image)
        Me.btnPage_last.Location = New System.Drawing.Point(204, 18)
        Me.btnPage_last.Name = "btnPage_last"
        Me.btnPage_last.Size = New System.Drawing.Size(60, 45)
        Me.btnPage_last.TabIndex = 3
        Me.btnPage_last.UseVisualStyleBackColor = True
        '
        'btnPage_first
        '
        Me.btnPage_first.Image = CType(resources.GetObject("btnPage_first.Image"), System.Drawing.Image)
        Me.btnPage_first.Location = New System.Drawing.Point(6, 18)
        Me.btnPage_first.Name = "btnPage_first"
        Me.btnPage_first.Size = New System.Drawing.Size(60, 45)
        Me.btnPage_first.TabIndex = 5
        Me.btnPage_first.UseVisualStyleBackColor = True
        '
        'btnPage_previous
        '
        Me.btnPage_previous.Image = CType(resources.GetObject("btnPage_previous.Image"), System.Drawing.Image)
        Me.btnPage_previous.Location = New System.Drawing.Point(72, 18)
        Me.btnPage_previous.Name = "btnPage_previous"
        Me.btnPage_previous.Size = New System.Drawing.Size(60, 45)
        Me.btnPage_previous.TabIndex = 4
        Me.btnPage_previous.UseVisualStyleBackColor = True
        '
        'gpbPanorera
        '
        Me.gpbPanorera.Controls.Add(Me.btnP_right)
        Me.gpbPanorera.Controls.Add(Me.btnP_up)
        Me.gpbPanorera.Controls.Add(Me.btnP_down)
        Me.gpbPanorera.Controls.Add(Me.btnP_left)
        Me.gpbPanorera.Location = New System.Drawing.Point(433, 14)
        Me.gpbPanorera.Name = "gpbPanorera"
        Me.gpbPanorera.Size = New System.Drawing.Size(272, 72)
        Me.gpbPanorera.TabIndex = 9
        Me.gpbPanorera.TabStop = False
        Me.gpbPanorera.Text = "Panorera"
        '
        'btnP_right
        '
        Me.btnP_right.Image = CType(resources.GetObject("btnP_right.Image"), System.Drawing.Image)
        Me.btnP_right.Location = New System.Drawing.Point(204, 19)
        Me.btnP_right.Name = "btnP_right"
        Me.btnP_right.Size = New System.Drawing.Size(60, 45)
        Me.btnP_right.TabIndex = 2
        Me.btnP_right.UseVisualStyleBackColor = True
        '
        'btnP_up
        '
        Me.btnP_up.Image = CType(resources.GetObject("btnP_up.Image"), System.Drawing.Image)
        Me.btnP_up.Location = New System.Drawing.Point(72, 19)
        Me.btnP_up.Name = "btnP_up"
        Me.btnP_up.Size = New System.Drawing.Size(60, 45)
        Me.btnP_up.TabIndex = 8
        Me.btnP_up.UseVisualStyleBackColor = True
        '
        'btnP_down
        '
        Me.btnP_down.Image = CType(resources.GetObject("btnP_down.Image"), System.Drawing.Image)
        Me.btnP_down.Location = New System.Drawing.Point(138, 19)
        Me.btnP_down.Name = "btnP_down"
        Me.btnP_down.Size = New System.Drawing.Size(60, 45)
        Me.btnP_down.TabIndex = 9
        Me.btnP_down.UseVisualStyleBackColor = True
        '
        'btnP_left
        '
        Me.btnP_left.Image = CType(resources.GetObject("btnP_left.Image"), System.Drawing.Image)
        Me.btnP_left.Location = New System.Drawing.Point(6, 19)
        Me.btnP_left.Name = "btnP_left"
        Me.btnP_left.Size = New System.Drawing.Size(60, 45)
        Me.btnP_left.TabIndex = 4
        Me.btnP_left.UseVisualStyleBackColor = True
        '
        'gpbZoom
        '
        Me.gpbZoom.Controls.Add(Me.btnDefault_zoom)
        Me.gpbZoom.Controls.Add(Me.btnClose)
        Me.gpbZoom.Controls.Add(Me.btnZoom_big)
        Me.gpbZoom.Controls.Add(Me.btnZoom_small)
        Me.gpbZoom.Location = New System.Drawing.Point(711, 15)
        Me.gpbZoom.Name = "gpbZoom"
        Me.gpbZoom.Size = New System.Drawing.Size(280, 72)
        Me.gpbZoom.TabIndex = 8
        Me.gpbZoom.TabStop = False
        Me.gpbZoom.Text = "Zoom"
        '
        'btnDefault_zoom
        '
        Me.btnDefault_zoom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDefault_zoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDefault_zoom.Location = New System.Drawing.Point(141, 18)
        Me.btnDefault_zoom.Name = "btnDefault_zoom"
        Me.btnDefault_zoom.Size = New System.Drawing.Size(61, 45)
        Me.btnDefault_zoom.TabIndex = 9
        Me.btnDefault_zoom.Text = "100%"
        Me.btnDefault_zoom.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(213, 18)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(61, 45)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "Stäng"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnZoom_big
        '
        Me.btnZoom_big.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnZoom_big.Image = CType(resources.GetObject("btnZoom_big.Image"), System.Drawing.Image)
        Me.btnZoom_big.Location = New System.Drawing.Point(9, 19)
        Me.btnZoom_big.Name = "btnZoom_big"
        Me.btnZoom_big.Size = New System.Drawing.Size(60, 44)
        Me.btnZoom_big.TabIndex = 6
        Me.btnZoom_big.UseVisualStyleBackColor = True
        '
        'btnZoom_small
        '
        Me.btnZoom_small.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnZoom_small.Image = CType(resources.GetObject("btnZoom_small.Image"), System.Drawing.Image)
        Me.btnZoom_small.Location = New System.Drawing.Point(75, 19)
        Me.btnZoom_small.Name = "btnZoom_small"
        Me.btnZoom_small.Size = New System.Drawing.Size(60, 45)
        Me.btnZoom_small.TabIndex = 7
        Me.btnZoom_small.UseVisualStyleBackColor = True
        '
        'tmrPanorera
        '
        Me.tmrPanorera.Enabled = True
        '
        'gpbDevPDF_viewer
        '
        Me.gpbDevPDF_viewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbDevPDF_viewer.Controls.Add(Me.sscExcelviewer)
        Me.gpbDevPDF_viewer.Controls.Add(Me.devPDFDocument_viewer)
        Me.gpbDevPDF_viewer.Location = New System.Drawing.Point(3, 3)
        Me.gpbDevPDF_viewer.Name = "gpbDevPDF_viewer"
        Me.gpbDevPDF_viewer.Padding = New System.Windows.Forms.Padding(0)
        Me.gpbDevPDF_viewer.Size = New System.Drawing.Size(1187, 685)
        Me.gpbDevPDF_viewer.TabIndex = 12
        Me.gpbDevPDF_viewer.TabStop = False
        '
        'devPDFDocument_viewer
        '
        Me.devPDFDocument_viewer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.devPDFDocument_viewer.Location = New System.Drawing.Point(9, 71)
        Me.devPDFDocument_viewer.Name = "devPDFDocument_viewer"
        Me.devPDFDocument_viewer.ShowPrintStatusDialog = False
        Me.devPDFDocument_viewer.Size = New System.Drawing.Size(424, 340)
        Me.devPDFDocument_viewer.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gpbDocument, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbDevPDF_viewer, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1193, 791)
        Me.TableLayoutPanel1.TabIndex = 13
        '
        'PdfBarController1
        '
        Me.PdfBarController1.BarItems.Add(Me.PdfFileOpenBarItem1)
        Me.PdfBarController1.Control = Me.devPDFDocument_viewer
        '
        'PdfFileOpenBarItem1
        '
        Me.PdfFileOpenBarItem1.Id = 1
        Me.PdfFileOpenBarItem1.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O)
        Me.PdfFileOpenBarItem1.Name = "PdfFileOpenBarItem1"
        '
        'sscExcelviewer
        '
        Me.sscExcelviewer.Location = New System.Drawing.Point(439, 71)
        Me.sscExcelviewer.Name = "sscExcelviewer"
        Me.sscExcelviewer.Size = New System.Drawing.Size(341, 340)
        Me.sscExcelviewer.TabIndex = 1
        Me.sscExcelviewer.Text = "SpreadsheetControl1"
        '
        'frmDocument_viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1196, 796)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDocument_viewer"
        Me.Text = "Document"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gpbDocument.ResumeLayout(False)
        Me.gpbPrint.ResumeLayout(False)
        Me.gpbPage.ResumeLayout(False)
        Me.gpbPanorera.ResumeLayout(False)
        Me.gpbZoom.ResumeLayout(False)
        Me.gpbDevPDF_viewer.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.PdfBarController1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbDocument As System.Windows.Forms.GroupBox
    Friend WithEvents gpbPrint As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents gpbPage As System.Windows.Forms.GroupBox
    Friend WithEvents btnPage_next As System.Windows.Forms.Button
    Friend WithEvents btnPage_last As System.Windows.Forms.Button
    Friend WithEvents btnPage_first As System.Windows.Forms.Button
    Friend WithEvents btnPage_previous As System.Windows.Forms.Button
    Friend WithEvents gpbPanorera As System.Windows.Forms.GroupBox
    Friend WithEvents btnP_right As System.Windows.Forms.Button
    Friend WithEvents btnP_up As System.Windows.Forms.Button
    Friend WithEvents btnP_down As System.Windows.Forms.Button
    Friend WithEvents btnP_left As System.Windows.Forms.Button
    Friend WithEvents gpbZoom As System.Windows.Forms.GroupBox
    Friend WithEvents btnDefault_zoom As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnZoom_big As System.Windows.Forms.Button
    Friend WithEvents btnZoom_small As System.Windows.Forms.Button
    Friend WithEvents tmrPanorera As System.Windows.Forms.Timer
    Friend WithEvents gpbDevPDF_viewer As System.Windows.Forms.GroupBox
    Friend WithEvents devPDFDocument_viewer As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PdfFileOpenBarItem1 As DevExpress.XtraPdfViewer.Bars.PdfFileOpenBarItem
    Friend WithEvents PdfBarController1 As DevExpress.XtraPdfViewer.Bars.PdfBarController
    Friend WithEvents sscExcelviewer As DevExpress.XtraSpreadsheet.SpreadsheetControl
End Class
