' Lays out up to four chart controls for one attention slide on one of two tab pages, using data
' fetched through the web service object objws. load_smartgraph first clears the old data from
' that page's four charts and empties the page's table layout panel. It then counts the chart
' tables that came back and builds a one-, two-, three- or four-chart layout. Table 0 of the
' fetched data set holds the headings and font settings for every chart in its first row, and
' tables 1 to 4 hold the chart data, so chart n reads the columns ending in n and table n.
' assign_graph_heading_font_settings turns those heading columns into a chart's title font, and
' both methods log their errors instead of rethrowing them.
Imports DevExpress.Utils

Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A tabPage_no of 1 selects tlpSmart_graph and its _1 charts, and any other value selects
    ''' tlpSmart_graph_2 and its _2 charts. The chart controls are fixed instances that are taken
    ''' out of the panel and added back on each call rather than created anew. For that reason,
    ''' anything a layout needs, such as the third chart's column span, is set again on every call.
    ''' </summary>
    Private Sub load_smartgraph(ByVal strcompany_id As String,
                            ByVal strcompany_key As String,
                            ByVal slide As Attention_slide_show,
                                    ByVal tabPage_no As Integer)
        Dim dstemp As New DataSet
        Dim fontArr(5) As Font

        ' The Try covers the fetch and the whole layout. Any exception is logged at the end, and
        ' the method returns normally with the panel in whatever state it had reached.
        Try
            ' The charts of the requested page drop their old data and take the current slide and slide show ids
            ' before the new data is fetched. This way every one of them carries the current ids
            ' even if this slide uses fewer than four.
            If tabPage_no = 1 Then
                ucSmart_graph_1_1.ds_source_graph = Nothing
                ucSmart_graph_1_1.AttentionSlideID = slide.Slide_id
                ucSmart_graph_1_1.AttentionSlideShowID = IntSlide_show_id
                ucSmart_graph_2_1.ds_source_graph = Nothing
                ucSmart_graph_2_1.AttentionSlideID = slide.Slide_id
                ucSmart_graph_2_1.AttentionSlideShowID = IntSlide_show_id
                ucSmart_graph_3_1.ds_source_graph = Nothing
                ucSmart_graph_3_1.AttentionSlideID = slide.Slide_id
                ucSmart_graph_3_1.AttentionSlideShowID = IntSlide_show_id
                ucSmart_graph_4_1.ds_source_graph = Nothing
                ucSmart_graph_4_1.AttentionSlideID = slide.Slide_id
                ucSmart_graph_4_1.AttentionSlideShowID = IntSlide_show_id
            Else
                ucSmart_graph_1_2.ds_source_graph = Nothing
                ucSmart_graph_1_2.AttentionSlideID = slide.Slide_id
                ucSmart_graph_1_2.AttentionSlideShowID = IntSlide_show_id
                ucSmart_graph_2_2.ds_source_graph = Nothing
                ucSmart_graph_2_2.AttentionSlideID = slide.Slide_id
                ucSmart_graph_2_2.AttentionSlideShowID = IntSlide_show_id
                ucSmart_graph_3_2.ds_source_graph = Nothing
                ucSmart_graph_3_2.AttentionSlideID = slide.Slide_id
                ucSmart_graph_3_2.AttentionSlideShowID = IntSlide_show_id
                ucSmart_graph_4_2.ds_source_graph = Nothing
                ucSmart_graph_4_2.AttentionSlideID = slide.Slide_id
                ucSmart_graph_4_2.AttentionSlideShowID = IntSlide_show_id
            End If
            If tabPage_no = 1 Then
                ' Removing the charts before the new layout is added keeps a slide with fewer
                ' charts than the previous one from showing leftover charts. When the chart count
                ' is 0 or above 4, none of the layout blocks below runs and the panel stays empty.
                tlpSmart_graph.Controls.Clear()
            Else
                tlpSmart_graph_2.Controls.Clear()
            End If
            dstemp = objws.fensavo_attention_get_smartgraph_data(strcompany_id, strcompany_key, slide.Slide_id)
            If ds_is_valid(dstemp) Then
                ' Table 0 is the heading table, so the chart count is one less than the table
                ' count: a data set with 3 tables gives 2 charts, which use tables 1 and 2. A
                ' valid set that holds only the heading table gives 0, and so does a set that
                ' fails ds_is_valid.
                iSmart_graph_grap_count = dstemp.Tables.Count - 1
            Else
                iSmart_graph_grap_count = 0
            End If
            ' Each count from 1 to 4 has its own block. The blocks are tested one after another
            ' rather than with ElseIf, but the count does not change between tests, so at most one
            ' of them runs.
            If iSmart_graph_grap_count = 1 Then
                If tabPage_no = 1 Then
                    With tlpSmart_graph
                        ' The row and column counts are set before the chart is added, so that
                        ' cell (0, 0) is the only cell and the chart fills the whole panel.
                        .RowCount = 1
                        .ColumnCount = 1
                        .Controls.Add(ucSmart_graph_1_1, 0, 0)
                        With ucSmart_graph_1_1
                            .AttentionSlideID = slide.Slide_id
                            .AttentionSlideShowID = IntSlide_show_id
                            ' The title is read with an explicit DBNull check, which gives the
                            ' same empty title that ToString on a DBNull value gives in the blocks
                            ' for more charts.
                            .ChartTitle = IIf(IsDBNull(dstemp.Tables(0).Rows(0)("slide_graph_heading_text1")), "", dstemp.Tables(0).Rows(0)("slide_graph_heading_text1"))
                            ' Anchoring on all four sides makes the chart stretch to fill its
                            ' panel cell as the panel is resized.
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            ' The chart receives only table 1, its own data, and not the whole
                            ' data set.
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            ' Chart number 1 selects the font columns ending in 1. The call comes
                            ' after the title text is set, and it leaves the current font in place
                            ' when the settings do not qualify.
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_1)
                        End With
                    End With
                Else
                    ' This is the same single-cell layout for the second tab page, using its own
                    ' panel and the _2 chart.
                    With tlpSmart_graph_2
                        .RowCount = 1
                        .ColumnCount = 1
                        .Controls.Add(ucSmart_graph_1_2, 0, 0)
                        With ucSmart_graph_1_2
                            .AttentionSlideID = slide.Slide_id
                            .AttentionSlideShowID = IntSlide_show_id
                            .ChartTitle = IIf(IsDBNull(dstemp.Tables(0).Rows(0)("slide_graph_heading_text1")), "", dstemp.Tables(0).Rows(0)("slide_graph_heading_text1"))
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_2)
                        End With
                    End With
                End If
            End If

            If iSmart_graph_grap_count = 2 Then
                If tabPage_no = 1 Then
                    With tlpSmart_graph
                        .RowCount = 1
                        ' Two charts sit side by side in one row, with chart 1 in column 0 and
                        ' chart 2 in column 1.
                        .ColumnCount = 2
                        .Controls.Add(ucSmart_graph_1_1, 0, 0)
                        .Controls.Add(ucSmart_graph_2_1, 1, 0)
                        With ucSmart_graph_1_1
                            ' Row 0 of table 0 must exist and hold the heading text columns used
                            ' here. A missing column or an empty table throws and is caught below,
                            ' which leaves the panel with its charts added but not all of them
                            ' filled.
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text1").ToString()
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            ' Refresh repaints the chart now that its title and data have been
                            ' replaced.
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_1)
                        End With
                        With ucSmart_graph_2_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text2").ToString()
                            ' Chart 2 takes table 2 and the heading columns ending in 2, which
                            ' keeps the rule that chart n uses table n.
                            .ds_source_graph = dstemp.Tables(2)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 2, ucSmart_graph_2_1)
                        End With
                    End With
                Else
                    ' This is the same two-chart layout for the second tab page.
                    With tlpSmart_graph_2
                        .RowCount = 1
                        .ColumnCount = 2
                        .Controls.Add(ucSmart_graph_1_2, 0, 0)
                        .Controls.Add(ucSmart_graph_2_2, 1, 0)
                        With ucSmart_graph_1_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text1").ToString()
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_2)
                        End With
                        With ucSmart_graph_2_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text2").ToString()
                            .ds_source_graph = dstemp.Tables(2)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 2, ucSmart_graph_2_2)
                        End With
                    End With
                End If
            End If

            If iSmart_graph_grap_count = 3 Then
                If tabPage_no = 1 Then
                    With tlpSmart_graph
                        ' Three charts use a 2 by 2 grid, with charts 1 and 2 in the top row and
                        ' chart 3 alone in the bottom row.
                        .RowCount = 2
                        .ColumnCount = 2
                        .Controls.Add(ucSmart_graph_1_1, 0, 0)
                        .Controls.Add(ucSmart_graph_2_1, 1, 0)
                        ' Controls.Add takes the column before the row, so (0, 1) is the first
                        ' column of the second row.
                        .Controls.Add(ucSmart_graph_3_1, 0, 1)
                        ' Spanning both columns lets the third chart take the whole bottom row
                        ' instead of leaving the bottom right cell empty.
                        .SetColumnSpan(ucSmart_graph_3_1, 2)

                        With ucSmart_graph_1_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text1").ToString()
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_1)
                        End With
                        With ucSmart_graph_2_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text2").ToString()
                            .ds_source_graph = dstemp.Tables(2)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 2, ucSmart_graph_2_1)
                        End With
                        With ucSmart_graph_3_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text3").ToString()
                            ' Table 3 is present in this case because a count of 3 comes from four
                            ' tables in all.
                            .ds_source_graph = dstemp.Tables(3)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 3, ucSmart_graph_3_1)
                        End With
                    End With
                Else
                    With tlpSmart_graph_2
                        .RowCount = 2
                        .ColumnCount = 2
                        .Controls.Add(ucSmart_graph_1_2, 0, 0)
                        .Controls.Add(ucSmart_graph_2_2, 1, 0)
                        .Controls.Add(ucSmart_graph_3_2, 0, 1)
                        ' The third chart of the second page spans the bottom row in the same way.
                        .SetColumnSpan(ucSmart_graph_3_2, 2)
                        With ucSmart_graph_1_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text1").ToString()
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_2)
                        End With
                        With ucSmart_graph_2_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text2").ToString()
                            .ds_source_graph = dstemp.Tables(2)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 2, ucSmart_graph_2_2)
                        End With
                        With ucSmart_graph_3_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text3").ToString()
                            .ds_source_graph = dstemp.Tables(3)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 3, ucSmart_graph_3_2)
                        End With
                    End With
                End If
            End If

            If iSmart_graph_grap_count = 4 Then
                If tabPage_no = 1 Then
                    With tlpSmart_graph
                        ' Four charts fill the 2 by 2 grid one per cell, in reading order: 1 top
                        ' left, 2 top right, 3 bottom left and 4 bottom right.
                        .RowCount = 2
                        .ColumnCount = 2
                        .Controls.Add(ucSmart_graph_1_1, 0, 0)
                        .Controls.Add(ucSmart_graph_2_1, 1, 0)
                        .Controls.Add(ucSmart_graph_3_1, 0, 1)
                        .Controls.Add(ucSmart_graph_4_1, 1, 1)

                        ' The third chart is set back to one column because the three-chart layout
                        ' gives the same control a span of two. Without this reset it could cover
                        ' the cell meant for chart 4.
                        .SetColumnSpan(ucSmart_graph_3_1, 1)
                        With ucSmart_graph_1_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text1").ToString()
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_1)
                        End With
                        With ucSmart_graph_2_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text2").ToString()
                            .ds_source_graph = dstemp.Tables(2)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 2, ucSmart_graph_2_1)
                        End With
                        With ucSmart_graph_3_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text3").ToString()
                            .ds_source_graph = dstemp.Tables(3)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 3, ucSmart_graph_3_1)
                        End With
                        With ucSmart_graph_4_1
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text4").ToString()
                            ' Table 4 is the last table, since a count of 4 means five tables in
                            ' all.
                            .ds_source_graph = dstemp.Tables(4)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 4, ucSmart_graph_4_1)
                        End With
                        ' The locations are set to the origin once more after all four charts are
                        ' filled. Inside a table layout panel, the cell and the anchors decide
                        ' where each chart actually sits.
                        ucSmart_graph_1_1.Location = New System.Drawing.Point(0, 0)
                        ucSmart_graph_2_1.Location = New System.Drawing.Point(0, 0)
                        ucSmart_graph_3_1.Location = New System.Drawing.Point(0, 0)
                        ucSmart_graph_4_1.Location = New System.Drawing.Point(0, 0)
                    End With
                Else
                    ' This is the same four-chart layout for the second tab page.
                    With tlpSmart_graph_2
                        .RowCount = 2
                        .ColumnCount = 2
                        .Controls.Add(ucSmart_graph_1_2, 0, 0)
                        .Controls.Add(ucSmart_graph_2_2, 1, 0)
                        .Controls.Add(ucSmart_graph_3_2, 0, 1)
                        .Controls.Add(ucSmart_graph_4_2, 1, 1)

                        ' The span reset here applies to the second page's third chart, which the
                        ' three-chart layout on that page also spans over two columns.
                        .SetColumnSpan(ucSmart_graph_3_2, 1)
                        With ucSmart_graph_1_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text1").ToString()
                            .ds_source_graph = dstemp.Tables(1)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 1, ucSmart_graph_1_2)
                        End With
                        With ucSmart_graph_2_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text2").ToString()
                            .ds_source_graph = dstemp.Tables(2)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 2, ucSmart_graph_2_2)
                        End With
                        With ucSmart_graph_3_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text3").ToString()
                            .ds_source_graph = dstemp.Tables(3)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 3, ucSmart_graph_3_2)
                        End With
                        With ucSmart_graph_4_2
                            .ChartTitle = dstemp.Tables(0).Rows(0)("slide_graph_heading_text4").ToString()
                            .ds_source_graph = dstemp.Tables(4)
                            .Location = New System.Drawing.Point(0, 0)
                            .Anchor = AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom Or AnchorStyles.Top
                            .Refresh()
                            assign_graph_heading_font_settings(dstemp, 4, ucSmart_graph_4_2)
                        End With
                        ucSmart_graph_1_2.Location = New System.Drawing.Point(0, 0)
                        ucSmart_graph_2_2.Location = New System.Drawing.Point(0, 0)
                        ucSmart_graph_3_2.Location = New System.Drawing.Point(0, 0)
                        ucSmart_graph_4_2.Location = New System.Drawing.Point(0, 0)

                    End With
                End If
            End If
            ' DoEvents processes the pending window messages, so the new layout and charts can be
            ' drawn before the caller continues.
            Application.DoEvents()
        Catch ex As Exception
            ' Only the message is logged, and the caller is not told that loading failed.
            logg("Errors occurred in load_smart_graph, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Reads the heading settings for one chart from row 0 of table 0, using the columns whose
    ''' names end in chart_no. load_smartgraph passes 1 to 4 for chart_no, matching the table the
    ''' chart was given.
    ''' </summary>
    Private Sub assign_graph_heading_font_settings(ByRef ds As DataSet, ByVal chart_no As Integer, ByRef chart As ucSmart_chart)
        Dim fstyle As FontStyle
        Dim f As Font

        ' A missing column, or a value that does not convert for a comparison or for the size,
        ' throws. The exception is logged below, and the chart's title font stays as it was.
        Try
            ' The font is only set when a font name is present and the size is above 10. A null
            ' size counts as 20. A size of 10 or less, or an empty name, leaves the
            ' chart's current title font as it is.
            If IIf(IsDBNull(ds.Tables(0).Rows(0)("slide_graph_heading_font" & chart_no)), "", ds.Tables(0).Rows(0)("slide_graph_heading_font" & chart_no)) <> "" AndAlso
                 IIf(IsDBNull(ds.Tables(0).Rows(0)("slide_graph_heading_font_size" & chart_no)), 20, ds.Tables(0).Rows(0)("slide_graph_heading_font_size" & chart_no)) > 10 Then
                ' The font is bold when the bold column equals TriState.True. A null or any other
                ' value gives the regular style.
                If Not IsDBNull(ds.Tables(0).Rows(0)("slide_graph_heading_bold" & chart_no)) Then
                    If ds.Tables(0).Rows(0)("slide_graph_heading_bold" & chart_no) = TriState.True Then
                        fstyle = FontStyle.Bold
                    Else
                        fstyle = FontStyle.Regular
                    End If
                Else
                    fstyle = FontStyle.Regular
                End If

                ' Italic is added to the style chosen above with Or, so a chart with both flags
                ' set gets a bold italic font. A null italic flag adds nothing.
                If Not IsDBNull(ds.Tables(0).Rows(0)("slide_graph_heading_italics" & chart_no)) Then
                    If ds.Tables(0).Rows(0)("slide_graph_heading_italics" & chart_no) = TriState.True Then
                        fstyle = fstyle Or FontStyle.Italic
                    End If
                End If

                ' The size uses the same fallback of 20 for a null value as the test above, so the
                ' font is built with exactly the size that passed the check. For example, a font
                ' name with a null size and both flags equal to TriState.True gives a 20 point
                ' bold italic title, while a size of 10 skips this block entirely.
                f = New Font(ds.Tables(0).Rows(0)("slide_graph_heading_font" & chart_no).ToString,
                             CSng(IIf(IsDBNull(ds.Tables(0).Rows(0)("slide_graph_heading_font_size" & chart_no)), 20, ds.Tables(0).Rows(0)("slide_graph_heading_font_size" & chart_no))), fstyle)
                ' A new Font object is created and handed to the chart on every call where the
                ' settings qualify.
                chart.ChartTitleFont = f
            End If
        Catch ex As Exception
            ' As in load_smartgraph, only the message is logged, and the caller continues as if
            ' the font had been set.
            logg("Errors occurred in assign_graph_heading_font_settings, message : " & ex.Message)
        End Try


    End Sub
End Class
