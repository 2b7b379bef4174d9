<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGraphical_history_by_hour
    Inherits System.Windows.Forms.UserControl

    'Обязательно для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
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

    Friend WithEvents chChart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents EntityInstantFeedbackSource1 As DevExpress.Data.Linq.EntityInstantFeedbackSource
    Friend WithEvents tmrUpdate_graph As System.Windows.Forms.Timer
    Friend WithEvents tlpGraph_panel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bgwLoadAllData As System.ComponentModel.BackgroundWorker
    Friend WithEvents Button1 As System.Windows.Forms.Button

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ToolTipRelativePosition1 As DevExpress.XtraCharts.ToolTipRelativePosition = New DevExpress.XtraCharts.ToolTipRelativePosition()
        Me.chChart = New DevExpress.XtraCharts.ChartControl()
        Me.EntityInstantFeedbackSource1 = New DevExpress.Data.Linq.EntityInstantFeedbackSource()
        Me.tmrUpdate_graph = New System.Windows.Forms.Timer(Me.components)
        Me.tlpGraph_panel = New System.Windows.Forms.TableLayoutPanel()
        Me.bgwLoadAllData = New System.ComponentModel.BackgroundWorker()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.chChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpGraph_panel.SuspendLayout()
        Me.SuspendLayout()
        '
        'chChart
        '
        Me.chChart.CrosshairEnabled = DevExpress.Utils.DefaultBoolean.[False]
        Me.chChart.CrosshairOptions.CrosshairLabelMode = DevExpress.XtraCharts.CrosshairLabelMode.ShowForEachSeries
        Me.chChart.CrosshairOptions.HighlightPoints = False
        Me.chChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chChart.Legend.Name = "Default Legend"
        Me.chChart.Location = New System.Drawing.Point(25, 3)
        Me.chChart.Name = "chChart"
        Me.chChart.RuntimeHitTesting = True
        Me.chChart.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.chChart.Size = New System.Drawing.Size(377, 281)
        Me.chChart.TabIndex = 0
        Me.chChart.ToolTipEnabled = DevExpress.Utils.DefaultBoolean.[True]
        Me.chChart.ToolTipOptions.ToolTipPosition = ToolTipRelativePosition1
        '
        'tmrUpdate_graph
        '
        Me.tmrUpdate_graph.Enabled = True
        Me.tmrUpdate_graph.Interval = 300000
        '
        'tlpGraph_panel
        '
        Me.tlpGraph_panel.ColumnCount = 3
        Me.tlpGraph_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.tlpGraph_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 85.0!))
        Me.tlpGraph_panel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpGraph_panel.Controls.Add(Me.chChart, 1, 0)
        Me.tlpGraph_panel.Controls.Add(Me.Button1, 2, 0)
        Me.tlpGraph_panel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpGraph_panel.Location = New System.Drawing.Point(0, 0)
        Me.tlpGraph_panel.Name = "tlpGraph_panel"
        Me.tlpGraph_panel.RowCount = 1
        Me.tlpGraph_panel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpGraph_panel.Size = New System.Drawing.Size(451, 287)
        Me.tlpGraph_panel.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(408, 261)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ucGraphical_history_by_hour
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpGraph_panel)
        Me.Name = "ucGraphical_history_by_hour"
        Me.Size = New System.Drawing.Size(451, 287)
        CType(Me.chChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpGraph_panel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
