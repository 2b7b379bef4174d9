<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucERP_transfer_retry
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
        Me.tlpMain_layout = New System.Windows.Forms.TableLayoutPanel()
        Me.btnChange_status = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.gcRetry_grid = New DevExpress.XtraGrid.GridControl()
        Me.gvGridview1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ceShowAll = New DevExpress.XtraEditors.CheckEdit()
        Me.tlpMain_layout.SuspendLayout()
        CType(Me.gcRetry_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGridview1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceShowAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpMain_layout
        '
        Me.tlpMain_layout.ColumnCount = 5
        Me.tlpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.tlpMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.tlpMain_layout.Controls.Add(Me.btnChange_status, 4, 1)
        Me.tlpMain_layout.Controls.Add(Me.btnCancel, 3, 1)
        Me.tlpMain_layout.Controls.Add(Me.btnRefresh, 0, 1)
        Me.tlpMain_layout.Controls.Add(Me.gcRetry_grid, 0, 0)
        Me.tlpMain_layout.Controls.Add(Me.ceShowAll, 2, 1)
        Me.tlpMain_layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpMain_layout.Location = New System.Drawing.Point(0, 0)
        Me.tlpMain_layout.Name = "tlpMain_layout"
        Me.tlpMain_layout.RowCount = 2
        Me.tlpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpMain_layout.Size = New System.Drawing.Size(695, 602)
        Me.tlpMain_layout.TabIndex = 0
        '
        'btnChange_status
        '
        Me.btnChange_status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnChange_status.Location = New System.Drawing.Point(448, 575)
        Me.btnChange_status.Name = "btnChange_status"
        Me.btnChange_status.Size = New System.Drawing.Size(244, 24)
        Me.btnChange_status.TabIndex = 0
        Me.btnChange_status.Text = "Change status"
        '
        'btnCancel
        '
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancel.Location = New System.Drawing.Point(298, 575)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(144, 24)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "makulera"
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(3, 575)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(144, 24)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "Refresh"
        '
        'gcRetry_grid
        '
        Me.tlpMain_layout.SetColumnSpan(Me.gcRetry_grid, 5)
        Me.gcRetry_grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRetry_grid.Location = New System.Drawing.Point(3, 3)
        Me.gcRetry_grid.MainView = Me.gvGridview1
        Me.gcRetry_grid.Name = "gcRetry_grid"
        Me.gcRetry_grid.Size = New System.Drawing.Size(689, 566)
        Me.gcRetry_grid.TabIndex = 3
        Me.gcRetry_grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGridview1})
        '
        'gvGridview1
        '
        Me.gvGridview1.GridControl = Me.gcRetry_grid
        Me.gvGridview1.Name = "gvGridview1"
        Me.gvGridview1.OptionsBehavior.Editable = False
        Me.gvGridview1.OptionsSelection.MultiSelect = True
        '
        'ceShowAll
        '
        Me.ceShowAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ceShowAll.Location = New System.Drawing.Point(148, 575)
        Me.ceShowAll.Name = "ceShowAll"
        Me.ceShowAll.Properties.Caption = "show all"
        Me.ceShowAll.Size = New System.Drawing.Size(144, 24)
        Me.ceShowAll.TabIndex = 4
        '
        'ucERP_transfer_retry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpMain_layout)
        Me.Name = "ucERP_transfer_retry"
        Me.Size = New System.Drawing.Size(695, 602)
        Me.tlpMain_layout.ResumeLayout(False)
        CType(Me.gcRetry_grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGridview1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceShowAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpMain_layout As TableLayoutPanel
    Friend WithEvents btnChange_status As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcRetry_grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGridview1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ceShowAll As DevExpress.XtraEditors.CheckEdit
End Class
