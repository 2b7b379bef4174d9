<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF238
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
        Me.gpbSF238 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gpbOp_text = New System.Windows.Forms.GroupBox()
        Me.txtOP_text = New DevExpress.XtraRichEdit.RichEditControl()
        Me.gpbWO_text = New System.Windows.Forms.GroupBox()
        Me.txtWo = New DevExpress.XtraRichEdit.RichEditControl()
        Me.gpbPart_text = New System.Windows.Forms.GroupBox()
        Me.txtPart_text = New DevExpress.XtraRichEdit.RichEditControl()
        Me.gpbSF238.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gpbOp_text.SuspendLayout()
        Me.gpbWO_text.SuspendLayout()
        Me.gpbPart_text.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbSF238
        '
        Me.gpbSF238.Controls.Add(Me.TableLayoutPanel1)
        Me.gpbSF238.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbSF238.Location = New System.Drawing.Point(0, 0)
        Me.gpbSF238.Margin = New System.Windows.Forms.Padding(0)
        Me.gpbSF238.Name = "gpbSF238"
        Me.gpbSF238.Size = New System.Drawing.Size(713, 301)
        Me.gpbSF238.TabIndex = 0
        Me.gpbSF238.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gpbOp_text, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbWO_text, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gpbPart_text, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(707, 282)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'gpbOp_text
        '
        Me.gpbOp_text.Controls.Add(Me.txtOP_text)
        Me.gpbOp_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbOp_text.Location = New System.Drawing.Point(3, 144)
        Me.gpbOp_text.Name = "gpbOp_text"
        Me.gpbOp_text.Size = New System.Drawing.Size(488, 135)
        Me.gpbOp_text.TabIndex = 2
        Me.gpbOp_text.TabStop = False
        Me.gpbOp_text.Text = "Operationtext"
        '
        'txtOP_text
        '
        Me.txtOP_text.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.txtOP_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOP_text.DocumentViewDirection = DevExpress.XtraRichEdit.DocumentViewDirection.Auto
        Me.txtOP_text.Enabled = False
        Me.txtOP_text.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.txtOP_text.Location = New System.Drawing.Point(3, 16)
        Me.txtOP_text.Name = "txtOP_text"
        Me.txtOP_text.Options.HorizontalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.txtOP_text.Options.VerticalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.txtOP_text.Size = New System.Drawing.Size(482, 116)
        Me.txtOP_text.TabIndex = 3
        '
        'gpbWO_text
        '
        Me.gpbWO_text.Controls.Add(Me.txtWo)
        Me.gpbWO_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbWO_text.Location = New System.Drawing.Point(3, 3)
        Me.gpbWO_text.Name = "gpbWO_text"
        Me.gpbWO_text.Size = New System.Drawing.Size(488, 135)
        Me.gpbWO_text.TabIndex = 0
        Me.gpbWO_text.TabStop = False
        Me.gpbWO_text.Text = "Workorder text"
        '
        'txtWo
        '
        Me.txtWo.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.txtWo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWo.DocumentViewDirection = DevExpress.XtraRichEdit.DocumentViewDirection.Auto
        Me.txtWo.Enabled = False
        Me.txtWo.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.txtWo.Location = New System.Drawing.Point(3, 16)
        Me.txtWo.Name = "txtWo"
        Me.txtWo.Options.HorizontalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.txtWo.Options.VerticalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.txtWo.Size = New System.Drawing.Size(482, 116)
        Me.txtWo.TabIndex = 2
        '
        'gpbPart_text
        '
        Me.gpbPart_text.Controls.Add(Me.txtPart_text)
        Me.gpbPart_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbPart_text.Location = New System.Drawing.Point(497, 3)
        Me.gpbPart_text.Name = "gpbPart_text"
        Me.TableLayoutPanel1.SetRowSpan(Me.gpbPart_text, 2)
        Me.gpbPart_text.Size = New System.Drawing.Size(207, 276)
        Me.gpbPart_text.TabIndex = 1
        Me.gpbPart_text.TabStop = False
        Me.gpbPart_text.Text = "Part text"
        '
        'txtPart_text
        '
        Me.txtPart_text.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.txtPart_text.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPart_text.DocumentViewDirection = DevExpress.XtraRichEdit.DocumentViewDirection.Auto
        Me.txtPart_text.Enabled = False
        Me.txtPart_text.LayoutUnit = DevExpress.XtraRichEdit.DocumentLayoutUnit.Pixel
        Me.txtPart_text.Location = New System.Drawing.Point(3, 16)
        Me.txtPart_text.Name = "txtPart_text"
        Me.txtPart_text.Options.HorizontalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.txtPart_text.Options.VerticalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
        Me.txtPart_text.Size = New System.Drawing.Size(201, 257)
        Me.txtPart_text.TabIndex = 4
        '
        'ucSF238
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbSF238)
        Me.Name = "ucSF238"
        Me.Size = New System.Drawing.Size(713, 301)
        Me.gpbSF238.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gpbOp_text.ResumeLayout(False)
        Me.gpbWO_text.ResumeLayout(False)
        Me.gpbPart_text.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbSF238 As GroupBox
    Friend WithEvents gpbPart_text As System.Windows.Forms.GroupBox
    Friend WithEvents gpbWO_text As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gpbOp_text As System.Windows.Forms.GroupBox
    Friend WithEvents txtWo As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents txtOP_text As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents txtPart_text As DevExpress.XtraRichEdit.RichEditControl
End Class
