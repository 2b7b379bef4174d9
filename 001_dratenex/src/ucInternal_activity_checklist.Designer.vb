<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternal_activity_checklist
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternal_activity_checklist))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.tbxDescription = New System.Windows.Forms.TextBox()
        Me.pnlPdf = New System.Windows.Forms.Panel()
        Me.lblPdf = New System.Windows.Forms.Label()
        Me.lblUpdate_pdf = New System.Windows.Forms.Label()
        Me.cbxUpdate_document = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(12, 89)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnCreate
        '
        Me.btnCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreate.Location = New System.Drawing.Point(437, 89)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 1
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = True
        Me.lblDescription.Location = New System.Drawing.Point(53, 9)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(63, 13)
        Me.lblDescription.TabIndex = 2
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbxDescription
        '
        Me.tbxDescription.Location = New System.Drawing.Point(128, 6)
        Me.tbxDescription.MaxLength = 50
        Me.tbxDescription.Name = "tbxDescription"
        Me.tbxDescription.Size = New System.Drawing.Size(384, 20)
        Me.tbxDescription.TabIndex = 3
        '
        'pnlPdf
        '
        Me.pnlPdf.Location = New System.Drawing.Point(128, 32)
        Me.pnlPdf.Name = "pnlPdf"
        Me.pnlPdf.Size = New System.Drawing.Size(384, 23)
        Me.pnlPdf.TabIndex = 4
        '
        'lblPdf
        '
        Me.lblPdf.Location = New System.Drawing.Point(53, 32)
        Me.lblPdf.Name = "lblPdf"
        Me.lblPdf.Size = New System.Drawing.Size(66, 23)
        Me.lblPdf.TabIndex = 5
        Me.lblPdf.Text = "PDF:"
        Me.lblPdf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUpdate_pdf
        '
        Me.lblUpdate_pdf.AutoSize = True
        Me.lblUpdate_pdf.Location = New System.Drawing.Point(6, 64)
        Me.lblUpdate_pdf.Name = "lblUpdate_pdf"
        Me.lblUpdate_pdf.Size = New System.Drawing.Size(110, 13)
        Me.lblUpdate_pdf.TabIndex = 6
        Me.lblUpdate_pdf.Text = "Uppdatera dokument:"
        '
        'cbxUpdate_document
        '
        Me.cbxUpdate_document.AutoSize = True
        Me.cbxUpdate_document.Checked = True
        Me.cbxUpdate_document.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbxUpdate_document.Location = New System.Drawing.Point(128, 63)
        Me.cbxUpdate_document.Name = "cbxUpdate_document"
        Me.cbxUpdate_document.Size = New System.Drawing.Size(15, 14)
        Me.cbxUpdate_document.TabIndex = 7
        Me.cbxUpdate_document.UseVisualStyleBackColor = True
        '
        'ucInternal_activity_checklist
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 124)
        Me.Controls.Add(Me.cbxUpdate_document)
        Me.Controls.Add(Me.lblUpdate_pdf)
        Me.Controls.Add(Me.lblPdf)
        Me.Controls.Add(Me.pnlPdf)
        Me.Controls.Add(Me.tbxDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(540, 137)
        Me.Name = "ucInternal_activity_checklist"
        Me.Text = "Internal activity checklist"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnCreate As Button
    Friend WithEvents lblDescription As Label
    Friend WithEvents tbxDescription As TextBox
    Friend WithEvents pnlPdf As Panel
    Friend WithEvents lblPdf As Label
    Friend WithEvents lblUpdate_pdf As Label
    Friend WithEvents cbxUpdate_document As CheckBox
End Class
