' Builds a time-series chart of one KPI and shows it in a report viewer, or exports it to a file.
' The constructor passes report settings to the base class, and initzialize stores the KPI
' settings. prepare then calls either run_mother_report or run_child_report. Both fill dsDataset
' with one table, report_KPI_transactions, that holds every plotted series: the KPI values, a
' linear trend, the target and related companies. The SeriesName column tells the series apart.
' prepare then creates frmReport_viewer from that table and sets its visible x and y ranges, and
' show_report, toPdf and CleanUp all act on that viewer, so initzialize must run before prepare
' and prepare before the others.
Imports dotnetCHARTING.WinForms


Public Class clsReport_KPI_graph
    Inherits clsReports
    ''' <summary>
    ''' Created only by prepare when the chosen run method returns True; show_report and toPdf use
    ''' it, and toPdf and CleanUp dispose it.
    ''' </summary>
    Dim frmReport_viewer As frmReport_viewer
    ''' <summary>
    ''' Set from the mother argument of initzialize; True sends prepare down run_mother_report,
    ''' which asks the user for a period count and adds chosen daughter companies.
    ''' </summary>
    Dim bolMother As Boolean = False

    Dim KPI_id As String
    Dim KPI_description As String
    Dim KPI_date As Date
    Dim strSeries_value_text As String
    Dim sTarget_text As String
    Dim min_y As Double
    Dim max_y As Double
    Dim target_color As String
    Dim trend_color As String
    Dim value_color As String
    ''' <summary>
    ''' Number of most recent periods shown and used for the trend line; run_mother_report also uses
    ''' it to prefill its dialog and as the fallback when the dialog input is not a positive number.
    ''' </summary>
    Dim show_value As Integer
    Dim form_head As String
    Dim decimals As Integer
    Dim has_target As Boolean
    Dim target_type As String
    Dim mother As Boolean
    Dim get_average_from_mother As Boolean
    Dim mother_heading As String

    ''' <summary>
    ''' start_date and end_date are set by the run methods from the trans_date of the first and last
    ''' row in the visible window, and prepare turns them into the viewer's x range.
    ''' </summary>
    Dim start_date As Date
    Dim end_date As Date


    ''' <summary>
    ''' Only forwards the report settings to clsReports; KPI settings arrive later through
    ''' initzialize.
    ''' </summary>
    Sub New(ByVal strReport_name As String,
                ByVal strXml_data As String,
                ByVal bolToPdf As Boolean,
                ByVal strFile_path As String,
                ByVal strFile_name As String,
                ByVal bolUse_custom_xml As Boolean,
                ByVal strCustom_xml As String,
            ByVal bolEtouch As Boolean)

        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

    End Sub
    ''' <summary>
    ''' Stores the KPI settings read by prepare and the run methods. It assigns the KPI id, date,
    ''' description, value series label, the mother flag (into bolMother), y range, has_target,
    ''' show_value, get_average_from_mother, mother_heading, target_color and trend_color.
    ''' </summary>
    Public Sub initzialize(ByVal KPI_id As String,
                           ByVal KPI_description As String,
                           ByVal sValue_text As String,
                           ByVal sTarget_text As String,
                           ByVal min_y As Double,
                           ByVal max_y As Double,
                           ByVal target_color As String,
                           ByVal trend_color As String,
                           ByVal value_color As String,
                           ByVal show_value As Integer,
                           ByVal KPI_date As Date,
                           ByVal form_head As String,
                           ByVal decimals As Integer,
                           ByVal has_target As Boolean,
                           ByVal target_type As String,
                           ByVal mother As Boolean,
                           ByVal get_average_from_mother As Boolean,
                           ByVal mother_heading As String)

        Me.KPI_id = KPI_id
        Me.KPI_date = KPI_date
        Me.KPI_description = KPI_description
        Me.strSeries_value_text = sValue_text

        Me.bolMother = mother
        Me.min_y = min_y
        Me.max_y = max_y
        Me.has_target = has_target
        Me.show_value = show_value
        Me.get_average_from_mother = get_average_from_mother
        Me.mother_heading = mother_heading
        Me.target_color = target_color
        Me.trend_color = trend_color

    End Sub


    ''' <summary>
    ''' Returns "OK" whenever no exception is thrown, also when the run method returned False and no
    ''' viewer was built; it returns an empty string only when an exception is caught.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()

        Dim strReturn As String = ""

        Try

            ' Passed to the viewer constructor empty; this report uses no report parameters.
            Dim parameters As Dictionary(Of String, String) = New Dictionary(Of String, String)

            'run report
            Dim bolResult As Boolean = False
            If Me.bolMother Then
                bolResult = run_mother_report()
            Else
                bolResult = run_child_report()
            End If

            If bolResult Then
                Me.frmReport_viewer = New frmReport_viewer(strReport_name, parameters, dsDataset, -1, strReport_title, False, Nothing, -1,, True)

                Me.frmReport_viewer.DataTitle = Me.strReport_title
                If strReport_title <> "" Then
                    Me.frmReport_viewer.forced_title = Me.strReport_title
                End If

                ' Subtracting the hour count moves each date back to midnight of the same day,
                ' keeping minutes and seconds: 14:30 becomes 00:30 on that day.
                start_date = start_date.AddHours(-start_date.Hour)
                end_date = end_date.AddHours(-end_date.Hour)

                Me.frmReport_viewer.visual_range_x_min = start_date

                Me.frmReport_viewer.visual_range_x_max = end_date

                ' The PointF holds the y range as (min, max), so X carries min_y and Y carries
                ' max_y, converted from Double to Single.
                Me.frmReport_viewer.visual_range_y = New PointF(min_y, max_y)
            End If

            strReturn = "OK"

        Catch ex As Exception
            modShared.logg("Could not prepare report in clsReport_KPI_graph - prepare, message = " & ex.Message)

            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_KPI_graph - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try

        Return strReturn

    End Function


    ''' <summary>
    ''' Shows the period dialog, then builds the chart table for the current company. It adds rows
    ''' for the trend, the target when has_target is set, and every daughter in AlDaughters marked
    ''' Choosen. The result is the dialog's bolOk, set before any data is fetched, so an exception
    ''' during the fetch is logged and the function still returns that value.
    ''' </summary>
    Private Function run_mother_report() As Boolean

        Dim bolReturn As Boolean = False
        Dim ii As Integer
        Dim intAssociated_company_value As Integer
        Dim dsData As DataSet
        Dim dsCompany As DataSet

        Dim objfrmKPI_associated_company As frmKPI_associated_company

        Try

            objfrmKPI_associated_company = New frmKPI_associated_company
            ' The dialog is prefilled with the default number of periods. If the user enters text
            ' that is not a positive number, show_value is used instead.
            objfrmKPI_associated_company.txtAssociated_company_value.Text = Me.show_value
            objfrmKPI_associated_company.ShowDialog()
            bolReturn = objfrmKPI_associated_company.bolOk

            ' Accepts only numeric text that converts to an integer above zero: "8" gives 8, while
            ' "abc", "0" or "-3" fall back to show_value.
            If IsNumeric(objfrmKPI_associated_company.txtAssociated_company_value.Text) AndAlso CInt(objfrmKPI_associated_company.txtAssociated_company_value.Text) > 0 Then
                intAssociated_company_value = CInt(objfrmKPI_associated_company.txtAssociated_company_value.Text)
            Else
                intAssociated_company_value = Me.show_value
            End If
            ' The dialog is disposed only after its text box has been read, because the period
            ' count comes from that text box.
            objfrmKPI_associated_company.Dispose()

            If bolReturn Then
                'Show the bars and associated companies from
                dsData = modShared.objws.fensavo_report_KPI_2_6_B(strCompany_id, strCompany_key, KPI_id, Me.KPI_date)
                ' The new column labels every fetched row as the KPI value series; Copy() below
                ' carries the column into dsDataset.
                dsData.Tables("report_KPI_transactions").Columns.Add("SeriesName")
                For Each dr As DataRow In dsData.Tables("report_KPI_transactions").Rows
                    dr.Item("SeriesName") = Me.strSeries_value_text
                Next

                ' The test is true only when the table has more rows than the period count n. With
                ' 12 rows and n = 6, the window runs from row 6 to row 11, the last six periods.
                ' With 5 rows and n = 6, it falls back to rows 0 through 4. An empty table makes
                ' Rows(0) throw, and the Catch below handles it.
                If dsData.Tables("report_KPI_transactions").Rows.Count - 1 - intAssociated_company_value >= 0 Then
                    Me.start_date = CType(dsData.Tables("report_KPI_transactions").Rows(dsData.Tables("report_KPI_transactions").Rows.Count - (intAssociated_company_value))("trans_date"), Date)
                    Me.end_date = CType(dsData.Tables("report_KPI_transactions").Rows(dsData.Tables("report_KPI_transactions").Rows.Count - 1)("trans_date"), Date)
                Else
                    Me.start_date = CType(dsData.Tables("report_KPI_transactions").Rows(0)("trans_date"), Date)
                    Me.end_date = CType(dsData.Tables("report_KPI_transactions").Rows(dsData.Tables("report_KPI_transactions").Rows.Count - 1)("trans_date"), Date)
                End If

                ' dsDataset is the data set that prepare hands to the report viewer; it starts as
                ' a copy of the current company's table and every later series is appended to it.
                dsDataset = New DataSet
                dsDataset.Tables.Add(dsData.Tables("report_KPI_transactions").Copy())

                'Traendlinie

                Dim sr1 As New Series
                ' The loop runs over the same window as the dates above, starting at index Count -
                ' n or at 0 when that is negative. It reads from the copy, and only rows below
                ' Count are read, all of which are original rows.
                For i As Integer = If(dsData.Tables("report_KPI_transactions").Rows.Count - (intAssociated_company_value) < 0, 0, dsData.Tables("report_KPI_transactions").Rows.Count - (intAssociated_company_value)) To dsData.Tables("report_KPI_transactions").Rows.Count - 1
                    Dim el1 As New Element
                    el1.YValue = CType(dsDataset.Tables("report_KPI_transactions").Rows(i)("value"), Double)
                    el1.Name = CType(dsDataset.Tables("report_KPI_transactions").Rows(i)("trans_date"), String)
                    sr1.Elements.Add(el1)
                Next
                Dim srWork As SeriesCollection = New SeriesCollection
                srWork.Add(sr1)
                ' Linear trend fitted over the window only; each result element keeps the
                ' trans_date text as its name, which becomes the trans_date of the trend row
                ' below.
                Dim trendsr As Series = (New SeriesCollection(srWork.Item(0))).Calculate("Trend", Calculation.LinearTrendLine)

                ' Trend rows have no code, description or target; SeriesName "Trend" and
                ' trend_color make them a separate line in the chart.
                For Each elr As Element In trendsr.Elements
                    Dim dr As DataRow = dsDataset.Tables("report_KPI_transactions").NewRow
                    dr.Item("SeriesName") = "Trend"
                    dr.Item("company_color") = Me.trend_color
                    dr.Item("trans_date") = elr.Name
                    dr.Item("value") = elr.YValue
                    dsDataset.Tables("report_KPI_transactions").Rows.Add(dr)
                Next

                ' Every source row, not just the visible window, gets a copy whose value is its
                ' target, so the target plots as its own series in target_color.
                If Me.has_target Then
                    For Each dr As DataRow In dsData.Tables("report_KPI_transactions").Rows
                        Dim drDaughter As DataRow = dsDataset.Tables("report_KPI_transactions").NewRow
                        drDaughter.Item("code") = dr.Item("code")
                        drDaughter.Item("description") = dr.Item("description")
                        drDaughter.Item("trans_date") = dr.Item("trans_date")
                        drDaughter.Item("value") = dr.Item("target")
                        drDaughter.Item("target") = dr.Item("target")
                        drDaughter.Item("unit") = dr.Item("unit")
                        drDaughter.Item("note") = dr.Item("note")
                        drDaughter.Item("company_color") = Me.target_color
                        drDaughter.Item("SeriesName") = tlFensavo.Tl(729) ' "target"
                        dsDataset.Tables("report_KPI_transactions").Rows.Add(drDaughter)
                    Next
                End If


                ' Each chosen daughter is fetched with its own id and key for the same KPI and
                ' date. Its rows are labelled with the daughter's description and imported with
                ' their own company_color. Daughters whose fetch returns Nothing or no tables are
                ' skipped.
                If Not IsNothing(AlDaughters) Then
                    For ii = 0 To AlDaughters.Count - 1
                        If AlDaughters(ii).Choosen Then
                            Dim strConnected_company_id As String = AlDaughters(ii).Daughter_id
                            Dim strConnected_company_key As String = AlDaughters(ii).Daughter_key
                            Dim strConnected_company_description As String = AlDaughters(ii).Daughter_description

                            dsCompany = modShared.objws.fensavo_report_KPI_2_6_B(strConnected_company_id, strConnected_company_key, KPI_id, Me.KPI_date)
                            If Not dsCompany Is Nothing Then
                                If dsCompany.Tables.Count > 0 Then
                                    dsCompany.Tables("report_KPI_transactions").Columns.Add("SeriesName")
                                    For Each dr As DataRow In dsCompany.Tables("report_KPI_transactions").Rows
                                        dr.Item("SeriesName") = strConnected_company_description
                                    Next

                                    For Each dr As DataRow In dsCompany.Tables("report_KPI_transactions").Rows
                                        dsDataset.Tables("report_KPI_transactions").ImportRow(dr)
                                    Next
                                End If
                            End If
                        End If
                    Next
                End If


                ' The target column is dropped only after the target rows have copied it into
                ' value, so the chart table carries target values only as the target series.
                If Not dsDataset Is Nothing AndAlso dsDataset.Tables.Count > 0 Then
                    dsDataset.Tables("report_KPI_transactions").Columns.Remove("target")
                End If


            End If

        Catch ex As Exception
            modShared.logg("Could not show report in clsReport_KPI_graph - run_mother_report, message = " & ex.Message)

            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_KPI_graph - run_mother_report", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try

        Return bolReturn

    End Function

    ''' <summary>
    ''' Builds the chart table without a dialog, using show_value as the window size. Otherwise it
    ''' works like run_mother_report, except that instead of daughters it can add the mother
    ''' company's series. It always returns True; exceptions are logged and reported, and the table
    ''' may then be only partly built.
    ''' </summary>
    Private Function run_child_report() As Boolean

        Dim bolReturn As Boolean = True

        Try

            If bolReturn Then
                'Show the bars and associated companies from
                Dim dsData As DataSet = modShared.objws.fensavo_report_KPI_2_6_B(strCompany_id, strCompany_key, KPI_id, Me.KPI_date)
                dsData.Tables("report_KPI_transactions").Columns.Add("SeriesName")
                For Each dr As DataRow In dsData.Tables("report_KPI_transactions").Rows
                    dr.Item("SeriesName") = Me.strSeries_value_text
                Next

                ' Same window rule as in run_mother_report with n = show_value: 10 rows and
                ' show_value 4 give rows 6 to 9, and 3 rows give rows 0 to 2.
                If dsData.Tables("report_KPI_transactions").Rows.Count - 1 - Me.show_value >= 0 Then
                    Me.start_date = CType(dsData.Tables("report_KPI_transactions").Rows(dsData.Tables("report_KPI_transactions").Rows.Count - (Me.show_value))("trans_date"), Date)
                    Me.end_date = CType(dsData.Tables("report_KPI_transactions").Rows(dsData.Tables("report_KPI_transactions").Rows.Count - 1)("trans_date"), Date)
                Else
                    Me.start_date = CType(dsData.Tables("report_KPI_transactions").Rows(0)("trans_date"), Date)
                    Me.end_date = CType(dsData.Tables("report_KPI_transactions").Rows(dsData.Tables("report_KPI_transactions").Rows.Count - 1)("trans_date"), Date)
                End If

                dsDataset = New DataSet
                dsDataset.Tables.Add(dsData.Tables("report_KPI_transactions").Copy())


                'Create a trendline


                Dim sr1 As New Series
                For i As Integer = If(dsData.Tables("report_KPI_transactions").Rows.Count - Me.show_value < 0, 0, dsData.Tables("report_KPI_transactions").Rows.Count - Me.show_value) To dsData.Tables("report_KPI_transactions").Rows.Count - 1
                    Dim el1 As New Element
                    el1.YValue = CType(dsDataset.Tables("report_KPI_transactions").Rows(i)("value"), Double)
                    el1.Name = CType(dsDataset.Tables("report_KPI_transactions").Rows(i)("trans_date"), String)
                    sr1.Elements.Add(el1)
                Next
                Dim srWork As SeriesCollection = New SeriesCollection
                srWork.Add(sr1)

                Dim trendsr As Series = (New SeriesCollection(srWork.Item(0))).Calculate("Trend", Calculation.LinearTrendLine)

                For Each elr As Element In trendsr.Elements
                    Dim dr As DataRow = dsDataset.Tables("report_KPI_transactions").NewRow
                    dr.Item("SeriesName") = "Trend"
                    dr.Item("company_color") = Me.trend_color
                    dr.Item("trans_date") = elr.Name
                    dr.Item("value") = elr.YValue
                    dsDataset.Tables("report_KPI_transactions").Rows.Add(dr)
                Next


                If Me.has_target Then
                    For Each dr As DataRow In dsData.Tables("report_KPI_transactions").Rows
                        Dim drDaughter As DataRow = dsDataset.Tables("report_KPI_transactions").NewRow
                        drDaughter.Item("code") = dr.Item("code")
                        drDaughter.Item("description") = dr.Item("description")
                        drDaughter.Item("trans_date") = dr.Item("trans_date")
                        drDaughter.Item("value") = dr.Item("target")
                        drDaughter.Item("target") = dr.Item("target")
                        drDaughter.Item("unit") = dr.Item("unit")
                        drDaughter.Item("note") = dr.Item("note")
                        drDaughter.Item("company_color") = Me.target_color
                        drDaughter.Item("SeriesName") = tlFensavo.Tl(729) ' "target"
                        dsDataset.Tables("report_KPI_transactions").Rows.Add(drDaughter)
                    Next
                End If

                'when comes to KPI, you need to get average from mother instead of connecter daughter companies
                If Me.get_average_from_mother Then
                    ' Mother rows keep their own values, targets and company_color, and their
                    ' label joins the mother company description and mother_heading with a space.
                    Dim dsMother_data As DataSet = modShared.objws.fensavo_report_KPI_2_6_B(strMother_company_id, strMother_company_key, KPI_id, Me.KPI_date)
                    dsMother_data.Tables("report_KPI_transactions").Columns.Add("SeriesName")
                    For Each dr As DataRow In dsMother_data.Tables("report_KPI_transactions").Rows
                        Dim drMother As DataRow = dsDataset.Tables("report_KPI_transactions").NewRow
                        drMother.Item("code") = dr.Item("code")
                        drMother.Item("description") = dr.Item("description")
                        drMother.Item("trans_date") = dr.Item("trans_date")
                        drMother.Item("value") = dr.Item("value")
                        drMother.Item("target") = dr.Item("target")
                        drMother.Item("unit") = dr.Item("unit")
                        drMother.Item("note") = dr.Item("note")
                        drMother.Item("company_color") = dr.Item("company_color")
                        drMother.Item("SeriesName") = strMother_company_description & " " & Me.mother_heading
                        dsDataset.Tables("report_KPI_transactions").Rows.Add(drMother)
                    Next
                End If

                ' Removed last, after the target rows and mother rows have copied the target
                ' column.
                If Not dsDataset Is Nothing AndAlso dsDataset.Tables.Count > 0 Then
                    dsDataset.Tables("report_KPI_transactions").Columns.Remove("target")
                End If
            End If

        Catch ex As Exception
            modShared.logg("Could not show report in clsReport_KPI_graph - run_child_report, message = " & ex.Message)

            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_KPI_graph - run_child_report", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try

        Return bolReturn

    End Function


    ''' <summary>
    ''' Shows the viewer modal or modeless as Show_report_as_modal says. When prepare built no
    ''' viewer, nothing is shown and an empty string is returned. A caught exception returns the
    ''' translated error text instead.
    ''' </summary>
    Public Overrides Function show_report(parent As Object) As String


        Dim strError As String = ""

        Try

            If Show_report_as_modal Then
                If Not Me.frmReport_viewer Is Nothing Then
                    Me.frmReport_viewer.ShowDialog(CType(parent, IWin32Window))
                End If
            Else
                If Not Me.frmReport_viewer Is Nothing Then
                    Me.frmReport_viewer.Show(CType(parent, IWin32Window))
                End If
            End If

        Catch ex As Exception

            strError = tlFensavo.Tl(4660) '"Fejl ved udskrivning af rapport."

            logg("Could not show report in clsReport_KPI_graph - show_report, message = " & ex.Message)

            modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_KPI_graph - show_report", Bugsnag.BreadcrumbType.Log, Nothing)
            modBugsnag.bugsnagClient.Notify(ex)
        End Try

        Return strError

    End Function


    ''' <summary>
    ''' Loads dsDataset into a spreadsheet viewer and titles the chart named "DiagramTemplate" if
    ''' the template has one. The fallback title is translated text used when strReport_title is
    ''' empty.
    ''' </summary>
    Private Sub CreateExcelFile()

        Dim frmEx As New frmExcel_viewer
        frmEx.enter_datasources(Me.dsDataset)
        Dim ch As DevExpress.Spreadsheet.Charts.Chart = frmEx.get_chart_by_name("DiagramTemplate")
        If Not ch Is Nothing Then
            If strReport_title = "" Then
                ch.Title.SetValue(tlFensavo.Tl(5165))
            Else
                ch.Title.SetValue(strReport_title)
            End If
        End If

        frmEx.Show()

    End Sub


    ''' <summary>
    ''' Needs both a file name and a file path, joined with a backslash. The viewer is disposed only
    ''' after a successful export, and True is returned only then. A missing name or path is logged
    ''' and returns False.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean

        Dim bolReturn As Boolean = False

        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try

                Me.frmReport_viewer.export_all(strFile_path & "\" & strFile_name)
                bolReturn = True

                Me.frmReport_viewer.Dispose()

            Catch ex As Exception
                modShared.logg("Could not create report in clsReport_KPI_graph - toPdf, message = " & ex.Message)

                modBugsnag.LeaveBreadCrumbs("Errors occurred clsReport_KPI_graph - toPdf", Bugsnag.BreadcrumbType.Log, Nothing)
                modBugsnag.bugsnagClient.Notify(ex)
            End Try
        Else
            modShared.logg("Could not create file in clsReport, no file name or file path missing, report name '" & strReport_name & "'")
        End If


        Return bolReturn

    End Function
    ''' <summary>
    ''' The empty Catch also absorbs the case where prepare built no viewer and the case where toPdf
    ''' already disposed it.
    ''' </summary>
    Public Overrides Sub CleanUp()
        MyBase.CleanUp()
        Try
            Me.frmReport_viewer.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds no controls; this report takes its inputs from initzialize and, for mother reports,
    ''' from the period dialog.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()


    End Sub

End Class
