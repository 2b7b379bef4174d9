<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWeb_page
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
        Me.wbrBrowser = New System.Windows.Forms.WebBrowser()
        Me.tlpWeb_browser = New System.Windows.Forms.TableLayoutPanel()
        Me.lblBrowser_heading = New DevExpress.XtraEditors.LabelControl()
        Me.tlpWeb_browser.SuspendLayout()
        Me.SuspendLayout()
        '
        'wbrBrowser
        '
        Me.wbrBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbrBrowser.Location = New System.Drawing.Point(0, 100)
        Me.wbrBrowser.Margin = New System.Windows.Forms.Padding(0)
        Me.wbrBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrBrowser.Name = "wbrBrowser"
        Me.wbrBrowser.ScriptErrorsSuppressed = True
        Me.wbrBrowser.ScrollBarsEnabled = False
        Me.wbrBrowser.Size = New System.Drawing.Size(283, 155)
        Me.wbrBrowser.TabIndex = 2
        Me.wbrBrowser.TabStop = False
        '
        'tlpWeb_browser
        '
        Me.tlpWeb_browser.ColumnCount = 1
        Me.tlpWeb_browser.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWeb_browser.Controls.Add(Me.wbrBrowser, 0, 1)
        Me.tlpWeb_browser.Controls.Add(Me.lblBrowser_heading, 0, 0)
        Me.tlpWeb_browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWeb_browser.Location = New System.Drawing.Point(0, 0)
        Me.tlpWeb_browser.Margin = New System.Windows.Forms.Padding(0)
        Me.tlpWeb_browser.Name = "tlpWeb_browser"
        Me.tlpWeb_browser.RowCount = 2
        Me.tlpWeb_browser.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpWeb_browser.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpWeb_browser.Size = New System.Drawing.Size(283, 255)
        Me.tlpWeb_browser.TabIndex = 8
        '
        'lblBrowser_heading
        '
        Me.lblBrowser_heading.AllowHtmlString = True
        Me.lblBrowser_heading.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBrowser_heading.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblBrowser_heading.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBrowser_heading.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblBrowser_heading.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBrowser_heading.Location = New System.Drawing.Point(0, 0)
        Me.lblBrowser_heading.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBrowser_heading.Name = "lblBrowser_heading"
        Me.lblBrowser_heading.Size = New System.Drawing.Size(283, 100)
        Me.lblBrowser_heading.TabIndex = 77
        Me.lblBrowser_heading.Text = "Rubrik till <color=green>websida</color> "
        '
        'ucWeb_page
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpWeb_browser)
        Me.Name = "ucWeb_page"
        Me.Size = New System.Drawing.Size(283, 255)
        Me.tlpWeb_browser.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents wbrBrowser As WebBrowser
    Friend WithEvents tlpWeb_browser As TableLayoutPanel
    Friend WithEvents lblBrowser_heading As DevExpress.XtraEditors.LabelControl
End Class
