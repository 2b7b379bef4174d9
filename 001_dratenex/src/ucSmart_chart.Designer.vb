<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSmart_chart
    Inherits System.Windows.Forms.UserControl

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
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Me.ccSmart_graph = New DevExpress.XtraCharts.ChartControl()
        CType(Me.ccSmart_graph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ccSmart_graph
        '
        Me.ccSmart_graph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ccSmart_graph.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.ccSmart_graph.DataBindings = Nothing
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ccSmart_graph.Diagram = XyDiagram1
        Me.ccSmart_graph.Legend.Name = "Default Legend"
        Me.ccSmart_graph.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.ccSmart_graph.Location = New System.Drawing.Point(-1, 0)
        Me.ccSmart_graph.Name = "ccSmart_graph"
        Series1.Name = "Series 1"
        Series2.Name = "Series 2"
        Me.ccSmart_graph.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.ccSmart_graph.Size = New System.Drawing.Size(512, 421)
        Me.ccSmart_graph.TabIndex = 0
        '
        'ucSmart_chart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ccSmart_graph)
        Me.Name = "ucSmart_chart"
        Me.Size = New System.Drawing.Size(512, 421)
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ccSmart_graph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ccSmart_graph As DevExpress.XtraCharts.ChartControl

End Class
