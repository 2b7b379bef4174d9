<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucERP_delete_planned_order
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
        Me.components = New System.ComponentModel.Container()
        Me.ssMgr = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(dratenex.WaitForm1), True, True, GetType(System.Windows.Forms.UserControl))
        Me.tlpERP_delete_planned_orders = New System.Windows.Forms.TableLayoutPanel()
        Me.gcERP_delete_planned_orders = New DevExpress.XtraGrid.GridControl()
        Me.gvDelete_OPWO = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReload = New DevExpress.XtraEditors.SimpleButton()
        Me.tmrWait_form = New System.Windows.Forms.Timer(Me.components)
        Me.tlpERP_delete_planned_orders.SuspendLayout()
        CType(Me.gcERP_delete_planned_orders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvDelete_OPWO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ssMgr
        '
        Me.ssMgr.ClosingDelay = 500
        '
        'tlpERP_delete_planned_orders
        '
        Me.tlpERP_delete_planned_orders.ColumnCount = 4
        Me.tlpERP_delete_planned_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpERP_delete_planned_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpERP_delete_planned_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpERP_delete_planned_orders.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlpERP_delete_planned_orders.Controls.Add(Me.gcERP_delete_planned_orders, 0, 0)
        Me.tlpERP_delete_planned_orders.Controls.Add(Me.btnDelete, 3, 1)
        Me.tlpERP_delete_planned_orders.Controls.Add(Me.btnReload, 0, 1)
        Me.tlpERP_delete_planned_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpERP_delete_planned_orders.Location = New System.Drawing.Point(0, 0)
        Me.tlpERP_delete_planned_orders.Name = "tlpERP_delete_planned_orders"
        Me.tlpERP_delete_planned_orders.RowCount = 2
        Me.tlpERP_delete_planned_orders.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpERP_delete_planned_orders.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.tlpERP_delete_planned_orders.Size = New System.Drawing.Size(695, 602)
        Me.tlpERP_delete_planned_orders.TabIndex = 0
        '
        'gcERP_delete_planned_orders
        '
        Me.tlpERP_delete_planned_orders.SetColumnSpan(Me.gcERP_delete_planned_orders, 4)
        Me.gcERP_delete_planned_orders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcERP_delete_planned_orders.Location = New System.Drawing.Point(3, 3)
        Me.gcERP_delete_planned_orders.MainView = Me.gvDelete_OPWO
        Me.gcERP_delete_planned_orders.Name = "gcERP_delete_planned_orders"
        Me.gcERP_delete_planned_orders.Size = New System.Drawing.Size(689, 566)
        Me.gcERP_delete_planned_orders.TabIndex = 0
        Me.gcERP_delete_planned_orders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvDelete_OPWO})
        '
        'gvDelete_OPWO
        '
        Me.gvDelete_OPWO.GridControl = Me.gcERP_delete_planned_orders
        Me.gvDelete_OPWO.Name = "gvDelete_OPWO"
        Me.gvDelete_OPWO.OptionsBehavior.Editable = False
        Me.gvDelete_OPWO.OptionsSelection.MultiSelect = True
        Me.gvDelete_OPWO.OptionsView.EnableAppearanceOddRow = True
        '
        'btnDelete
        '
        Me.btnDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelete.Location = New System.Drawing.Point(597, 575)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(95, 24)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "Delete"
        '
        'btnReload
        '
        Me.btnReload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReload.Location = New System.Drawing.Point(3, 575)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(94, 24)
        Me.btnReload.TabIndex = 2
        Me.btnReload.Text = "Reload"
        '
        'tmrWait_form
        '
        Me.tmrWait_form.Interval = 300
        '
        'ucERP_delete_planned_order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpERP_delete_planned_orders)
        Me.Name = "ucERP_delete_planned_order"
        Me.Size = New System.Drawing.Size(695, 602)
        Me.tlpERP_delete_planned_orders.ResumeLayout(False)
        CType(Me.gcERP_delete_planned_orders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvDelete_OPWO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpERP_delete_planned_orders As TableLayoutPanel
    Friend WithEvents gcERP_delete_planned_orders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvDelete_OPWO As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tmrWait_form As Timer
    Friend WithEvents ssMgr As DevExpress.XtraSplashScreen.SplashScreenManager
End Class
