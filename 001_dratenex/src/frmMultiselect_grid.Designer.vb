<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMultiselect_grid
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
        Me.gcGrid = New DevExpress.XtraGrid.GridControl()
        Me.gvGrid = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnChoose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.bgwLoad_data = New System.ComponentModel.BackgroundWorker()
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcGrid
        '
        Me.gcGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcGrid.Location = New System.Drawing.Point(0, 0)
        Me.gcGrid.MainView = Me.gvGrid
        Me.gcGrid.Name = "gcGrid"
        Me.gcGrid.Size = New System.Drawing.Size(620, 371)
        Me.gcGrid.TabIndex = 0
        Me.gcGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvGrid})
        '
        'gvGrid
        '
        Me.gvGrid.GridControl = Me.gcGrid
        Me.gvGrid.Name = "gvGrid"
        Me.gvGrid.OptionsSelection.MultiSelect = True
        Me.gvGrid.OptionsView.ShowGroupPanel = False
        '
        'btnChoose
        '
        Me.btnChoose.Location = New System.Drawing.Point(533, 377)
        Me.btnChoose.Name = "btnChoose"
        Me.btnChoose.Size = New System.Drawing.Size(75, 23)
        Me.btnChoose.TabIndex = 1
        Me.btnChoose.Text = "Choose"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(452, 377)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'bgwLoad_data
        '
        '
        'frmMultiselect_grid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 412)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnChoose)
        Me.Controls.Add(Me.gcGrid)
        Me.Name = "frmMultiselect_grid"
        Me.Text = "frmMultiselect_grid"
        CType(Me.gcGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gcGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnChoose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bgwLoad_data As System.ComponentModel.BackgroundWorker
End Class
