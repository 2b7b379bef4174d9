<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEtouchOverview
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
        Me.tblMain_layout = New System.Windows.Forms.TableLayoutPanel()
        Me.gcOverview = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tblMain_layout.SuspendLayout()
        CType(Me.gcOverview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tblMain_layout
        '
        Me.tblMain_layout.ColumnCount = 5
        Me.tblMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tblMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tblMain_layout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tblMain_layout.Controls.Add(Me.gcOverview, 0, 0)
        Me.tblMain_layout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblMain_layout.Location = New System.Drawing.Point(0, 0)
        Me.tblMain_layout.Name = "tblMain_layout"
        Me.tblMain_layout.RowCount = 1
        Me.tblMain_layout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblMain_layout.Size = New System.Drawing.Size(640, 452)
        Me.tblMain_layout.TabIndex = 1
        '
        'gcOverview
        '
        Me.tblMain_layout.SetColumnSpan(Me.gcOverview, 5)
        Me.gcOverview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcOverview.Location = New System.Drawing.Point(3, 3)
        Me.gcOverview.MainView = Me.GridView1
        Me.gcOverview.Name = "gcOverview"
        Me.gcOverview.Size = New System.Drawing.Size(634, 446)
        Me.gcOverview.TabIndex = 5
        Me.gcOverview.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.GridControl = Me.gcOverview
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsLayout.StoreAllOptions = True
        Me.GridView1.OptionsLayout.StoreAppearance = True
        Me.GridView1.OptionsLayout.StoreFormatRules = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 80
        '
        'ucEtouchOverview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tblMain_layout)
        Me.Name = "ucEtouchOverview"
        Me.Size = New System.Drawing.Size(640, 452)
        Me.tblMain_layout.ResumeLayout(False)
        CType(Me.gcOverview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tblMain_layout As TableLayoutPanel
    Friend WithEvents gcOverview As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
