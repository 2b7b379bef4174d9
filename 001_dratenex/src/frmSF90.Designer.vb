<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF90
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF90))
        Me.btnOrder_function = New System.Windows.Forms.Button()
        Me.cbxSF90_printer_choice = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnSF90_test_blasting = New System.Windows.Forms.Button()
        Me.btnSF90_UP_flag = New System.Windows.Forms.Button()
        Me.btnRe_print_pallet_flag = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnOrder_function
        '
        Me.btnOrder_function.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOrder_function.AutoEllipsis = True
        Me.btnOrder_function.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOrder_function.Location = New System.Drawing.Point(12, 11)
        Me.btnOrder_function.Name = "btnOrder_function"
        Me.btnOrder_function.Size = New System.Drawing.Size(408, 51)
        Me.btnOrder_function.TabIndex = 192
        Me.btnOrder_function.Text = "Utskrift pallflagga"
        Me.btnOrder_function.UseVisualStyleBackColor = True
        '
        'cbxSF90_printer_choice
        '
        Me.cbxSF90_printer_choice.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSF90_printer_choice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSF90_printer_choice.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.cbxSF90_printer_choice.FormattingEnabled = True
        Me.cbxSF90_printer_choice.Location = New System.Drawing.Point(12, 68)
        Me.cbxSF90_printer_choice.Name = "cbxSF90_printer_choice"
        Me.cbxSF90_printer_choice.Size = New System.Drawing.Size(735, 37)
        Me.cbxSF90_printer_choice.TabIndex = 193
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.AutoEllipsis = True
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(12, 162)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(735, 51)
        Me.Button1.TabIndex = 194
        Me.Button1.Text = "Avbryt"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnSF90_test_blasting
        '
        Me.btnSF90_test_blasting.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF90_test_blasting.AutoEllipsis = True
        Me.btnSF90_test_blasting.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF90_test_blasting.Location = New System.Drawing.Point(426, 12)
        Me.btnSF90_test_blasting.Name = "btnSF90_test_blasting"
        Me.btnSF90_test_blasting.Size = New System.Drawing.Size(181, 51)
        Me.btnSF90_test_blasting.TabIndex = 195
        Me.btnSF90_test_blasting.Text = "Provblästring"
        Me.btnSF90_test_blasting.UseVisualStyleBackColor = True
        '
        'btnSF90_UP_flag
        '
        Me.btnSF90_UP_flag.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSF90_UP_flag.AutoEllipsis = True
        Me.btnSF90_UP_flag.BackColor = System.Drawing.SystemColors.Control
        Me.btnSF90_UP_flag.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSF90_UP_flag.Location = New System.Drawing.Point(613, 11)
        Me.btnSF90_UP_flag.Name = "btnSF90_UP_flag"
        Me.btnSF90_UP_flag.Size = New System.Drawing.Size(134, 51)
        Me.btnSF90_UP_flag.TabIndex = 196
        Me.btnSF90_UP_flag.Text = "UP-flagga"
        Me.btnSF90_UP_flag.UseVisualStyleBackColor = False
        '
        'btnRe_print_pallet_flag
        '
        Me.btnRe_print_pallet_flag.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRe_print_pallet_flag.AutoEllipsis = True
        Me.btnRe_print_pallet_flag.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRe_print_pallet_flag.Location = New System.Drawing.Point(12, 111)
        Me.btnRe_print_pallet_flag.Name = "btnRe_print_pallet_flag"
        Me.btnRe_print_pallet_flag.Size = New System.Drawing.Size(242, 31)
        Me.btnRe_print_pallet_flag.TabIndex = 197
        Me.btnRe_print_pallet_flag.Text = "Återutskrift pallflagga"
        Me.btnRe_print_pallet_flag.UseVisualStyleBackColor = True
        '
        'frmSF90
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 216)
        Me.Controls.Add(Me.btnRe_print_pallet_flag)
        Me.Controls.Add(Me.btnSF90_UP_flag)
        Me.Controls.Add(Me.btnSF90_test_blasting)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cbxSF90_printer_choice)
        Me.Controls.Add(Me.btnOrder_function)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(775, 255)
        Me.MinimumSize = New System.Drawing.Size(775, 255)
        Me.Name = "frmSF90"
        Me.Text = "frmSF90"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOrder_function As Button
    Friend WithEvents cbxSF90_printer_choice As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents btnSF90_test_blasting As Button
    Friend WithEvents btnSF90_UP_flag As Button
    Friend WithEvents btnRe_print_pallet_flag As Button
End Class
