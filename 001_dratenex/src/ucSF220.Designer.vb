<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucSF220
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.gpbMain = New System.Windows.Forms.GroupBox()
        Me.gcWarehouses = New DevExpress.XtraGrid.GridControl()
        Me.gvWarehouses = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.gpbMain.SuspendLayout()
        CType(Me.gcWarehouses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWarehouses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbMain
        '
        Me.gpbMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbMain.Controls.Add(Me.gcWarehouses)
        Me.gpbMain.Location = New System.Drawing.Point(3, 3)
        Me.gpbMain.Name = "gpbMain"
        Me.gpbMain.Size = New System.Drawing.Size(812, 456)
        Me.gpbMain.TabIndex = 0
        Me.gpbMain.TabStop = False
        '
        'gcWarehouses
        '
        Me.gcWarehouses.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWarehouses.Location = New System.Drawing.Point(3, 16)
        Me.gcWarehouses.MainView = Me.gvWarehouses
        Me.gcWarehouses.Name = "gcWarehouses"
        Me.gcWarehouses.Size = New System.Drawing.Size(806, 437)
        Me.gcWarehouses.TabIndex = 0
        Me.gcWarehouses.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWarehouses})
        '
        'gvWarehouses
        '
        Me.gvWarehouses.GridControl = Me.gcWarehouses
        Me.gvWarehouses.Name = "gvWarehouses"
        Me.gvWarehouses.OptionsLayout.StoreAllOptions = True
        Me.gvWarehouses.OptionsLayout.StoreAppearance = True
        Me.gvWarehouses.OptionsLayout.StoreFormatRules = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(713, 465)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 33)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'ucSF220
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gpbMain)
        Me.Name = "ucSF220"
        Me.Size = New System.Drawing.Size(818, 501)
        Me.gpbMain.ResumeLayout(False)
        CType(Me.gcWarehouses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWarehouses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbMain As Windows.Forms.GroupBox
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcWarehouses As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvWarehouses As DevExpress.XtraGrid.Views.Grid.GridView
End Class
