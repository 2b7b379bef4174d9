<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStartBundle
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
        Me.bgwLoadBundles = New System.ComponentModel.BackgroundWorker()
        Me.gcBundles = New DevExpress.XtraGrid.GridControl()
        Me.gvBundles = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.gcBundles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvBundles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcBundles
        '
        Me.gcBundles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBundles.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gcBundles.Location = New System.Drawing.Point(0, 0)
        Me.gcBundles.MainView = Me.gvBundles
        Me.gcBundles.Name = "gcBundles"
        Me.gcBundles.Size = New System.Drawing.Size(395, 235)
        Me.gcBundles.TabIndex = 2
        Me.gcBundles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvBundles})
        '
        'gvBundles
        '
        Me.gvBundles.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvBundles.Appearance.Row.Options.UseFont = True
        Me.gvBundles.GridControl = Me.gcBundles
        Me.gvBundles.Name = "gvBundles"
        Me.gvBundles.OptionsBehavior.Editable = False
        Me.gvBundles.OptionsLayout.StoreAllOptions = True
        Me.gvBundles.OptionsLayout.StoreAppearance = True
        Me.gvBundles.OptionsLayout.StoreFormatRules = True
        Me.gvBundles.OptionsView.ShowGroupPanel = False
        '
        'ucStartBundle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gcBundles)
        Me.Name = "ucStartBundle"
        Me.Size = New System.Drawing.Size(395, 235)
        CType(Me.gcBundles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvBundles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bgwLoadBundles As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcBundles As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvBundles As DevExpress.XtraGrid.Views.Grid.GridView
End Class
