<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOverview_settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOverview_settings))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave_settings = New System.Windows.Forms.Button()
        Me.lblFont_size = New System.Windows.Forms.Label()
        Me.tbxFont_size = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(143, 35)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave_settings
        '
        Me.btnSave_settings.Location = New System.Drawing.Point(12, 35)
        Me.btnSave_settings.Name = "btnSave_settings"
        Me.btnSave_settings.Size = New System.Drawing.Size(75, 23)
        Me.btnSave_settings.TabIndex = 1
        Me.btnSave_settings.Text = "Save"
        Me.btnSave_settings.UseVisualStyleBackColor = True
        '
        'lblFont_size
        '
        Me.lblFont_size.AutoSize = True
        Me.lblFont_size.Location = New System.Drawing.Point(12, 12)
        Me.lblFont_size.Name = "lblFont_size"
        Me.lblFont_size.Size = New System.Drawing.Size(70, 13)
        Me.lblFont_size.TabIndex = 2
        Me.lblFont_size.Text = "Font size      :"
        '
        'tbxFont_size
        '
        Me.tbxFont_size.Location = New System.Drawing.Point(88, 9)
        Me.tbxFont_size.Name = "tbxFont_size"
        Me.tbxFont_size.Size = New System.Drawing.Size(130, 20)
        Me.tbxFont_size.TabIndex = 3
        '
        'frmOverview_settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(230, 66)
        Me.Controls.Add(Me.tbxFont_size)
        Me.Controls.Add(Me.lblFont_size)
        Me.Controls.Add(Me.btnSave_settings)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOverview_settings"
        Me.Text = "Overview settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnCancel As Button
    Friend WithEvents btnSave_settings As Button
    Friend WithEvents lblFont_size As Label
    Friend WithEvents tbxFont_size As TextBox
End Class
