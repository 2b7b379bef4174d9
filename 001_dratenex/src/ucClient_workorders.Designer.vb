<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucClient_workorders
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
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.gcOrders = New DevExpress.XtraGrid.GridControl()
        Me.gvOrders = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.bgwLoad_orders = New System.ComponentModel.BackgroundWorker()
        Me.gpbMain.SuspendLayout()
        CType(Me.gcOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.gpbMain.Controls.Add(Me.gcOrders)
        Me.gpbMain.Controls.Add(Me.lblHeader)
        Me.gpbMain.Location = New System.Drawing.Point(0, 0)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(814, 150)
        Me.gpbMain.TabIndex = 0
        Me.gpbMain.TabStop = False
        '
        'gcOrders
        '
        Me.gcOrders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcOrders.Location = New System.Drawing.Point(6, 45)
        Me.gcOrders.MainView = Me.gvOrders
        Me.gcOrders.Name = "gcOrders"
        Me.gcOrders.Size = New System.Drawing.Size(805, 99)
        Me.gcOrders.TabIndex = 1
        Me.gcOrders.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvOrders})
        '
        'gvOrders
        '
        Me.gvOrders.GridControl = Me.gcOrders
        Me.gvOrders.Name = "gvOrders"
        Me.gvOrders.OptionsBehavior.Editable = False
        Me.gvOrders.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.gvOrders.OptionsView.ShowAutoFilterRow = True
        Me.gvOrders.OptionsView.ShowGroupPanel = False
        Me.gvOrders.OptionsView.ShowIndicator = False
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeader.Location = New System.Drawing.Point(8, 17)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(796, 25)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Planned workorders"
        '
        'bgwLoad_orders
        '
        '
        'ucClient_workorders
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbMain)
        Me.Name = "ucClient_workorders"
        Me.Size = New System.Drawing.Size(814, 150)
        Me.gpbMain.ResumeLayout(False)
        CType(Me.gcOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpbMain As System.Windows.Forms.GroupBox
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents gcOrders As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvOrders As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_orders As System.ComponentModel.BackgroundWorker

End Class
