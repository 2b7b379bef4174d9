<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucColumn_settings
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
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblFormat = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblColumn = New System.Windows.Forms.Label()
        Me.cbxColumns = New System.Windows.Forms.ComboBox()
        Me.cbxFormat = New System.Windows.Forms.ComboBox()
        Me.lblFormat_type = New System.Windows.Forms.Label()
        Me.cbxFormat_type = New System.Windows.Forms.ComboBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(163, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 0
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(3, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(74, 23)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblFormat
        '
        Me.lblFormat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFormat.Location = New System.Drawing.Point(3, 29)
        Me.lblFormat.Name = "lblFormat"
        Me.lblFormat.Size = New System.Drawing.Size(74, 29)
        Me.lblFormat.TabIndex = 2
        Me.lblFormat.Text = "Format:"
        Me.lblFormat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblFormat, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblColumn, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxColumns, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxFormat, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFormat_type, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxFormat_type, 1, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(241, 89)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'lblColumn
        '
        Me.lblColumn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblColumn.Location = New System.Drawing.Point(3, 0)
        Me.lblColumn.Name = "lblColumn"
        Me.lblColumn.Size = New System.Drawing.Size(74, 29)
        Me.lblColumn.TabIndex = 4
        Me.lblColumn.Text = "Column:"
        Me.lblColumn.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxColumns
        '
        Me.cbxColumns.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxColumns.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxColumns.FormattingEnabled = True
        Me.cbxColumns.Location = New System.Drawing.Point(83, 3)
        Me.cbxColumns.Name = "cbxColumns"
        Me.cbxColumns.Size = New System.Drawing.Size(155, 21)
        Me.cbxColumns.TabIndex = 5
        '
        'cbxFormat
        '
        Me.cbxFormat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxFormat.FormattingEnabled = True
        Me.cbxFormat.Location = New System.Drawing.Point(83, 32)
        Me.cbxFormat.Name = "cbxFormat"
        Me.cbxFormat.Size = New System.Drawing.Size(155, 21)
        Me.cbxFormat.TabIndex = 6
        '
        'lblFormat_type
        '
        Me.lblFormat_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFormat_type.Location = New System.Drawing.Point(3, 58)
        Me.lblFormat_type.Name = "lblFormat_type"
        Me.lblFormat_type.Size = New System.Drawing.Size(74, 31)
        Me.lblFormat_type.TabIndex = 7
        Me.lblFormat_type.Text = "Format type:"
        Me.lblFormat_type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cbxFormat_type
        '
        Me.cbxFormat_type.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxFormat_type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxFormat_type.FormattingEnabled = True
        Me.cbxFormat_type.Location = New System.Drawing.Point(83, 61)
        Me.cbxFormat_type.Name = "cbxFormat_type"
        Me.cbxFormat_type.Size = New System.Drawing.Size(155, 21)
        Me.cbxFormat_type.TabIndex = 8
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(83, 3)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(74, 23)
        Me.btnReset.TabIndex = 5
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnSave, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnReset, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnExit, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 94)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(241, 30)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'ucColumn_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ucColumn_settings"
        Me.Size = New System.Drawing.Size(247, 128)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnSave As Button
    Friend WithEvents btnExit As Button
    Friend WithEvents lblFormat As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lblColumn As Label
    Friend WithEvents cbxColumns As ComboBox
    Friend WithEvents cbxFormat As ComboBox
    Friend WithEvents btnReset As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents lblFormat_type As Label
    Friend WithEvents cbxFormat_type As ComboBox
End Class
