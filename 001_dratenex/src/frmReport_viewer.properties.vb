Imports DevExpress.Utils
Imports DevExpress.XtraCharts

Partial Public Class frmReport_viewer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "variables"

#End Region

#Region "properties"

    ''' <summary>
    ''' visual range of y axis of all pivot charts in this report viewer
    ''' </summary>
    Public Property visual_range_y As PointF
        Get
            Return pfVisual_range_y
        End Get
        Set(Value As PointF)
            pfVisual_range_y = Value

            If True = True Then
                ' lstPivots must be assigned before any visual range is set, because For Each over
                ' Nothing throws a NullReferenceException.
                For Each lstPivot As clsReport_viewer_item In lstPivots
                    ' Charts whose diagram is not an XYDiagram, such as pie charts, are skipped
                    ' silently and keep their own axis ranges.
                    Dim current_diagram = TryCast(lstPivot.ccChart.Diagram, DevExpress.XtraCharts.XYDiagram)
                    If current_diagram IsNot Nothing Then

                        ' The PointF is read as a range: X is the minimum and Y the maximum, so
                        ' (0, 100) shows the Y axis from 0 to 100.
                        current_diagram.AxisY.VisualRange.MinValue = pfVisual_range_y.X
                        current_diagram.AxisY.VisualRange.MaxValue = pfVisual_range_y.Y
                    End If
                Next
            End If
        End Set
    End Property

    ''' <summary>
    ''' visual range of x axis of all pivot charts in this report viewer
    ''' </summary>
    Public Property visual_range_x_min As Date
        Get
            ' Reading this before it has been set converts a Nothing string.
            Return CDate(strVisual_range_x_min)
        End Get
        Set(Value As Date)
            ' The date is stored as text formatted with the current culture, and the getter parses
            ' it back with the same culture. Both must run under one culture, or the round trip
            ' can fail or swap day and month.
            strVisual_range_x_min = CStr(Value)

            If True = True Then

                For Each lstPivot As clsReport_viewer_item In lstPivots
                    Dim current_diagram = TryCast(lstPivot.ccChart.Diagram, DevExpress.XtraCharts.XYDiagram)
                    If current_diagram IsNot Nothing Then

                        ' The axis receives the text form of the date, not the Date value.
                        current_diagram.AxisX.VisualRange.MinValue = strVisual_range_x_min
                    End If
                Next
            End If

        End Set
    End Property

    ''' <summary>
    ''' visual range of x axis of all pivot charts in this report viewer
    ''' </summary>
    Public Property visual_range_x_max As Date
        Get
            Return CDate(strVisual_range_x_max)
        End Get
        Set(Value As Date)
            strVisual_range_x_max = CStr(Value)

            If True = True Then

                For Each lstPivot As clsReport_viewer_item In lstPivots
                    Dim current_diagram = TryCast(lstPivot.ccChart.Diagram, DevExpress.XtraCharts.XYDiagram)
                    If current_diagram IsNot Nothing Then

                        current_diagram.AxisX.VisualRange.MaxValue = strVisual_range_x_max
                    End If
                Next
            End If

        End Set
    End Property

    ''' <summary>
    ''' forces this title across all report viewers of primary pivot chart
    ''' </summary>
    Public Property forced_title As String
        Get
            Return strForced_title
        End Get
        Set(Value As String)
            strForced_title = Value

            ' Titles are cleared first so that repeated sets replace the title instead of stacking
            ' titles. Only the primary pivot chart is affected.
            ccPivotChart.Titles.Clear()
            If strForced_title <> "" Then
                Dim title As New ChartTitle

                With title
                    .Text = strForced_title
                    .WordWrap = True
                    ' A long title wraps to at most two lines.
                    .MaxLineCount = 2
                    .Alignment = StringAlignment.Center
                    .Dock = DevExpress.XtraCharts.ChartTitleDockStyle.Top


                    .EnableAntialiasing = DefaultBoolean.True

                End With

                ccPivotChart.Titles.Add(title)
            Else
                ' With no forced title, DataTitle is used instead. If both are empty or Nothing,
                ' the chart is left with no title.
                If DataTitle <> "" Then
                    ccPivotChart.Titles.Clear()

                    Dim title As New ChartTitle

                    With title
                        .Text = DataTitle
                        .WordWrap = True
                        .MaxLineCount = 2
                        .Alignment = StringAlignment.Center
                        .Dock = DevExpress.XtraCharts.ChartTitleDockStyle.Top

                        .EnableAntialiasing = DefaultBoolean.True

                    End With

                    ccPivotChart.Titles.Add(title)
                End If
            End If
        End Set
    End Property


    ''' <summary>
    ''' forces this type of availability data type across all report viewers
    ''' </summary>
    Public Property AvailabilityDataType As String
        Get
            Return strAvailabilityDataType
        End Get
        Set(Value As String)
            ' Changing the data type reapplies the layouts only. The pivot data is not reloaded.
            strAvailabilityDataType = Value

            'apply settings to the grid
            'add some forced values if needed
            apply_grid_layout()
            ' The forced changes run after the layout is applied, so they override any values
            ' restored from the layout.
            forced_grid_layout_changes()

            'apply settings to the chart
            'add some forced values if needed
            apply_chart_layout()
            forced_chart_layout()

        End Set
    End Property

    ''' <summary>
    ''' add a grouping text to this, usually corresponds to an machine ID and availability ID
    ''' </summary>
    ''' <param name="Value"></param>
    Public WriteOnly Property group_by_text As String
        Set(Value As String)
            strGroup_by_text = Value
            ' An empty or Nothing text is still stored, but nothing is reloaded, so the grids and
            ' charts keep showing the previous data.
            If strGroup_by_text <> "" Then
                ' Data is loaded before the unbound columns and layouts are applied, so these act
                ' on the fields of the current data.
                load_data_to_pivot_grid()
                apply_unbound_columns()

                'apply settings to the grid
                'add some forced values if needed
                apply_grid_layout()
                forced_grid_layout_changes()

                'apply settings to the chart
                'add some forced values if needed
                apply_chart_layout()
                forced_chart_layout()


            End If
        End Set
    End Property
#End Region


End Class
