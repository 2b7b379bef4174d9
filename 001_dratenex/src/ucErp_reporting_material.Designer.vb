<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucErp_reporting_material
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla all'interno dell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tblpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.btnRetry = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.gcMaterials = New DevExpress.XtraGrid.GridControl()
        Me.gvMaterials = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.bgwLoad_material = New System.ComponentModel.BackgroundWorker()
        Me.tblpMain.SuspendLayout()
        CType(Me.gcMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMaterials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblpMain
        '
        Me.tblpMain.ColumnCount = 4
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100!))
        Me.tblpMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100!))
        Me.tblpMain.Controls.Add(Me.btnRetry, 3, 1)
        Me.tblpMain.Controls.Add(Me.btnRemove, 2, 1)
        Me.tblpMain.Controls.Add(Me.btnRefresh, 0, 1)
        Me.tblpMain.Controls.Add(Me.gcMaterials, 0, 0)
        Me.tblpMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblpMain.Location = New System.Drawing.Point(0, 0)
        Me.tblpMain.Name = "tblpMain"
        Me.tblpMain.RowCount = 2
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100!))
        Me.tblpMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30!))
        Me.tblpMain.Size = New System.Drawing.Size(894, 664)
        Me.tblpMain.TabIndex = 1
        '
        'btnRetry
        '
        Me.btnRetry.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRetry.Location = New System.Drawing.Point(797, 637)
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.Size = New System.Drawing.Size(94, 24)
        Me.btnRetry.TabIndex = 0
        Me.btnRetry.Text = "Retry"
        '
        'btnRemove
        '
        Me.btnRemove.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRemove.Location = New System.Drawing.Point(697, 637)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(94, 24)
        Me.btnRemove.TabIndex = 1
        Me.btnRemove.Text = "Remove"
        '
        'btnRefresh
        '
        Me.btnRefresh.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRefresh.Location = New System.Drawing.Point(3, 637)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(94, 24)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "Refresh"
        '
        'gcMaterials
        '
        Me.tblpMain.SetColumnSpan(Me.gcMaterials, 4)
        Me.gcMaterials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMaterials.Location = New System.Drawing.Point(3, 3)
        Me.gcMaterials.MainView = Me.gvMaterials
        Me.gcMaterials.Name = "gcMaterials"
        Me.gcMaterials.Size = New System.Drawing.Size(888, 628)
        Me.gcMaterials.TabIndex = 3
        Me.gcMaterials.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMaterials})
        '
        'gvMaterials
        '
        Me.gvMaterials.Appearance.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gvMaterials.Appearance.OddRow.Options.UseBackColor = True
        Me.gvMaterials.GridControl = Me.gcMaterials
        Me.gvMaterials.Name = "gvMaterials"
        Me.gvMaterials.OptionsBehavior.Editable = False
        Me.gvMaterials.OptionsSelection.MultiSelect = True
        Me.gvMaterials.OptionsView.EnableAppearanceOddRow = True
        Me.gvMaterials.OptionsView.ShowGroupPanel = False
        '
        'bgwLoad_material
        '
        '
        'ucErp_reporting_material
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblpMain)
        Me.Name = "ucErp_reporting_material"
        Me.Size = New System.Drawing.Size(894, 664)
        Me.tblpMain.ResumeLayout(False)
        CType(Me.gcMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMaterials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblpMain As TableLayoutPanel
    Friend WithEvents btnRetry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcMaterials As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMaterials As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bgwLoad_material As System.ComponentModel.BackgroundWorker
End Class
