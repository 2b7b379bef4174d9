<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF140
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF140))
        Me.txtSF140_date_1 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_2 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_3 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_6 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_5 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_4 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_8 = New System.Windows.Forms.TextBox()
        Me.txtSF140_date_7 = New System.Windows.Forms.TextBox()
        Me.btnSF140_save = New System.Windows.Forms.Button()
        Me.btnSF140_cancel = New System.Windows.Forms.Button()
        Me.btnSF140_clear = New System.Windows.Forms.Button()
        Me.lblSF140_header_dates = New System.Windows.Forms.Label()
        Me.mcSF140_datepicker = New System.Windows.Forms.MonthCalendar()
        Me.SuspendLayout()
        '
        'txtSF140_date_1
        '
        Me.txtSF140_date_1.Location = New System.Drawing.Point(17, 34)
        Me.txtSF140_date_1.Name = "txtSF140_date_1"
        Me.txtSF140_date_1.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_1.TabIndex = 1
        '
        'txtSF140_date_2
        '
        Me.txtSF140_date_2.Location = New System.Drawing.Point(17, 65)
        Me.txtSF140_date_2.Name = "txtSF140_date_2"
        Me.txtSF140_date_2.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_2.TabIndex = 2
        '
        'txtSF140_date_3
        '
        Me.txtSF140_date_3.Location = New System.Drawing.Point(17, 96)
        Me.txtSF140_date_3.Name = "txtSF140_date_3"
        Me.txtSF140_date_3.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_3.TabIndex = 3
        '
        'txtSF140_date_6
        '
        Me.txtSF140_date_6.Location = New System.Drawing.Point(17, 189)
        Me.txtSF140_date_6.Name = "txtSF140_date_6"
        Me.txtSF140_date_6.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_6.TabIndex = 6
        '
        'txtSF140_date_5
        '
        Me.txtSF140_date_5.Location = New System.Drawing.Point(17, 158)
        Me.txtSF140_date_5.Name = "txtSF140_date_5"
        Me.txtSF140_date_5.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_5.TabIndex = 5
        '
        'txtSF140_date_4
        '
        Me.txtSF140_date_4.Location = New System.Drawing.Point(17, 127)
        Me.txtSF140_date_4.Name = "txtSF140_date_4"
        Me.txtSF140_date_4.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_4.TabIndex = 4
        '
        'txtSF140_date_8
        '
        Me.txtSF140_date_8.Location = New System.Drawing.Point(17, 252)
        Me.txtSF140_date_8.Name = "txtSF140_date_8"
        Me.txtSF140_date_8.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_8.TabIndex = 8
        '
        'txtSF140_date_7
        '
        Me.txtSF140_date_7.Location = New System.Drawing.Point(17, 221)
        Me.txtSF140_date_7.Name = "txtSF140_date_7"
        Me.txtSF140_date_7.Size = New System.Drawing.Size(223, 20)
        Me.txtSF140_date_7.TabIndex = 7
        '
        'btnSF140_save
        '
        Me.btnSF140_save.Location = New System.Drawing.Point(633, 343)
        Me.btnSF140_save.Name = "btnSF140_save"
        Me.btnSF140_save.Size = New System.Drawing.Size(106, 37)
        Me.btnSF140_save.TabIndex = 9
        Me.btnSF140_save.Text = "Save"
        Me.btnSF140_save.UseVisualStyleBackColor = True
        '
        'btnSF140_cancel
        '
        Me.btnSF140_cancel.Location = New System.Drawing.Point(458, 343)
        Me.btnSF140_cancel.Name = "btnSF140_cancel"
        Me.btnSF140_cancel.Size = New System.Drawing.Size(106, 37)
        Me.btnSF140_cancel.TabIndex = 10
        Me.btnSF140_cancel.Text = "Cancel"
        Me.btnSF140_cancel.UseVisualStyleBackColor = True
        '
        'btnSF140_clear
        '
        Me.btnSF140_clear.Location = New System.Drawing.Point(134, 343)
        Me.btnSF140_clear.Name = "btnSF140_clear"
        Me.btnSF140_clear.Size = New System.Drawing.Size(106, 37)
        Me.btnSF140_clear.TabIndex = 11
        Me.btnSF140_clear.Text = "Clear"
        Me.btnSF140_clear.UseVisualStyleBackColor = True
        '
        'lblSF140_header_dates
        '
        Me.lblSF140_header_dates.AutoSize = True
        Me.lblSF140_header_dates.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSF140_header_dates.Location = New System.Drawing.Point(14, 9)
        Me.lblSF140_header_dates.Name = "lblSF140_header_dates"
        Me.lblSF140_header_dates.Size = New System.Drawing.Size(103, 20)
        Me.lblSF140_header_dates.TabIndex = 12
        Me.lblSF140_header_dates.Text = "Enter dates"
        '
        'mcSF140_datepicker
        '
        Me.mcSF140_datepicker.CalendarDimensions = New System.Drawing.Size(2, 2)
        Me.mcSF140_datepicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mcSF140_datepicker.Location = New System.Drawing.Point(252, 9)
        Me.mcSF140_datepicker.Name = "mcSF140_datepicker"
        Me.mcSF140_datepicker.ShowWeekNumbers = True
        Me.mcSF140_datepicker.TabIndex = 13
        '
        'frmSF140
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 400)
        Me.Controls.Add(Me.mcSF140_datepicker)
        Me.Controls.Add(Me.lblSF140_header_dates)
        Me.Controls.Add(Me.btnSF140_clear)
        Me.Controls.Add(Me.btnSF140_cancel)
        Me.Controls.Add(Me.btnSF140_save)
        Me.Controls.Add(Me.txtSF140_date_8)
        Me.Controls.Add(Me.txtSF140_date_7)
        Me.Controls.Add(Me.txtSF140_date_6)
        Me.Controls.Add(Me.txtSF140_date_5)
        Me.Controls.Add(Me.txtSF140_date_4)
        Me.Controls.Add(Me.txtSF140_date_3)
        Me.Controls.Add(Me.txtSF140_date_2)
        Me.Controls.Add(Me.txtSF140_date_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(722, 414)
        Me.Name = "frmSF140"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ange datum"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtSF140_date_1 As TextBox
    Friend WithEvents txtSF140_date_2 As TextBox
    Friend WithEvents txtSF140_date_3 As TextBox
    Friend WithEvents txtSF140_date_6 As TextBox
    Friend WithEvents txtSF140_date_5 As TextBox
    Friend WithEvents txtSF140_date_4 As TextBox
    Friend WithEvents txtSF140_date_8 As TextBox
    Friend WithEvents txtSF140_date_7 As TextBox
    Friend WithEvents btnSF140_save As Button
    Friend WithEvents btnSF140_cancel As Button
    Friend WithEvents btnSF140_clear As Button
    Friend WithEvents lblSF140_header_dates As Label
    Friend WithEvents mcSF140_datepicker As MonthCalendar
End Class
