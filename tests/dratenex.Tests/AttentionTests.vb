' The slide show (start file fensavo_attention: modStart shows frmAttention) against the back-end
' stand-in stubs/SoapBackend, started on a free port with a copy of its shipped data folder and the
' show's rows written into that copy. The form reads fensavo_attention_ini.txt (company, key, show)
' from its working folder and writes its logs there, so the test works in a temp folder of its own.
' The form's controls are Friend members, so they are reached by reflection.
Imports System.Data
Imports System.IO

<Collection("Working folder")>
Public Class AttentionTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "attention_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process
    Private attention As Global.dratenex.frmAttention

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub A_message_slide_shows_its_texts_and_the_next_slide_follows_after_its_duration()
        ' Show 7: a message slide of 10 s (the shortest the show allows), then a department
        ' overview of 10 s.
        File.WriteAllText(Path.Combine(workFolder, "fensavo_attention_ini.txt"), "1" & vbCrLf & "standin-key-1" & vbCrLf & "7" & vbCrLf)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_attention_verify_company_slide.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_attention_valid_start_date_3_0_S.txt"), "true")
        Dim show As New DataSet("NewDataSet")
        Dim slides As DataTable = show.Tables.Add("object_attention_slide_show_view")
        For Each c As String In {"slide_id", "backdropsize_width", "backdropsize_height", "slide_type_id", "slide_duration", "header_percent"}
            slides.Columns.Add(c, GetType(Integer))
        Next
        For Each c As String In {"slide_content", "heading", "backdrop", "grid_color1", "grid_color2", "text_color_heading", "text_color_grid", "grid_header_background_color", "grid_background_color"}
            slides.Columns.Add(c, GetType(String))
        Next
        slides.Rows.Add(501, 0, 0, 4, 10, 0, "", "Notice")
        slides.Rows.Add(502, 0, 0, 8, 10, 0, "10", "Department 10")
        show.WriteXml(Path.Combine(dataFolder, "fensavo_get_slide_show_3_0_R.xml"), XmlWriteMode.WriteSchema)
        Dim texts As New DataSet("NewDataSet")
        Dim text As DataTable = texts.Tables.Add("object_attention_fixed_text_view")
        For Each c As String In {"text1", "text2", "text3", "text4", "text5", "name"}
            text.Columns.Add(c, GetType(String))
        Next
        text.Columns.Add("start_date", GetType(Date))
        text.Columns.Add("stop_date", GetType(Date))
        text.Rows.Add("Safety first", "Wear your glasses", "Team meeting at 14:00", DBNull.Value, DBNull.Value, "Notice", Date.Today.AddDays(-1), Date.Today.AddDays(1))
        texts.WriteXml(Path.Combine(dataFolder, "fensavo_get_attention_text.xml"), XmlWriteMode.WriteSchema)
        server = Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()

        ' Its overview tables open their images from the working folder as they are made (a
        ' failed construction would be disposed later, and the form's Disposed ends the program).
        CopyShippedPictures(workFolder)

        ' As Main and its fensavo_attention branch start it: the splash screen the form reports
        ' its progress on, then the form.
        Dim splash As New Global.dratenex.SplashScreen1()
        GetType(Global.dratenex.frmAttention).Assembly.GetType("dratenex.modStart", True).GetField("frmSplash").SetValue(Nothing, splash)
        splash.Show()
        attention = New Global.dratenex.frmAttention()
        attention.Show()

        Dim tabs As TabControl = DirectCast(Member(attention, "tabAttention"), TabControl)
        Dim textPage As TabPage = DirectCast(Member(attention, "tabpText"), TabPage)
        Dim overviewPage As TabPage = DirectCast(Member(attention, "tabpOverview1"), TabPage)
        Dim body As Label = DirectCast(Member(attention, "lblText"), Label)
        Dim heading As Label = DirectCast(Member(attention, "lblText_heading"), Label)

        Dim shown As Date = WaitFor(Function() tabs.SelectedTab Is textPage, 90)
        ' The message slide: its heading and its three texts, on its page of the show.
        Assert.Equal("Notice", heading.Text)
        Assert.Equal({"Safety first", "Wear your glasses", "Team meeting at 14:00"}, body.Text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries))
        Assert.True(body.Visible AndAlso heading.Visible)
        Assert.Same(textPage, body.Parent.Parent)
        Assert.Same(textPage, heading.Parent)

        ' The overview follows once the message's 10 s are over.
        Dim followed As Date = WaitFor(Function() tabs.SelectedTab Is overviewPage, 30)
        Assert.InRange((followed - shown).TotalSeconds, 9.0, 14.0)
        Assert.Contains("Service1.fensavo_get_attention_text(company_id=""1"", company_key=""standin-key-1"", slide=""501"")", Journal(dataFolder))
    End Sub

    <Fact>
    Public Sub A_setup_report_marks_a_next_order_without_a_planned_start_with_dashes()
        ' Show 8: one setup report slide (type 12). Its one machine has a next card whose planned
        ' start is not known yet.
        File.WriteAllText(Path.Combine(workFolder, "fensavo_attention_ini.txt"), "1" & vbCrLf & "standin-key-1" & vbCrLf & "8" & vbCrLf)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_attention_verify_company_slide.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_attention_valid_start_date_3_0_S.txt"), "true")
        Dim show As New DataSet("NewDataSet")
        Dim slides As DataTable = show.Tables.Add("object_attention_slide_show_view")
        For Each c As String In {"slide_id", "backdropsize_width", "backdropsize_height", "slide_type_id", "slide_duration", "header_percent"}
            slides.Columns.Add(c, GetType(Integer))
        Next
        For Each c As String In {"slide_content", "heading", "backdrop", "grid_color1", "grid_color2", "text_color_heading", "text_color_grid", "grid_header_background_color", "grid_background_color"}
            slides.Columns.Add(c, GetType(String))
        Next
        slides.Rows.Add(601, 0, 0, 12, 60, 0, "10", "Setups")
        show.WriteXml(Path.Combine(dataFolder, "fensavo_get_slide_show_3_0_R.xml"), XmlWriteMode.WriteSchema)
        Dim setups As New DataSet("NewDataSet")
        Dim setup As DataTable = setups.Tables.Add("setup_data")
        For Each c As String In {"machine_id", "next_part_no", "card_no", "part_no", "next_card_no"}
            setup.Columns.Add(c, GetType(String))
        Next
        For Each c As String In {"insatser", "order_rem_hours", "cavity_reduction", "card_good_qty", "work_order_qty"}
            setup.Columns.Add(c, GetType(Double))
        Next
        setup.Columns.Add("order_finished", GetType(Date))
        setup.Columns.Add("next_order_planned_start_time", GetType(Date))
        setup.Rows.Add("M1", "P-200", "C1001", "P-100", "C1002", 2, 5, 0, 40, 100, Date.Now.AddHours(5), DBNull.Value)
        setups.WriteXml(Path.Combine(dataFolder, "fensavo_attention_get_setup_data_v2_3_0.xml"), XmlWriteMode.WriteSchema)
        server = Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)

        Dim splash As New Global.dratenex.SplashScreen1()
        GetType(Global.dratenex.frmAttention).Assembly.GetType("dratenex.modStart", True).GetField("frmSplash").SetValue(Nothing, splash)
        splash.Show()
        attention = New Global.dratenex.frmAttention()
        attention.Show()

        Dim tabs As TabControl = DirectCast(Member(attention, "tabAttention"), TabControl)
        Dim reportPage As TabPage = DirectCast(Member(attention, "tabpSetup_report"), TabPage)
        WaitFor(Function() tabs.SelectedTab Is reportPage, 90)
        ' Row 1 of the report: machine, part, then the next order's start, unknown here.
        Dim cells As ArrayList = DirectCast(Member(attention, "alSetup_controls"), ArrayList)
        Assert.Equal("M1", DirectCast(cells(14), Control).Text)
        Assert.Equal("P-100", DirectCast(cells(28), Control).Text)
        Assert.Equal("---", DirectCast(cells(42), Control).Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the form ends the program (its Disposed handler calls Application.Exit, which
        ' under Mono disposes the open forms again, without end): its timers are stopped and it is
        ' hidden instead.
        If attention IsNot Nothing Then
            DirectCast(Member(attention, "tmrScreen_update_60_sec"), Timer).Enabled = False
            DirectCast(Member(attention, "tmrUpdate_slide"), Timer).Enabled = False
            attention.Hide()
        End If
        EndTest(server, oldFolder, root)
    End Sub

    <Fact>
    Public Sub A_machine_7_8_9_slide_keeps_its_summed_production_box()
        ' Slide type 26 on the second site's machines 100, 110 and 10, their pallets summed to 42.
        ' The machines' table comes first, then the hourly table and machine_info.
        Dim machines As New DataSet("NewDataSet")
        Dim status As DataTable = machines.Tables.Add("machine_status")
        For Each c As String In {"machine_id", "object_description", "calculated_statistical_value_1", "calculated_statistical_value_2", "status_color"}
            status.Columns.Add(c, GetType(String))
        Next
        For Each id As String In {"100", "110", "10"}
            status.Rows.Add(id, "Machine " & id, "1", "2", "Green")
        Next
        Dim hours As DataSet = HourTables({"24Hours_data"}, {"100", "110", "10"})
        For Each t As DataTable In hours.Tables.Cast(Of DataTable)().ToList()
            hours.Tables.Remove(t)
            machines.Tables.Add(t)
        Next
        machines.WriteXml(Path.Combine(dataFolder, "fensavo_get_GT_machine_7_8_9.xml"), XmlWriteMode.WriteSchema)
        WriteTable(dataFolder, "fensavo_get_summed_calc_value", "summed", {"value"}, New Object() {42.0})
        ShowSlides("1001", New Object() {701, 0, 0, 26, 60, 0, "g:qty", "Pallets"})

        Dim tabs As TabControl = DirectCast(Member(attention, "tabAttention"), TabControl)
        WaitFor(Function() tabs.SelectedTab Is DirectCast(Member(attention, "tabpGT_machine_7_8_9"), TabPage), 90)
        Dim chart As dotnetCHARTING.WinForms.Chart = DirectCast(Member(attention, "chart_running_24_hours_machine_789"), dotnetCHARTING.WinForms.Chart)
        ' The three machines and their total, and beside them the box with the summed pallets.
        Assert.Equal({"Machine 100", "Machine 110", "Machine 10", "Total"}, chart.SeriesCollection.Select(Function(s) s.Name).ToArray())
        Assert.Single(chart.ExtraLegendBoxes)
        Assert.Equal("Produktion sen 10:00 (pall)", chart.ExtraLegendBoxes(0).Header.Label.Text)
        Assert.Equal("42", CStr(chart.ExtraLegendBoxes(0).ExtraEntries.Single().Value))
    End Sub

    <Fact>
    Public Sub A_machine_1_to_4_slide_keeps_its_daily_production_box()
        ' Slide type 24 on the second site's machines 100 and 110, whose value 3 adds up to 12.5.
        WriteTable(dataFolder, "fensavo_get_GT_machine_1_to_4_info", "machine_status", {"machine_id", "object_description", "calculated_statistical_value_1", "calculated_statistical_value_2", "calculated_statistical_value_3", "status_color"},
                   New Object() {"100", "Machine 100", 1.0, 2.0, 5.0, "Green"},
                   New Object() {"110", "Machine 110", 1.0, 2.0, 7.5, "Green"})
        HourTables({"24Hours_data"}, {"100", "110"}).WriteXml(Path.Combine(dataFolder, "fensavo_get_GT_machine_1_to_4.xml"), XmlWriteMode.WriteSchema)
        ShowSlides("1001", New Object() {801, 0, 0, 24, 60, 0, "", "Machining"})

        Dim tabs As TabControl = DirectCast(Member(attention, "tabAttention"), TabControl)
        WaitFor(Function() tabs.SelectedTab Is DirectCast(Member(attention, "tabpGT_machine_1_to_4"), TabPage), 90)
        Dim chart As dotnetCHARTING.WinForms.Chart = DirectCast(Member(attention, "chartRunning24_1_to_4"), dotnetCHARTING.WinForms.Chart)
        Assert.Equal({"Machine 100", "Machine 110", "Total"}, chart.SeriesCollection.Select(Function(s) s.Name).ToArray())
        Assert.Single(chart.ExtraLegendBoxes)
        Assert.Equal("Dygnsproduktion sen 10:00", chart.ExtraLegendBoxes(0).Header.Label.Text)
        Assert.Equal(12.5, CDbl(chart.ExtraLegendBoxes(0).ExtraEntries.Single().Value))
    End Sub

    <Fact>
    Public Sub The_tabular_overview_gives_its_fourth_chart_each_machine_and_its_total_once()
        ' Slide type 23 on the second site: one machine on each of the first two charts, two on the
        ' third, and machines 100, 110 and 10 on the fourth.
        HourTables({"machine_5", "machine_6", "machine_1_to_4", "machine_7_to_9"}, {"M1"}, {"B200"}, {"20", "M101"}, {"100", "110", "10"}).WriteXml(Path.Combine(dataFolder, "fensavo_get_GT_tabular_diagrams.xml"), XmlWriteMode.WriteSchema)
        WriteTable(dataFolder, "fensavo_get_stat_values", "stat", {"machine_id", "calculated_statistical_value_1", "calculated_statistical_value_2", "calculated_statistical_value_3"},
                   New Object() {"100", "1", "2", "3"}, New Object() {"110", "1", "2", "3"}, New Object() {"10", "1", "2", "3"},
                   New Object() {"20", "1", "2", "3"}, New Object() {"B200", "1", "2", "3"})
        ShowSlides("1001", New Object() {901, 0, 0, 23, 60, 0, "", "Overview"})

        Dim tabs As TabControl = DirectCast(Member(attention, "tabAttention"), TabControl)
        WaitFor(Function() tabs.SelectedTab Is DirectCast(Member(attention, "tabpGT_tabular_diagram"), TabPage), 90)
        Dim chart As dotnetCHARTING.WinForms.Chart = DirectCast(Member(attention, "chartGT_tabular_diagrams_machine_7_to_9"), dotnetCHARTING.WinForms.Chart)
        Assert.Equal({"Machine 100", "Machine 110", "Machine 10", "Total"}, chart.SeriesCollection.Select(Function(s) s.Name).ToArray())
        ' Its box: the pallets of the three machines, 2 each.
        Assert.Equal(6.0, CDbl(chart.ExtraLegendBoxes.Single().ExtraEntries.Single().Value))
    End Sub

    <Fact>
    Public Sub A_dynamic_slide_text_box_keeps_a_font_it_can_draw_with()
        ' Slide type 11: one machine drawn as a text box (symbol type 1), green.
        WriteTable(dataFolder, "attention_get_controls_placement_data_3_0", "controls", {"symbol_type", "x_size", "y_size", "x_pos", "y_pos", "font_size", "machine_id", "tooltip"},
                   New Object() {"1", 160, 60, 100, 150, 14, "M1", "Press 1"})
        File.WriteAllText(Path.Combine(dataFolder, "attention_get_control_backcolor_stopreason_red_yellow_green.txt"), "Green")
        ShowSlides("1", New Object() {951, 0, 0, 11, 60, 0, "", "Floor"})

        Dim box As TextBox = Nothing
        WaitFor(Function()
                    box = attention.Controls.Find("txtDynamic_text_box_0", False).OfType(Of TextBox)().FirstOrDefault()
                    Return box IsNot Nothing
                End Function, 90)
        Pump(2)
        Assert.Equal("M1", box.Text)
        Assert.Equal(14.0F, box.Font.Size)
        Assert.True(box.Font.GetHeight() > 0)
        Using picture As New Bitmap(box.Width, box.Height)
            box.DrawToBitmap(picture, New Rectangle(0, 0, box.Width, box.Height))
        End Using
        Dim logs As String = String.Concat(Directory.GetFiles(Path.Combine(workFolder, "fensavo_log")).Select(Function(f) ReadShared(f)))
        Assert.DoesNotContain("Errors occurred in draw_dynamic_controls", logs)
    End Sub

    <Fact>
    Public Sub The_tabular_overview_draws_its_charts_when_machine_100_has_no_statistics_yet()
        ' Slide type 23 on the second site, as above, but machine 100 has no row of statistics.
        HourTables({"machine_5", "machine_6", "machine_1_to_4", "machine_7_to_9"}, {"M1"}, {"B200"}, {"20", "M101"}, {"100", "110", "10"}).WriteXml(Path.Combine(dataFolder, "fensavo_get_GT_tabular_diagrams.xml"), XmlWriteMode.WriteSchema)
        WriteTable(dataFolder, "fensavo_get_stat_values", "stat", {"machine_id", "calculated_statistical_value_1", "calculated_statistical_value_2", "calculated_statistical_value_3"},
                   New Object() {"110", "1", "2", "3"}, New Object() {"10", "1", "2", "3"},
                   New Object() {"20", "1", "2", "3"}, New Object() {"B200", "1", "2", "3"})
        ShowSlides("1001", New Object() {902, 0, 0, 23, 60, 0, "", "Overview"})

        Dim tabs As TabControl = DirectCast(Member(attention, "tabAttention"), TabControl)
        WaitFor(Function() tabs.SelectedTab Is DirectCast(Member(attention, "tabpGT_tabular_diagram"), TabPage), 90)
        Dim first As dotnetCHARTING.WinForms.Chart = DirectCast(Member(attention, "chartGT_tabular_diagrams_machine_5"), dotnetCHARTING.WinForms.Chart)
        Dim second As dotnetCHARTING.WinForms.Chart = DirectCast(Member(attention, "chartGT_tabular_diagrams_machine_6"), dotnetCHARTING.WinForms.Chart)
        Dim third As dotnetCHARTING.WinForms.Chart = DirectCast(Member(attention, "chartGT_tabular_diagrams_machines_1_to_4"), dotnetCHARTING.WinForms.Chart)
        Assert.Equal({"Machine M1"}, first.SeriesCollection.Select(Function(s) s.Name).ToArray())
        Assert.Equal({"Machine B200", "Total"}, second.SeriesCollection.Select(Function(s) s.Name).ToArray())
        Assert.Equal({"Machine 20", "Machine M101", "Total"}, third.SeriesCollection.Select(Function(s) s.Name).ToArray())
        ' The second box: machines 110 and B200, 2 each; machine 100 adds nothing.
        Assert.Equal(4.0, CDbl(second.ExtraLegendBoxes.Single().ExtraEntries.Single().Value))
    End Sub

    <Fact>
    Public Sub A_dynamic_slide_info_box_keeps_a_font_it_can_draw_with()
        ' Slide type 11: one machine drawn as three text boxes (symbol type 2), running, its order
        ' finished at a known time.
        WriteTable(dataFolder, "attention_get_controls_placement_data_3_0", "controls", {"symbol_type", "x_size", "y_size", "x_pos", "y_pos", "font_size", "machine_id", "tooltip"},
                   New Object() {"2", 160, 60, 100, 150, 14, "M2", "Lathe 2"})
        WriteTable(dataFolder, "fensavo_get_machine_status_3_0_S", "machine_status", {"status", "current_stop_reason", "order_finished"},
                   New Object() {"R", "", Date.Today.AddHours(15)})
        ShowSlides("1", New Object() {952, 0, 0, 11, 60, 0, "", "Floor"})

        Dim box As TextBox = Nothing
        WaitFor(Function()
                    box = attention.Controls.Find("txtControl_info_0", False).OfType(Of TextBox)().FirstOrDefault()
                    Return box IsNot Nothing
                End Function, 90)
        Pump(2)
        Assert.Equal(9.0F, box.Font.Size)
        Assert.True(box.Font.GetHeight() > 0)
        Using picture As New Bitmap(box.Width, box.Height)
            box.DrawToBitmap(picture, New Rectangle(0, 0, box.Width, box.Height))
        End Using
        Dim logs As String = String.Concat(Directory.GetFiles(Path.Combine(workFolder, "fensavo_log")).Select(Function(f) ReadShared(f)))
        Assert.DoesNotContain("Errors occurred in draw_dynamic_controls", logs)
    End Sub

    <Fact>
    Public Sub A_dynamic_slide_draws_the_machines_after_one_whose_order_has_no_finish_time()
        ' Slide type 11: two machines drawn as text boxes (symbol type 2), running with no order
        ' finish time.
        WriteTable(dataFolder, "attention_get_controls_placement_data_3_0", "controls", {"symbol_type", "x_size", "y_size", "x_pos", "y_pos", "font_size", "machine_id", "tooltip"},
                   New Object() {"2", 160, 60, 100, 150, 14, "M1", "Press 1"}, New Object() {"2", 160, 60, 300, 150, 14, "M2", "Lathe 2"})
        WriteTable(dataFolder, "fensavo_get_machine_status_3_0_S", "machine_status", {"status", "current_stop_reason", "order_finished"},
                   New Object() {"R", "", DBNull.Value})
        ShowSlides("1", New Object() {953, 0, 0, 11, 60, 0, "", "Floor"})

        Dim box As TextBox = Nothing
        WaitFor(Function()
                    box = attention.Controls.Find("txtControl_info_0", False).OfType(Of TextBox)().FirstOrDefault()
                    Return box IsNot Nothing
                End Function, 90)
        Pump(2)
        Assert.Equal("", box.Text)
        Assert.Equal("M2", attention.Controls.Find("txtControl_machine_1", False).OfType(Of TextBox)().Single().Text)
    End Sub

    ''' <summary>
    ''' Starts the stand-in and the show of the given slides (slide_id, backdropsize_width,
    ''' backdropsize_height, slide_type_id, slide_duration, header_percent, slide_content, heading)
    ''' for the company, as the tests above do.
    ''' </summary>
    Private Sub ShowSlides(company_id As String, ParamArray rows As Object()())
        File.WriteAllText(Path.Combine(workFolder, "fensavo_attention_ini.txt"), company_id & vbCrLf & "standin-key-1" & vbCrLf & "9" & vbCrLf)
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_attention_verify_company_slide.txt"), "true")
        File.WriteAllText(Path.Combine(dataFolder, "fensavo_get_attention_valid_start_date_3_0_S.txt"), "true")
        Dim show As New DataSet("NewDataSet")
        Dim slides As DataTable = show.Tables.Add("object_attention_slide_show_view")
        For Each c As String In {"slide_id", "backdropsize_width", "backdropsize_height", "slide_type_id", "slide_duration", "header_percent"}
            slides.Columns.Add(c, GetType(Integer))
        Next
        For Each c As String In {"slide_content", "heading", "backdrop", "grid_color1", "grid_color2", "text_color_heading", "text_color_grid", "grid_header_background_color", "grid_background_color"}
            slides.Columns.Add(c, GetType(String))
        Next
        For Each r As Object() In rows
            slides.Rows.Add(r)
        Next
        show.WriteXml(Path.Combine(dataFolder, "fensavo_get_slide_show_3_0_R.xml"), XmlWriteMode.WriteSchema)
        server = Start(port, dataFolder)
        PointClientAtServer(port)
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        Dim splash As New Global.dratenex.SplashScreen1()
        GetType(Global.dratenex.frmAttention).Assembly.GetType("dratenex.modStart", True).GetField("frmSplash").SetValue(Nothing, splash)
        splash.Show()
        attention = New Global.dratenex.frmAttention()
        attention.Show()
    End Sub

    ''' <summary>
    ''' The slides' hourly tables, one for each name with the machines given for it: machine_id,
    ''' then 24 columns each of stop, run and qty, whose names hold the hour at characters 17 and 18
    ''' (every hour 1 for stop, 60 for run and 2 for qty); then machine_info, which names each
    ''' machine "Machine &lt;id&gt;".
    ''' </summary>
    Private Shared Function HourTables(names As String(), ParamArray machines As String()()) As DataSet
        Dim ds As New DataSet("NewDataSet")
        Dim info As New DataTable("machine_info")
        info.Columns.Add("object_no", GetType(String))
        info.Columns.Add("object_description", GetType(String))
        For n As Integer = 0 To names.Length - 1
            Dim t As DataTable = ds.Tables.Add(names(n))
            t.Columns.Add("machine_id", GetType(String))
            For Each block As String In {"stop_in_the_hour_", "run__in_the_hour_", "qty__in_the_hour_"}
                For h As Integer = 0 To 23
                    t.Columns.Add(block & h.ToString("00"), GetType(Double))
                Next
            Next
            For Each id As String In machines(n)
                Dim r As DataRow = t.NewRow()
                r(0) = id
                For k As Integer = 1 To 72
                    r(k) = If(k <= 24, 1.0, If(k <= 48, 60.0, 2.0))
                Next
                t.Rows.Add(r)
                info.Rows.Add(id, "Machine " & id)
            Next
        Next
        ds.Tables.Add(info)
        Return ds
    End Function
End Class
