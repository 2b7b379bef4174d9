' Fetches the current attention slide's content from the web service and turns it into form state.
' KPI rows go into AlKPI, fixed texts into Att_texts, and machine overview rows into AlOverview1.
' get_KPI fills AlKPI for the slide's KPI count, and fill_KPI then copies AlKPI entries into
' AlKPI_controls, so AlKPI must already hold at least as many entries as the layout needs. Every
' loader replaces objws through webservicelocal_proxy when BolProxy is set, and most read the
' current slide from AlAttention(intSlide). Exceptions in load_webpage and load_text are logged
' and set BolNetwork to False.
Imports System.IO
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraCharts
Imports Newtonsoft.Json
Imports DevExpress.XtraPrinting
Imports System.Web.Services.Protocols
Imports System.Web.Services

Partial Public Class frmAttention
    Inherits Form


    ''' <summary>
    ''' Requests as many KPIs as the slide's Slide_content says (1 to 4) and passes empty strings
    ''' for the unused key slots. The request is made only when every needed key is non-empty.
    ''' </summary>
    Private Sub get_KPI(ByVal strKPI1 As String,
                        ByVal strKPI2 As String,
                        ByVal strKPI3 As String,
                        ByVal strKPI4 As String)

        ' Starts as an empty DataSet, so ds_is_valid still gets an object when no case runs or a
        ' required key is empty.
        Dim Ds_KPI As DataSet = New DataSet

        ' Kept in step with the For Each so each field can be read from the same row by position.
        Dim index As Integer = 0

        Dim kpi_oKpi As KPI

        ' With BolProxy set, objws is rebuilt before every call rather than reused.
        If BolProxy Then
            objws = webservicelocal_proxy()
        End If
        ' A Slide_content outside 1 to 4 matches no case, so no request is sent and Ds_KPI stays
        ' empty.
        Select Case AlAttention(intSlide).Slide_content

            Case 1

                If strKPI1 <> "" Then
                    Ds_KPI = objws.fensavo_get_attention_KPI(StrCompany_id, StrCompany_key, 1, strKPI1, "", "", "")
                End If

            Case 2

                If strKPI1 <> "" And strKPI2 <> "" Then
                    Ds_KPI = objws.fensavo_get_attention_KPI(StrCompany_id, StrCompany_key, 2, strKPI1, strKPI2, "", "")
                End If

            Case 3

                If strKPI1 <> "" And strKPI2 <> "" And strKPI3 <> "" Then
                    Ds_KPI = objws.fensavo_get_attention_KPI(StrCompany_id, StrCompany_key, 3, strKPI1, strKPI2, strKPI3, "")
                End If

            Case 4

                If strKPI1 <> "" And strKPI2 <> "" And strKPI3 <> "" And strKPI4 <> "" Then
                    Ds_KPI = objws.fensavo_get_attention_KPI(StrCompany_id, StrCompany_key, 4, strKPI1, strKPI2, strKPI3, strKPI4)
                End If

        End Select

        If ds_is_valid(Ds_KPI) Then

            Dim kpi_list_count As Integer = Ds_KPI.Tables("object_KPI_overview_view").Rows.Count

            For Each kpi_row As DataRow In Ds_KPI.Tables("object_KPI_overview_view").Rows

                kpi_oKpi = New KPI

                ' Each text column falls back to an empty string when the database value is NULL.
                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("description")) Then
                    kpi_oKpi.Description = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("description")
                Else
                    kpi_oKpi.Description = ""
                End If

                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("trans_date")) Then
                    kpi_oKpi.KPI_date = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("trans_date")
                Else
                    kpi_oKpi.KPI_date = ""
                End If

                ' A NULL value becomes -1, which fill_KPI shows as "--". A real value of exactly
                ' -1 would display the same way.
                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("value")) Then
                    kpi_oKpi.Value = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("value")
                Else
                    kpi_oKpi.Value = -1
                End If

                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("unit")) Then
                    kpi_oKpi.Unit = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("unit")
                Else
                    kpi_oKpi.Unit = ""
                End If

                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("symbol")) Then
                    kpi_oKpi.Symbol = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("symbol")
                Else
                    kpi_oKpi.Symbol = ""
                End If

                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("trans_date")) Then
                    kpi_oKpi.KPI_date = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("trans_date")
                Else
                    kpi_oKpi.KPI_date = ""
                End If

                If Not IsDBNull(Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("notes")) Then
                    kpi_oKpi.Notes = Ds_KPI.Tables("object_KPI_overview_view").Rows(index)("notes")
                Else
                    kpi_oKpi.Notes = ""
                End If

                ' Entries are appended in row order, and fill_KPI maps the nth entry to the nth
                ' caption, value, note and image control.
                AlKPI.Add(kpi_oKpi)
                index = index + 1

            Next
        End If
    End Sub

    ''' <summary>
    ''' Picks a block of AlKPI_controls indices for the layout: 0, 1-2, 3-5 or 6-9. The same block
    ''' shifted by 10, 20 and 30 addresses the value, note and image controls. For example,
    ''' slide_content 3 writes captions to 3-5, values to 13-15, notes to 23-25 and images to 33-35,
    ''' all taken from AlKPI(0) to AlKPI(2).
    ''' </summary>
    Private Sub fill_KPI(ByVal slide_content As Integer)

        Dim lab_startKPI As Integer
        Dim lab_endKPI As Integer

        Dim index As Integer = 0
        Dim index_al As Integer = 0

        ' The images folder is resolved against the current working directory, not the
        ' executable's folder.
        Dim path As String = Directory.GetCurrentDirectory() & "\images\"
        Dim img As System.Drawing.Image

        Dim lab_text As String
        Dim kpi_value As Double

        ' For a slide_content outside 1 to 4, both bounds stay 0. Each loop then runs once, on
        ' controls 0, 10, 20 and 30, using AlKPI(0).
        Select Case slide_content

            Case 1
                lab_startKPI = 0
                lab_endKPI = 0

            Case 2
                lab_startKPI = 1
                lab_endKPI = 2

            Case 3
                lab_startKPI = 3
                lab_endKPI = 5

            Case 4
                lab_startKPI = 6
                lab_endKPI = 9

        End Select

        ' I (index) is the starting point for labels in the AlKPI_controls arraylist
        ' J (index_AL) is the starting point for the KPI values in the AL_KPI arraylist

        For index = lab_startKPI To lab_endKPI

            ' The caption is the description and the date joined by a space. With an empty date, a
            ' trailing space remains.
            AlKPI_controls(index).Text = AlKPI(index_al).Description & " " & AlKPI(index_al).KPI_date

            index_al = index_al + 1

        Next

        ' Adding 10 moves both bounds to the value labels while index_al restarts at the first
        ' KPI.
        lab_startKPI = lab_startKPI + 10
        lab_endKPI = lab_endKPI + 10
        index_al = 0

        ' Adds the kpi values and units
        For index = lab_startKPI To lab_endKPI

            kpi_value = AlKPI(index_al).Value

            ' -1 is the marker get_KPI stores for a NULL value.
            If kpi_value = -1 Then
                AlKPI_controls(index).Text = "--"
            Else
                ' The Double is turned into text with the current culture. A value of 12.5 with
                ' unit "%" gives "12.5 %", or "12,5 %" under a comma-decimal culture.
                AlKPI_controls(index).Text = kpi_value & " " & AlKPI(index_al).Unit
            End If
            index_al = index_al + 1
        Next

        ' The next block of ten holds the note labels.
        lab_startKPI = lab_startKPI + 10
        lab_endKPI = lab_endKPI + 10
        index_al = 0

        ' Adds notes to labels
        For index = lab_startKPI To lab_endKPI

            AlKPI_controls(index).Text = AlKPI(index_al).Notes
            index_al = index_al + 1

        Next

        ' The last block holds the picture controls for the symbol images.
        lab_startKPI = lab_startKPI + 10
        lab_endKPI = lab_endKPI + 10
        index_al = 0

        ' adds respective images to avaliable picboxes
        For index = lab_startKPI To lab_endKPI

            ' The previous image is captured before it is replaced, so it can be disposed once the
            ' control holds the new one.
            Dim old_img As System.Drawing.Image = AlKPI_controls(index).Image

            If AlKPI(index_al).Symbol <> "" Then

                ' The file name is the symbol plus "_256_256.png". If that file does not exist,
                ' FromFile throws, and with no handler here the exception reaches the caller.
                img = System.Drawing.Image.FromFile(path & AlKPI(index_al).Symbol & "_256_256.png")
                AlKPI_controls(index).Image = img
            Else
                ' A KPI without a symbol shows the switched-off traffic light image.
                img = System.Drawing.Image.FromFile(path + "trafficlight_off_256_256.png")
                AlKPI_controls(index).Image = img

            End If
            ' Each FromFile call creates a new Image. The replaced one is disposed to release its
            ' file and GDI resources, and never while the control still shows it.
            If old_img IsNot Nothing AndAlso old_img IsNot img Then
                old_img.Dispose()
            End If
            index_al = index_al + 1


        Next

    End Sub


    ''' <summary>
    ''' Requests the webpage data for the current slide's Slide_id. Any exception is logged and
    ''' clears BolNetwork.
    ''' </summary>
    Private Sub load_webpage()
        Dim reply As DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            reply = objws.fensavo_get_attention_webpage(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_id)

        Catch ex As Exception
            logg("Error in load_webpage(), " + ex.Message)
            BolNetwork = False

        End Try

    End Sub

    ''' <summary>
    ''' Copies the first row of object_attention_fixed_text_view into Att_texts. A reply table with
    ''' no rows throws on Rows(0), and that exception is logged and sets BolNetwork to False.
    ''' </summary>
    Private Sub load_text()
        Dim reply As String
        Dim Ds_att As DataSet

        Try
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            ' Only a Nothing reply is screened out below. A DataSet without the named table fails
            ' on the first lookup and lands in the Catch.
            Ds_att = objws.fensavo_get_attention_text(StrCompany_id, StrCompany_key, AlAttention(intSlide).Slide_id)

            If Not Ds_att Is Nothing Then
                Dim rowCount As Integer = Ds_att.Tables("object_attention_fixed_text_view").Rows.Count

                ' NULL text columns become empty strings, so labels bound to Att_texts never
                ' receive DBNull.
                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text1")) Then
                    Att_texts.Text1 = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text1")
                Else
                    Att_texts.Text1 = ""
                End If

                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text2")) Then
                    Att_texts.Text2 = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text2")
                Else
                    Att_texts.Text2 = ""
                End If

                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text3")) Then
                    Att_texts.Text3 = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text3")
                Else
                    Att_texts.Text3 = ""
                End If

                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text4")) Then
                    Att_texts.Text4 = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text4")
                Else
                    Att_texts.Text4 = ""
                End If

                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text5")) Then
                    Att_texts.Text5 = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("text5")
                Else
                    Att_texts.Text5 = ""
                End If

                ' Unlike the texts, NULL dates are skipped, so Start_date and Stop_date keep
                ' whatever Att_texts held before.
                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("start_date")) Then
                    Att_texts.Start_date = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("start_date")
                End If

                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("stop_date")) Then
                    Att_texts.Stop_date = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("stop_date")
                End If

                ' The text set's name follows the same NULL-to-empty rule as the text columns.
                If Not IsDBNull(Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("name")) Then
                    Att_texts.Text_name = Ds_att.Tables("object_attention_fixed_text_view").Rows(0)("name")
                Else
                    Att_texts.Text_name = ""
                End If

            End If

        Catch ex As Exception

            logg("Error in load_text(), " + ex.Message)
            BolNetwork = False

        End Try

    End Sub


    ''' <summary>
    ''' Loads machine overview rows for type_id and type_value into AlOverview1, holding at most 15
    ''' entries. The list is cleared only when the reply has at least one row, so an empty or
    ''' missing reply leaves the previous entries in place. Exceptions are logged, but BolNetwork is
    ''' not changed.
    ''' </summary>
    Private Sub load_Overview1(ByVal type_id As String, ByVal type_value As String)

        ' i starts at 0 and serves both as the row index beside the For Each and as the count of
        ' added entries.
        Dim i As Integer
        Dim Ds_overview1 As DataSet = New DataSet
        Dim m_data As New DataSet


        Dim machine_list As ArrayList


        Try

            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Ds_overview1 = objws.attention_Overview1_Data(StrCompany_id, StrCompany_key, type_id, type_value)

            ' AndAlso keeps Tables(0) from being read on a Nothing reply. A reply with no tables
            ' still throws and is caught below.
            If Not Ds_overview1 Is Nothing AndAlso Ds_overview1.Tables(0).Rows.Count > 0 Then

                AlOverview1.Clear()

                For Each machine_row As DataRow In Ds_overview1.Tables(0).Rows
                    Dim o_overview = New Attention_overview()
                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("object_no")) Then
                        o_overview.Machine = Ds_overview1.Tables(0).Rows(i)("object_no")
                    Else
                        o_overview.Machine = ""
                    End If

                    ' Numeric columns default to 0 when NULL.
                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("planned_cycles")) Then
                        o_overview.PlannedCycles = Ds_overview1.Tables(0).Rows(i)("planned_cycles")
                    Else
                        o_overview.PlannedCycles = 0
                    End If

                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("work_order_qty")) Then
                        o_overview.RunCycles = Ds_overview1.Tables(0).Rows(i)("work_order_qty")
                    Else
                        o_overview.RunCycles = 0
                    End If

                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("part_no")) Then
                        o_overview.Part = Ds_overview1.Tables(0).Rows(i)("part_no")
                    Else
                        o_overview.Part = ""
                    End If

                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("run_cycles")) Then
                        o_overview.RunCycles = Ds_overview1.Tables(0).Rows(i)("run_cycles")
                    Else
                        o_overview.RunCycles = 0
                    End If

                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("next_part_no")) Then
                        ' A missing next part shows as "-" rather than an empty string.
                        o_overview.NextPartNo = Ds_overview1.Tables(0).Rows(i)("next_part_no")
                    Else
                        o_overview.NextPartNo = "-"
                    End If

                    ' order_finished fills both EndTime and NextSetup. When it is NULL, only
                    ' EndTime is set, and NextSetup keeps the new object's initial value.
                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("order_finished")) Then
                        o_overview.EndTime = Ds_overview1.Tables(0).Rows(i)("order_finished")
                        o_overview.NextSetup = Ds_overview1.Tables(0).Rows(i)("order_finished")
                    Else
                        o_overview.EndTime = ""
                    End If


                    ' The quantity defaults are given as the text "0", unlike the numeric defaults
                    ' above.
                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("produced_op_qty")) Then
                        o_overview.ProducedQty = Ds_overview1.Tables(0).Rows(i)("produced_op_qty")
                    Else
                        o_overview.ProducedQty = "0"
                    End If

                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("planned_op_qty")) Then
                        o_overview.PlannedQty = Ds_overview1.Tables(0).Rows(i)("planned_op_qty")
                    Else
                        o_overview.PlannedQty = "0"
                    End If


                    ' A NULL next start is replaced by the fixed date "1900-01-01" so the field
                    ' always holds a date string.
                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("nextorderstart")) Then
                        o_overview.NextOrderStart = Ds_overview1.Tables(0).Rows(i)("nextorderstart")
                    Else
                        o_overview.NextOrderStart = "1900-01-01"
                    End If

                    If Not IsDBNull(Ds_overview1.Tables(0).Rows(i)("margin")) Then
                        o_overview.Margin = Ds_overview1.Tables(0).Rows(i)("margin")
                    Else
                        o_overview.Margin = 0
                    End If

                    AlOverview1.Add(o_overview)
                    i += 1
                    ' After the 15th entry, i becomes 15, which is greater than 14, so the loop
                    ' stops and rows beyond the first 15 are ignored.
                    If i > 14 Then
                        Exit For
                    End If
                Next

            End If
        Catch ex As Exception
            ' The message names the method so log lines can be traced to this loader.
            logg("error in load_Overview1, message : " + ex.Message)
        End Try
    End Sub

End Class
