<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReport_list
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
        Me.gcGrid_control = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid_view = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRefresh = New System.Windows.Forms.Button()
        CType(Me.gcGrid_control, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcGrid_control
        '
        Me.gcGrid_control.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcGrid_control.Cursor = System.Windows.Forms.Cursors.Default
        Me.gcGrid_control.Location = New System.Drawing.Point(0, 0)
        Me.gcGrid_control.MainView = Me.gvGrid_view
        Me.gcGrid_control.Name = "gcGrid_control"
        Me.gcGrid_control.Size = New System.Drawing.Size(483, 482)
        Me.gcGrid_control.TabIndex = 0
        Me.gcGrid_control.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid_view})
        '
        'gvGrid_view
        '
        Me.gvGrid_view.Appearance.OddRow.BackColor = System.Drawing.Color.LightGray
        Me.gvGrid_view.Appearance.OddRow.Options.UseBackColor = True
        Me.gvGrid_view.GridControl = Me.gcGrid_control
        Me.gvGrid_view.Name = "gvGrid_view"
        Me.gvGrid_view.OptionsBehavior.Editable = False
        Me.gvGrid_view.OptionsView.EnableAppearanceOddRow = True
        Me.gvGrid_view.OptionsView.ShowGroupPanel = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Image = My.Resources.Resources.refresh
        Me.btnRefresh.Location = New System.Drawing.Point(446, 488)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(34, 34)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'ucReport_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.gcGrid_control)
        Me.Name = "ucReport_list"
        Me.Size = New System.Drawing.Size(483, 525)
        CType(Me.gcGrid_control, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid_view, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcGrid_control As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid_view As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRefresh As Button
End Class
