<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSF302
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.gvStart_wo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcStart_wo_by_list = New DevExpress.XtraGrid.GridControl()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        CType(Me.gvStart_wo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcStart_wo_by_list, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvStart_wo
        '
        Me.gvStart_wo.GridControl = Me.gcStart_wo_by_list
        Me.gvStart_wo.Name = "gvStart_wo"
        Me.gvStart_wo.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvStart_wo.OptionsLayout.Columns.StoreAppearance = True
        Me.gvStart_wo.OptionsLayout.StoreAllOptions = True
        Me.gvStart_wo.OptionsLayout.StoreAppearance = True
        Me.gvStart_wo.OptionsLayout.StoreFormatRules = True
        Me.gvStart_wo.OptionsMenu.ShowConditionalFormattingItem = True
        Me.gvStart_wo.OptionsSelection.MultiSelect = True
        Me.gvStart_wo.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        '
        'gcStart_wo_by_list
        '
        Me.gcStart_wo_by_list.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcStart_wo_by_list.Location = New System.Drawing.Point(0, 0)
        Me.gcStart_wo_by_list.MainView = Me.gvStart_wo
        Me.gcStart_wo_by_list.Name = "gcStart_wo_by_list"
        Me.gcStart_wo_by_list.Size = New System.Drawing.Size(482, 251)
        Me.gcStart_wo_by_list.TabIndex = 0
        Me.gcStart_wo_by_list.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvStart_wo})
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStatus.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblStatus.Appearance.Options.UseFont = True
        Me.lblStatus.Appearance.Options.UseTextOptions = True
        Me.lblStatus.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblStatus.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblStatus.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblStatus.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblStatus.Location = New System.Drawing.Point(0, 248)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(482, 27)
        Me.lblStatus.TabIndex = 1
        '
        'ucSF302
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.gcStart_wo_by_list)
        Me.Name = "ucSF302"
        Me.Size = New System.Drawing.Size(485, 278)
        CType(Me.gvStart_wo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcStart_wo_by_list, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gvStart_wo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcStart_wo_by_list As DevExpress.XtraGrid.GridControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
End Class
