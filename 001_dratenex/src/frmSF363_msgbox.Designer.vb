<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF363_msgbox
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnEnd_order = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFirst_piece = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose_window = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnEnd_order, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOk, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFirst_piece, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClose_window, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtInfo, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.97222!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.027778!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(783, 432)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnEnd_order
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnEnd_order, 2)
        Me.btnEnd_order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEnd_order.Location = New System.Drawing.Point(471, 395)
        Me.btnEnd_order.Name = "btnEnd_order"
        Me.btnEnd_order.Size = New System.Drawing.Size(150, 34)
        Me.btnEnd_order.TabIndex = 0
        Me.btnEnd_order.Text = "Avbryt orderkörning"
        '
        'btnOk
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnOk, 2)
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Location = New System.Drawing.Point(237, 395)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(150, 34)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        '
        'btnFirst_piece
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnFirst_piece, 2)
        Me.btnFirst_piece.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFirst_piece.Location = New System.Drawing.Point(3, 395)
        Me.btnFirst_piece.Name = "btnFirst_piece"
        Me.btnFirst_piece.Size = New System.Drawing.Size(150, 34)
        Me.btnFirst_piece.TabIndex = 2
        Me.btnFirst_piece.Text = "Förstabits kontroll"
        '
        'btnClose_window
        '
        Me.btnClose_window.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose_window.Location = New System.Drawing.Point(705, 395)
        Me.btnClose_window.Name = "btnClose_window"
        Me.btnClose_window.Size = New System.Drawing.Size(75, 34)
        Me.btnClose_window.TabIndex = 3
        Me.btnClose_window.Text = "Stäng fönster"
        '
        'txtInfo
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtInfo, 10)
        Me.txtInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInfo.Location = New System.Drawing.Point(3, 3)
        Me.txtInfo.MaximumSize = New System.Drawing.Size(777, 386)
        Me.txtInfo.MinimumSize = New System.Drawing.Size(777, 386)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(777, 386)
        Me.txtInfo.TabIndex = 4
        '
        'frmSF363_msgbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmSF363_msgbox"
        Me.Text = "frmSF363_msgbox"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnEnd_order As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFirst_piece As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose_window As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInfo As TextBox
End Class
