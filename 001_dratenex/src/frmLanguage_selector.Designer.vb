<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmLanguage_selector
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLanguage_selector))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbSwedish = New System.Windows.Forms.RadioButton()
        Me.rbEnglish = New System.Windows.Forms.RadioButton()
        Me.rbGerman = New System.Windows.Forms.RadioButton()
        Me.rbEstonian = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(204, 262)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.rbSwedish, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rbEnglish, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.rbGerman, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.rbEstonian, 0, 3)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(198, 203)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'rbSwedish
        '
        Me.rbSwedish.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbSwedish.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.rbSwedish.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rbSwedish.Location = New System.Drawing.Point(3, 3)
        Me.rbSwedish.Name = "rbSwedish"
        Me.rbSwedish.Size = New System.Drawing.Size(192, 44)
        Me.rbSwedish.TabIndex = 0
        Me.rbSwedish.TabStop = True
        Me.rbSwedish.Text = "Swedish"
        Me.rbSwedish.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbSwedish.UseVisualStyleBackColor = True
        '
        'rbEnglish
        '
        Me.rbEnglish.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbEnglish.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.rbEnglish.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rbEnglish.Location = New System.Drawing.Point(3, 53)
        Me.rbEnglish.Name = "rbEnglish"
        Me.rbEnglish.Size = New System.Drawing.Size(192, 44)
        Me.rbEnglish.TabIndex = 1
        Me.rbEnglish.TabStop = True
        Me.rbEnglish.Text = "English"
        Me.rbEnglish.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbEnglish.UseVisualStyleBackColor = True
        '
        'rbGerman
        '
        Me.rbGerman.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbGerman.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.rbGerman.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rbGerman.Location = New System.Drawing.Point(3, 103)
        Me.rbGerman.Name = "rbGerman"
        Me.rbGerman.Size = New System.Drawing.Size(192, 44)
        Me.rbGerman.TabIndex = 2
        Me.rbGerman.TabStop = True
        Me.rbGerman.Text = "German"
        Me.rbGerman.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbGerman.UseVisualStyleBackColor = True
        '
        'rbEstonian
        '
        Me.rbEstonian.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbEstonian.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.rbEstonian.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.rbEstonian.Location = New System.Drawing.Point(3, 153)
        Me.rbEstonian.Name = "rbEstonian"
        Me.rbEstonian.Size = New System.Drawing.Size(192, 47)
        Me.rbEstonian.TabIndex = 3
        Me.rbEstonian.TabStop = True
        Me.rbEstonian.Text = "Estonian"
        Me.rbEstonian.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbEstonian.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnCancel, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnOk, 1, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 212)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(198, 47)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnCancel.Location = New System.Drawing.Point(3, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(93, 41)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOk.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnOk.Location = New System.Drawing.Point(102, 3)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(93, 41)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmLanguage_selector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 262)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(220, 300)
        Me.MinimumSize = New System.Drawing.Size(220, 300)
        Me.Name = "frmLanguage_selector"
        Me.Text = "Language"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents rbSwedish As RadioButton
    Friend WithEvents rbEnglish As RadioButton
    Friend WithEvents rbGerman As RadioButton
    Friend WithEvents rbEstonian As RadioButton
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnOk As Button
End Class
