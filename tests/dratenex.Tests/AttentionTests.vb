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
End Class
