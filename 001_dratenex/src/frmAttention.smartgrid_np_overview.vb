' Fills the attention slide show's smart-grid and NP overview panels with data fetched through
' objws. load_smartgrid configures one of two grid slots, chosen by the form-level intSmart_grid.
' It reads row 0 of Tables(1) for style settings (fonts, font sizes, padding) and binds Tables(0)
' as the rows shown. load_NPOverview writes stop counts and production figures into overview
' buttons, restores a saved layout, then calls load_NPProduced_qty_per_hour to draw the rolling 24
' hour bar chart. divide_with_quotes turns the slide's comma-separated content into the quoted
' list that the overview query receives, and most failures are logged through logg instead of
' being rethrown.
Imports DevExpress.XtraPivotGrid.Customization
Imports DevExpress.XtraGrid


Imports System.Data
Imports System.Data.SqlClient
Imports System
Imports System.IO
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraScheduler


Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs in a fixed order: delete the old layout XML, fetch data, size the rows, read styles,
    ''' set the backdrop, bind data and restore layout, and only then set column fonts. Fonts come
    ''' after binding because the columns must already exist.
    ''' </summary>
    Private Sub load_smartgrid(ByVal strcompany_id As String, ByVal strCompany_key As String, ByVal slide As Attention_slide_show)

        Dim rowstyle_attention As TableLayoutRowStyleCollection

        ' Every branch on intSmart_grid works the same way: the value 1 selects the first grid,
        ' panel and header label, and any other value selects the second.
        If intSmart_grid = 1 Then
            rowstyle_attention = tlpAttention_smart_grid_1.RowStyles
        Else
            rowstyle_attention = tlpAttention_smart_grid_2.RowStyles
        End If

        Try
            ' The file name matches the view and Overview_xml_filename set below. A delete that
            ' fails is ignored on purpose, so loading continues.
            If IO.File.Exists(Directory.GetCurrentDirectory & "\Attention_" & strcompany_id & "_" & intSlide_show_id & "_" & slide.slide_id & ".xml") Then
                IO.File.Delete(Directory.GetCurrentDirectory & "\Attention_" & strcompany_id & "_" & intSlide_show_id & "_" & slide.slide_id & ".xml")

            End If
        Catch ex As Exception

        End Try

        Dim Paddings As Padding
        Try

            If intSmart_grid = 1 Then
                ' Clearing the dataset before the call means a failed fetch leaves Nothing rather
                ' than the previous slide's data. Binding below then receives Nothing, and the
                ' font step throws and logs.
                dsSmart_grid_1 = Nothing
                dsSmart_grid_1 = objws.fensavo_get_userdefined_attention_sql_result(strcompany_id, strCompany_key, slide.Slide_id)
            Else
                dsSmart_grid_2 = Nothing
                dsSmart_grid_2 = objws.fensavo_get_userdefined_attention_sql_result(strcompany_id, strCompany_key, slide.Slide_id)
            End If


            If intSmart_grid = 1 Then
                tlpAttention_smart_grid_1.SetCellPosition(ucSmart_grid_1, New TableLayoutPanelCellPosition(0, 1))
                lblAttention_smartgrid_header.ForeColor = choose_chart_color(slide.text_color_heading)
            Else
                tlpAttention_smart_grid_2.SetCellPosition(ucSmart_grid_2, New TableLayoutPanelCellPosition(0, 1))
                lblAttention_smartgrid_header_2.ForeColor = choose_chart_color(slide.text_color_heading)
            End If


            ' The header row and grid row share 100: a header_percent of 30 leaves 70 for the
            ' grid, and DBNull gives 20 and 80.
            rowstyle_attention(0).Height = IIf(IsDBNull(slide.header_percent), 20, slide.header_percent)
            rowstyle_attention(1).Height = 100 - (rowstyle_attention(0).Height)

            ' The XML name given to usFensavo equals the grid's view name plus ".xml", so both
            ' point at one file per company, slide show and slide.
            usFensavo.Usertype = 9
            usFensavo.Username = "Attention"
            usFensavo.Overview_xml_filename = "Attention_" & strcompany_id & "_" & intSlide_show_id & "_" & slide.Slide_id & ".xml"
            If intSmart_grid = 1 Then
                ' Row 0 of Tables(1) carries the slide's style settings. If that table or row is
                ' missing, the catch logs the error, the padding lines are skipped and Paddings
                ' stays all zero.
                ucSmart_grid_1.character_size = dsSmart_grid_1.Tables(1).Rows(0).Item("slide_grid_font_size")
                ucSmart_grid_1.BackColor = Color.Transparent
                ucSmart_grid_1.Anchor = AnchorStyles.Bottom + AnchorStyles.Left + AnchorStyles.Right + AnchorStyles.Top
                ucSmart_grid_1.function_name = "attention_smart_grid"
                ' A DBNull padding becomes 0. Only Top and Bottom are set, so Left and Right stay
                ' 0.
                Paddings.Top = IIf(IsDBNull(dsSmart_grid_1.Tables(1).Rows(0).Item("padding")), 0, dsSmart_grid_1.Tables(1).Rows(0).Item("padding"))
                Paddings.Bottom = IIf(IsDBNull(dsSmart_grid_1.Tables(1).Rows(0).Item("padding")), 0, dsSmart_grid_1.Tables(1).Rows(0).Item("padding"))
            Else
                ucSmart_grid_2.character_size = dsSmart_grid_2.Tables(1).Rows(0).Item("slide_grid_font_size")
                ucSmart_grid_2.BackColor = Color.Transparent
                ucSmart_grid_2.Anchor = AnchorStyles.Bottom + AnchorStyles.Left + AnchorStyles.Right + AnchorStyles.Top
                ucSmart_grid_2.function_name = "attention_smart_grid"
                Paddings.Top = IIf(IsDBNull(dsSmart_grid_2.Tables(1).Rows(0).Item("padding")), 0, dsSmart_grid_2.Tables(1).Rows(0).Item("padding"))
                Paddings.Bottom = IIf(IsDBNull(dsSmart_grid_2.Tables(1).Rows(0).Item("padding")), 0, dsSmart_grid_2.Tables(1).Rows(0).Item("padding"))
            End If


        Catch ex As Exception
            logg("Errors occurred in load_smartgrid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' The backdrop is replaced only when a path is given and the file exists. The old image is
        ' disposed only after the new one is assigned, so the panel never holds a disposed image.
        If slide.Backdrop_path <> "" Then

            Try

                If My.Computer.FileSystem.FileExists(slide.Backdrop_path) Then
                    If intSmart_grid = 1 Then
                        Dim imgOld_1 As Image = tlpAttention_smart_grid_1.BackgroundImage
                        tlpAttention_smart_grid_1.BackgroundImage = Image.FromFile(slide.Backdrop_path)
                        If imgOld_1 IsNot Nothing Then imgOld_1.Dispose()
                        tlpAttention_smart_grid_1.BackgroundImageLayout = ImageLayout.Stretch
                        tlpAttention_smart_grid_1.Refresh()
                        tlpAttention_smart_grid_1.BackColor = Color.Transparent
                    Else
                        Dim imgOld_2 As Image = tlpAttention_smart_grid_2.BackgroundImage
                        tlpAttention_smart_grid_2.BackgroundImage = Image.FromFile(slide.Backdrop_path)
                        If imgOld_2 IsNot Nothing Then imgOld_2.Dispose()
                        tlpAttention_smart_grid_2.BackgroundImageLayout = ImageLayout.Stretch
                        tlpAttention_smart_grid_2.Refresh()
                        tlpAttention_smart_grid_2.BackColor = Color.Transparent
                    End If
                End If
            Catch ex As Exception
                ' If loading the image throws, the background is cleared, so the slide shows no
                ' backdrop instead of the previous slide's.
                If intSmart_grid = 1 Then
                    tlpAttention_smart_grid_1.BackgroundImage = Nothing
                Else
                    tlpAttention_smart_grid_2.BackgroundImage = Nothing
                End If
            End Try
        End If

        If intSmart_grid = 1 Then
            ' The view name is the same as the layout XML name without ".xml".
            ' restore_xml_settings(True) runs after Tables(0) is bound and before the colours
            ' below are applied.
            ucSmart_grid_1.view = "Attention_" & strcompany_id & "_" & intSlide_show_id & "_" & slide.Slide_id
            ucSmart_grid_1.data_source = Nothing
            ucSmart_grid_1.data_source = If(dsSmart_grid_1 IsNot Nothing AndAlso dsSmart_grid_1.Tables.Count > 0, dsSmart_grid_1.Tables(0), Nothing)
            ucSmart_grid_1.restore_xml_settings(True)

            ucSmart_grid_1.BackColor = choose_chart_color(slide.grid_background_color)
            ' Even rows take grid_color2 and odd rows take grid_color1; every colour passes
            ' through choose_chart_color.
            ucSmart_grid_1.grrow_color_even_row = choose_chart_color(slide.grid_color2)
            ucSmart_grid_1.grrow_color_odd_row = choose_chart_color(slide.grid_color1)
            ucSmart_grid_1.grtext_color = choose_chart_color(slide.text_color_grid)
            ucSmart_grid_1.grheader_color = choose_chart_color(slide.grid_header_color)
            ucSmart_grid_1.grheader_background_color = choose_chart_color(slide.grid_header_background_color)
            ' The same top and bottom padding goes to both the grid control and the view's cell
            ' padding.
            ucSmart_grid_1.gcGrid_control.Padding = Paddings
            ucSmart_grid_1.gvGrid_view.UserCellPadding = Paddings
        Else
            ucSmart_grid_2.view = "Attention_" & strcompany_id & "_" & intSlide_show_id & "_" & slide.Slide_id
            ucSmart_grid_2.data_source = Nothing
            ucSmart_grid_2.data_source = If(dsSmart_grid_2 IsNot Nothing AndAlso dsSmart_grid_2.Tables.Count > 0, dsSmart_grid_2.Tables(0), Nothing)
            ucSmart_grid_2.restore_xml_settings(True)

            ucSmart_grid_2.BackColor = choose_chart_color(slide.grid_background_color)
            ucSmart_grid_2.grrow_color_even_row = choose_chart_color(slide.grid_color2)
            ucSmart_grid_2.grrow_color_odd_row = choose_chart_color(slide.grid_color1)
            ucSmart_grid_2.grtext_color = choose_chart_color(slide.text_color_grid)
            ucSmart_grid_2.grheader_color = choose_chart_color(slide.grid_header_color)
            ucSmart_grid_2.grheader_background_color = choose_chart_color(slide.grid_header_background_color)
            ucSmart_grid_2.gcGrid_control.Padding = Paddings
            ucSmart_grid_2.gvGrid_view.UserCellPadding = Paddings
        End If

        Try
            ' The If operator evaluates only the chosen branch, so the unused slot's dataset is
            ' never read. For the active slot, a missing Tables(1) or a DBNull font size throws
            ' here and is logged.
            Dim strfontname As String = If(intSmart_grid = 1, dsSmart_grid_1.Tables(1).Rows(0).Item("slide_grid_font").ToString, dsSmart_grid_2.Tables(1).Rows(0).Item("slide_grid_font").ToString)
            Dim fltfontsize As Single = If(intSmart_grid = 1, CSng(dsSmart_grid_1.Tables(1).Rows(0).Item("slide_grid_font_size")), CSng(dsSmart_grid_2.Tables(1).Rows(0).Item("slide_grid_font_size")))
            Dim strfontname_heading As String = If(intSmart_grid = 1, dsSmart_grid_1.Tables(1).Rows(0).Item("slide_heading_font").ToString, dsSmart_grid_2.Tables(1).Rows(0).Item("slide_heading_font").ToString)
            Dim fltfontsize_heading As Single = If(intSmart_grid = 1, CSng(dsSmart_grid_1.Tables(1).Rows(0).Item("slide_heading_font_size")), CSng(dsSmart_grid_2.Tables(1).Rows(0).Item("slide_heading_font_size")))


            ' One cell font and one header font object are shared by every column and by the
            ' header label.
            Dim ftCellfont As New Font(strfontname, fltfontsize)
            Dim ftHeaderfont As New Font(strfontname_heading, fltfontsize_heading)

            Dim gvSmart_grid As DevExpress.XtraGrid.Views.Base.ColumnView
            If intSmart_grid = 1 Then
                gvSmart_grid = ucSmart_grid_1.gcGrid_control.MainView
                ucSmart_grid_1.gcGrid_control.Font = ftCellfont
            Else
                gvSmart_grid = ucSmart_grid_2.gcGrid_control.MainView
                ucSmart_grid_2.gcGrid_control.Font = ftCellfont
            End If

            ' MainView is treated as a ColumnView so that each column present after the layout
            ' restore gets both fonts.
            For Each dr As DevExpress.XtraGrid.Columns.GridColumn In gvSmart_grid.Columns
                dr.AppearanceCell.Font = ftCellfont
                dr.AppearanceHeader.Font = ftHeaderfont
            Next

            ' An empty heading only clears the label text; its font and the colour set earlier
            ' stay unchanged.
            If slide.Heading <> "" Then
                If intSmart_grid = 1 Then
                    Me.lblAttention_smartgrid_header.Text = slide.Heading
                    Me.lblAttention_smartgrid_header.Font = ftHeaderfont
                    Me.lblAttention_smartgrid_header.BringToFront()
                Else
                    Me.lblAttention_smartgrid_header_2.Text = slide.Heading
                    Me.lblAttention_smartgrid_header_2.Font = ftHeaderfont
                    Me.lblAttention_smartgrid_header_2.BringToFront()
                End If
            Else
                If intSmart_grid = 1 Then
                    Me.lblAttention_smartgrid_header.Text = ""
                Else
                    Me.lblAttention_smartgrid_header_2.Text = ""
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in load_smartgrid, trying to set columnappearance. Message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Hiding the row indicator and all focus and selection appearances means no cell or row is
        ' highlighted. BringToFront keeps the grid above the other controls in its panel.
        If intSmart_grid = 1 Then
            ucSmart_grid_1.gvGrid_view.OptionsView.ShowIndicator = False
            ucSmart_grid_1.gvGrid_view.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
            ucSmart_grid_1.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            ucSmart_grid_1.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
            ucSmart_grid_1.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
            ucSmart_grid_1.BringToFront()
        Else
            ucSmart_grid_2.gvGrid_view.OptionsView.ShowIndicator = False
            ucSmart_grid_2.gvGrid_view.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
            ucSmart_grid_2.gvGrid_view.OptionsSelection.EnableAppearanceFocusedCell = False
            ucSmart_grid_2.gvGrid_view.OptionsSelection.EnableAppearanceFocusedRow = False
            ucSmart_grid_2.gvGrid_view.OptionsSelection.EnableAppearanceHideSelection = False
            ucSmart_grid_2.BringToFront()
        End If


    End Sub

    ''' <summary>
    ''' Returns "OK" unless an exception occurs, in which case it returns "Failed". A backdrop is
    ''' loaded unless the chart is named ccRolling_24_hours_small, which is the chart
    ''' load_NPOverview passes.
    ''' </summary>
    Private Function load_NPProduced_qty_per_hour(ByVal StrCompany_id As String, ByVal StrCompany_key As String, ByRef slide As Attention_slide_show, ByRef chart As DevExpress.XtraCharts.ChartControl) As String
        Dim ds As New DataSet
        Dim i As Integer = 0
        Dim s As String = ""
        Try

            If Trim(slide.Backdrop_path) <> "" And chart.Name <> "ccRolling_24_hours_small" Then
                Dim imgOld As Image = chart.BackImage.Image
                chart.BackImage.Image = Image.FromFile(slide.Backdrop_path)
                If imgOld IsNot Nothing Then imgOld.Dispose()
            End If

            ' The chart is replaced only when ds_is_valid accepts the result. Otherwise the
            ' existing series remain and "OK" is still returned.
            ds = objws.fensavo_get_rolling_24_hours_prod_qty(StrCompany_id, StrCompany_key)

            If ds_is_valid(ds) Then

                chart.Series.Clear()
                Dim series1 As New DevExpress.XtraCharts.Series("Summerad kvantitet", DevExpress.XtraCharts.ViewType.Bar)
                ' Each column of table 0 gives one bar, with its value taken from row 0 at the
                ' same index i; three columns give three bars. The label is a non-breaking space
                ' (ChrW(160)) followed by the two characters starting at index 17 of the column
                ' name. A name shorter than 19 characters throws after Series.Clear, which leaves
                ' the chart empty and returns "Failed".
                For Each col As DataColumn In ds.Tables(0).Columns
                    series1.Points.Add(New DevExpress.XtraCharts.SeriesPoint(ChrW(160) & (col.ColumnName.Substring(17, 2)), {CDbl(ds.Tables(0).Rows(0).Item(i))}))
                    i = i + 1
                Next
                chart.Series.Add(series1)

            End If

            s = "OK"

        Catch ex As Exception
            s = "Failed"
        End Try

        Return s

    End Function

    ''' <summary>
    ''' The returned string is always empty, so results appear only in the tab's controls. Layout is
    ''' suspended during loading and resumed after the outer try, so it resumes even when a step
    ''' fails.
    ''' </summary>
    Private Function load_NPOverview(ByVal strcompany_id As String, ByVal strCompany_key As String, ByVal slide As Attention_slide_show) As String
        Dim s As String = ""

        Dim ds As New DataSet
        Dim strStops As String = ""
        Try

            tabpNP_overview.SuspendLayout()
            ' The backdrop has its own try, so an empty or missing path only logs the error and
            ' the figures still load.
            Try
                Dim imgOld As Image = Me.lcNPOverview.BackgroundImage
                Me.lcNPOverview.BackgroundImage = Image.FromFile(slide.Backdrop_path)
                If imgOld IsNot Nothing Then imgOld.Dispose()
                lcNPOverview.BackgroundImageLayout = ImageLayout.Stretch
            Catch ex As Exception
                logg("Errors occurred in load_NPOverview, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
            ' Slide content such as "M1, M2" reaches the query as "'M1','M2'".
            ds = objws.fensavo_attention_get_np_overview_data(strcompany_id, strCompany_key, divide_with_quotes(slide.Slide_content, ","))
            For Each dr As DataRow In ds.Tables(0).Rows
                ' Each machine id is padded with spaces up to 15 characters of its trimmed length
                ' and followed by its stop count. For example, "P12" gets 12 spaces. An id longer
                ' than 15 characters makes Space throw, which skips every later step up to the
                ' outer catch.
                strStops = strStops & dr("machine_id") & Space(15 - Len(Trim(dr("machine_id")))) & dr("antal_stopp") & vbCrLf & vbCrLf
            Next

            Me.btnNPOverview_counted_stops.Text = strStops

            ' Every figure comes from row 0 of the status table, and a DBNull value is shown as 0.
            ' A missing row throws and skips the remaining steps.
            ds = objws.fensavo_get_np_status(strcompany_id, strCompany_key)

            Me.btnNPOverview_best_day_cycles.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("best_cycles_this_year")), 0, ds.Tables(0).Rows(0).Item("best_cycles_this_year"))
            Me.btnNPOverview_this_year_qty.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("this_year_cycles")), 0, ds.Tables(0).Rows(0).Item("this_year_cycles"))
            Me.btnNPOverview_runtime_today.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("today_runtime")), 0, ds.Tables(0).Rows(0).Item("today_runtime"))
            Me.btnNPOverview_runtime_this_year.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("this_year_runtime")), 0, ds.Tables(0).Rows(0).Item("this_year_runtime"))
            Me.btnNPOverview_runtime_best_day.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("best_runtime_this_year")), 0, ds.Tables(0).Rows(0).Item("best_runtime_this_year"))
            Me.btnNPOverview_qty_yesterday.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("yesterday_cycles")), 0, ds.Tables(0).Rows(0).Item("yesterday_cycles"))
            Me.btnNPOverview_qty_today.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("today_cycles")), 0, ds.Tables(0).Rows(0).Item("today_cycles"))

            Me.btnNPOverview_qty_yesterday.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("yesterday_cycles")), 0, ds.Tables(0).Rows(0).Item("yesterday_cycles"))

            Me.btnNPOverview_runtime_yesterday.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("yesterday_runtime")), 0, ds.Tables(0).Rows(0).Item("yesterday_runtime"))


            Me.ccRolling_24_hours_small.BackColor = Color.Orange

            ' The saved overview layout uses the order slide, slide show, company. This differs
            ' from the smart-grid XML order of company, slide show, slide.
            logg("Trying to find file at path : " & Directory.GetCurrentDirectory & "\user_files\" & slide.Slide_id & "_" & intSlide_show_id & "_" & strcompany_id & "_NPOverview.xml", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' The layout is restored only when the file exists; otherwise the designer layout
            ' stays.
            If IO.File.Exists(Directory.GetCurrentDirectory & "\user_files\" & slide.Slide_id & "_" & intSlide_show_id & "_" & strcompany_id & "_NPOverview.xml") = True Then
                Me.lcNPOverview.RestoreLayoutFromXml(Directory.GetCurrentDirectory & "\user_files\" & slide.Slide_id & "_" & intSlide_show_id & "_" & strcompany_id & "_NPOverview.xml")
            End If

            ' The chart is loaded last, and its "OK" or "Failed" result is not checked.
            load_NPProduced_qty_per_hour(strcompany_id, strCompany_key, slide, ccRolling_24_hours_small)

        Catch ex As Exception
            logg("Errors occurred in load_NPOverview, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        tabpNP_overview.ResumeLayout()
        Return s
    End Function

    ''' <summary>
    ''' Splits content on divide_sign, trims each part, doubles any single quote inside it, wraps
    ''' the part in single quotes and joins the parts with commas. For example, "A, B'x" becomes
    ''' "'A','B''x'". On any error it logs the error and returns two single quotes.
    ''' </summary>
    Function divide_with_quotes(ByVal content As String, ByVal divide_sign As String) As String
        divide_with_quotes = ""
        Dim strstops() As String
        Dim i As Integer = 0
        Try

            strstops = Microsoft.VisualBasic.Strings.Split(content, divide_sign)

            For i = 0 To UBound(strstops)
                divide_with_quotes = divide_with_quotes & "'" & Trim(strstops(i)).Replace("'", "''") & "',"
            Next

            ' Removes the comma added after the last item.
            divide_with_quotes = divide_with_quotes.Substring(0, Len(divide_with_quotes) - 1)

        Catch ex As Exception
            logg("Errors occurred in divide_with_quotes, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            divide_with_quotes = ("''")
        End Try

    End Function

    Sub SaveLayoutToXML(ByVal xmlFile As String)

    End Sub


End Class
