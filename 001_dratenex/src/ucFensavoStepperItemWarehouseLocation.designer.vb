<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFensavoStepperItemWarehouseLocation
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Vorm overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Vereist door de Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    'Opmerking: de volgende procedure is vereist door de Windows Form-Designer
    'Kan worden gewijzigd met gebruik van de Windows Form-Designer.  
    'Wijzig deze procedure niet met de code-editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tlpWarehousLocation = New System.Windows.Forms.TableLayoutPanel()
        Me.txtWarehouseLocation = New DevExpress.XtraEditors.TextEdit()
        Me.gcWarehouseLocation = New DevExpress.XtraGrid.GridControl()
        Me.gvWarehouseLocation = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tlpWarehousLocation.SuspendLayout()
        CType(Me.txtWarehouseLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcWarehouseLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvWarehouseLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpWarehousLocation
        '
        Me.tlpWarehousLocation.ColumnCount = 4
        Me.tlpWarehousLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 49.99999!))
        Me.tlpWarehousLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.tlpWarehousLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 600.0!))
        Me.tlpWarehousLocation.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.00001!))
        Me.tlpWarehousLocation.Controls.Add(Me.txtWarehouseLocation, 2, 0)
        Me.tlpWarehousLocation.Controls.Add(Me.gcWarehouseLocation, 1, 0)
        Me.tlpWarehousLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpWarehousLocation.Location = New System.Drawing.Point(0, 0)
        Me.tlpWarehousLocation.Name = "tlpWarehousLocation"
        Me.tlpWarehousLocation.RowCount = 2
        Me.tlpWarehousLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.tlpWarehousLocation.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpWarehousLocation.Size = New System.Drawing.Size(950, 495)
        Me.tlpWarehousLocation.TabIndex = 0
        '
        'txtWarehouseLocation
        '
        Me.txtWarehouseLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtWarehouseLocation.Location = New System.Drawing.Point(277, 3)
        Me.txtWarehouseLocation.Name = "txtWarehouseLocation"
        Me.txtWarehouseLocation.Size = New System.Drawing.Size(594, 20)
        Me.txtWarehouseLocation.TabIndex = 0
        '
        'gcWarehouseLocation
        '
        Me.gcWarehouseLocation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWarehouseLocation.Location = New System.Drawing.Point(77, 3)
        Me.gcWarehouseLocation.MainView = Me.gvWarehouseLocation
        Me.gcWarehouseLocation.Name = "gcWarehouseLocation"
        Me.tlpWarehousLocation.SetRowSpan(Me.gcWarehouseLocation, 2)
        Me.gcWarehouseLocation.Size = New System.Drawing.Size(194, 489)
        Me.gcWarehouseLocation.TabIndex = 1
        Me.gcWarehouseLocation.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvWarehouseLocation})
        '
        'gvWarehouseLocation
        '
        Me.gvWarehouseLocation.GridControl = Me.gcWarehouseLocation
        Me.gvWarehouseLocation.Name = "gvWarehouseLocation"
        '
        'ucFensavoStepperItemWarehouseLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpWarehousLocation)
        Me.Name = "ucFensavoStepperItemWarehouseLocation"
        Me.Size = New System.Drawing.Size(950, 495)
        Me.tlpWarehousLocation.ResumeLayout(False)
        CType(Me.txtWarehouseLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcWarehouseLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvWarehouseLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlpWarehousLocation As TableLayoutPanel
    Friend WithEvents txtWarehouseLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcWarehouseLocation As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvWarehouseLocation As DevExpress.XtraGrid.Views.Grid.GridView
End Class
