' Builds the controls placed freely on a slide: one layout row is passed to a loader chosen by its
' type string. The gauge and PDF loaders fetch the object's settings from the web service using
' the row's external_object_ID. They configure a ucGauge or ucPDF and attach it to whichever of
' the two dynamic tab pages intDynamic selects. Each control is also added to the matching
' arlDynamic_controls list. Form state such as intSlide, IntSlide_show_id and the slide's recalc
' factors in AlAttention feeds every gauge, and gauges are only shown after all of their
' properties and ranges are set.
Imports DevExpress.XtraCharts
Imports System.ComponentModel
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Win.Base
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.Charts.Native
Imports DevExpress.Utils


Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A type string matching none of the three cases creates nothing. The loaders catch and log
    ''' their own errors, so this catch only logs what escapes the dispatch itself.
    ''' </summary>
    Private Sub load_single_component_dynamically_placed(strType As String, ds As DataSet, iCurrent_row As Integer)
        Try
            Select Case strType
                Case "GAUGE"
                    load_dynamically_placed_gauge(ds, iCurrent_row)
                Case "OVERVIEW"
                    load_dynamically_placed_overview(ds, iCurrent_row)
                Case "PDF"
                    load_dynamically_placed_PDF(ds, iCurrent_row)
            End Select
        Catch ex As Exception
            logg("Errors occurred in load_single_component_dynamically_placed, message : " & ex.Message)
        End Try
    End Sub ' load_single_component_dynamically_placed

    ' if we are in multiple machine mode, we dynamically load gauges
    ' on this form.
    ' Gauges can be placed anywhere
    Private Sub load_dynamically_placed_gauge(dsSlide_info As DataSet, iCurrent_row As Integer)

        Dim dsGauge_info As New DataSet

        Try

            Dim dRowGauge_top As DataRow

            ' ds_is_valid is checked before any Rows index on both datasets, so an empty result
            ' logs a numbered message and exits instead of throwing.
            If ds_is_valid(dsSlide_info) Then
                dRowGauge_top = dsSlide_info.Tables(0).Rows(iCurrent_row)
            Else
                logg("Empty dataset [0] received in load_dynamically_placed_gauge, cannot continue ...")
                Exit Sub
            End If

            ' The gauge loader passes 1 where the PDF loader passes 3 in the same call, keyed by
            ' the layout row's external_object_ID; only the first returned row is used.
            dsGauge_info = objws.fensavo_attention_get_object_data(StrCompany_id, StrCompany_key, 1, dRowGauge_top("external_object_ID"))

            Dim dRowGauge As DataRow

            If ds_is_valid(dsGauge_info) Then
                dRowGauge = dsGauge_info.Tables(0).Rows(0)
            Else
                logg("Empty dataset [1] received in load_dynamically_placed_gauge, cannot continue ...")
                Exit Sub
            End If

            Dim strHeader As String


            '##############################################################
            ' if there is data, begin loading teh control
            '##############################################################

            If ds_is_valid(dsGauge_info) Then

                Dim objUcGauge = New ucGauge
                Me.Controls.Add(objUcGauge)

                With objUcGauge
                    ' The control stays hidden while it is configured and becomes visible only
                    ' after show_gauge and the colour choice have run.
                    .Visible = False
                    .attention_slide_id = intSlide
                    .attention_slide_show_id = IntSlide_show_id
                    .application_using_me = "ATTENTION"
                    .gauge_pos = 0

                    ' Every null range column becomes 0, so a gauge with no ranges stored gets all
                    ' three ranges as 0 to 0.
                    .green_range_start = IIf(IsDBNull(dRowGauge("green_range_start")), 0, dRowGauge("green_range_start"))
                    .green_range_end = IIf(IsDBNull(dRowGauge("green_range_end")), 0, dRowGauge("green_range_end"))

                    .yellow_range_start = IIf(IsDBNull(dRowGauge("yellow_range_start")), 0, dRowGauge("yellow_range_start"))
                    .yellow_range_end = IIf(IsDBNull(dRowGauge("yellow_range_end")), 0, dRowGauge("yellow_range_end"))

                    .red_range_start = IIf(IsDBNull(dRowGauge("red_range_start")), 0, dRowGauge("red_range_start"))
                    .red_range_end = IIf(IsDBNull(dRowGauge("red_range_end")), 0, dRowGauge("red_range_end"))


                    ' Design coordinates are scaled by the current slide's recalc factors, for
                    ' example x_size 200 with Recalc_factor_width 1.5 gives 300 pixels. Size and
                    ' Location below repeat this scaling with null columns treated as 0.
                    .Width = dRowGauge_top("x_size") * AlAttention.Item(intSlide).Recalc_factor_width
                    .Height = dRowGauge_top("y_size") * AlAttention.Item(intSlide).Recalc_factor_height
                    .Size = New Point(IIf(IsDBNull(dRowGauge_top("x_size")), 0, dRowGauge_top("x_size")) * AlAttention.Item(intSlide).Recalc_factor_width, IIf(IsDBNull(dRowGauge_top("y_size")), 0, dRowGauge_top("y_size")) * AlAttention.Item(intSlide).Recalc_factor_height)
                    .Location = New Point((IIf(IsDBNull(dRowGauge_top("x_pos")), 0, dRowGauge_top("x_pos")) * AlAttention.Item(intSlide).Recalc_factor_width), IIf(IsDBNull(dRowGauge_top("y_pos")), 0, dRowGauge_top("y_pos")) * AlAttention.Item(intSlide).Recalc_factor_height)

                    ' The same intDynamic test later picks the tracking list, so parent page and
                    ' list always belong to the same tab.
                    If intDynamic = 1 Then
                        .Parent = tabpDynamic1
                    Else
                        .Parent = tabpDynamic2
                    End If

                    ' The name joins slide show, slide, machine and row index, so two gauges for
                    ' one machine on the same slide still get distinct names.
                    .Name = "objUcGauge_machine_" & IntSlide_show_id & "_" & intSlide & "_" & dRowGauge_top("machine_id") & "_" & iCurrent_row

                    'na plaatsen moeten default bepaalde properties ingevuld worden, die anders in properties forms moeten worden opgevraagd :

                    .major_tickcount = IIf(IsDBNull(dRowGauge("major_tickcount")), 0, dRowGauge("major_tickcount"))
                    .minor_tickcount = IIf(IsDBNull(dRowGauge("minor_tickcount")), 0, dRowGauge("minor_tickcount"))
                    .min_value = IIf(IsDBNull(dRowGauge("min_value")), 0, dRowGauge("min_value"))
                    .max_value = IIf(IsDBNull(dRowGauge("max_value")), 0, dRowGauge("max_value"))

                    strHeader = IIf(IsDBNull(dRowGauge("header_text")), "", dRowGauge("header_text"))
                    ' Every occurrence (count -1) of the placeholder is replaced,
                    ' case-sensitively, with the layout row's machine_id; "Speed <%machine_id%>"
                    ' for machine 12 becomes "Speed 12".
                    strHeader = Replace(strHeader, "<%machine_id%>", dRowGauge_top("machine_id"), 1, -1, vbBinaryCompare)
                    .header_text = strHeader

                    .header_size = IIf(IsDBNull(dRowGauge("header_size")), 12, dRowGauge("header_size"))
                    ' Null style flags count as False, a null font name becomes Tahoma and a null
                    ' font size 20, while header_size above defaults separately to 12.
                    .header_font = test_font(If(IsDBNull(dRowGauge("header_underline")), False, IIf(dRowGauge("header_underline") = True, True, False)), If(IsDBNull(dRowGauge("header_bold")), False, IIf(dRowGauge("header_bold") = True, True, False)), If(IsDBNull(dRowGauge("header_italics")), False, IIf(dRowGauge("header_italics") = True, True, False)), IIf(IsDBNull(dRowGauge("header_font")), "Tahoma", dRowGauge("header_font")), IIf(IsDBNull(dRowGauge("header_fontsize")), 20, dRowGauge("header_fontsize")))

                    .number_of_decimals_shown = IIf(IsDBNull(dRowGauge("number_of_decimals_shown")), 0, dRowGauge("number_of_decimals_shown"))

                    'check here for a SQL query number
                    .sql_query_number = dRowGauge("value_from_SQL_query")
                    ' A null colour falls back to the name "White" before choose_chart_color
                    ' converts it.
                    .background_color = choose_chart_color(IIf(IsDBNull(dRowGauge("background_color_component")), "White", dRowGauge("background_color_component")))

                    .Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

                End With

                'elke gauge heeft een component specifiek machine_id nodig

                add_or_update_sql_tag("machine_id", IIf(IsDBNull(dRowGauge_top("machine_id")), "", dRowGauge_top("machine_id")))

                ' The settings are loaded only after every property is assigned and the machine_id
                ' SQL tag holds this gauge's machine.
                objUcGauge.load_gauge_settings()

                'set the ranges
                objUcGauge.set_ranges(objUcGauge.green_range_start, objUcGauge.green_range_end, objUcGauge.yellow_range_start, objUcGauge.yellow_range_end, objUcGauge.red_range_start, objUcGauge.red_range_end)

                ' The gauge is shown after set_ranges, so it draws with the colour ranges already
                ' applied.
                objUcGauge.show_gauge()

                'enkel aangepast voor een specifieke klant ...

                If dRowGauge_top("status") = "S" And StrCompany_id = "5047" Then
                    ' text in kleur als machine in settings is
                    objUcGauge.set_header_foreground_color(Color.Red)
                Else
                    ' The header turns red only when the layout status is "S" and the company id
                    ' is "5047"; every other case sets a black foreground on the whole control.
                    objUcGauge.ForeColor = Color.Black
                End If


                If intDynamic = 1 Then
                    ' These lists record every dynamically created control per tab page, with
                    ' gauges and PDFs mixed.
                    arlDynamic_controls_1.Add(objUcGauge)
                Else
                    arlDynamic_controls_2.Add(objUcGauge)
                End If

                objUcGauge.Visible = True


            End If 'if the dataset has values, continue

        Catch ex As Exception
            logg("Errors occurred in load_dynamically_placed_gauge, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the gauge loader, nothing is validated first: an empty dataset makes a Rows index
    ''' throw, which the catch logs. Positions and sizes are used unscaled, without the recalc
    ''' factors.
    ''' </summary>
    Private Sub load_dynamically_placed_PDF(dsSlide_info As DataSet, iCurrent_row As Integer)

        Dim objUcPDF As New ucPDF

        Dim dsPDF_info As New DataSet

        Try

            Dim dRowPDF_top As DataRow = dsSlide_info.Tables(0).Rows(iCurrent_row)

            ' Object type 3 is requested and only the first row of the first table is read.
            Dim dRowPDF As DataRow = objws.fensavo_attention_get_object_data(StrCompany_id, StrCompany_key, 3, dRowPDF_top("external_object_ID")).Tables(0).Rows(0)

            '##############################################################
            ' if there is data, begin loading teh control
            '##############################################################

            With objUcPDF

                If intDynamic = 1 Then
                    ' The tab page is handed to the component here and the control is also added
                    ' to that page's Controls below.
                    .parent_control = Me.tabpDynamic1
                Else
                    .parent_control = Me.tabpDynamic2
                End If

                .object_id = dRowPDF("object_id")
                .Name = "ucPDF_test_1"
                .location_control = New Point(dRowPDF_top("x_pos"), dRowPDF_top("y_pos"))
                .header_font = IIf(IsDBNull(dRowPDF("header_font")), "", dRowPDF("header_font"))
                .header = IIf(IsDBNull(dRowPDF("header_text")), "", dRowPDF("header_text"))
                .header_bold = If(IsDBNull(dRowPDF("header_bold")), False, IIf(dRowPDF("header_bold") = True, True, False))
                .header_italics = If(IsDBNull(dRowPDF("header_italics")), False, IIf(dRowPDF("header_italics") = True, True, False))
                .header_underline = If(IsDBNull(dRowPDF("header_underline")), False, IIf(dRowPDF("header_underline") = True, True, False))
                .header_fontsize = IIf(IsDBNull(dRowPDF("header_fontsize")), 15, dRowPDF("header_fontsize"))
                ' A missing file reference is passed on as -1.
                .DB_file_ID = IIf(IsDBNull(dRowPDF("db_file_ID")), -1, dRowPDF("db_file_ID"))

                ' Null size columns give 0, so such a control gets zero width or height.
                .size_control = New Point(IIf(IsDBNull(dRowPDF_top("x_size")), 0, dRowPDF_top("x_size")), IIf(IsDBNull(dRowPDF_top("y_size")), 0, dRowPDF_top("y_size")))

                ' Unlike the gauge's header size of 12, a null header size here becomes 0.
                .header_size = IIf(IsDBNull(dRowPDF("header_size")), 0, dRowPDF("header_size"))
            End With


            If intDynamic = 1 Then
                tabpDynamic1.Controls.Add(objUcPDF)
            Else
                tabpDynamic2.Controls.Add(objUcPDF)
            End If



            If intDynamic = 1 Then
                arlDynamic_controls_1.Add(objUcPDF)
            Else
                arlDynamic_controls_2.Add(objUcPDF)
            End If

            ' show_me runs last, after the control sits on its tab page and in the tracking list.
            objUcPDF.show_me()

        Catch ex As Exception
            ' Any failure, from the web service call through show_me, ends here, leaving whatever
            ' was already added on the tab.
            logg("Errors occurred in frmAttention, load_dynamicall_placed_pdf, message : " & ex.Message)
        End Try

    End Sub


End Class
