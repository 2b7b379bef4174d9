<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWeb_eTouch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucWeb_eTouch))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnScroll_up = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZoom_in = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZoom_out = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnScroll_down = New DevExpress.XtraEditors.SimpleButton()
        Me.tlpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnClose.Location = New System.Drawing.Point(540, 309)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(74, 44)
        Me.btnClose.TabIndex = 1
        '
        'btnScroll_up
        '
        Me.btnScroll_up.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnScroll_up.ImageOptions.Image = CType(resources.GetObject("btnScroll_up.ImageOptions.Image"), System.Drawing.Image)
        Me.btnScroll_up.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnScroll_up.Location = New System.Drawing.Point(540, 3)
        Me.btnScroll_up.Name = "btnScroll_up"
        Me.btnScroll_up.Size = New System.Drawing.Size(74, 44)
        Me.btnScroll_up.TabIndex = 3
        '
        'btnZoom_in
        '
        Me.btnZoom_in.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnZoom_in.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZoom_in.ImageOptions.Image = CType(resources.GetObject("btnZoom_in.ImageOptions.Image"), System.Drawing.Image)
        Me.btnZoom_in.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnZoom_in.Location = New System.Drawing.Point(540, 105)
        Me.btnZoom_in.Name = "btnZoom_in"
        Me.btnZoom_in.Size = New System.Drawing.Size(74, 44)
        Me.btnZoom_in.TabIndex = 5
        '
        'btnZoom_out
        '
        Me.btnZoom_out.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnZoom_out.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnZoom_out.ImageOptions.Image = CType(resources.GetObject("btnZoom_out.ImageOptions.Image"), System.Drawing.Image)
        Me.btnZoom_out.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnZoom_out.Location = New System.Drawing.Point(540, 207)
        Me.btnZoom_out.Name = "btnZoom_out"
        Me.btnZoom_out.Size = New System.Drawing.Size(74, 44)
        Me.btnZoom_out.TabIndex = 6
        '
        'tlpMain
        '
        Me.tlpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpMain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tlpMain.ColumnCount = 2
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpMain.Controls.Add(Me.btnScroll_up, 1, 0)
        Me.tlpMain.Controls.Add(Me.btnZoom_out, 1, 4)
        Me.tlpMain.Controls.Add(Me.btnClose, 1, 6)
        Me.tlpMain.Controls.Add(Me.btnZoom_in, 1, 2)
        Me.tlpMain.Controls.Add(Me.btnScroll_down, 1, 8)
        Me.tlpMain.Location = New System.Drawing.Point(3, 3)
        Me.tlpMain.Name = "tlpMain"
        Me.tlpMain.RowCount = 9
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpMain.Size = New System.Drawing.Size(617, 460)
        Me.tlpMain.TabIndex = 0
        '
        'btnScroll_down
        '
        Me.btnScroll_down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnScroll_down.ImageOptions.Image = CType(resources.GetObject("btnScroll_down.ImageOptions.Image"), System.Drawing.Image)
        Me.btnScroll_down.ImageOptions.ImageToTextAlignment = DevExpress.XtraEditors.ImageAlignToText.TopCenter
        Me.btnScroll_down.Location = New System.Drawing.Point(540, 411)
        Me.btnScroll_down.Name = "btnScroll_down"
        Me.btnScroll_down.Size = New System.Drawing.Size(74, 46)
        Me.btnScroll_down.TabIndex = 4
        '
        'ucWeb_eTouch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Controls.Add(Me.tlpMain)
        Me.Name = "ucWeb_eTouch"
        Me.Size = New System.Drawing.Size(623, 466)
        Me.tlpMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnScroll_up As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZoom_in As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnZoom_out As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents btnScroll_down As DevExpress.XtraEditors.SimpleButton
End Class
