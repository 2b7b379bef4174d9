<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMachine_notes_eTouch
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim WindowsUIButtonImageOptions1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions = New DevExpress.XtraBars.Docking2010.WindowsUIButtonImageOptions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMachine_notes_eTouch))
        Me.bgwLoad_machine_note = New System.ComponentModel.BackgroundWorker()
        Me.wuibpButtons = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.meText = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.meText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wuibpButtons
        '
        Me.wuibpButtons.AllowGlyphSkinning = False
        WindowsUIButtonImageOptions1.Image = CType(resources.GetObject("WindowsUIButtonImageOptions1.Image"), System.Drawing.Image)
        Me.wuibpButtons.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("btnClose", True, WindowsUIButtonImageOptions1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", -1, True, Nothing, True, False, True, "close", -1, False)})
        Me.wuibpButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.wuibpButtons.Location = New System.Drawing.Point(0, 322)
        Me.wuibpButtons.Name = "wuibpButtons"
        Me.wuibpButtons.Size = New System.Drawing.Size(810, 73)
        Me.wuibpButtons.TabIndex = 0
        Me.wuibpButtons.Text = "WindowsUIButtonPanel1"
        Me.wuibpButtons.UseButtonBackgroundImages = False
        '
        'meText
        '
        Me.meText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.meText.Location = New System.Drawing.Point(0, 0)
        Me.meText.Name = "meText"
        Me.meText.Size = New System.Drawing.Size(810, 322)
        Me.meText.TabIndex = 1
        '
        'frmMachine_notes_eTouch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 395)
        Me.Controls.Add(Me.meText)
        Me.Controls.Add(Me.wuibpButtons)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMachine_notes_eTouch"
        Me.Text = "frmMachine_notes_eTouch"
        CType(Me.meText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bgwLoad_machine_note As System.ComponentModel.BackgroundWorker
    Friend WithEvents wuibpButtons As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents meText As DevExpress.XtraEditors.MemoEdit
End Class
