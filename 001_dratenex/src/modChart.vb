' Builds dotnetCHARTING charts for production reports from DataSets returned by the objws web
' service. The setup routines clear a Chart's series and apply title, axis, legend and size
' settings. The update, graph and report routines then read named tables row by row, turn each row
' into an Element, group the elements into Series and add those Series to the chart's
' SeriesCollection, often with a LinearTrend series calculated from them. Colors come from the
' module-level arrays arrColor and arrLight_colors, which chart_color and fill_light_colors fill,
' or from choose_chart_color when a row names a color. scrap_chart runs the whole sequence itself,
' ending in a modal form.
Imports dotnetCHARTING.WinForms
Imports System.IO

Module modChart
    ''' <summary>
    ''' One Font instance, created once for the whole module. Only setup_chart_running_24_hours
    ''' assigns it, to the title label.
    ''' </summary>
    Dim CHART_HEADER_FONT As New Font("Arial", 20, FontStyle.Bold)

    ''' <summary>
    ''' Resets a chart for process analysis. Unlike chart_default it sets XAxis.ClearValues to True
    ''' and uses a legend template that shows an element count. It has no Try, so any error from the
    ''' chart library reaches the caller.
    ''' </summary>
    Sub chart_default_process_analysis(ByRef the_chart As Chart, ByVal chart_title As String, ByVal xaxis_text As String, ByVal yaxis_text As String, ByVal size_width As Integer, ByVal size_height As Integer)
        the_chart.Application = "YOUR_DOTNETCHARTING_LICENSE_KEY"
        ' Clearing first means a chart that is set up again does not keep the series from an
        ' earlier run on top of the new ones.
        the_chart.SeriesCollection.Clear()
        ' chart_default and setup_chart_running_24_hours set this to False, so switching a chart
        ' between these setups changes how its x axis values are kept.
        the_chart.XAxis.ClearValues = True

        ' VB converts the Integer to Boolean, so any nonzero width applies the size. Height is
        ' taken as given: width 800 with height 0 gives Size(800, 0). A width of 0 keeps the
        ' chart's current size.
        If size_width Then
            the_chart.Size = New Size(size_width, size_height)
        End If

        ' Temporary files go to whatever the process's current directory is at call time, not to a
        ' fixed folder.
        the_chart.TempDirectory = Directory.GetCurrentDirectory()
        the_chart.Debug = True
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Orientation = Orientation.BottomRight
        ' The percent tokens are a dotnetCHARTING legend template. Each legend line shows the
        ' icon, the element count and the series name in that order.
        the_chart.LegendBox.Template = "%Icon%Elementcount%Name"
        the_chart.Use3D = False
        the_chart.ShadingEffect = False
        the_chart.Title = chart_title
        ' Zero decimals on the y axis. Several update routines later replace YAxis with a new Axis
        ' set to two decimals, which overrides this.
        the_chart.YAxis.NumberPercision = 0
        the_chart.XAxis.Label.Text = xaxis_text
        the_chart.YAxis.Label.Text = yaxis_text
        the_chart.YAxis.Scale = Scale.Range
        the_chart.XAxis.TickLabelMode = TickLabelMode.Staggered
        the_chart.DefaultElement.ShowValue = False
    End Sub

    ''' <summary>
    ''' Same reset as chart_default_process_analysis, with the optional arguments defaulting to
    ''' empty labels and no resize, but with ClearValues False and no legend template. Errors are
    ''' caught and passed to modShared.logg and the Sub returns normally, so a caller cannot tell
    ''' that setup failed. scrap_chart calls this before update_scrap_chart, and the order matters
    ''' because this clears the SeriesCollection.
    ''' </summary>
    Sub chart_default(ByVal the_chart As Chart, ByVal chart_title As String, Optional ByVal xaxis_text As String = "", Optional ByVal yaxis_text As String = "", Optional ByVal size_width As Integer = 0, Optional ByVal size_height As Integer = 0)
        Try
            the_chart.Application = "YOUR_DOTNETCHARTING_LICENSE_KEY"
            the_chart.SeriesCollection.Clear()
            ' False here, unlike chart_default_process_analysis, so earlier x axis values are
            ' kept.
            the_chart.XAxis.ClearValues = False
            If size_width Then
                the_chart.Size = New Size(size_width, size_height)
            End If

            the_chart.TempDirectory = Directory.GetCurrentDirectory()
            the_chart.Debug = True
            the_chart.LegendBox.Visible = True
            the_chart.LegendBox.Orientation = Orientation.BottomRight
            the_chart.Use3D = False
            the_chart.ShadingEffect = False
            the_chart.Title = chart_title
            the_chart.YAxis.NumberPercision = 0
            the_chart.XAxis.Label.Text = xaxis_text
            the_chart.YAxis.Label.Text = yaxis_text
            the_chart.YAxis.Scale = Scale.Range
            the_chart.XAxis.TickLabelMode = TickLabelMode.Staggered
            ' Values are hidden on elements by default. update_scrap_chart turns them back on per
            ' element with ShowValue and SmartLabel text.
            the_chart.DefaultElement.ShowValue = False

        Catch ex As Exception
            ' Only the message text is passed on; the exception does not propagate.
            modShared.logg("Errors occurred in modChart, chart_default, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Setup for a stacked chart with values shown on every element and the module's bold title
    ''' font. It has no Try, unlike chart_default, so exceptions reach the caller.
    ''' </summary>
    Sub setup_chart_running_24_hours(ByVal the_chart As Chart, ByVal chart_title As String, ByVal xaxis_text As String, ByVal yaxis_text As String, ByVal size_width As Integer, ByVal size_height As Integer)
        the_chart.Application = "YOUR_DOTNETCHARTING_LICENSE_KEY"
        the_chart.SeriesCollection.Clear()
        the_chart.XAxis.ClearValues = False
        If size_width Then
            the_chart.Size = New Size(size_width, size_height)
        End If

        the_chart.TempDirectory = Directory.GetCurrentDirectory()
        the_chart.Debug = True
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Orientation = Orientation.BottomRight

        ' The value comes first in each legend line here, unlike the element-count template used
        ' for process analysis.
        the_chart.LegendBox.Template = "%value%icon%name"
        the_chart.Use3D = False
        the_chart.ShadingEffect = False
        ' Every chart set up here shares the single CHART_HEADER_FONT object rather than getting
        ' its own.
        the_chart.TitleBox.Label.Font = CHART_HEADER_FONT
        the_chart.Title = chart_title
        the_chart.YAxis.NumberPercision = 0
        the_chart.XAxis.Label.Text = xaxis_text
        the_chart.YAxis.Label.Text = yaxis_text
        ' Stacked scale: series with elements of the same name pile on top of each other instead
        ' of sharing a range axis.
        the_chart.YAxis.Scale = Scale.Stacked
        the_chart.XAxis.TickLabelMode = TickLabelMode.Staggered
        ' Values are shown on every element by default, the opposite of the other two setups.
        the_chart.DefaultElement.ShowValue = True
    End Sub

    ''' <summary>
    ''' Fills indices 0 to 13 of the shared arrLight_colors. update_scrap_chart calls this on every
    ''' run before it reads colors, and its wrap test on index 13 matches this count.
    ''' </summary>
    Public Sub fill_light_colors()
        arrLight_colors(0) = Drawing.Color.LightBlue
        arrLight_colors(1) = Drawing.Color.Orange
        arrLight_colors(2) = Drawing.Color.MediumPurple
        arrLight_colors(3) = Drawing.Color.LightGreen
        arrLight_colors(4) = Drawing.Color.LightGoldenrodYellow
        arrLight_colors(5) = Drawing.Color.LightGray
        arrLight_colors(6) = Drawing.Color.LightSteelBlue
        arrLight_colors(7) = Drawing.Color.Lime
        arrLight_colors(8) = Drawing.Color.LightSalmon
        arrLight_colors(9) = Drawing.Color.LightSeaGreen
        arrLight_colors(10) = Drawing.Color.LightSkyBlue
        arrLight_colors(11) = Drawing.Color.LightSlateGray
        arrLight_colors(12) = Drawing.Color.LightCyan
        arrLight_colors(13) = Drawing.Color.LightCoral
    End Sub

    ''' <summary>
    ''' Fills indices 0 to 29 of the shared arrColor. Several routines wrap their color index when
    ''' it reaches 30, which matches this count. log_book_location_report is the only routine here
    ''' that calls this before reading arrColor; the other readers depend on it having already run.
    ''' </summary>
    Sub chart_color()
        arrColor(0) = Drawing.Color.Blue
        arrColor(1) = Drawing.Color.Brown
        arrColor(2) = Drawing.Color.Fuchsia
        arrColor(3) = Drawing.Color.Gray
        arrColor(4) = Drawing.Color.White
        arrColor(5) = Drawing.Color.Yellow
        arrColor(6) = Drawing.Color.Aqua
        arrColor(7) = Drawing.Color.Khaki
        arrColor(8) = Drawing.Color.Violet
        arrColor(9) = Drawing.Color.DarkOliveGreen
        arrColor(10) = Drawing.Color.YellowGreen
        arrColor(11) = Drawing.Color.BlanchedAlmond
        arrColor(12) = Drawing.Color.Cyan
        arrColor(13) = Drawing.Color.Lime
        arrColor(14) = Drawing.Color.Orange
        arrColor(15) = Drawing.Color.Olive
        arrColor(16) = Drawing.Color.Tan
        arrColor(17) = Drawing.Color.Pink
        arrColor(18) = Drawing.Color.Magenta
        arrColor(19) = Drawing.Color.LightGray
        arrColor(20) = Drawing.Color.MintCream
        arrColor(21) = Drawing.Color.Maroon
        arrColor(22) = Drawing.Color.Salmon
        arrColor(23) = Drawing.Color.DarkOrange
        arrColor(24) = Drawing.Color.LightGreen
        arrColor(25) = Drawing.Color.Purple
        arrColor(26) = Drawing.Color.Azure
        arrColor(27) = Drawing.Color.Chocolate
        arrColor(28) = Drawing.Color.LightYellow
        arrColor(29) = Drawing.Color.Chartreuse
    End Sub

    ''' <summary>
    ''' Maps a fixed list of color names to System.Drawing colors with a Select Case on the exact
    ''' text. Callers test for "Automatic" before calling, because that name is not in the list. Any
    ''' name not listed leaves the_color at its default value, Color.Empty, and that is what the
    ''' caller gets.
    ''' </summary>
    Function choose_chart_color(ByVal choosen_color As String) As Drawing.Color
        Dim the_color As Color
        Select Case choosen_color
            Case "Black"
                the_color = Drawing.Color.Black
            Case "Gray"
                the_color = Drawing.Color.Gray
            Case "LightGray"
                the_color = Drawing.Color.LightGray
            Case "DarkBlue"
                the_color = Drawing.Color.DarkBlue
            Case "Blue"
                the_color = Drawing.Color.Blue
            Case "LightBlue"
                the_color = Drawing.Color.LightBlue
            Case "DarkGreen"
                the_color = Drawing.Color.DarkGreen
            Case "Green"
                the_color = Drawing.Color.Green
            Case "LightGreen"
                the_color = Drawing.Color.LightGreen
            Case "Lavender"
                the_color = Drawing.Color.Lavender
            Case "Purple"
                the_color = Drawing.Color.Purple
            Case "Pink"
                the_color = Drawing.Color.Pink
            Case "DarkRed"
                the_color = Drawing.Color.DarkRed
            Case "Red"
                the_color = Drawing.Color.Red
            Case "Orange"
                the_color = Drawing.Color.Orange
            Case "DarkOrange"
                the_color = Drawing.Color.DarkOrange
            Case "Yellow"
                the_color = Drawing.Color.Yellow
            Case "LightYellow"
                the_color = Drawing.Color.LightYellow
            Case "Brown"
                the_color = Drawing.Color.Brown
            Case "Beige"
                the_color = Drawing.Color.Beige
            Case "White"
                the_color = Drawing.Color.White
        End Select
        ' For example "DarkRed" returns Color.DarkRed, while "Navy" matches no Case and returns
        ' Color.Empty.
        Return the_color
    End Function

    ''' <summary>
    ''' Fills a pie chart with one slice per stop description, plus an optional run slice. stop_time
    ''' is taken as seconds: it is divided by 3600 when hour is False and used unchanged when hour
    ''' is True. run_time is always divided by 3600.
    ''' </summary>
    Sub update_statistics_stop_reason(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0)
        Dim stop_reason_series As New Series
        Dim row As DataRow
        the_chart.Type = ChartType.Pie
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Template = "%value %icon %name"
        the_chart.LegendBox.Orientation = Orientation.BottomRight

        ' Assigning a new Axis object replaces the chart's YAxis, so settings made on the previous
        ' axis object, such as label text from a setup routine, are not carried over.
        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not stop_reason_ds Is Nothing Then

            ' Tables(view_name) must exist, otherwise the lookup throws. There is no Try here, so
            ' the exception reaches the caller.
            For Each row In stop_reason_ds.Tables(view_name).Rows
                Dim element As New Element
                element.Name = row.Item("stop_description").ToString
                ' On a DBNull stop_time the element's YValue is never assigned, and the test below
                ' decides whether the element is added.
                If Not IsDBNull(row.Item("stop_time")) Then
                    If Not hour Then
                        ' Late-bound division of the cell value. For example 5400 seconds becomes
                        ' 1.5 hours.
                        element.YValue = row.Item("stop_time") / 3600
                    Else
                        element.YValue = row.Item("stop_time")
                    End If
                End If
                ' The Double is used as a Boolean, so only nonzero values pass. A zero stop time
                ' gets no pie slice.
                If element.YValue Then
                    stop_reason_series.Elements.Add(element)
                End If

            Next
        End If
        ' Any nonzero run_time adds a green slice. For example 7200 seconds gives a slice of 2.
        If run_time Then
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green
            run_element.YValue = run_time / 3600
            stop_reason_series.Elements.Add(run_element)
        End If
        ' All slices, stops first and then run, go into a single series, which is the only series
        ' this call adds.
        the_chart.SeriesCollection.Add(stop_reason_series)
    End Sub

    ''' <summary>
    ''' Fetches scrap data for the given ranges and, if ds_is_valid accepts it, opens
    ''' frmReports_graph modally with a bar chart built by chart_default and update_scrap_chart.
    ''' Returns "ok" once the dialog has closed, tlFensavo.Tl text when the data is rejected, and
    ''' "failed" when an exception was caught along the way.
    ''' </summary>
    Function scrap_chart(ByVal machine_from As String, ByVal machine_to As String, _
                                ByVal strDepartment_from As String, ByVal strDepartment_to As String, _
                                ByVal strzone_from As String, ByVal strzone_to As String, _
                                ByVal strcategory_from As String, ByVal strcategory_to As String, _
                                ByVal strShift_from As String, ByVal strshift_to As String, _
                             ByVal dtdate_from As Date, ByVal dtDate_to As Date, ByVal bolShow_percentage_good_qty As Boolean, Optional ByVal strCard_no() As String = Nothing, Optional ByVal strScrap_reason As String = "", Optional ByVal tool_id_from As String = "", Optional ByVal tool_id_to As String = "") As String
        ' Stays "failed" only if the Catch is reached. Both other paths overwrite it.
        Dim strResult As String = "failed"
        Dim ds_scrap_chart As New DataSet
        Dim strChart As String = ""
        Try

            ' Each date is turned into text and back with CDate using the current culture's
            ' general format, so fractions of a second are not kept.
            ds_scrap_chart = objws.fensavo_scrap_chart_3_0(StrCompany_id, StrCompany_key, machine_from, machine_to, _
            strDepartment_from, strDepartment_to, _
            strzone_from, strzone_to, _
            strcategory_from, strcategory_to, _
            strShift_from, strshift_to, _
            CDate(dtdate_from.ToString), CDate(dtDate_to.ToString), Nothing, strScrap_reason, tool_id_from, tool_id_to)

            ' A form is created only for data that ds_is_valid accepts. Otherwise no window opens
            ' and the text from tlFensavo.Tl is returned instead.
            If ds_is_valid(ds_scrap_chart) Then
                Dim frmReports_graph As New frmReports_graph
                frmReports_graph.lblReports_graph.Text = ""
                ' The label above the chart always shows this short heading. The chart title built
                ' next can be longer.
                If bolShow_percentage_good_qty Then
                    strChart = tlFensavo.Tl(65) & " " & tlFensavo.Tl(1791)
                Else
                    strChart = tlFensavo.Tl(574) & " " & LCase(tlFensavo.Tl(65))
                End If
                frmReports_graph.lblReports_graph.Text = strChart

                ' Without card numbers, the title lists every filter range on its own line. With
                ' card numbers, the title is replaced by the cards joined with ", ": {"A1","B2"}
                ' gives "A1, B2".
                If IsNothing(strCard_no) Then
                    strChart = strChart & vbNewLine & tlFensavo.Tl(2) & ": " & strDepartment_from & " - " & strDepartment_to
                    strChart = strChart & vbNewLine & tlFensavo.Tl(332) & ": " & strcategory_from & " - " & strcategory_to
                    strChart = strChart & vbNewLine & tlFensavo.Tl(331) & ": " & strzone_from & " - " & strzone_to
                    strChart = strChart & vbNewLine & tlFensavo.Tl(1) & ": " & machine_from & " - " & machine_to
                    strChart = strChart & vbNewLine & tlFensavo.Tl(197) & ": " & strShift_from & " - " & strshift_to
                    strChart = strChart & vbNewLine & tlFensavo.Tl(41) & ": " & dtdate_from.ToString & " - " & dtDate_to.ToString
                    ' The tool range line is added only when a start tool was given. An empty
                    ' tool_id_from leaves it out even when tool_id_to is set.
                    If tool_id_from <> "" Then
                        strChart = strChart & vbNewLine & tlFensavo.Tl(777) & ": " & tool_id_from & " - " & tool_id_to
                    End If
                Else
                    strChart = String.Join(", ", strCard_no)
                End If
                ' chart_default clears the SeriesCollection and sets a Range scale, so it has to
                ' run before update_scrap_chart adds data. The Stacked scale on the next line then
                ' overrides its Range setting.
                modChart.chart_default(frmReports_graph.chReports, strChart, "", "", 0, 0)
                frmReports_graph.chReports.YAxis.Scale = Scale.Stacked

                ' When a single scrap reason is selected, no "Total" bar is wanted, so
                ' bolShow_total is False. Without a reason filter a total bar may be added.
                If Len(strScrap_reason) > 0 Then
                    modChart.update_scrap_chart(frmReports_graph.chReports, ds_scrap_chart, bolShow_percentage_good_qty, False)
                Else
                    modChart.update_scrap_chart(frmReports_graph.chReports, ds_scrap_chart, bolShow_percentage_good_qty, True)
                End If

                Dim FontFamily As FontFamily
                FontFamily = FontFamily.GenericSansSerif
                Dim theFont As New Font(FontFamily, 10, FontStyle.Bold)

                frmReports_graph.chReports.TitleBox.Label.Font = theFont
                frmReports_graph.chReports.XAxis.TickLabelMode = TickLabelMode.Automatic
                frmReports_graph.chReports.RefreshChart()
                ' ShowDialog blocks until the user closes the form. The form is disposed right
                ' after, and "ok" is set only once that has happened.
                frmReports_graph.ShowDialog()
                frmReports_graph.Dispose()
                strResult = "ok"

            Else
                strResult = tlFensavo.Tl(1662)
            End If

        Catch ex As Exception
            ' The message goes to logg and strResult keeps "failed". If the error happens after
            ' the form opens, it is not disposed on this path.
            logg("Errors occurred in scrap_chart, message : " & ex.Message)
        End Try
        Return strResult
    End Function

    ''' <summary>
    ''' Turns each scrap row into a bar and can append a "Total" bar holding the sum. The value
    ''' comes from one of four columns, chosen by weighted_scrap and bolShow_percentage_good_qty.
    ''' Percentages are rounded to two decimals and a DBNull percentage becomes 0. The legend is
    ''' switched on at the start but hidden again before the final refresh.
    ''' </summary>
    Sub update_scrap_chart(ByVal the_chart As Chart, ByVal ds As DataSet, ByVal bolShow_percentage_good_qty As Boolean, ByVal bolShow_total As Boolean, Optional ByVal weighted_scrap As Boolean = False)
        'bolShow_percentage_good_qty=true--> visa kassation i procent av bra

        Dim scrap_series As New Series
        Dim row As DataRow
        Dim the_axis As New Axis
        Dim color_index As Integer = 0
        Dim value_y As Double = 0
        ' Each stage stores a marker here, and the Catch adds it to the logged message so a
        ' failure can be placed between two markers.
        Dim progress_point As String = "0" 'development debug point

        Try
            progress_point = "1"
            the_chart.Type = ChartType.Bar
            the_chart.LegendBox.Visible = True

            the_chart.LegendBox.Template = "%value %icon %name"

            progress_point = "2"
            ' The light palette is refilled on every call, so this routine does not depend on
            ' earlier setup.
            fill_light_colors()

            progress_point = "3"
            For Each row In ds.Tables(0).Rows
                Dim element As New Element

                progress_point = "4"
                ' A reason code is combined with its description: reason "K1" with description
                ' "Crack" gives "K1: Crack". An empty or null reason uses the description alone.
                If Not String.IsNullOrEmpty(row.Item("scrap_reason").ToString) Then
                    element.Name = row.Item("scrap_reason").ToString & ": " & row.Item("description").ToString
                Else
                    element.Name = row.Item("description").ToString
                End If

                ' Rows with reason "-" get a fixed Swedish name. The add test further down never
                ' adds these rows, but their values still go into the total.
                If row.Item("scrap_reason").ToString = "-" Then
                    element.Name = "Ej angiven kassationsorsak"
                End If

                ' The color is read before the wrap test, so the first row gets index 0. After
                ' index 13 the index is reset to 0 and then incremented to 1, so later rows cycle
                ' through 1 to 13 and index 0 is not used again.
                element.Color = arrLight_colors(color_index)
                If color_index = 13 Then
                    color_index = 0
                End If
                color_index = color_index + 1
                ' weighted_scrap picks the *_weighted columns. bolShow_percentage_good_qty picks
                ' the percentage over the raw quantity. Only the percentage branches write a
                ' SmartLabel text.
                If weighted_scrap Then
                    If Not bolShow_percentage_good_qty Then
                        element.YValue = row.Item("scrap_qty_weighted")
                    Else
                        ' IIf evaluates both arguments and then picks one. A DBNull percentage
                        ' becomes 0 before rounding, and 3.456 rounds to 3.46.
                        element.YValue = Math.Round(IIf(IsDBNull(row.Item("scrap_percentage_weighted")), 0, row.Item("scrap_percentage_weighted")), 2)
                        element.SmartLabel.Text = Math.Round(element.YValue, 2)
                    End If
                Else
                    If Not bolShow_percentage_good_qty Then
                        element.YValue = row.Item("scrap_qty")
                    Else
                        element.YValue = Math.Round(IIf(IsDBNull(row.Item("scrap_percentage")), 0, row.Item("scrap_percentage")), 2)
                        element.SmartLabel.Text = Math.Round(element.YValue, 2)
                    End If
                End If

                ' The running sum counts every row, including rows the next test leaves out. Rows
                ' 5, "-" 3 and 0 give a total of 8 but only one bar of 5.
                value_y = value_y + element.YValue
                element.SmartLabel.Font = New Font("Arial Black", 12, FontStyle.Bold)
                element.ShowValue = True

                ' VB's And evaluates both sides. In every mode, including percentage and weighted,
                ' scrap_qty decides whether a bar appears: a row with scrap_qty 0 is dropped even
                ' if its percentage is nonzero.
                If row.Item("scrap_reason").ToString <> "-" And row.Item("scrap_qty") <> 0 Then
                    scrap_series.AddElements(element)
                End If
            Next
            progress_point = "5"
            ' A total is added only when at least two bars were kept, since a total of one bar
            ' would just repeat it.
            If bolShow_total And scrap_series.Elements.Count > 1 Then
                Dim total As New Element
                total.Name = "Total"
                total.YValue = value_y
                total.SmartLabel.Font = New Font("Arial Black", 12, FontStyle.Bold)
                total.SmartLabel.Text = Math.Round(total.YValue, 2)
                ' The total takes the next light color in the cycle, so it differs from the bar
                ' before it.
                total.Color = arrLight_colors(color_index)
                total.ShowValue = True
                scrap_series.AddElements(total)
            End If
            ' Blanking the default tick label text removes the y axis tick labels in percentage
            ' mode, leaving the values printed on the bars.
            If bolShow_percentage_good_qty Then
                the_chart.YAxis.DefaultTick.Label.Text = ""
            End If
            the_chart.SeriesCollection.Add(scrap_series)

            ' Both the default and the main legend box are hidden, overriding the Visible = True
            ' set at the start.
            the_chart.DefaultLegendBox.Visible = False
            the_chart.LegendBox.Visible = False
            the_chart.RefreshChart()
        Catch ex As Exception
            ' The progress marker is added so the log shows how far the routine got before the
            ' exception.
            logg("Errors occurred in update_scrap_chart, message : " & ex.Message & vbNewLine & "Progress : " & progress_point)
        End Try
    End Sub

    ''' <summary>
    ''' Pie of stop reasons with per-reason colors, an optional run slice and an optional mini
    ''' chart. A color of "Automatic" or "automatic" takes the next arrColor entry, or yellow for
    ''' reason "-". Any other color text goes through choose_chart_color. When
    ''' special_function193_status is "active", stop and run values are used without dividing by
    ''' 3600. With bolMini_chart set and a mini_chart given, the run slice goes only to the mini
    ''' chart.
    ''' </summary>
    Sub update_statistics_stop_reason_2_6_A(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0, Optional ByVal bolMini_chart As Boolean = False, Optional ByRef mini_chart As Chart = Nothing, Optional ByVal special_function193_status As String = "")
        Dim stop_reason_series As New Series
        Dim row As DataRow
        Dim stop_reason_color As String
        Dim color_index As Integer = 0
        Try

            the_chart.Type = ChartType.Pie
            the_chart.LegendBox.Visible = True
            the_chart.LegendBox.Template = "%value %icon %name"

            the_chart.LegendBox.Orientation = Orientation.BottomRight
            ' Legend entries are listed left to right instead of top to bottom.
            the_chart.LegendBox.ListTopToBottom = False
            Dim the_axis As New Axis
            the_axis.NumberPercision = 2
            the_chart.YAxis = the_axis

            If Not stop_reason_ds Is Nothing Then

                For Each row In stop_reason_ds.Tables(view_name).Rows
                    Dim element As New Element
                    element.Name = row.Item("stop_reason").ToString & ": " & row.Item("stop_description").ToString
                    stop_reason_color = row.Item("stop_reason_color")
                    ' Only these two spellings count as automatic. "AUTOMATIC" would go to
                    ' choose_chart_color and come back as Color.Empty.
                    If stop_reason_color = "Automatic" Or stop_reason_color = "automatic" Then
                        If row.Item("stop_reason").ToString.Trim = "-" Then
                            element.Color = Drawing.Color.Yellow
                        Else
                            ' Rows named "-" are colored yellow without taking a palette slot, so
                            ' the next automatic row still gets the next index. The index returns
                            ' to 0 after 29.
                            element.Color = arrColor(color_index)
                            color_index = color_index + 1
                            If color_index = 30 Then color_index = 0
                        End If
                    Else
                        element.Color = choose_chart_color(stop_reason_color)
                    End If

                    If Not IsDBNull(row.Item("stop_time")) Then
                        If Not hour Then
                            ' With hour False the value is normally divided from seconds into
                            ' hours. With the status "active" the raw stop_time is shown instead,
                            ' as the run slice below does.
                            If special_function193_status = "active" Then
                                element.YValue = row.Item("stop_time")
                            Else
                                element.YValue = row.Item("stop_time") / 3600
                            End If
                        Else
                            element.YValue = row.Item("stop_time")
                        End If
                    End If
                    If element.YValue Then
                        stop_reason_series.Elements.Add(element)
                    End If

                Next
            End If
            ' The run element is always built, even when run_time is 0, because the mini chart
            ' below adds it unconditionally.
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green

            If special_function193_status = "active" Then
                run_element.YValue = run_time
            Else
                run_element.YValue = run_time / 3600
            End If

            ' And mixes a Double with a Boolean here, so VB does a bitwise And on Long values. Not
            ' False is -1, so the test passes when run_time rounds to a nonzero Long: 0.4 fails,
            ' 1.5 passes. When bolMini_chart is True the test always fails. The hidden legend
            ' marker keeps the run slice out of the icon column.
            If run_time And Not bolMini_chart Then
                run_element.LegendEntry.Marker.Visible = False
                stop_reason_series.Elements.Add(run_element)
            End If

            the_chart.SeriesCollection.Add(stop_reason_series)
            ' The mini chart gets the run element first and then every stop element already
            ' collected. The main chart keeps the stop slices without the run slice.
            If bolMini_chart And Not IsNothing(mini_chart) Then
                Dim miniSeries As New Series
                miniSeries.Elements.Add(run_element)
                ' Adds the stop elements collected above as a group after the run element, so the
                ' mini pie matches the main pie plus run time.
                miniSeries.Elements.Add(stop_reason_series.Elements)
                mini_chart.SeriesCollection.Add(miniSeries)
                mini_chart.LegendBox.Visible = False
                mini_chart.Visible = True
                mini_chart.Type = ChartType.Pie
                mini_chart.XAxis.Label.Text = ""
                mini_chart.YAxis.Label.Text = ""
                mini_chart.BringToFront()
            End If
        Catch ex As Exception
            ' The exception is logged and the Sub returns, possibly after adding only part of the
            ' chart.
            logg("Errors occurred in update_statistics_stop_reason_2_6_A, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pie-building flow as update_statistics_stop_reason_2_6_A, but it reads object_id,
    ''' object_description and object_color. A DBNull color counts as automatic, and there is no
    ''' special status: stop time is divided by 3600 unless hour is True, and run_time is always
    ''' divided by 3600.
    ''' </summary>
    Sub update_statistics_stop_reason_graph(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0, Optional ByVal bolMini_chart As Boolean = False, Optional ByRef mini_chart As Chart = Nothing)
        Dim stop_reason_series As New Series
        Dim row As DataRow
        Dim the_color As String
        Dim color_index As Integer = 0
        Try

            the_chart.Type = ChartType.Pie
            the_chart.LegendBox.Visible = True
            the_chart.LegendBox.Template = "%value %icon %name"

            the_chart.LegendBox.Orientation = Orientation.BottomRight
            the_chart.LegendBox.ListTopToBottom = False
            Dim the_axis As New Axis
            the_axis.NumberPercision = 2
            the_chart.YAxis = the_axis

            If Not stop_reason_ds Is Nothing Then

                For Each row In stop_reason_ds.Tables(view_name).Rows
                    Dim element As New Element
                    ' Names come out as "id: description". A DBNull description becomes an empty
                    ' string through ToString.
                    element.Name = row.Item("object_id").ToString & ": " & row.Item("object_description").ToString
                    ' IIf evaluates both branches before choosing, so the row is read twice.
                    ' DBNull gives "automatic", which the next test treats like "Automatic".
                    the_color = IIf(IsDBNull(row.Item("object_color")), "automatic", row.Item("object_color"))
                    If the_color = "Automatic" Or the_color = "automatic" Then
                        ' Trim lets "-" padded with spaces still count as the unassigned entry
                        ' that is colored yellow.
                        If row.Item("object_id").ToString.Trim = "-" Then
                            element.Color = Drawing.Color.Yellow
                        Else
                            element.Color = arrColor(color_index)
                            color_index = color_index + 1
                            If color_index = 30 Then color_index = 0
                        End If
                    Else
                        element.Color = choose_chart_color(the_color)
                    End If
                    If Not IsDBNull(row.Item("stop_time")) Then
                        If Not hour Then
                            element.YValue = row.Item("stop_time") / 3600
                        Else
                            element.YValue = row.Item("stop_time")
                        End If
                    End If
                    If element.YValue Then
                        stop_reason_series.Elements.Add(element)
                    End If
                Next
            End If
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green
            ' run_time is always divided by 3600 here, whatever the value of hour.
            run_element.YValue = run_time / 3600
            ' Same bitwise And rule as the other mini-chart routines: a run_time that rounds to 0,
            ' or a set bolMini_chart, keeps the run slice out of the main pie.
            If run_time And Not bolMini_chart Then
                run_element.LegendEntry.Marker.Visible = False
                stop_reason_series.Elements.Add(run_element)
            End If

            the_chart.SeriesCollection.Add(stop_reason_series)
            ' Builds the mini pie from the run element followed by the collected stop elements,
            ' then shows it above the controls around it.
            If bolMini_chart And Not IsNothing(mini_chart) Then
                Dim miniSeries As New Series
                miniSeries.Elements.Add(run_element)
                miniSeries.Elements.Add(stop_reason_series.Elements)
                mini_chart.SeriesCollection.Add(miniSeries)

                mini_chart.LegendBox.Visible = False
                mini_chart.Visible = True
                mini_chart.Type = ChartType.Pie
                mini_chart.XAxis.Label.Text = ""
                mini_chart.YAxis.Label.Text = ""
                mini_chart.BringToFront()
            End If
        Catch ex As Exception
            logg("Errors occurred in update_statistics_stop_reason_2_6_A, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Pie of stop groups, built the same way as update_statistics_stop_reason_graph but from
    ''' group_code, stop_group_description and stop_group_color. A DBNull color counts as automatic,
    ''' and group "-" is yellow.
    ''' </summary>
    Sub update_statistics_stop_group(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0, Optional ByVal bolMini_chart As Boolean = False, Optional ByRef mini_chart As Chart = Nothing)
        Dim stop_reason_series As New Series
        Dim row As DataRow
        Dim the_color As String
        Dim color_index As Integer = 0
        Try

            the_chart.Type = ChartType.Pie
            the_chart.LegendBox.Visible = True
            the_chart.LegendBox.Template = "%value %icon %name"

            the_chart.LegendBox.Orientation = Orientation.BottomRight
            the_chart.LegendBox.ListTopToBottom = False
            Dim the_axis As New Axis
            the_axis.NumberPercision = 2
            the_chart.YAxis = the_axis

            If Not stop_reason_ds Is Nothing Then

                For Each row In stop_reason_ds.Tables(view_name).Rows
                    Dim element As New Element
                    ' Slice names read "code: description".
                    element.Name = row.Item("group_code").ToString & ": " & row.Item("stop_group_description").ToString
                    ' A missing group color falls back to automatic palette coloring instead of
                    ' reaching choose_chart_color.
                    the_color = IIf(IsDBNull(row.Item("stop_group_color")), "automatic", row.Item("stop_group_color"))
                    If the_color = "Automatic" Or the_color = "automatic" Then
                        If row.Item("group_code").ToString.Trim = "-" Then
                            element.Color = Drawing.Color.Yellow
                        Else
                            element.Color = arrColor(color_index)
                            color_index = color_index + 1
                            If color_index = 30 Then color_index = 0
                        End If
                    Else
                        element.Color = choose_chart_color(the_color)
                    End If
                    If Not IsDBNull(row.Item("stop_time")) Then
                        If Not hour Then
                            element.YValue = row.Item("stop_time") / 3600
                        Else
                            element.YValue = row.Item("stop_time")
                        End If
                    End If
                    If element.YValue Then
                        stop_reason_series.Elements.Add(element)
                    End If
                Next
            End If
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green
            ' Always divided by 3600, independent of hour.
            run_element.YValue = run_time / 3600
            ' The run slice is added to the main pie only outside mini mode and only for a
            ' run_time that does not round to zero.
            If run_time And Not bolMini_chart Then
                run_element.LegendEntry.Marker.Visible = False
                stop_reason_series.Elements.Add(run_element)
            End If

            the_chart.SeriesCollection.Add(stop_reason_series)
            If bolMini_chart And Not IsNothing(mini_chart) Then
                Dim miniSeries As New Series
                miniSeries.Elements.Add(run_element)
                miniSeries.Elements.Add(stop_reason_series.Elements)
                mini_chart.SeriesCollection.Add(miniSeries)
                mini_chart.LegendBox.Visible = False
                mini_chart.Visible = True
                mini_chart.Type = ChartType.Pie
                mini_chart.XAxis.Label.Text = ""
                mini_chart.YAxis.Label.Text = ""
                mini_chart.BringToFront()
            End If
        Catch ex As Exception
            logg("Errors occurred in update_statistics_stop_group, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a pie of today's stops and returns run_time / (run_time + total stop seconds). Stop
    ''' seconds are summed from stop_time as seconds when hour is False. When hour is True,
    ''' stop_time is treated as hours and multiplied by 3600. If run_time and all stops are zero,
    ''' the Double division 0/0 returns NaN.
    ''' </summary>
    Function update_statistics_stop_reason_today(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0) As Double
        Dim stop_reason_series As New Series
        Dim row As DataRow
        ' Accumulates stop time in seconds in both branches, so the ratio returned at the end is
        ' always seconds over seconds.
        Dim total_stop As Double
        the_chart.Type = ChartType.Pie
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Orientation = Orientation.BottomRight

        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not stop_reason_ds Is Nothing Then

            For Each row In stop_reason_ds.Tables(view_name).Rows
                Dim element As New Element
                ' Trim removes padding so legend names do not carry trailing spaces.
                element.Name = Trim(row.Item("stop_description").ToString)
                If Not IsDBNull(row.Item("stop_time")) Then
                    If Not hour Then
                        element.YValue = row.Item("stop_time") / 3600
                        ' Seconds are added unchanged. For example 1800 adds 1800, while the slice
                        ' shows 0.5.
                        total_stop = total_stop + row.Item("stop_time")
                    Else
                        element.YValue = row.Item("stop_time")
                        ' In hour mode the value is treated as hours and converted back to
                        ' seconds: 0.5 adds 1800.
                        total_stop = total_stop + (row.Item("stop_time") * 3600)
                    End If
                End If
                If element.YValue Then
                    stop_reason_series.Elements.Add(element)
                End If
            Next
        End If
        ' The run slice appears only for a nonzero run_time and is always divided by 3600.
        If run_time Then
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green
            run_element.YValue = run_time / 3600
            stop_reason_series.Elements.Add(run_element)
        End If

        the_chart.SeriesCollection.Add(stop_reason_series)
        ' run_time is expected in seconds. Run 7200 with stops of 1800 and 1800 gives 7200 / 10800
        ' = 0.667. Rows with a DBNull stop_time add nothing.
        Return run_time / (run_time + total_stop)
    End Function

    ''' <summary>
    ''' Same as update_statistics_stop_reason_today, with per-reason colors chosen as in
    ''' update_statistics_stop_reason_2_6_A. The special_function193_status only changes what the
    ''' slices display; the returned ratio is always run_time / (run_time + total stop seconds).
    ''' </summary>
    Function update_statistics_stop_reason_today_2_6_A(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0, Optional ByVal special_function193_status As String = "") As Double
        Dim stop_reason_series As New Series
        Dim row As DataRow
        Dim total_stop As Double
        Dim stop_reason_color As String
        Dim color_index As Integer = 0
        the_chart.Type = ChartType.Pie
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Orientation = Orientation.BottomRight

        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not stop_reason_ds Is Nothing Then

            For Each row In stop_reason_ds.Tables(view_name).Rows
                Dim element As New Element
                element.Name = row.Item("stop_reason").ToString & ": " & Trim(row.Item("stop_description").ToString)
                ' The color cell is assigned to a String without a DBNull check, unlike the group
                ' variants, which map DBNull to "automatic".
                stop_reason_color = row.Item("stop_reason_color")
                If stop_reason_color = "Automatic" Or stop_reason_color = "automatic" Then
                    If row.Item("stop_reason").ToString.Trim = "-" Then
                        element.Color = Drawing.Color.Yellow
                    Else
                        element.Color = arrColor(color_index)
                        color_index = color_index + 1
                        If color_index = 30 Then color_index = 0
                    End If
                Else
                    element.Color = choose_chart_color(stop_reason_color)
                End If
                If Not IsDBNull(row.Item("stop_time")) Then
                    If Not hour Then
                        ' With the status "active" and hour False, the slice shows raw stop_time.
                        ' The sum below still adds it as seconds.
                        If special_function193_status = "active" Then
                            element.YValue = row.Item("stop_time")
                        Else
                            element.YValue = row.Item("stop_time") / 3600
                        End If
                        ' The ratio uses seconds whatever special_function193_status is.
                        total_stop = total_stop + row.Item("stop_time")
                    Else
                        element.YValue = row.Item("stop_time")
                        total_stop = total_stop + (row.Item("stop_time") * 3600)
                    End If
                End If
                If element.YValue Then
                    stop_reason_series.Elements.Add(element)
                End If
            Next
        End If
        If run_time Then
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green
            ' The run slice follows the same raw-or-hours rule as the stop slices, so slices stay
            ' in the same unit.
            If special_function193_status = "active" Then
                run_element.YValue = run_time
            Else
                run_element.YValue = run_time / 3600
            End If

            stop_reason_series.Elements.Add(run_element)
        End If

        the_chart.SeriesCollection.Add(stop_reason_series)
        ' The same seconds ratio as the plain today function. For example run 3600 with one 3600
        ' stop gives 0.5.
        Return run_time / (run_time + total_stop)
    End Function

    ''' <summary>
    ''' Group version of the today pie. It reads stop_group, stop_group_description and
    ''' stop_group_color. DBNull colors count as automatic and group "-" is yellow. It returns the
    ''' same run_time / (run_time + stop seconds) ratio, including NaN when both are zero.
    ''' </summary>
    Function update_statistics_stop_reason_group_today(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String, Optional ByVal run_time As Double = 0) As Double
        Dim stop_reason_series As New Series
        Dim row As DataRow
        Dim total_stop As Double
        Dim stop_reason_group_color As String
        Dim color_index As Integer = 0
        the_chart.Type = ChartType.Pie
        the_chart.LegendBox.Visible = True

        the_chart.LegendBox.Orientation = Orientation.BottomRight

        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not stop_reason_ds Is Nothing Then

            For Each row In stop_reason_ds.Tables(view_name).Rows
                Dim element As New Element
                element.Name = row.Item("stop_group").ToString & ": " & Trim(row.Item("stop_group_description").ToString)
                ' IIf picks "automatic" for a DBNull color, after evaluating both arguments.
                stop_reason_group_color = IIf(IsDBNull(row.Item("stop_group_color")), "automatic", row.Item("stop_group_color"))
                If stop_reason_group_color = "Automatic" Or stop_reason_group_color = "automatic" Then
                    If row.Item("stop_group").ToString.Trim = "-" Then
                        element.Color = Drawing.Color.Yellow
                    Else
                        element.Color = arrColor(color_index)
                        color_index = color_index + 1
                        If color_index = 30 Then color_index = 0
                    End If
                Else
                    element.Color = choose_chart_color(stop_reason_group_color)
                End If

                If Not IsDBNull(row.Item("stop_time")) Then
                    If Not hour Then
                        element.YValue = row.Item("stop_time") / 3600
                        total_stop = total_stop + row.Item("stop_time")
                    Else
                        element.YValue = row.Item("stop_time")
                        ' Hour mode converts the displayed hours back to seconds before summing: 2
                        ' adds 7200.
                        total_stop = total_stop + (row.Item("stop_time") * 3600)
                    End If
                End If
                If element.YValue Then
                    stop_reason_series.Elements.Add(element)
                End If
            Next
        End If
        If run_time Then
            Dim run_element As New Element
            run_element.Name = tlFensavo.Tl(951)
            run_element.Color = Drawing.Color.Green
            run_element.YValue = run_time / 3600
            stop_reason_series.Elements.Add(run_element)
        End If

        the_chart.SeriesCollection.Add(stop_reason_series)
        ' The return value does not depend on which rows became slices: rows skipped for a zero
        ' value add 0.
        Return run_time / (run_time + total_stop)
    End Function

    ''' <summary>
    ''' Weekly machine-efficiency line chart with a fixed 0–100 y range in steps of 10. It has one
    ''' series from report_stat_view_week and a red linear trend series calculated from it. Errors
    ''' are caught and logged.
    ''' </summary>
    Sub update_statistics_machine_eff_week(ByRef the_chart As Chart, ByVal machine_eff As DataSet)

        Try

            Dim row As DataRow
            the_chart.Type = ChartType.Line
            the_chart.YAxis.Scale = Scale.Range
            the_chart.YAxis.Maximum = 100
            the_chart.YAxis.Interval = 10
            the_chart.XAxis.Interval = 1
            the_chart.YAxis.NumberPercision = 0
            the_chart.LegendBox.Visible = False
            the_chart.ShadingEffect = True
            ' Series are collected in a local collection first, so the trend can be calculated
            ' from sc(0) before everything is added to the chart in one call.
            Dim sc As New SeriesCollection

            Dim series1 As New Series

            the_chart.XAxis.TickLabelMode = TickLabelMode.Automatic
            If Not machine_eff Is Nothing Then

                For Each row In machine_eff.Tables("report_stat_view_week").Rows
                    Dim element As New Element
                    ' trans_week is both the label and the XValue of each point.
                    element.Name = row.Item("trans_week")

                    ' A DBNull efficiency is drawn as 0, which pulls the line and the trend toward
                    ' zero for that week.
                    element.YValue = IIf(IsDBNull(row.Item("machine_efficiency")), 0, row.Item("machine_efficiency"))
                    element.XValue = row.Item("trans_week")

                    series1.Elements.Add(element)

                Next

            End If
            ' The data series is always added, even when machine_eff is Nothing and the series is
            ' empty.
            sc.Add(series1)
            ' Adjust default settings of series. These settings are used as defaults for all series in the chart.
            the_chart.DefaultSeries.Line.Width = 2
            the_chart.LegendBox.Position = LegendBoxPosition.BottomRight

            ' Markers are turned off for every series on the chart, including the trend added
            ' below.
            the_chart.DefaultSeries.DefaultElement.Marker.Type = ElementMarkerType.None

            ' We will calculate a 'Trend' in the trend column and add a new series to show the calculation.
            Dim newSeries As Series = New SeriesCollection(sc(0)).Calculate("Series 1 Trend", Calculation.LinearTrend)
            ' Let's make this 'Trend' series a line and give it a different color.
            newSeries.Type = SeriesType.Line
            newSeries.DefaultElement.Color = Drawing.Color.Red
            ' The trend goes into the same local collection after the data series, so it is drawn
            ' on top of the data.
            sc.Add(newSeries)

            ' Both series are added in one call, then the chart is redrawn.
            the_chart.SeriesCollection.Add(sc)
            the_chart.RefreshChart()
        Catch ex As Exception
            ' The chart may be left partly configured when an exception is logged here.
            logg("Errors occurred in update_statistics_machine_eff_week, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Line chart of machine efficiency from table object_transaction_hour, plus a red trend
    ''' series. It has no Try and no DBNull check, so a missing table or a null efficiency raises to
    ''' the caller.
    ''' </summary>
    Sub update_statistics_machine_eff_24_hour(ByRef the_chart As Chart, ByVal machine_eff As DataSet)
        Dim row As DataRow
        ' Fallback column used when none of the checks below find a known time column.
        Dim value_x As String = "x_axis_term"
        the_chart.Type = ChartType.Line
        the_chart.YAxis.Maximum = 100
        the_chart.YAxis.NumberPercision = 0
        the_chart.LegendBox.Visible = False
        the_chart.YAxis.Scale = Scale.Range
        the_chart.TempDirectory = Directory.GetCurrentDirectory()
        the_chart.ShadingEffect = True

        Dim sc As New SeriesCollection

        Dim series1 As New Series

        ' The checks run in a fixed order and a later match overwrites an earlier one. A table
        ' holding both dayhour and week_day_hour is labelled by week_day_hour.
        If machine_eff.Tables("object_transaction_hour").Columns.Contains("dayhour") Then
            value_x = "dayhour"
        End If
        If machine_eff.Tables("object_transaction_hour").Columns.Contains("day_of_week") Then
            value_x = "day_of_week"
        End If

        If machine_eff.Tables("object_transaction_hour").Columns.Contains("day_of_month") Then
            value_x = "day_of_month"
        End If
        If machine_eff.Tables("object_transaction_hour").Columns.Contains("six_minute_part") Then
            value_x = "six_minute_part"
        End If
        ' Last check, so week_day_hour wins over every other column when present.
        If machine_eff.Tables("object_transaction_hour").Columns.Contains("week_day_hour") Then
            value_x = "week_day_hour"
        End If
        ' Every row becomes a point in table order. Only the label comes from value_x; no XValue
        ' is set here.
        For Each row In machine_eff.Tables("object_transaction_hour").Rows
            Dim element As New Element
            element.Name = row.Item(value_x)
            ' The value is assigned from the cell as it is, so a DBNull efficiency throws.
            element.YValue = row.Item("machine_efficiency")
            series1.Elements.Add(element)
        Next

        ' The data series has to be in sc before sc(0) is read for the trend below.
        sc.Add(series1)

        ' Adjust default settings of series. These settings are used as defaults for all series in the chart.
        the_chart.DefaultSeries.Line.Width = 2
        the_chart.LegendBox.Position = LegendBoxPosition.BottomRight

        the_chart.DefaultSeries.DefaultElement.Marker.Type = ElementMarkerType.None

        ' We will calculate a 'Trend' in the trend column and add a new series to show the calculation.
        Dim newSeries As Series = New SeriesCollection(sc(0)).Calculate("Series 1 Trend", Calculation.LinearTrend)
        ' Let's make this 'Trend' series a line and give it a different color.
        newSeries.Type = SeriesType.Line
        newSeries.DefaultElement.Color = Drawing.Color.Red
        ' The trend is appended after the data and then both are added to the chart together.
        sc.Add(newSeries)
        the_chart.SeriesCollection.Add(sc)
        ' The chart is redrawn only when every step above has succeeded.
        the_chart.RefreshChart()

    End Sub

    ''' <summary>
    ''' Builds a single bar series of time categories from a ';'-separated result string, the stop
    ''' rows of dsStop, and the two fixed bars for scrap and variation. Bars are added in this
    ''' order: run (item 4), production (item 0), no-production (item 1), stops, scrap (item 2),
    ''' variation (item 3). Each value is divided by 3600, so seconds are shown as hours. Returns
    ''' True once any bar has been added.
    ''' </summary>
    Function update_follow_up_report(ByVal the_chart As Chart, ByVal result As String, ByVal dsStop As DataSet, ByVal no_prod As Boolean, ByVal stop_description As String, ByVal prod_name As String, _
                                     ByVal no_prod_name As String, ByVal scrap_name As String, _
                                     ByVal variation_name As String, ByVal run_time As Boolean, ByVal run_time_name As String, ByVal prod_time As Boolean) As Boolean
        ' Every value this routine charts is divided by this constant, so all bars share hour
        ' units.
        Const SECONDS_FOR_HOUR As Integer = 3600

        Dim sc As New SeriesCollection
        Dim series1 As New Series
        Dim row As DataRow

        Dim bolResult As Boolean = False

        Try

            the_chart.Type = ChartType.Bar
            the_chart.YAxis.NumberPercision = 2
            the_chart.LegendBox.Visible = False
            the_chart.DefaultElement.ShowValue = True
            the_chart.XAxis.TickLabelMode = TickLabelMode.Automatic
            ' Every bar gets this color unless an element sets its own, and none here do.
            series1.DefaultElement.Color = Drawing.Color.SkyBlue

            ' The literal "error" means no data. Nothing is drawn and False is returned.
            If result <> "error" Then
                ' item(0) through item(4) are read below, so result has to split into at least
                ' five parts. Fewer parts raise an index error, which the Catch logs.
                Dim item() As String = modShared.divide(result, ";")
                Dim value As Double

                ' The fifth field becomes the run bar: "…;36000" gives 10 hours.
                If run_time Then
                    Dim element_run As New Element
                    element_run.Name = run_time_name
                    value = CDbl(item(4))
                    element_run.YValue = value / SECONDS_FOR_HOUR
                    series1.DefaultElement.SmartLabel.Alignment = LabelAlignment.TopRight
                    series1.Elements.Add(element_run)
                    bolResult = True
                End If

                ' The production bar comes after the run bar, so the order of the flags decides
                ' the bar order.
                If prod_time Then
                    Dim element_run As New Element
                    element_run.Name = prod_name
                    value = CDbl(item(0))
                    element_run.YValue = value / SECONDS_FOR_HOUR
                    series1.DefaultElement.SmartLabel.Alignment = LabelAlignment.TopRight
                    series1.Elements.Add(element_run)
                    bolResult = True
                End If

                ' The no-production bar reads the second field.
                If no_prod Then
                    Dim element_no_prod As New Element
                    element_no_prod.Name = no_prod_name
                    element_no_prod.YValue = CDbl(item(1)) / SECONDS_FOR_HOUR
                    series1.Elements.Add(element_no_prod)
                    bolResult = True
                End If

                ' dsStop must have a first table. Every row is added, including zero values, and
                ' bar names come from the column named by stop_description.
                For Each row In dsStop.Tables(0).Rows
                    Dim element_stop As New Element
                    ' stop_description is a column name, not a text, so the caller picks which
                    ' column supplies the bar labels.
                    element_stop.Name = row.Item(stop_description)
                    element_stop.YValue = row.Item("stop_time") / SECONDS_FOR_HOUR
                    series1.Elements.Add(element_stop)
                    bolResult = True
                Next
                ' Scrap and variation bars are always added once result is usable, which is why
                ' bolResult is True on that path unless an exception comes first.
                Dim element_scrap As New Element
                element_scrap.Name = scrap_name
                element_scrap.YValue = CDbl(item(2)) / SECONDS_FOR_HOUR
                series1.Elements.Add(element_scrap)
                bolResult = True

                ' Variation is the last bar, from the fourth field.
                Dim element_variation As New Element
                element_variation.Name = variation_name
                element_variation.YValue = CDbl(item(3)) / SECONDS_FOR_HOUR
                series1.DefaultElement.SmartLabel.Alignment = LabelAlignment.TopRight
                series1.Elements.Add(element_variation)
                bolResult = True

                ' The series reaches the chart only inside this branch, so "error" leaves the
                ' chart unchanged.
                sc.Add(series1)

                the_chart.SeriesCollection.Add(sc)
            End If
        Catch ex As Exception
            logg("Errors occurred in update_follow_up_report, message : " & ex.Message)
        End Try
        ' True even if an exception came after the first bar was added, because bolResult is not
        ' reset in the Catch.
        Return bolResult
    End Function

    ''' <summary>
    ''' Bar chart of time per log-book location from table object_log_book_report_location. Returns
    ''' True when at least one row was charted. It has no Try, so a missing table or a DBNull time
    ''' raises to the caller.
    ''' </summary>
    Function log_book_location_report(ByVal the_chart As Chart, ByVal dsLocation As DataSet) As Boolean
        Dim sc As New SeriesCollection
        Dim series1 As New Series
        Dim row As DataRow
        Dim bolResult As Boolean = False
        Dim color_index As Integer = 0

        the_chart.Type = ChartType.Bar
        the_chart.YAxis.NumberPercision = 2
        the_chart.LegendBox.Visible = False
        the_chart.DefaultElement.ShowValue = True
        ' Fills arrColor here, so this routine does not depend on an earlier call to chart_color.
        chart_color()

        For Each row In dsLocation.Tables("object_log_book_report_location").Rows
            Dim element_run As New Element
            element_run.Color = arrColor(color_index)

            ' A DBNull description gives an unnamed bar instead of an error.
            If Not IsDBNull(row.Item("location_detail_description")) Then
                element_run.Name = row.Item("location_detail_description")
            Else
                element_run.Name = ""
            End If
            ' The time value is charted as stored, without the seconds-to-hours division used
            ' elsewhere.
            element_run.YValue = row.Item("time")
            series1.Elements.Add(element_run)
            bolResult = True

            color_index = color_index + 1
            ' Cycles 0 to 29 to match the 30 entries chart_color filled. The 31st row reuses index
            ' 0.
            If color_index = 30 Then color_index = 0

        Next

        sc.Add(series1)
        the_chart.SeriesCollection.Add(sc)
        Return bolResult
    End Function

    ''' <summary>
    ''' Draws weekly setup times as overlapping bars, with one series per setup code. The rows of
    ''' report_follow_up_setup_per_week must come in consecutive blocks of one row per week for each
    ''' code. v walks the rows straight through while p counts blocks. The series containing rows of
    ''' time_type 2 and time_type 3 are turned into lines at the end.
    ''' </summary>
    Sub setup_follow_up(ByVal the_chart As Chart, ByVal dsFollow_up_setup As DataSet, ByVal start_date As String, ByVal stop_date As String)
        Dim sc As New SeriesCollection
        Dim I As Integer = 0
        Dim t As Integer
        Dim v As Integer = 0
        Dim p As Integer ' loop counter setup_code
        Dim planned_index As Integer
        Dim used_index As Integer
        Dim number_of_weeks As Integer
        the_chart.Type = ChartType.Bar
        ' Turning off clustering draws the series in one column per week instead of side by side.
        the_chart.XAxis.ClusterColumns = False
        the_chart.LegendBox.Visible = True
        ' When BolProxy is set, the shared objws is replaced by the proxy object before the call,
        ' and the replacement persists for later callers.
        If BolProxy Then
            objws = webservicelocal_proxy()

        End If
        ' The week count is the number of rows the service returns for the date range, and it sets
        ' the block length below.
        number_of_weeks = objws.fensavo_get_number_of_sys_week(StrCompany_id, StrCompany_key, start_date, stop_date).Tables("sys_week_numbers").Rows.Count
        ' W is the last week index, so each block reads number_of_weeks rows.
        Dim W As Integer = number_of_weeks - 1
        ' p has not been assigned yet, so this reads row 0. With number_of_setup_code 3, t is 4
        ' and the loop allows up to five blocks.
        t = CInt(dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(p).Item("number_of_setup_code") + 1)
        ' Example: 4 weeks and 12 rows give blocks at rows 0–3, 4–7 and 8–11. After the third
        ' block v is 12 and the loop exits.
        For p = 0 To t
            Dim series1 As New Series
            ' The series is named from the first row of its block, before v moves on.
            series1.Name = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("stop_description")
            For I = 0 To W
                Dim element_run As New Element

                element_run.Name = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("week_number")
                element_run.YValue = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("stop_time")
                ' A block is marked as the used series if any of its rows has time_type 2. If
                ' several blocks match, the last one is kept.
                If dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("time_type") = 2 Then
                    used_index = p
                End If
                ' The same rule applies to time_type 3, the planned series. Both indexes start at
                ' 0, so with no match series 0 becomes a line.
                If dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("time_type") = 3 Then
                    planned_index = p
                End If

                series1.Elements.Add(element_run)
                v = v + 1
            Next

            sc.Add(series1)

            ' Checked after each block, so the loop stops as soon as every row has been read, even
            ' before p reaches t.
            If v >= dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows.Count Then Exit For
        Next
        the_chart.SeriesCollection.Add(sc)
        ' The types are changed after the collection was added to the chart, on the same Series
        ' objects the collection holds.
        sc(planned_index).Type = SeriesType.Line
        sc(used_index).Type = SeriesType.Line
    End Sub

    ''' <summary>
    ''' Line-only version of setup_follow_up with the same block layout of one row per week per
    ''' setup code. A block whose first row has time_type 3 is drawn only when planned_setup_time is
    ''' True. Otherwise its rows are skipped by moving v forward by one block.
    ''' </summary>
    Sub setup_follow_up_2_6_E(ByVal the_chart As Chart, ByVal dsFollow_up_setup As DataSet, ByVal start_date As String, ByVal stop_date As String, ByVal planned_setup_time As Boolean)
        Dim sc As New SeriesCollection
        Dim I As Integer = 0
        Dim v As Integer = 0
        Dim p As Integer ' loop counter setup_code
        Dim number_of_weeks As Integer
        the_chart.Type = ChartType.Bar
        the_chart.XAxis.ClusterColumns = False
        the_chart.LegendBox.Visible = True
        If BolProxy Then
            objws = webservicelocal_proxy()

        End If
        number_of_weeks = objws.fensavo_get_number_of_sys_week(StrCompany_id, StrCompany_key, start_date, stop_date).Tables("sys_week_numbers").Rows.Count
        Dim W As Integer = number_of_weeks - 1
        ' Despite its name this holds the number of rows, which is used as the bound on v.
        Dim last_week As Integer = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows.Count
        ' p is still 0 here, so the code count comes from the first row. The loop then allows up
        ' to number_of_setup_code + 2 blocks.
        Dim t As Integer = CInt(dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(p).Item("number_of_setup_code") + 1)
        ' Each pass reads one block of number_of_weeks rows or skips it.
        For p = 0 To t
            Dim series1 As New Series

            ' Every series is a line, so no type changes are needed after the loop, unlike
            ' setup_follow_up.
            series1.Type = SeriesType.Line
            series1.Name = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("stop_description")
            ' Only the first row of a block decides its type, so the block is expected to share
            ' one time_type.
            If CInt(dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("time_type")) <> 3 Then
                For I = 0 To W
                    Dim element_planned As New Element
                    element_planned.Name = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("week_number")
                    element_planned.YValue = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("stop_time")
                    series1.Elements.Add(element_planned)
                    v = v + 1
                Next
                sc.Add(series1)
            ElseIf planned_setup_time Then
                ' Planned blocks are read exactly like the others once planned_setup_time allows
                ' them.
                For I = 0 To W
                    Dim element_planned As New Element
                    element_planned.Name = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("week_number")
                    element_planned.YValue = dsFollow_up_setup.Tables("report_follow_up_setup_per_week").Rows(v).Item("stop_time")
                    series1.Elements.Add(element_planned)
                    v = v + 1
                Next
                sc.Add(series1)
            Else
                ' Skipping moves v past the block so the next pass starts at the next setup code.
                v = v + number_of_weeks
            End If

            ' Stops when v has gone past the row count. Otherwise the loop ends after t + 1
            ' blocks.
            If v > last_week Then Exit For
        Next
        ' Added only after the loop, so an exception in the loop leaves the chart unchanged and
        ' raises to the caller.
        the_chart.SeriesCollection.Add(sc)
    End Sub

    ''' <summary>
    ''' Dot chart of produced quantity by position, with one series for rows whose activity is
    ''' "rotate" and one for "change". Rows with any other activity are ignored. The x axis range is
    ''' fixed to 0–200 in steps of 50. Errors are caught and logged.
    ''' </summary>
    Sub consumption_tool_graph_old(ByVal the_chart As Chart, ByVal dsConsumption_tool As DataSet)
        Dim sc As New SeriesCollection
        Dim change As New Series
        Dim rotate As New Series
        Dim load_data_per_time As Integer = 0
        the_chart.Type = ChartType.Dot
        the_chart.DefaultSeries.Type = SeriesType.Area

        the_chart.Use3D = False
        the_chart.LegendBox.Template = "%icon %name"
        ' These fixed x axis settings apply only to this version. consumption_tool_graph sizes its
        ' x axis from the data.
        the_chart.XAxis.Interval = 50
        the_chart.XAxis.ScaleRange.ValueHigh = 200
        the_chart.XAxis.ScaleRange.ValueLow = 0
        change.Name = "change"
        rotate.Name = "rotate"

        Try
            the_chart.XAxis.ClearValues = True

            ' The loop variable is unused. load_data_per_time indexes the same table in step with
            ' the enumeration, so both point at the same row.
            For Each row In dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows
                Dim element_run As New Element
                element_run.Name = dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("used_position")
                ' The activity text is compared exactly, so "Rotate" matches neither branch.
                If dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("activity") = "rotate" Then
                    element_run.YValue = dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("prod_qty")
                    rotate.Elements.Add(element_run)
                ElseIf dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("activity") = "change" Then
                    element_run.YValue = dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("prod_qty")
                    change.Elements.Add(element_run)
                End If

                load_data_per_time += 1

            Next
            ' Empty series are left out, and rotate always comes before change when both exist.
            If rotate.Elements.Count > 0 Then sc.Add(rotate)
            If change.Elements.Count > 0 Then sc.Add(change)
            Dim n As Integer = sc.Count - 1
            ' The counter is reused here to walk the local collection and copy each series to the
            ' chart.
            For load_data_per_time = 0 To n
                the_chart.SeriesCollection.Add(sc(load_data_per_time))
            Next

            the_chart.RefreshChart()
        Catch ex As Exception
            logg("Error consumption_tool_graph_old, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Dot chart where every row is its own series, so each point can carry its own marker: black
    ''' gold squares for "rotate" and green diamonds for "change". Rows with other activities still
    ''' add a point but with no YValue set. The largest quantity found sets the top of a new x axis.
    ''' A separate legend box with two hand-made entries replaces the per-series legend entries.
    ''' </summary>
    Sub consumption_tool_graph(ByVal the_chart As Chart, ByVal dsConsumption_tool As DataSet)
        Dim sc As New SeriesCollection

        Dim load_data_per_time As Integer = 0
        Dim prod_qty_value As Double
        Dim max_prod_qty As Double = 0
        the_chart.Type = ChartType.Dot
        the_chart.DefaultSeries.Type = SeriesType.Area
        the_chart.Use3D = False

        Try
            the_chart.XAxis.ClearValues = True

            ' The loop variable is not read. Rows are accessed by load_data_per_time, which
            ' advances once per enumerated row.
            For Each row In dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows
                ' A fresh series for each row, despite the name. Each is hidden from the legend
                ' and collected in sc.
                Dim rotate As New Series

                Dim element_run As New Element
                element_run.Name = dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("used_position")
                ' Both branches track the maximum so the axis fits the larger of the rotate and
                ' change quantities.
                If dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("activity") = "rotate" Then
                    prod_qty_value = dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("prod_qty")

                    element_run.YValue = prod_qty_value
                    If prod_qty_value > max_prod_qty Then
                        max_prod_qty = prod_qty_value
                    End If

                    ' The marker color and type set on the element are what tell rotate points
                    ' from change points, since every series shares the default settings.
                    element_run.Marker.Color = Drawing.Color.Black
                    element_run.Marker.Type = ElementMarkerType.GoldSquare
                ElseIf dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("activity") = "change" Then
                    prod_qty_value = dsConsumption_tool.Tables("report_consumption_tool_analysis").Rows(load_data_per_time).Item("prod_qty")
                    element_run.YValue = prod_qty_value
                    If prod_qty_value > max_prod_qty Then
                        max_prod_qty = prod_qty_value
                    End If

                    element_run.Marker.Color = Drawing.Color.Green
                    element_run.Marker.Type = ElementMarkerType.Diamond
                End If
                ' Added whatever the activity, so sc holds exactly one series per row.
                rotate.Elements.Add(element_run)
                ' Hiding each series' entry stops the legend from listing one line per row. The
                ' extra legend box below explains the two marker types instead.
                rotate.LegendEntry.Visible = False
                sc.Add(rotate)
                load_data_per_time += 1

            Next
            ' n is the number of rows minus one, which matches the number of series in sc, since
            ' each row added exactly one.
            Dim n As Integer = load_data_per_time - 1
            For load_data_per_time = 0 To n
                the_chart.SeriesCollection.Add(sc(load_data_per_time))
            Next
            ' A new Axis object replaces XAxis, so the ClearValues setting made on the old object
            ' does not apply to this one. For a maximum of 185 the scale runs 0 to 195.
            Dim x_axis As New Axis
            x_axis.ScaleRange.ValueHigh = max_prod_qty + 10
            x_axis.ScaleRange.ValueLow = 0
            x_axis.Label.Text = "Producerat"
            the_chart.XAxis = x_axis

            ' A separate legend box is used because the series entries are hidden. Its entries are
            ' defined by hand to match the two marker styles.
            Dim myLegendBox As LegendBox = New LegendBox()

            ' Define a template
            myLegendBox.Template = "%Icon%Name"

            ' Add the legend entries
            Dim miniLE As LegendEntry = New LegendEntry("Rotate", "Rotate")
            miniLE.Marker.Type = ElementMarkerType.GoldSquare
            miniLE.Marker.Size = 10
            miniLE.SeriesType = SeriesType.Area
            miniLE.Marker.Color = Drawing.Color.Black
            myLegendBox.ExtraEntries.Add(miniLE)

            miniLE = New LegendEntry("Change", "Change")
            miniLE.Marker.Type = ElementMarkerType.Diamond
            miniLE.Marker.Size = 10
            miniLE.SeriesType = SeriesType.Area
            miniLE.Marker.Color = Drawing.Color.Green
            myLegendBox.ExtraEntries.Add(miniLE)

            ' Placed at the top center, away from the default legend position.
            myLegendBox.Orientation = Orientation.TopCenter

            ' Add the legend box
            the_chart.ExtraLegendBoxes.Add(myLegendBox)

            the_chart.RefreshChart()
        Catch ex As Exception
            logg("Error consumption_tool_graph, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws availability, quality, performance and OEE per period from one table, with a gray
    ''' trend of OEE. Periods with zero run plus stop time are marked unused and left out of all
    ''' four series, so the series line up period by period. Example: run 30, stop 10, earned 24,
    ''' scrap 6 gives availability 75, quality 80, performance 80 and OEE 0.75 × 0.8 × 0.8 × 100 =
    ''' 48.
    ''' </summary>
    Sub OEE_week_department(ByVal table_name As String, ByVal the_chart As Chart, ByVal OEE As DataSet, ByVal start_date As String, ByVal stop_date As String, Optional ByVal week_no As Integer = 0)
        Dim sc As New SeriesCollection
        Dim availability As New Series
        Dim quality As New Series
        Dim performance As New Series
        Dim oee_series As New Series

        Dim number_of_weeks As Integer
        Dim I As Integer

        Dim run_time As Double
        Dim stop_time As Double
        Dim total_time As Double

        Dim prod_qty As Double
        Dim setup_qty As Double
        Dim bolUsed_value() As Boolean

        Dim progress_point As String = ""
        Try
            progress_point = "1"
            the_chart.Type = ChartType.Bar
            ' Unclustered area series overlap in one column per period.
            the_chart.XAxis.ClusterColumns = False
            the_chart.DefaultSeries.Line.Width = 1
            the_chart.DefaultSeries.Type = SeriesType.Area

            ' The ceiling is above 100 because performance, earned / run_time, can exceed 100 %.
            the_chart.YAxis.Maximum = 150
            the_chart.LegendBox.Template = "%icon %name"

            availability.Name = tlFensavo.Tl(755)
            quality.Name = tlFensavo.Tl(1639)
            performance.Name = tlFensavo.Tl(1532) & "%"
            oee_series.Name = tlFensavo.Tl(599) & "%"

            progress_point = "2"
            ' week_no 0 charts every row. An empty table gives a zero-length flag array, and every
            ' loop then runs zero times.
            If week_no = 0 Then
                number_of_weeks = OEE.Tables(table_name).Rows.Count
                ReDim bolUsed_value(number_of_weeks - 1)
                If number_of_weeks > 0 Then
                    Dim start_week As Integer = CInt(OEE.Tables(table_name).Rows.Item(0).Item("period"))
                    Dim stop_week As Integer = CInt(OEE.Tables(table_name).Rows.Item(number_of_weeks - 1).Item("period"))
                    number_of_weeks = OEE.Tables(table_name).Rows.Count
                    ReDim bolUsed_value(number_of_weeks - 1)
                End If
            Else
                ' A nonzero week_no charts only the first week_no rows. A week_no larger than the
                ' row count makes the row or flag index go out of range, and the Catch logs that
                ' with the progress marker.
                number_of_weeks = OEE.Tables(table_name).Rows.Count
                ReDim bolUsed_value(number_of_weeks - 1)

                ' The flag array keeps its full size. Only the loop bound shrinks.
                number_of_weeks = week_no

            End If

            ' v1 and a advance together with I, so all three name the same row in the first pass.
            Dim v1 As Integer = 0

            ' Availability is based on the machine as resource.
            Dim a As Integer = 0

            Dim element_run As Element
            progress_point = "3"
            For I = 0 To number_of_weeks - 1
                ' run_time temporarily holds run plus stop, the availability denominator. A DBNull
                ' in either cell makes the addition throw.
                run_time = CDbl(OEE.Tables(table_name).Rows(a).Item("run_time") + OEE.Tables(table_name).Rows(a).Item("stop_time"))
                ' A nonzero total marks the period as used for all four series. A zero total is
                ' recorded as False and skipped.
                If run_time Then
                    bolUsed_value(v1) = True

                    element_run = New Element
                    element_run.Name = OEE.Tables(table_name).Rows(a).Item("period")

                    If run_time = 0 Then
                        element_run.YValue = 0
                    Else
                        element_run.YValue = OEE.Tables(table_name).Rows(a).Item("run_time") / run_time * 100
                    End If
                    availability.Elements.Add(element_run)
                Else
                    bolUsed_value(v1) = False
                End If
                v1 = v1 + 1
                a = a + 1
            Next
            sc.Add(availability)

            progress_point = "4"
            v1 = 0
            For I = 0 To number_of_weeks - 1
                ' Later passes reuse the flags, so every series skips exactly the periods the
                ' availability pass skipped.
                If bolUsed_value(v1) Then

                    element_run = New Element

                    element_run.Name = OEE.Tables(table_name).Rows(v1).Item("period")
                    ' run_time is reused to hold earned plus scrap. Quality is earned / (earned +
                    ' scrap) × 100: 24 / 30 gives 80.
                    run_time = CDbl(OEE.Tables(table_name).Rows(v1).Item("earned") + OEE.Tables(table_name).Rows(v1).Item("scrap"))
                    If run_time = 0 Then
                        element_run.YValue = 0
                    Else
                        element_run.YValue = OEE.Tables(table_name).Rows(v1).Item("earned") / run_time * 100
                    End If
                    quality.Elements.Add(element_run)
                End If
                v1 = v1 + 1
            Next
            sc.Add(quality)

            progress_point = "5"
            v1 = 0
            For I = 0 To number_of_weeks - 1
                If bolUsed_value(v1) Then

                    element_run = New Element
                    element_run.Name = OEE.Tables(table_name).Rows(v1).Item("period")
                    ' prod_qty is reused to hold run_time. Performance is earned / run_time × 100:
                    ' 24 / 30 gives 80.
                    prod_qty = CDbl(OEE.Tables(table_name).Rows(v1).Item("run_time"))
                    If prod_qty = 0 Then
                        element_run.YValue = 0
                    Else
                        element_run.YValue = OEE.Tables(table_name).Rows(v1).Item("earned") / prod_qty * 100
                    End If
                    performance.Elements.Add(element_run)
                End If
                v1 = v1 + 1
            Next
            sc.Add(performance)

            progress_point = "6"
            v1 = 0
            Dim oee_element As Element

            For I = 0 To number_of_weeks - 1
                If bolUsed_value(v1) Then

                    oee_element = New Element
                    oee_element.Name = OEE.Tables(table_name).Rows(v1).Item("period")

                    ' Fresh values for the OEE product. Each guard below returns 0 where a ratio
                    ' would divide by zero.
                    run_time = CDbl(OEE.Tables(table_name).Rows(v1).Item("run_time"))
                    stop_time = CDbl(OEE.Tables(table_name).Rows(v1).Item("stop_time"))
                    total_time = run_time + stop_time

                    prod_qty = CDbl(OEE.Tables(table_name).Rows(v1).Item("earned"))

                    setup_qty = CDbl(OEE.Tables(table_name).Rows(v1).Item("scrap") + OEE.Tables(table_name).Rows(v1).Item("earned"))

                    ' Any zero denominator makes the point 0 instead of raising.
                    If total_time = 0 Then
                        oee_element.YValue = 0
                    ElseIf setup_qty = 0 Then
                        oee_element.YValue = 0
                    ElseIf run_time = 0 Then
                        oee_element.YValue = 0
                    Else
                        ' Availability × quality × performance. Earned appears in both the quality
                        ' and performance factors, so it is squared over run_time × (earned +
                        ' scrap).
                        oee_element.YValue = (run_time / total_time) * (prod_qty / setup_qty) * (prod_qty / run_time) * 100

                    End If
                    oee_series.Elements.Add(oee_element)
                End If
                v1 = v1 + 1
            Next

            sc.Add(oee_series)

            progress_point = "7"
            ' The trend is calculated from sc(3), the OEE series, so these four series have to be
            ' added in this order.
            Dim newSeries2 As Series = New SeriesCollection(sc(3)).Calculate(tlFensavo.Tl(5806), Calculation.LinearTrend)
            ' Let's make this 'Trend' series a line and give it a different color.
            newSeries2.Type = SeriesType.Line
            ' Zero line width draws the trend line as thin as the library allows.
            newSeries2.Line.Width = 0
            newSeries2.DefaultElement.Color = Drawing.Color.Gray
            sc.Add(newSeries2)

            progress_point = "8"
            ' Colors are assigned by position: 0 availability, 1 quality, 2 performance, 3 OEE.
            sc(0).DefaultElement.Color = Drawing.Color.FromArgb(49, 255, 49)
            sc(1).DefaultElement.Color = Drawing.Color.FromArgb(255, 255, 0)
            sc(2).DefaultElement.Color = Drawing.Color.FromArgb(255, 99, 49)
            sc(3).DefaultElement.Color = Drawing.Color.FromArgb(0, 156, 255)

            progress_point = "9"
            ' The trend series added fifth keeps its own gray.
            the_chart.SeriesCollection.Add(sc)

        Catch ex As Exception
            ' The progress marker shows which series pass failed.
            logg("Errors occurred in modChart, OEE_week_department, message : " & ex.Message & vbNewLine & "Progress : [" & progress_point & "]")
        End Try
    End Sub

    ''' <summary>
    ''' Line chart of the last show_value rows of a KPI, optionally with a target series, a trend,
    ''' and the mother company's values fetched from the service. Example: 20 rows with show_value
    ''' 12 gives start index 8, so rows 8 to 19 are charted. The y axis label gets the unit of the
    ''' last row read appended.
    ''' </summary>
    Sub KPI_chart(ByVal the_chart As Chart, ByVal KPI_date As Date, ByVal KPI_id As String, ByVal KPI_dataset As DataSet, ByVal sValue_text As String, ByVal sTarget_text As String, _
                  ByVal min_y As Double, ByVal max_y As Double, ByVal target_color As String, ByVal trend_color As String, ByVal value_color As String, _
                  ByVal show_value As Integer, ByVal decimals As Integer, ByVal has_target As Boolean, ByVal target_type As String, ByVal get_average_from_mother As Boolean, ByVal mother_heading As String)
        Dim sc As New SeriesCollection
        Dim value_serie As New Series
        Dim target_serie As New Series
        Dim row As DataRow
        Dim value_date_string As String
        ' The same window size is used for the company's own rows and for the mother rows below.
        Dim number_of_values_shown As Integer = show_value
        Dim unit As String = ""
        Dim start_index As Integer = 0

        the_chart.Use3D = False
        the_chart.XAxis.ClusterColumns = False
        the_chart.DefaultSeries.Line.Width = 1
        the_chart.DefaultSeries.Type = SeriesType.Line
        the_chart.XAxis.TickLabelMode = TickLabelMode.Automatic
        the_chart.XAxis.TickLabelAngle = 45
        the_chart.LegendBox.Template = "%Icon %Name"

        the_chart.YAxis.Maximum = max_y
        the_chart.YAxis.Minimum = min_y
        the_chart.YAxis.NumberPercision = decimals
        the_chart.YAxis.SmartMinorTicks = True

        'add in option to view KPI target
        value_serie.Name = sValue_text
        If has_target Then
            target_serie.Name = sTarget_text
        End If

        ' Names outside choose_chart_color's list come back as Color.Empty.
        Dim target_color_choosen As Drawing.Color = choose_chart_color(target_color)
        Dim trend_color_choosen As Drawing.Color = choose_chart_color(trend_color)
        Dim value_color_choosen As Drawing.Color = choose_chart_color(value_color)
        Dim I As Integer

        ' The table must exist, otherwise this throws. There is no Try in this routine.
        Dim row_count As Integer = KPI_dataset.Tables("report_KPI_transactions").Rows.Count

        ' When there are fewer rows than show_value, all rows are shown.
        If row_count > number_of_values_shown Then
            start_index = row_count - number_of_values_shown
        Else
            start_index = 0
        End If
        For Each row In KPI_dataset.Tables("report_KPI_transactions").Rows
            If I >= start_index Then
                unit = row.Item("unit").ToString
                Dim value_element As New Element
                value_date_string = row.Item("trans_date").ToString
                ' The first ten characters of the culture-formatted date text. They hold the date
                ' alone only when the format starts with a ten-character date.
                value_element.Name = Left(value_date_string, 10)

                ' DBNull values are drawn as 0 instead of leaving a gap.
                If Not IsDBNull(row.Item("value")) Then
                    value_element.YValue = CDbl(row.Item("value"))
                Else
                    value_element.YValue = 0
                End If
                ' The tooltip combines the short date with the note, or "-" when there is none.
                If Not IsDBNull(row.Item("note")) Then
                    value_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", " & row.Item("note")
                Else
                    value_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", - "
                End If
                ' The marker is set on the series' element template on every pass. The last value
                ' set is the one that applies.
                value_serie.Element.Marker.Type = ElementMarkerType.Diamond
                value_serie.Elements.Add(value_element)

                ' The target series gets a point only for rows inside the window, so it lines up
                ' with the value series point by point.
                If has_target Then
                    Dim target_element As New Element
                    value_date_string = row.Item("trans_date").ToString
                    target_element.Name = Left(value_date_string, 10)

                    If Not IsDBNull(row.Item("target")) Then
                        target_element.YValue = CDbl(row.Item("target"))
                        ' The numeric value is converted to text for the tooltip. A DBNull target
                        ' gets 0 and no tooltip.
                        target_element.ToolTip = target_element.YValue
                    Else
                        target_element.YValue = 0
                    End If
                    target_serie.Element.Marker.Type = ElementMarkerType.Star
                    target_serie.Elements.Add(target_element)
                End If

            End If
            I = I + 1
        Next
        ' The value color is set just before the series is added and the trend is calculated.
        value_serie.DefaultElement.Color = value_color_choosen
        sc.Add(value_serie)

        ' At this point sc holds only the value series, so the trend comes from it alone. Each
        ' trend point's tooltip is its value rounded to two decimals.
        Dim newSeries As Series = sc.Calculate("Trend", Calculation.LinearTrend)
        newSeries.DefaultElement.Color = trend_color_choosen
        For Each elm As Element In newSeries.Elements
            elm.ToolTip = Math.Round(elm.YValue, 2)
        Next

        sc.Add(newSeries)

        ' The mother company's values use the same window logic, against their own row count.
        If get_average_from_mother Then
            ' The timeout is set on the current objws. When BolProxy is set, objws is replaced by
            ' webservicelocal_proxy()'s object on the next lines.
            objws.Timeout = 180000
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim mother_serie As New Series
            mother_serie.Name = strMother_company_description & " " & mother_heading
            ' The mother company's credentials are used, with the same KPI id and date.
            Dim dsKPI_mother As DataSet = objws.fensavo_report_KPI_2_6_B(StrMother_company_id, StrMother_company_key, KPI_id, KPI_date)

            row_count = dsKPI_mother.Tables("report_KPI_transactions").Rows.Count

            If row_count > number_of_values_shown Then
                start_index = row_count - number_of_values_shown
            Else
                start_index = 0
            End If
            I = 0
            For Each row In dsKPI_mother.Tables("report_KPI_transactions").Rows
                If I >= start_index Then
                    unit = row.Item("unit").ToString
                    Dim relation_element As New Element
                    value_date_string = row.Item("trans_date").ToString
                    relation_element.Name = Left(value_date_string, 10)

                    If Not IsDBNull(row.Item("value")) Then
                        relation_element.YValue = CDbl(row.Item("value"))
                        relation_element.ToolTip = relation_element.YValue
                    Else
                        relation_element.YValue = 0
                    End If
                    ' A note overwrites the value tooltip set above, so the tooltip always ends up
                    ' as date plus note or "-".
                    If Not IsDBNull(row.Item("note")) Then
                        relation_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", " & row.Item("note")
                    Else
                        relation_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", - "
                    End If
                    mother_serie.Element.Marker.Type = ElementMarkerType.Diamond
                    mother_serie.Elements.Add(relation_element)

                End If
                I = I + 1
            Next

            ' Added after the trend, so the mother values do not affect the trend.
            sc.Add(mother_serie)

        End If

        ' Target types "2" and "4" draw a dashed target line. Other types stay solid.
        If has_target Then
            target_serie.DefaultElement.Color = target_color_choosen
            If target_type = "2" Or target_type = "4" Then
                target_serie.Line.DashStyle = Drawing.Drawing2D.DashStyle.Dash
            End If

        End If
        ' Set whether or not there is a target. Without one the series is never added, so this has
        ' no visible effect.
        target_serie.DefaultElement.Color = target_color_choosen
        If has_target Then
            sc.Add(target_serie)
        End If
        ' unit holds the last unit read, the mother's if that branch ran. With no rows it is
        ' empty, and the label just gets a trailing space.
        Dim the_axis As String
        the_axis = the_chart.YAxis.Label.Text
        the_chart.YAxis.Label.Text = the_axis & " " & unit
        the_chart.SeriesCollection.Add(sc)
    End Sub

    ''' <summary>
    ''' Asks the user through frmKPI_associated_company how many values to show, then charts that
    ''' many of the company's latest KPI rows with a trend. It adds one series for each daughter in
    ''' AlDaughters marked Choosen, restricted to dates from the first charted date onward. If the
    ''' dialog's bolOk is False nothing is drawn, and that value is returned.
    ''' </summary>
    Function KPI_chart_mother(ByVal the_chart As Chart, ByVal KPI_date As Date, ByVal KPI_id As String, _
                                   ByVal sValue_text As String, ByVal sTarget_text As String, _
                                   ByVal min_y As Double, ByVal max_y As Double, ByVal target_color As String, ByVal trend_color As String, ByVal value_color As String, _
                                   ByVal show_value As Integer, ByVal decimals As Integer, ByVal has_target As Boolean, ByVal target_type As String) As Boolean
        Dim bolOK As Boolean = True
        Dim sc As New SeriesCollection
        Dim value_serie As New Series
        Dim target_serie As New Series
        Dim row As DataRow
        Dim value_date_string As String
        Dim unit As String = ""
        Dim start_index As Integer = 0
        Dim target_color_choosen As Drawing.Color
        Dim trend_color_choosen As Drawing.Color
        Dim value_color_choosen As Drawing.Color
        Dim row_count As Integer
        Dim I As Integer
        Dim index_date As String = ""
        Dim mother_value_number_of_values_shown As Integer = 0
        Dim child_value_number_of_values_shown As Integer
        Dim daughter_id As String
        Dim daughter_key As String
        Dim daughter_description As String
        Dim dsKPI_transactions As DataSet

        'get how many down from the form

        Dim vfrmKPI_associated_company As New frmKPI_associated_company
        ' The dialog starts with show_value filled in.
        vfrmKPI_associated_company.txtAssociated_company_value.Text = show_value
        Dim associated_value As Integer
        ' Execution blocks here until the dialog closes. The form's bolOk and text box are read
        ' after it closes and before it is disposed.
        vfrmKPI_associated_company.ShowDialog()
        bolOK = vfrmKPI_associated_company.bolOk
        ' Text that is not a number falls back to show_value. "abc" gives show_value, "8" gives 8.
        If IsNumeric(vfrmKPI_associated_company.txtAssociated_company_value.Text) Then
            associated_value = CInt(vfrmKPI_associated_company.txtAssociated_company_value.Text)
        Else
            associated_value = show_value
        End If
        vfrmKPI_associated_company.Dispose()

        ' Everything below runs only if the dialog returned OK.
        If bolOK Then

            the_chart.Use3D = False
            the_chart.XAxis.ClusterColumns = False
            the_chart.DefaultSeries.Line.Width = 1
            the_chart.DefaultSeries.Type = SeriesType.Line
            the_chart.XAxis.TickLabelMode = TickLabelMode.Automatic
            the_chart.XAxis.TickLabelAngle = 45
            the_chart.LegendBox.Template = "%Icon %Name"

            the_chart.YAxis.Maximum = max_y
            the_chart.YAxis.Minimum = min_y
            the_chart.YAxis.NumberPercision = decimals
            the_chart.YAxis.SmartMinorTicks = True

            'add in option to view KPI target
            value_serie.Name = sValue_text
            If has_target Then
                target_serie.Name = sTarget_text
            End If

            target_color_choosen = choose_chart_color(target_color)
            trend_color_choosen = choose_chart_color(trend_color)
            value_color_choosen = choose_chart_color(value_color)

            ' The timeout applies to the objws in use before any proxy replacement that follows.
            objws.Timeout = 180000
            If BolProxy Then
                objws = webservicelocal_proxy()

            End If
            ' This company's own values are fetched first and become sc(0).
            Dim dsKPI_mother As DataSet = objws.fensavo_report_KPI_2_6_B(StrCompany_id, StrCompany_key, KPI_id, KPI_date)

            row_count = dsKPI_mother.Tables("report_KPI_transactions").Rows.Count

            ' associated_value from the dialog sets the window here. The daughter branch below
            ' still compares against show_value.
            If row_count > associated_value Then
                start_index = row_count - associated_value
            Else
                start_index = 0
            End If

            I = 0
            For Each row In dsKPI_mother.Tables("report_KPI_transactions").Rows
                If I >= start_index Then
                    unit = row.Item("unit").ToString
                    Dim value_element As New Element
                    value_date_string = row.Item("trans_date").ToString
                    ' The first charted row's date text becomes the lower bound for the daughter
                    ' series.
                    If I = start_index Then
                        index_date = value_date_string
                    End If
                    ' Ten characters of the date text become the label, so daughter points with
                    ' the same label share an x position.
                    value_element.Name = Left(value_date_string, 10)

                    If Not IsDBNull(row.Item("value")) Then

                        value_element.YValue = CDbl(row.Item("value"))
                    Else
                        value_element.YValue = 0
                    End If
                    If Not IsDBNull(row.Item("note")) Then
                        value_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", " & row.Item("note")
                    Else
                        value_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", - "
                    End If
                    value_serie.Element.Marker.Type = ElementMarkerType.Diamond
                    value_serie.Elements.Add(value_element)

                    If has_target Then
                        Dim target_element As New Element
                        value_date_string = row.Item("trans_date").ToString
                        target_element.Name = Left(value_date_string, 10)

                        If Not IsDBNull(row.Item("target")) Then
                            target_element.YValue = CDbl(row.Item("target"))
                        Else
                            target_element.YValue = 0
                        End If
                        target_serie.Element.Marker.Type = ElementMarkerType.Star
                        target_serie.Elements.Add(target_element)
                    End If

                End If
                I = I + 1
            Next
            ' The value series is sc(0), which the trend below reads.
            sc.Add(value_serie)
            ' trend
            sc(0).DefaultElement.Color = value_color_choosen
            ' A separate collection holding only sc(0) is used, so the trend covers only this
            ' company's values.
            Dim newSeries As Series = New SeriesCollection(sc(0)).Calculate("Trend", Calculation.LinearTrend)
            newSeries.DefaultElement.Color = trend_color_choosen
            sc.Add(newSeries)

            ' AlDaughters may be Nothing, in which case no daughter series are added.
            If Not IsNothing(AlDaughters) Then
                For I = 0 To AlDaughters.Count - 1
                    ' Only entries the user selected are fetched, one service call each.
                    If AlDaughters(I).Choosen Then
                        daughter_id = AlDaughters(I).Daughter_id
                        daughter_key = AlDaughters(I).Daughter_key
                        daughter_description = AlDaughters(I).Daughter_description
                        ' Each daughter uses its own id and key with the same KPI and date.
                        dsKPI_transactions = objws.fensavo_report_KPI_2_6_B(daughter_id, daughter_key, KPI_id, KPI_date)
                        row_count = dsKPI_transactions.Tables("report_KPI_transactions").Rows.Count
                        mother_value_number_of_values_shown = 0
                        If row_count > show_value Then
                            child_value_number_of_values_shown = row_count - show_value
                        Else
                            child_value_number_of_values_shown = 0
                        End If
                        Dim daughterSeries_1 As New Series
                        daughterSeries_1.Name = daughter_description
                        For Each row In dsKPI_transactions.Tables("report_KPI_transactions").Rows
                            unit = row.Item("unit").ToString
                            Dim value_element As New Element
                            value_date_string = row.Item("trans_date").ToString
                            ' The date texts are compared as strings. This follows calendar order
                            ' only when the date format sorts that way, as a year-first format
                            ' does.
                            If value_date_string >= index_date Then
                                value_element.Name = Left(value_date_string, 10)

                                If Not IsDBNull(row.Item("value")) Then
                                    value_element.YValue = CDbl(row.Item("value"))
                                Else
                                    value_element.YValue = 0
                                End If
                                If Not IsDBNull(row.Item("note")) Then
                                    value_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", " & row.Item("note")
                                Else
                                    value_element.ToolTip = Left(row.Item("trans_date").ToString, 10) & ", - "
                                End If

                                daughterSeries_1.Elements.Add(value_element)
                            End If
                            mother_value_number_of_values_shown = mother_value_number_of_values_shown + 1
                        Next
                        ' Daughter series are added after the trend and before the target, in
                        ' AlDaughters order.
                        sc.Add(daughterSeries_1)

                    End If
                Next
            End If
            If has_target Then
                target_serie.DefaultElement.Color = target_color_choosen
                If target_type = "2" Or target_type = "4" Then
                    target_serie.Line.DashStyle = Drawing.Drawing2D.DashStyle.Dash
                End If

            End If
            ' The target goes last, on top of the value, trend and daughter series.
            If has_target Then
                sc.Add(target_serie)
            End If
            Dim the_axis As String
            the_axis = the_chart.YAxis.Label.Text
            ' The appended unit is from the last row read, which is a daughter's if any daughter
            ' rows exist.
            the_chart.YAxis.Label.Text = the_axis & " " & unit
            the_chart.SeriesCollection.Add(sc)
        End If
        ' False means the dialog was cancelled and the chart is unchanged.
        Return bolOK
    End Function

    ''' <summary>
    ''' Saves the chart as a PDF under file_name in strFolder, or in a "pdf" folder under the
    ''' current directory when strFolder is empty or Nothing. With bolView, the saved file is then
    ''' opened with the system's default program for PDFs.
    ''' </summary>
    Sub print_chart_to_pdf(ByVal the_chart As Chart, ByVal file_name As String, Optional ByVal bolView As Boolean = True, Optional ByVal strFolder As String = Nothing)
        ' Processing pending window messages first lets the chart finish any outstanding drawing
        ' before the export.
        System.Windows.Forms.Application.DoEvents()
        the_chart.FileName = file_name
        ' String.IsNullOrEmpty treats Nothing and "" alike, so both fall back to the default
        ' folder.
        If String.IsNullOrEmpty(strFolder) Then
            the_chart.FileManager.TempDirectory = Directory.GetCurrentDirectory() & "\pdf"
        Else
            the_chart.FileManager.TempDirectory = strFolder
        End If

        ' The image format has to be set before SaveImage, because SaveImage writes in the current
        ' format.
        the_chart.ImageFormat = ImageFormat.Pdf
        ' SaveImage returns the path it wrote, which is what gets opened below.
        Dim file_path As String = the_chart.FileManager.SaveImage()
        If bolView Then
            ' Process.Start opens the file through the shell's file association instead of
            ' starting a named program.
            System.Diagnostics.Process.Start(file_path)
        End If
    End Sub

    ''' <summary>
    ''' Pie of stop time per machine_id. Slices are colored from arrColor in row order, cycling
    ''' after index 29. stop_time is divided by 3600 unless hour is True, and slices with a zero
    ''' value are dropped.
    ''' </summary>
    Sub stop_reason_detail(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String)
        Dim stop_reason_detail As New Series
        Dim row As DataRow
        Dim the_color_index As Integer = 0

        the_chart.Type = ChartType.Pie
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Template = "%value %icon %name"
        the_chart.LegendBox.Orientation = Orientation.BottomRight

        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not stop_reason_ds Is Nothing Then

            For Each row In stop_reason_ds.Tables(view_name).Rows
                Dim element As New Element
                element.Name = row.Item("machine_id").ToString
                ' The color is taken before the zero-value check, so a dropped row still uses up a
                ' palette slot and the colors stay tied to row position.
                element.Color = arrColor(the_color_index)
                the_color_index = the_color_index + 1
                If the_color_index = 30 Then the_color_index = 0
                If Not IsDBNull(row.Item("stop_time")) Then
                    If Not hour Then
                        element.YValue = row.Item("stop_time") / 3600
                    Else
                        element.YValue = row.Item("stop_time")
                    End If
                End If
                ' Only nonzero values become slices.
                If element.YValue Then
                    stop_reason_detail.Elements.Add(element)
                End If
            Next
        End If

        the_chart.SeriesCollection.Add(stop_reason_detail)
    End Sub

    ''' <summary>
    ''' Pie of stop time per object, with id and description as the name. "automatic" in any letter
    ''' case, or a DBNull color, takes the next arrColor entry. Any other text goes to
    ''' Color.FromName. Unlike the other pie routines, "-" rows get no yellow special case.
    ''' </summary>
    Sub stop_reason_group_detail(ByRef the_chart As Chart, ByVal stop_reason_ds As DataSet, ByVal hour As Boolean, ByVal view_name As String)
        Dim stop_reason_detail As New Series
        Dim row As DataRow
        Dim color_index As Integer = 0
        Dim the_color As String
        the_chart.Type = ChartType.Pie
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Template = "%value %icon %name"
        the_chart.LegendBox.Orientation = Orientation.BottomRight

        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not stop_reason_ds Is Nothing Then

            For Each row In stop_reason_ds.Tables(view_name).Rows
                Dim element As New Element
                element.Name = row.Item("object_id").ToString & ": " & row.Item("object_description")
                ' DBNull maps to "automatic" before the lower-case comparison below.
                the_color = IIf(IsDBNull(row.Item("object_color")), "automatic", row.Item("object_color"))
                ' ToLower makes the match case-insensitive, unlike the two fixed spellings tested
                ' elsewhere.
                If the_color.ToLower = "automatic" Then
                    element.Color = arrColor(color_index)
                    color_index = color_index + 1
                    If color_index = 30 Then color_index = 0
                Else
                    ' FromName accepts any known color name, not just choose_chart_color's list.
                    element.Color = Drawing.Color.FromName(the_color)
                End If
                If Not IsDBNull(row.Item("stop_time")) Then
                    If Not hour Then
                        element.YValue = row.Item("stop_time") / 3600
                    Else
                        element.YValue = row.Item("stop_time")
                    End If
                End If
                If element.YValue Then
                    stop_reason_detail.Elements.Add(element)
                End If

            Next
        End If

        the_chart.SeriesCollection.Add(stop_reason_detail)
    End Sub

    ''' <summary>
    ''' Line chart of stop time per stop reason over a period, followed by a trend and a total
    ''' series from a second service call. The rows of report_stopreason_analys must come in
    ''' consecutive blocks of dateserie + 1 rows per reason. Each block becomes one series whose
    ''' color comes from its first row. Each reason code is appended to the shared
    ''' arrStop_reason_report, which is cleared at the start.
    ''' </summary>
    Sub update_statistics_stop_reason_analys(ByVal username As String, ByRef the_chart As Chart, ByVal type_of_date As Integer, ByVal stop_reason_ds As DataSet, ByVal start_date As Date, ByVal stop_date As Date)
        Dim stop_reason_code As String
        Dim first_string As Boolean = True
        Dim I As Integer = 0
        ' Numbered messages go to logg at each stage, so a log shows how far the routine got.
        logg("stopporsaksanalys: 2")
        Dim value_counter As Integer = 0
        Dim j As Integer
        Dim number_of_weeks As Integer
        Dim dateserie As Integer
        Dim the_color As String
        Dim K As Integer = 0
        Dim w As Integer

        Dim sc As New SeriesCollection
        the_chart.DefaultSeries.Line.Width = 1
        the_chart.DefaultSeries.Type = SeriesType.Line
        the_chart.XAxis.TickLabelMode = TickLabelMode.Automatic
        the_chart.XAxis.TickLabelAngle = 45
        the_chart.LegendBox.Orientation = Orientation.BottomRight
        the_chart.LegendBox.Visible = True
        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        ' type_of_date 1, 2 and 3 select days, weeks and months. Any other value leaves dateserie
        ' at 0, which makes each row its own series.
        Select Case type_of_date
            Case 1
                ' Day example: start on the 1st and stop on the 7th gives 6, so each series has 7
                ' points.
                dateserie = CInt(DateDiff(DateInterval.Day, start_date, stop_date))

            Case 2
                If BolProxy Then
                    objws = webservicelocal_proxy()

                End If
                number_of_weeks = objws.fensavo_get_number_of_sys_week(StrCompany_id, StrCompany_key, start_date, stop_date).Tables("sys_week_numbers").Rows.Count
                ' The week count comes from the service, minus one, because the inner loop is
                ' inclusive.
                dateserie = number_of_weeks - 1
            Case 3 'month
                ' Month span. The inner loop is inclusive, so January to March gives 3 points.
                dateserie = CInt(DateDiff(DateInterval.Month, start_date, stop_date))

        End Select

        ' number_of_weeks is reused to hold the data row count, which the Exit For below compares
        ' against.
        number_of_weeks = stop_reason_ds.Tables("report_stopreason_analys").Rows.Count
        ' The list is cleared first, so it ends up holding exactly the reasons charted by this
        ' call, in chart order.
        arrStop_reason_report.Clear()
        logg("stopporsaksanalys: 3")
        ' With dateserie 6 and 21 rows, w takes 0, 6, 12 and 18, but the Exit For ends the loop
        ' after three blocks of seven rows. With dateserie 0 the Step is 0, and only that Exit For
        ' ends the loop.
        For w = 0 To number_of_weeks Step dateserie
            Dim series1 As New Series
            series1.Type = SeriesType.Line
            series1.Name = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_description")
            stop_reason_code = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_reason")
            arrStop_reason_report.Add(stop_reason_code)
            ' The color is read from the first row of each block and applies to the whole series.
            the_color = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_reason_color")
            value_counter = value_counter + 1

            ' Each pass reads one row and advances I, so a block is always dateserie + 1 rows.
            For j = 0 To dateserie
                Dim element As New Element
                element.Name = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("type_of_date_date")
                ' The color is applied only once per block, to its first element and to the series
                ' default the other points use.
                If first_string Then
                    first_string = False
                    ' Only the exact text "Automatic" uses the palette here. "automatic" goes to
                    ' choose_chart_color and gets Color.Empty.
                    If the_color = "Automatic" Then
                        element.Color = arrColor(K)
                        series1.DefaultElement.Color = arrColor(K)
                        K = K + 1
                        If K = 30 Then K = 0
                    Else
                        element.Color = choose_chart_color(the_color)
                        series1.DefaultElement.Color = choose_chart_color(the_color)
                    End If

                End If

                ' Seconds become hours rounded to two decimals: 5400 gives 1.5.
                element.YValue = CDbl(Math.Round(stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_time") / 3600, 2))

                series1.Elements.Add(element)
                I = I + 1
            Next
            sc.Add(series1)
            ' Reset so the next block sets its own color.
            first_string = True
            ' Leaving as soon as the rows run out keeps the next block from reading past the
            ' table.
            If I >= number_of_weeks Then Exit For

        Next
        logg("stopporsaksanalys: 4")

        ' The trend is calculated from the collection holding every reason series, and named by
        ' tlFensavo.Tl text.
        Dim newSeries As Series = sc.Calculate(tlFensavo.Tl(1131), Calculation.LinearTrend)
        newSeries.Type = SeriesType.Line
        sc.Add(newSeries)
        ' The timeout is set on the objws in use, and a proxy replacement follows when BolProxy is
        ' set.
        objws.Timeout = 180000
        If BolProxy Then
            objws = webservicelocal_proxy()

        End If
        logg("stopporsaksanalys: 8")
        ' The total is fetched for the given username, not derived from the rows charted above.
        Dim ds As DataSet = objws.fensavo_report_stopreason_analys_total(StrCompany_id, StrCompany_key, username)
        logg("stopporsaksanalys: 5")

        ' The total series is added only when the service returns a DataSet.
        If Not ds Is Nothing Then
            Dim mother_serie As New Series
            mother_serie.Name = tlFensavo.Tl(400)
            value_counter = value_counter + 1
            mother_serie.Type = SeriesType.Line
            w = 0
            ' w is reset and indexes the same rows the enumeration visits.
            For Each row As DataRow In ds.Tables("report_stopreason_analys").Rows
                Dim mother_element As New Element
                mother_element.Name = ds.Tables("report_stopreason_analys").Rows(w).Item("type_of_date_date")
                ' The total uses the same hours conversion and rounding as the reason series.
                mother_element.YValue = CDbl(Math.Round(ds.Tables("report_stopreason_analys").Rows(w).Item("stop_time") / 3600, 2))
                mother_serie.Elements.Add(mother_element)
                w = w + 1
            Next
            ' Added after the trend, so the total does not feed into it.
            sc.Add(mother_serie)
        End If
        ' Nothing reaches the chart until every series is built.
        the_chart.SeriesCollection.Add(sc)
        logg("stopporsaksanalys: 6")
    End Sub

    ''' <summary>
    ''' Same block-per-reason line chart as update_statistics_stop_reason_analys, but it does not
    ''' record reason codes, and the total series is fetched for the stop_reasons selection. It also
    ''' passes the total DataSet through convertFromLocalToDBTime before reading it.
    ''' </summary>
    Sub update_statistics_stop_reason_analys_selection(ByVal username As String, ByRef the_chart As Chart, ByVal type_of_date As Integer, ByVal stop_reason_ds As DataSet, ByVal stop_reasons As String, ByVal start_date As Date, ByVal stop_date As Date)
        Dim first_string As Boolean = True
        Dim I As Integer = 0

        Dim value_counter As Integer = 0
        Dim j As Integer
        Dim number_of_weeks As Integer
        Dim dateserie As Integer
        Dim the_color As String
        Dim K As Integer = 0
        Dim w As Integer

        Dim sc As New SeriesCollection
        the_chart.DefaultSeries.Line.Width = 1
        the_chart.DefaultSeries.Type = SeriesType.Line
        the_chart.XAxis.TickLabelMode = TickLabelMode.Automatic
        the_chart.XAxis.TickLabelAngle = 45
        the_chart.LegendBox.Orientation = Orientation.BottomRight
        the_chart.LegendBox.Visible = True
        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        Select Case type_of_date
            Case 1
                dateserie = CInt(DateDiff(DateInterval.Day, start_date, stop_date))

            Case 2
                If BolProxy Then
                    objws = webservicelocal_proxy()

                End If
                number_of_weeks = objws.fensavo_get_number_of_sys_week(StrCompany_id, StrCompany_key, start_date, stop_date).Tables("sys_week_numbers").Rows.Count
                dateserie = number_of_weeks - 1
            Case 3 'month
                dateserie = CInt(DateDiff(DateInterval.Month, start_date, stop_date))

        End Select

        ' Holds the data row count, the bound for the Exit For further down.
        number_of_weeks = stop_reason_ds.Tables("report_stopreason_analys").Rows.Count
        ' Outer steps of dateserie, ended in practice by the Exit For once every row is used. A
        ' dateserie of 0 gives Step 0.
        For w = 0 To number_of_weeks Step dateserie
            Dim series1 As New Series
            series1.Type = SeriesType.Line
            series1.Name = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_description")

            ' The color comes from the block's first row, as in the unfiltered version.
            the_color = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_reason_color")
            value_counter = value_counter + 1
            For j = 0 To dateserie
                Dim element As New Element
                element.Name = stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("type_of_date_date")
                If first_string Then
                    first_string = False
                    ' Only the exact text "Automatic" takes the palette, cycling 0 to 29.
                    If the_color = "Automatic" Then
                        element.Color = arrColor(K)
                        series1.DefaultElement.Color = arrColor(K)
                        K = K + 1
                        If K = 30 Then K = 0
                    Else
                        element.Color = choose_chart_color(the_color)
                        series1.DefaultElement.Color = choose_chart_color(the_color)
                    End If
                End If

                element.YValue = CDbl(Math.Round(stop_reason_ds.Tables("report_stopreason_analys").Rows(I).Item("stop_time") / 3600, 2))

                series1.Elements.Add(element)
                I = I + 1
            Next
            sc.Add(series1)
            first_string = True
            If I >= number_of_weeks Then Exit For

        Next

        ' The trend is calculated over every series collected so far.
        Dim newSeries As Series = sc.Calculate(tlFensavo.Tl(1131), Calculation.LinearTrend)
        newSeries.Type = SeriesType.Line
        sc.Add(newSeries)
        objws.Timeout = 180000
        If BolProxy Then
            objws = webservicelocal_proxy()

        End If
        ' The selection string is passed on, so the total covers only the chosen reasons.
        Dim ds As DataSet = objws.fensavo_report_stopreason_analys_total_selection(StrCompany_id, StrCompany_key, username, stop_reasons)

        If Not ds Is Nothing Then
            ' The conversion runs on the total DataSet before any of its rows are read.
            convertFromLocalToDBTime(ds)
            Dim mother_serie As New Series
            mother_serie.Name = tlFensavo.Tl(400)
            value_counter = value_counter + 1
            mother_serie.Type = SeriesType.Line
            w = 0
            For Each row As DataRow In ds.Tables("report_stopreason_analys").Rows
                Dim mother_element As New Element
                mother_element.Name = ds.Tables("report_stopreason_analys").Rows(w).Item("type_of_date_date")
                mother_element.YValue = CDbl(Math.Round(ds.Tables("report_stopreason_analys").Rows(w).Item("stop_time") / 3600, 2))
                mother_serie.Elements.Add(mother_element)
                w = w + 1
            Next
            sc.Add(mother_serie)
        End If
        the_chart.SeriesCollection.Add(sc)

    End Sub

    ''' <summary>
    ''' Bar chart with one bar per deviation code, its value taken from deviation_id_count. Row n
    ''' gets arrColor(n) and the index never wraps. Bars with a zero count are dropped, but their
    ''' colors are still used up.
    ''' </summary>
    Sub update_statistics_deviations(ByRef the_chart As Chart, ByVal deviation_ds As DataSet)
        Dim deviation_series As New Series
        Dim row As DataRow
        Dim color_index As Integer = 0

        the_chart.Type = ChartType.Bar
        the_chart.LegendBox.Visible = False
        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not deviation_ds Is Nothing Then

            For Each row In deviation_ds.Tables(0).Rows
                Dim element As New Element
                element.Name = row.Item("deviation_id").ToString & ": " & row.Item("deviation_description").ToString
                ' The color is taken before the zero check, so the colors follow row position, not
                ' bar position.
                element.Color = arrColor(color_index)
                color_index = color_index + 1
                ' Volume and YValue are both set to the count.
                element.Volume = CDbl(row.Item("deviation_id_count"))
                element.YValue = element.Volume
                element.ShowValue = True
                ' Zero counts are dropped.
                If element.YValue Then
                    deviation_series.Elements.Add(element)
                End If
            Next
        End If

        the_chart.SeriesCollection.Add(deviation_series)
    End Sub

    ''' <summary>
    ''' Four weekly line series from report_setup_history: planned_setup, avg_setup_time,
    ''' tot_setup_time and up_time_gross, with DBNull shown as 0. Rows are counted through Tables(0)
    ''' but read by index from report_setup_history, so both must be the same table or have matching
    ''' row counts.
    ''' </summary>
    Sub setup_time_per_tool_graf(ByVal the_chart As Chart, ByVal setup_tool As DataSet)
        Dim sc As New SeriesCollection
        Dim I As Integer = 0
        Dim s_plan As New Series
        Dim average_time As New Series
        Dim actuell As New Series
        Dim planned_time As New Series

        ' The chart type is Bar, but every series below is set to Line, so the series type decides
        ' how they are drawn.
        the_chart.Type = ChartType.Bar
        ' Unclustered, so the four lines share one x position per week.
        the_chart.XAxis.ClusterColumns = False
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Template = "%icon %name"

        s_plan.Type = SeriesType.Line
        s_plan.Name = tlFensavo.Tl(954)
        average_time.Type = SeriesType.Line
        average_time.Name = tlFensavo.Tl(1082) & ", " & tlFensavo.Tl(1597)
        actuell.Type = SeriesType.Line
        actuell.Name = "Upp, brutto"
        planned_time.Type = SeriesType.Line
        planned_time.Name = tlFensavo.Tl(1084) & ", " & tlFensavo.Tl(1597)

        If Not setup_tool Is Nothing Then
            ' Only the count of Tables(0) rows matters here. The values are read through I.
            For Each row In setup_tool.Tables(0).Rows
                Dim element_splan As New Element

                ' Every series uses week_number as the label, so the four points of a row line up.
                element_splan.Name = setup_tool.Tables("report_setup_history").Rows(I).Item("week_number")
                If Not IsDBNull(setup_tool.Tables("report_setup_history").Rows(I).Item("planned_setup")) Then
                    element_splan.YValue = setup_tool.Tables("report_setup_history").Rows(I).Item("planned_setup")
                Else
                    element_splan.YValue = 0
                End If
                s_plan.Elements.Add(element_splan)

                Dim element_average As New Element
                element_average.Name = setup_tool.Tables("report_setup_history").Rows(I).Item("week_number")
                If Not IsDBNull(setup_tool.Tables("report_setup_history").Rows(I).Item("avg_setup_time")) Then
                    element_average.YValue = setup_tool.Tables("report_setup_history").Rows(I).Item("avg_setup_time")
                Else
                    element_average.YValue = 0
                End If
                average_time.Elements.Add(element_average)

                Dim element_actuell As New Element
                element_actuell.Name = setup_tool.Tables("report_setup_history").Rows(I).Item("week_number")
                If Not IsDBNull(setup_tool.Tables("report_setup_history").Rows(I).Item("up_time_gross")) Then
                    element_actuell.YValue = setup_tool.Tables("report_setup_history").Rows(I).Item("up_time_gross")
                Else
                    element_actuell.YValue = 0
                End If
                actuell.Elements.Add(element_actuell)

                Dim element_planned_time As New Element
                element_planned_time.Name = setup_tool.Tables("report_setup_history").Rows(I).Item("week_number")
                If Not IsDBNull(setup_tool.Tables("report_setup_history").Rows(I).Item("tot_setup_time")) Then
                    element_planned_time.YValue = setup_tool.Tables("report_setup_history").Rows(I).Item("tot_setup_time")
                Else
                    element_planned_time.YValue = 0
                End If
                planned_time.Elements.Add(element_planned_time)

                I = I + 1
            Next
        End If
        ' The series are added in this order, so the legend lists total setup time before the
        ' gross up-time series, not in the order they were built.
        sc.Add(s_plan)
        sc.Add(average_time)
        sc.Add(planned_time)
        sc.Add(actuell)

        the_chart.SeriesCollection.Add(sc)
    End Sub

    ''' <summary>
    ''' Two bar series per week comparing original and real batch scrap from
    ''' report_batch_scrap_differences. A DBNull quantity leaves the element's YValue unset, but the
    ''' element is still added, so both series keep one point per week.
    ''' </summary>
    Sub batch_scrap_differences_per_week_graph(ByVal the_chart As Chart, ByVal scrap_diff As DataSet)
        Dim sc As New SeriesCollection
        Dim I As Integer = 0
        Dim original_scrap As New Series
        Dim real_scrap As New Series
        the_chart.Type = ChartType.Bar
        the_chart.LegendBox.Visible = True
        the_chart.LegendBox.Template = "%icon %name"

        original_scrap.Name = tlFensavo.Tl(1482)
        real_scrap.Name = tlFensavo.Tl(1483)

        If Not scrap_diff Is Nothing Then
            For Each row In scrap_diff.Tables(0).Rows
                Dim element_scrap As New Element
                element_scrap.Name = scrap_diff.Tables("report_batch_scrap_differences").Rows(I).Item("week_number")

                ' No 0 is written for DBNull here, unlike setup_time_per_tool_graf.
                If Not IsDBNull(scrap_diff.Tables("report_batch_scrap_differences").Rows(I).Item("batch_original_scrap_qty")) Then
                    element_scrap.YValue = scrap_diff.Tables("report_batch_scrap_differences").Rows(I).Item("batch_original_scrap_qty")
                End If
                original_scrap.Elements.Add(element_scrap)

                Dim element_real As New Element
                element_real.Name = scrap_diff.Tables("report_batch_scrap_differences").Rows(I).Item("week_number")
                If Not IsDBNull(scrap_diff.Tables("report_batch_scrap_differences").Rows(I).Item("batch_real_scrap_qty")) Then
                    element_real.YValue = scrap_diff.Tables("report_batch_scrap_differences").Rows(I).Item("batch_real_scrap_qty")
                End If
                real_scrap.Elements.Add(element_real)
                I = I + 1
            Next
        End If
        sc.Add(original_scrap)
        sc.Add(real_scrap)

        the_chart.SeriesCollection.Add(sc)
    End Sub

    ''' <summary>
    ''' Bar chart with one bar per scrap reason, built the same way as update_statistics_deviations.
    ''' Volume and YValue are both scrap_qty, colors follow row position through arrColor without
    ''' wrapping, and zero quantities are left out.
    ''' </summary>
    Sub update_statistics_scrap(ByRef the_chart As Chart, ByVal scrap_ds As DataSet)
        Dim scrap_series As New Series
        Dim row As DataRow
        Dim color_index As Integer = 0

        the_chart.Type = ChartType.Bar
        the_chart.LegendBox.Visible = False
        Dim the_axis As New Axis
        the_axis.NumberPercision = 2
        the_chart.YAxis = the_axis

        If Not scrap_ds Is Nothing Then

            For Each row In scrap_ds.Tables(0).Rows
                Dim element As New Element
                ' Bars are named "reason: description".
                element.Name = row.Item("scrap_reason").ToString & ": " & row.Item("scrap_description").ToString
                element.Color = arrColor(color_index)
                color_index = color_index + 1
                ' CDbl throws on a DBNull quantity, and there is no Try here to catch it.
                element.Volume = CDbl(row.Item("scrap_qty"))
                element.YValue = element.Volume
                element.ShowValue = True
                ' Zero scrap rows are skipped, but the color index has already advanced for them.
                If element.YValue Then
                    scrap_series.Elements.Add(element)
                End If
            Next
        End If

        the_chart.SeriesCollection.Add(scrap_series)
    End Sub

End Module
