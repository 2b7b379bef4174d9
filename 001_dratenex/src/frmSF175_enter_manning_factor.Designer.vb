<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF175_enter_manning_factor
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF175_enter_manning_factor))
        Me.gcSF175_manning_factor = New DevExpress.XtraEditors.GroupControl()
        Me.txtManning_runtime = New DevExpress.XtraEditors.TextEdit()
        Me.txtManning_setup = New DevExpress.XtraEditors.TextEdit()
        Me.lblManning_runtime = New DevExpress.XtraEditors.LabelControl()
        Me.lblManning_setup = New DevExpress.XtraEditors.LabelControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAbort = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.gcSF175_manning_factor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcSF175_manning_factor.SuspendLayout()
        CType(Me.txtManning_runtime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManning_setup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcSF175_manning_factor
        '
        Me.gcSF175_manning_factor.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gcSF175_manning_factor.AppearanceCaption.Options.UseFont = True
        Me.gcSF175_manning_factor.Controls.Add(Me.txtManning_runtime)
        Me.gcSF175_manning_factor.Controls.Add(Me.txtManning_setup)
        Me.gcSF175_manning_factor.Controls.Add(Me.lblManning_runtime)
        Me.gcSF175_manning_factor.Controls.Add(Me.lblManning_setup)
        Me.gcSF175_manning_factor.Location = New System.Drawing.Point(12, 12)
        Me.gcSF175_manning_factor.Name = "gcSF175_manning_factor"
        Me.gcSF175_manning_factor.Size = New System.Drawing.Size(620, 144)
        Me.gcSF175_manning_factor.TabIndex = 0
        Me.gcSF175_manning_factor.Text = "Enter manningfactor"
        '
        'txtManning_runtime
        '
        Me.txtManning_runtime.Location = New System.Drawing.Point(363, 89)
        Me.txtManning_runtime.Name = "txtManning_runtime"
        Me.txtManning_runtime.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManning_runtime.Properties.Appearance.Options.UseFont = True
        Me.txtManning_runtime.Size = New System.Drawing.Size(230, 40)
        Me.txtManning_runtime.TabIndex = 3
        '
        'txtManning_setup
        '
        Me.txtManning_setup.Location = New System.Drawing.Point(363, 35)
        Me.txtManning_setup.Name = "txtManning_setup"
        Me.txtManning_setup.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManning_setup.Properties.Appearance.Options.UseFont = True
        Me.txtManning_setup.Size = New System.Drawing.Size(230, 40)
        Me.txtManning_setup.TabIndex = 2
        '
        'lblManning_runtime
        '
        Me.lblManning_runtime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblManning_runtime.Appearance.Options.UseFont = True
        Me.lblManning_runtime.Location = New System.Drawing.Point(5, 92)
        Me.lblManning_runtime.Name = "lblManning_runtime"
        Me.lblManning_runtime.Size = New System.Drawing.Size(320, 33)
        Me.lblManning_runtime.TabIndex = 1
        Me.lblManning_runtime.Text = "Manningfactor, runtime"
        '
        'lblManning_setup
        '
        Me.lblManning_setup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblManning_setup.Appearance.Options.UseFont = True
        Me.lblManning_setup.Location = New System.Drawing.Point(5, 38)
        Me.lblManning_setup.Name = "lblManning_setup"
        Me.lblManning_setup.Size = New System.Drawing.Size(291, 33)
        Me.lblManning_setup.TabIndex = 0
        Me.lblManning_setup.Text = "Manningfactor, setup"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(506, 162)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(127, 43)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "Save"
        '
        'btnAbort
        '
        Me.btnAbort.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnAbort.Appearance.Options.UseFont = True
        Me.btnAbort.Location = New System.Drawing.Point(291, 162)
        Me.btnAbort.Name = "btnAbort"
        Me.btnAbort.Size = New System.Drawing.Size(127, 43)
        Me.btnAbort.TabIndex = 2
        Me.btnAbort.Text = "Cancel"
        '
        'frmSF175_enter_manning_factor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 214)
        Me.Controls.Add(Me.btnAbort)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gcSF175_manning_factor)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSF175_enter_manning_factor.IconOptions.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(646, 246)
        Me.MinimumSize = New System.Drawing.Size(646, 246)
        Me.Name = "frmSF175_enter_manning_factor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSF175_enter_manning_factor"
        CType(Me.gcSF175_manning_factor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcSF175_manning_factor.ResumeLayout(False)
        Me.gcSF175_manning_factor.PerformLayout()
        CType(Me.txtManning_runtime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManning_setup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcSF175_manning_factor As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbort As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtManning_runtime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtManning_setup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblManning_runtime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblManning_setup As DevExpress.XtraEditors.LabelControl
End Class
