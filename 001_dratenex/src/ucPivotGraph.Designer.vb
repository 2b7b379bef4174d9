<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPivotGraph
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cbxLayouts = New System.Windows.Forms.ComboBox()
        Me.pgcGraph = New DevExpress.XtraPivotGrid.PivotGridControl()
        Me.ccGraph = New DevExpress.XtraCharts.ChartControl()
        Me.cmsGraph = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.bgwLoadData = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'cbxLayouts
        '
        Me.cbxLayouts.Dock = System.Windows.Forms.DockStyle.Top
        Me.cbxLayouts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxLayouts.Name = "cbxLayouts"
        Me.cbxLayouts.TabIndex = 0
        '
        'pgcGraph
        '
        Me.pgcGraph.Name = "pgcGraph"
        Me.pgcGraph.Visible = False
        '
        'ccGraph
        '
        Me.ccGraph.ContextMenuStrip = Me.cmsGraph
        Me.ccGraph.DataSource = Me.pgcGraph
        Me.ccGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ccGraph.Name = "ccGraph"
        Me.ccGraph.TabIndex = 1
        '
        'cmsGraph
        '
        Me.cmsGraph.Name = "cmsGraph"
        '
        'ucPivotGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ccGraph)
        Me.Controls.Add(Me.pgcGraph)
        Me.Controls.Add(Me.cbxLayouts)
        Me.Name = "ucPivotGraph"
        Me.Size = New System.Drawing.Size(800, 400)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents cbxLayouts As System.Windows.Forms.ComboBox
    Friend WithEvents pgcGraph As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents ccGraph As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cmsGraph As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents bgwLoadData As System.ComponentModel.BackgroundWorker
End Class
