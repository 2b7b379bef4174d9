<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFont_controller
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
        Me.cbxFont = New System.Windows.Forms.ComboBox()
        Me.tbxSize = New System.Windows.Forms.TextBox()
        Me.cxBold = New System.Windows.Forms.CheckBox()
        Me.cxItalic = New System.Windows.Forms.CheckBox()
        Me.cxUnderline = New System.Windows.Forms.CheckBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblFont = New System.Windows.Forms.Label()
        Me.lblSize = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.scSplitter = New System.Windows.Forms.SplitContainer()
        Me.tblPanel_eTouch = New System.Windows.Forms.TableLayoutPanel()
        Me.btnDecrease_font = New System.Windows.Forms.Button()
        Me.btnIncreas_font = New System.Windows.Forms.Button()
        Me.lblSize_touch = New System.Windows.Forms.Label()
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scSplitter.Panel1.SuspendLayout()
        Me.scSplitter.Panel2.SuspendLayout()
        Me.scSplitter.SuspendLayout()
        Me.tblPanel_eTouch.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxFont
        '
        Me.cbxFont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxFont.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFont.FormattingEnabled = True
        Me.cbxFont.Location = New System.Drawing.Point(92, 3)
        Me.cbxFont.Name = "cbxFont"
        Me.cbxFont.Size = New System.Drawing.Size(77, 21)
        Me.cbxFont.TabIndex = 0
        '
        'tbxSize
        '
        Me.tbxSize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbxSize.Location = New System.Drawing.Point(92, 29)
        Me.tbxSize.Name = "tbxSize"
        Me.tbxSize.Size = New System.Drawing.Size(77, 20)
        Me.tbxSize.TabIndex = 1
        '
        'cxBold
        '
        Me.cxBold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cxBold.AutoSize = True
        Me.cxBold.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cxBold.Location = New System.Drawing.Point(122, 56)
        Me.cxBold.Name = "cxBold"
        Me.cxBold.Size = New System.Drawing.Size(47, 17)
        Me.cxBold.TabIndex = 2
        Me.cxBold.Text = "Bold"
        Me.cxBold.UseVisualStyleBackColor = True
        '
        'cxItalic
        '
        Me.cxItalic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cxItalic.AutoSize = True
        Me.cxItalic.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cxItalic.Location = New System.Drawing.Point(121, 79)
        Me.cxItalic.Name = "cxItalic"
        Me.cxItalic.Size = New System.Drawing.Size(48, 17)
        Me.cxItalic.TabIndex = 3
        Me.cxItalic.Text = "Italic"
        Me.cxItalic.UseVisualStyleBackColor = True
        '
        'cxUnderline
        '
        Me.cxUnderline.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cxUnderline.AutoSize = True
        Me.cxUnderline.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cxUnderline.Location = New System.Drawing.Point(92, 102)
        Me.cxUnderline.Name = "cxUnderline"
        Me.cxUnderline.Size = New System.Drawing.Size(77, 17)
        Me.cxUnderline.TabIndex = 4
        Me.cxUnderline.Text = "Underlined"
        Me.cxUnderline.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(94, 133)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Update"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblFont
        '
        Me.lblFont.Location = New System.Drawing.Point(3, 4)
        Me.lblFont.Name = "lblFont"
        Me.lblFont.Size = New System.Drawing.Size(83, 17)
        Me.lblFont.TabIndex = 6
        Me.lblFont.Text = "Font:"
        Me.lblFont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSize
        '
        Me.lblSize.Location = New System.Drawing.Point(3, 30)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(83, 17)
        Me.lblSize.TabIndex = 7
        Me.lblSize.Text = "Size:"
        Me.lblSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(6, 133)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Close"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'scSplitter
        '
        Me.scSplitter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scSplitter.Location = New System.Drawing.Point(0, 0)
        Me.scSplitter.Name = "scSplitter"
        '
        'scSplitter.Panel1
        '
        Me.scSplitter.Panel1.Controls.Add(Me.cbxFont)
        Me.scSplitter.Panel1.Controls.Add(Me.btnCancel)
        Me.scSplitter.Panel1.Controls.Add(Me.tbxSize)
        Me.scSplitter.Panel1.Controls.Add(Me.btnSave)
        Me.scSplitter.Panel1.Controls.Add(Me.lblFont)
        Me.scSplitter.Panel1.Controls.Add(Me.cxUnderline)
        Me.scSplitter.Panel1.Controls.Add(Me.lblSize)
        Me.scSplitter.Panel1.Controls.Add(Me.cxItalic)
        Me.scSplitter.Panel1.Controls.Add(Me.cxBold)
        Me.scSplitter.Panel1MinSize = 0
        '
        'scSplitter.Panel2
        '
        Me.scSplitter.Panel2.Controls.Add(Me.tblPanel_eTouch)
        Me.scSplitter.Panel2MinSize = 0
        Me.scSplitter.Size = New System.Drawing.Size(403, 159)
        Me.scSplitter.SplitterDistance = 172
        Me.scSplitter.TabIndex = 9
        '
        'tblPanel_eTouch
        '
        Me.tblPanel_eTouch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblPanel_eTouch.ColumnCount = 3
        Me.tblPanel_eTouch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblPanel_eTouch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblPanel_eTouch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblPanel_eTouch.Controls.Add(Me.btnDecrease_font, 0, 0)
        Me.tblPanel_eTouch.Controls.Add(Me.btnIncreas_font, 2, 0)
        Me.tblPanel_eTouch.Controls.Add(Me.lblSize_touch, 1, 0)
        Me.tblPanel_eTouch.Location = New System.Drawing.Point(3, 3)
        Me.tblPanel_eTouch.Name = "tblPanel_eTouch"
        Me.tblPanel_eTouch.RowCount = 1
        Me.tblPanel_eTouch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblPanel_eTouch.Size = New System.Drawing.Size(221, 153)
        Me.tblPanel_eTouch.TabIndex = 3
        '
        'btnDecrease_font
        '
        Me.btnDecrease_font.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDecrease_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDecrease_font.Location = New System.Drawing.Point(3, 3)
        Me.btnDecrease_font.Name = "btnDecrease_font"
        Me.btnDecrease_font.Size = New System.Drawing.Size(67, 147)
        Me.btnDecrease_font.TabIndex = 0
        Me.btnDecrease_font.Text = "-"
        Me.btnDecrease_font.UseVisualStyleBackColor = True
        '
        'btnIncreas_font
        '
        Me.btnIncreas_font.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnIncreas_font.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnIncreas_font.Location = New System.Drawing.Point(149, 3)
        Me.btnIncreas_font.Name = "btnIncreas_font"
        Me.btnIncreas_font.Size = New System.Drawing.Size(69, 147)
        Me.btnIncreas_font.TabIndex = 1
        Me.btnIncreas_font.Text = "+"
        Me.btnIncreas_font.UseVisualStyleBackColor = True
        '
        'lblSize_touch
        '
        Me.lblSize_touch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSize_touch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSize_touch.Location = New System.Drawing.Point(76, 0)
        Me.lblSize_touch.Name = "lblSize_touch"
        Me.lblSize_touch.Size = New System.Drawing.Size(67, 153)
        Me.lblSize_touch.TabIndex = 2
        Me.lblSize_touch.Text = "10"
        Me.lblSize_touch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucFont_controller
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.Controls.Add(Me.scSplitter)
        Me.Name = "ucFont_controller"
        Me.Size = New System.Drawing.Size(403, 159)
        Me.scSplitter.Panel1.ResumeLayout(False)
        Me.scSplitter.Panel1.PerformLayout()
        Me.scSplitter.Panel2.ResumeLayout(False)
        CType(Me.scSplitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scSplitter.ResumeLayout(False)
        Me.tblPanel_eTouch.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbxFont As System.Windows.Forms.ComboBox
    Friend WithEvents tbxSize As System.Windows.Forms.TextBox
    Friend WithEvents cxBold As System.Windows.Forms.CheckBox
    Friend WithEvents cxItalic As System.Windows.Forms.CheckBox
    Friend WithEvents cxUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblFont As System.Windows.Forms.Label
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents scSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents tblPanel_eTouch As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDecrease_font As System.Windows.Forms.Button
    Friend WithEvents btnIncreas_font As System.Windows.Forms.Button
    Friend WithEvents lblSize_touch As System.Windows.Forms.Label
End Class
