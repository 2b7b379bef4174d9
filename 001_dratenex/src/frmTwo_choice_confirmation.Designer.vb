<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTwo_choice_confirmation
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTwo_choice_confirmation))
        Me.tblpTwo_choice = New System.Windows.Forms.TableLayoutPanel()
        Me.btnChoice_one = New System.Windows.Forms.Button()
        Me.btnChoice_two = New System.Windows.Forms.Button()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.tblpTwo_choice.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblpTwo_choice
        '
        Me.tblpTwo_choice.ColumnCount = 2
        Me.tblpTwo_choice.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTwo_choice.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTwo_choice.Controls.Add(Me.btnChoice_one, 0, 1)
        Me.tblpTwo_choice.Controls.Add(Me.btnChoice_two, 1, 1)
        Me.tblpTwo_choice.Controls.Add(Me.lblMessage, 0, 0)
        Me.tblpTwo_choice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpTwo_choice.Location = New System.Drawing.Point(0, 0)
        Me.tblpTwo_choice.Name = "tblpTwo_choice"
        Me.tblpTwo_choice.RowCount = 2
        Me.tblpTwo_choice.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTwo_choice.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblpTwo_choice.Size = New System.Drawing.Size(624, 361)
        Me.tblpTwo_choice.TabIndex = 0
        '
        'btnChoice_one
        '
        Me.btnChoice_one.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnChoice_one.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnChoice_one.Location = New System.Drawing.Point(3, 183)
        Me.btnChoice_one.Name = "btnChoice_one"
        Me.btnChoice_one.Size = New System.Drawing.Size(306, 175)
        Me.btnChoice_one.TabIndex = 0
        Me.btnChoice_one.Text = "Yes"
        Me.btnChoice_one.UseVisualStyleBackColor = True
        '
        'btnChoice_two
        '
        Me.btnChoice_two.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnChoice_two.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.btnChoice_two.Location = New System.Drawing.Point(315, 183)
        Me.btnChoice_two.Name = "btnChoice_two"
        Me.btnChoice_two.Size = New System.Drawing.Size(306, 175)
        Me.btnChoice_two.TabIndex = 1
        Me.btnChoice_two.Text = "No"
        Me.btnChoice_two.UseVisualStyleBackColor = True
        '
        'lblMessage
        '
        Me.tblpTwo_choice.SetColumnSpan(Me.lblMessage, 2)
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.lblMessage.Location = New System.Drawing.Point(3, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(618, 180)
        Me.lblMessage.TabIndex = 2
        Me.lblMessage.Text = "Message"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmTwo_choice_confirmation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 361)
        Me.Controls.Add(Me.tblpTwo_choice)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(640, 400)
        Me.MinimumSize = New System.Drawing.Size(640, 400)
        Me.Name = "frmTwo_choice_confirmation"
        Me.Text = "Title"
        Me.tblpTwo_choice.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblpTwo_choice As TableLayoutPanel
    Friend WithEvents btnChoice_one As Button
    Friend WithEvents btnChoice_two As Button
    Friend WithEvents lblMessage As Label
End Class
