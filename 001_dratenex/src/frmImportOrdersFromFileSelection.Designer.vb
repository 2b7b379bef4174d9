<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImportOrdersFromFileSelection
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnSelectFile = New System.Windows.Forms.Button()
        Me.btnUploadSelectedFile = New System.Windows.Forms.Button()
        Me.txtFileName = New DevExpress.XtraEditors.TextEdit()
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me.components)
        CType(Me.txtFileName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSelectFile
        '
        Me.btnSelectFile.Location = New System.Drawing.Point(211, 7)
        Me.btnSelectFile.Name = "btnSelectFile"
        Me.btnSelectFile.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectFile.TabIndex = 1
        Me.btnSelectFile.Text = "select file"
        Me.btnSelectFile.UseVisualStyleBackColor = True
        '
        'btnUploadSelectedFile
        '
        Me.btnUploadSelectedFile.Location = New System.Drawing.Point(137, 36)
        Me.btnUploadSelectedFile.Name = "btnUploadSelectedFile"
        Me.btnUploadSelectedFile.Size = New System.Drawing.Size(149, 23)
        Me.btnUploadSelectedFile.TabIndex = 2
        Me.btnUploadSelectedFile.Text = "upload selected file"
        Me.btnUploadSelectedFile.UseVisualStyleBackColor = True
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(12, 9)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(193, 20)
        Me.txtFileName.TabIndex = 0
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = "XtraOpenFileDialog1"
        '
        'frmImportOrdersFromFileSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(298, 74)
        Me.Controls.Add(Me.btnUploadSelectedFile)
        Me.Controls.Add(Me.btnSelectFile)
        Me.Controls.Add(Me.txtFileName)
        Me.IconOptions.Image = My.Resources.Resources.fensavo_icon
        Me.Name = "frmImportOrdersFromFileSelection"
        Me.Text = "frmImportOrdersFromFileSelection"
        CType(Me.txtFileName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtFileName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelectFile As Button
    Friend WithEvents btnUploadSelectedFile As Button
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
End Class
