<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartsTable
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.gvGrid_view = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcGrid_control = New DevExpress.XtraGrid.GridControl()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcGrid_control, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gvGrid_view
        '
        Me.gvGrid_view.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.gvGrid_view.Appearance.HeaderPanel.Options.UseFont = True
        Me.gvGrid_view.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.gvGrid_view.Appearance.Row.Options.UseFont = True
        Me.gvGrid_view.GridControl = Me.gcGrid_control
        Me.gvGrid_view.Name = "gvGrid_view"
        Me.gvGrid_view.OptionsBehavior.AutoExpandAllGroups = True
        Me.gvGrid_view.OptionsBehavior.Editable = False
        Me.gvGrid_view.OptionsLayout.Columns.StoreAllOptions = True
        Me.gvGrid_view.OptionsLayout.Columns.StoreAppearance = True
        Me.gvGrid_view.OptionsLayout.StoreAllOptions = True
        Me.gvGrid_view.OptionsLayout.StoreAppearance = True
        Me.gvGrid_view.OptionsMenu.ShowGroupSummaryEditorItem = True
        Me.gvGrid_view.OptionsView.ColumnAutoWidth = False
        Me.gvGrid_view.OptionsView.GroupFooterShowMode = DevExpress.XtraGrid.Views.Grid.GroupFooterShowMode.VisibleAlways
        Me.gvGrid_view.OptionsView.ShowFooter = True
        Me.gvGrid_view.OptionsView.ShowGroupPanel = False
        '
        'gcGrid_control
        '
        Me.gcGrid_control.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcGrid_control.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcGrid_control.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.gcGrid_control.Location = New System.Drawing.Point(0, 0)
        Me.gcGrid_control.MainView = Me.gvGrid_view
        Me.gcGrid_control.Name = "gcGrid_control"
        Me.gcGrid_control.Size = New System.Drawing.Size(800, 600)
        Me.gcGrid_control.TabIndex = 5
        Me.gcGrid_control.ToolTipController = Me.ToolTipController1
        Me.gcGrid_control.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid_view})
        '
        'ToolTipController1
        '
        '
        'ucOverviewTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcGrid_control)
        Me.Name = "ucOverviewTable"
        Me.Size = New System.Drawing.Size(800, 600)
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcGrid_control, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gvGrid_view As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcGrid_control As DevExpress.XtraGrid.GridControl
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
End Class
