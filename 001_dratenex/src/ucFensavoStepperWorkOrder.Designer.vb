<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFensavoStepperWorkOrder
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
        Me.gcWorkOrder = New DevExpress.XtraGrid.GridControl()
        Me.gvWorkOrder = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcWorkOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWorkOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcWorkOrder
        '
        Me.gcWorkOrder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWorkOrder.Location = New System.Drawing.Point(0, 0)
        Me.gcWorkOrder.MainView = Me.gvWorkOrder
        Me.gcWorkOrder.Name = "gcWorkOrder"
        Me.gcWorkOrder.Size = New System.Drawing.Size(434, 305)
        Me.gcWorkOrder.TabIndex = 0
        Me.gcWorkOrder.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWorkOrder})
        '
        'gvWorkOrder
        '
        Me.gvWorkOrder.GridControl = Me.gcWorkOrder
        Me.gvWorkOrder.Name = "gvWorkOrder"
        Me.gvWorkOrder.OptionsBehavior.Editable = False
        Me.gvWorkOrder.OptionsLayout.StoreAllOptions = True
        Me.gvWorkOrder.OptionsLayout.StoreAppearance = True
        Me.gvWorkOrder.OptionsLayout.StoreFormatRules = True
        Me.gvWorkOrder.OptionsView.ShowGroupPanel = False
        '
        'ucFensavoStepperWorkOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcWorkOrder)
        Me.Name = "ucFensavoStepperWorkOrder"
        Me.Size = New System.Drawing.Size(434, 305)
        CType(Me.gcWorkOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWorkOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcWorkOrder As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvWorkOrder As DevExpress.XtraGrid.Views.Grid.GridView
End Class
