<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSF183_tool_structure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSF183_tool_structure))
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.gcTool_structure_panel = New DevExpress.XtraEditors.GroupControl()
        Me.gcTool_structure = New DevExpress.XtraGrid.GridControl()
        Me.gvTool_structure = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_tool_structure = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcTool_structure_panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcTool_structure_panel.SuspendLayout()
        CType(Me.gcTool_structure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvTool_structure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.Location = New System.Drawing.Point(692, 375)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(127, 43)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Location = New System.Drawing.Point(12, 375)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(127, 43)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'gcTool_structure_panel
        '
        Me.gcTool_structure_panel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcTool_structure_panel.AppearanceCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gcTool_structure_panel.AppearanceCaption.Options.UseFont = True
        Me.gcTool_structure_panel.Controls.Add(Me.gcTool_structure)
        Me.gcTool_structure_panel.Location = New System.Drawing.Point(12, 12)
        Me.gcTool_structure_panel.Name = "gcTool_structure_panel"
        Me.gcTool_structure_panel.Size = New System.Drawing.Size(807, 357)
        Me.gcTool_structure_panel.TabIndex = 4
        Me.gcTool_structure_panel.Text = "Tool structure"
        '
        'gcTool_structure
        '
        Me.gcTool_structure.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTool_structure.Location = New System.Drawing.Point(2, 27)
        Me.gcTool_structure.MainView = Me.gvTool_structure
        Me.gcTool_structure.Name = "gcTool_structure"
        Me.gcTool_structure.Size = New System.Drawing.Size(803, 328)
        Me.gcTool_structure.TabIndex = 0
        Me.gcTool_structure.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvTool_structure})
        '
        'gvTool_structure
        '
        Me.gvTool_structure.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvTool_structure.Appearance.OddRow.Options.UseBackColor = True
        Me.gvTool_structure.Appearance.Row.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold)
        Me.gvTool_structure.Appearance.Row.Options.UseFont = True
        Me.gvTool_structure.GridControl = Me.gcTool_structure
        Me.gvTool_structure.Name = "gvTool_structure"
        Me.gvTool_structure.OptionsBehavior.Editable = False
        Me.gvTool_structure.OptionsView.EnableAppearanceOddRow = True
        Me.gvTool_structure.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_tool_structure
        '
        '
        'frmSF183_tool_structure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 430)
        Me.Controls.Add(Me.gcTool_structure_panel)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSF183_tool_structure"
        Me.Text = "frmSF183_tool_structure"
        CType(Me.gcTool_structure_panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcTool_structure_panel.ResumeLayout(False)
        CType(Me.gcTool_structure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvTool_structure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcTool_structure_panel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gcTool_structure As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvTool_structure As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_tool_structure As System.ComponentModel.BackgroundWorker
End Class
