<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uc5054_edit_sf90_data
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
        Me.lblHeader_current_value = New System.Windows.Forms.Label()
        Me.txtNew_value = New System.Windows.Forms.TextBox()
        Me.lbl_current_value = New System.Windows.Forms.Label()
        Me.lblHeader_new_value = New System.Windows.Forms.Label()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cboColumns = New System.Windows.Forms.ComboBox()
        Me.lblColumn_name = New System.Windows.Forms.Label()
        Me.chkAssign_NULL = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHeader_current_value
        '
        Me.lblHeader_current_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeader_current_value.Location = New System.Drawing.Point(166, 62)
        Me.lblHeader_current_value.Name = "lblHeader_current_value"
        Me.lblHeader_current_value.Size = New System.Drawing.Size(157, 31)
        Me.lblHeader_current_value.TabIndex = 1
        Me.lblHeader_current_value.Text = "Nuvarande värde"
        Me.lblHeader_current_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNew_value
        '
        Me.txtNew_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNew_value.Location = New System.Drawing.Point(166, 158)
        Me.txtNew_value.Name = "txtNew_value"
        Me.txtNew_value.Size = New System.Drawing.Size(157, 20)
        Me.txtNew_value.TabIndex = 2
        '
        'lbl_current_value
        '
        Me.lbl_current_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_current_value.Location = New System.Drawing.Point(166, 93)
        Me.lbl_current_value.Name = "lbl_current_value"
        Me.lbl_current_value.Size = New System.Drawing.Size(157, 31)
        Me.lbl_current_value.TabIndex = 3
        Me.lbl_current_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHeader_new_value
        '
        Me.lblHeader_new_value.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeader_new_value.Location = New System.Drawing.Point(166, 124)
        Me.lblHeader_new_value.Name = "lblHeader_new_value"
        Me.lblHeader_new_value.Size = New System.Drawing.Size(157, 31)
        Me.lblHeader_new_value.TabIndex = 4
        Me.lblHeader_new_value.Text = "Nytt värde"
        Me.lblHeader_new_value.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnUpdate
        '
        Me.btnUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUpdate.Location = New System.Drawing.Point(166, 220)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(157, 25)
        Me.btnUpdate.TabIndex = 5
        Me.btnUpdate.Text = "Uppdatera"
        '
        'btnClose
        '
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClose.Location = New System.Drawing.Point(410, 220)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(77, 25)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Stäng"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.44481!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.44482!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.55519!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.55519!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblHeader_current_value, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUpdate, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_current_value, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtNew_value, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHeader_new_value, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClose, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cboColumns, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblColumn_name, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.chkAssign_NULL, 1, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(490, 248)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'cboColumns
        '
        Me.cboColumns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboColumns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboColumns.FormattingEnabled = True
        Me.cboColumns.Location = New System.Drawing.Point(166, 34)
        Me.cboColumns.Name = "cboColumns"
        Me.cboColumns.Size = New System.Drawing.Size(157, 21)
        Me.cboColumns.TabIndex = 7
        '
        'lblColumn_name
        '
        Me.lblColumn_name.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumn_name.Location = New System.Drawing.Point(166, 0)
        Me.lblColumn_name.Name = "lblColumn_name"
        Me.lblColumn_name.Size = New System.Drawing.Size(157, 31)
        Me.lblColumn_name.TabIndex = 8
        Me.lblColumn_name.Text = "Kolumnnamn"
        Me.lblColumn_name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkAssign_NULL
        '
        Me.chkAssign_NULL.AutoSize = True
        Me.chkAssign_NULL.Location = New System.Drawing.Point(166, 189)
        Me.chkAssign_NULL.Name = "chkAssign_NULL"
        Me.chkAssign_NULL.Size = New System.Drawing.Size(90, 17)
        Me.chkAssign_NULL.TabIndex = 9
        Me.chkAssign_NULL.Text = "Tilldela NULL"
        Me.chkAssign_NULL.UseVisualStyleBackColor = True
        '
        'uc5054_edit_sf90_flag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "uc5054_edit_sf90_flag"
        Me.Size = New System.Drawing.Size(490, 248)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader_current_value As Label
    Friend WithEvents txtNew_value As TextBox
    Friend WithEvents lbl_current_value As Label
    Friend WithEvents lblHeader_new_value As Label
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents cboColumns As ComboBox
    Friend WithEvents lblColumn_name As Label
    Friend WithEvents chkAssign_NULL As CheckBox
End Class
