' Builds production and follow-up reports from settings held in dictXml and from data fetched
' through objws. production_report_machine fetches a list of machines and then up to five datasets
' per machine. It stacks four subreports under a caption in the master report's Detail band,
' placing each one at the bottom of the one before. The finished report is exported to PDF or
' shown in a preview, depending on bolToPdf. The generate_ functions read their parameters through
' get_tag_from_dictionary, set several module-level fields such as strStart_date, strRes and
' strReport_title, and pass the values on to a report builder whose result string they return.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports VB = Microsoft.VisualBasic
Imports System.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms
Imports NCalc
Imports System.Text.RegularExpressions
Imports System.IO
Imports DevExpress.Utils.Paint
Imports System.Threading
Imports System.Web.Services
Imports DevExpress.XtraDialogs
Imports System.Net.Mail
Imports System.Xml.Serialization
Imports DevExpress.XtraScheduler
Imports System.Collections.Generic
Imports DevExpress.XtraEditors.Filtering

Partial Module modReport

    ''' <summary>
    ''' Returns "ok" once the report has been exported or previewed, and "FAILED" after any
    ''' exception, which is first logged and sent to bugsnagClient. The four bolShow flags only
    ''' decide which service calls run. Every machine that yields data still gets all four
    ''' subreports, and the ones without data are hidden.
    ''' </summary>
    Private Function production_report_machine(strFrom_machine As String, strTo_machine As String, _
                                    strFrom_dep As String, strTo_dep As String, _
                                    strFrom_zone As String, strTo_zone As String, _
                                    strFrom_cat As String, strTo_cat As String, _
                                    strFrom_date As String, strTo_date As String, _
                                    strFrom_shift As String, strTo_shift As String, _
                                    strFrom_part As String, strTo_part As String, _
                                    bolShow_efficiency_production As Boolean, bolShow_n_top_deviations As Boolean, _
                                    bolShow_parts_production As Boolean, _
                                    bolShow_statistics_production As Boolean)

        Dim intPrevious_timeout_report As Integer

        Try
            ' increase timeout for longer computing tasks
            intPrevious_timeout_report = objws.Timeout
            ' The old timeout was saved just above and is restored in Finally, so objws gets its
            ' previous value back whether the report completes or throws.
            objws.Timeout = 360000

            Dim dsTemp As DataSet
            Dim dsN_top_deviations As DataSet
            Dim dsParts_production As DataSet
            Dim dsEfficiency_production As DataSet
            Dim dsEfficiency_sum_production As DataSet
            Dim dsMtbf_production As DataSet
            Dim rowTemp As DataRow
            Dim strMachine_id As String
            Dim strMachine_description As String
            Dim xrlblCaption As DevExpress.XtraReports.UI.XRLabel
            Dim xrlineProduction_top As DevExpress.XtraReports.UI.XRLine
            Dim intN_top_deviations As Integer
            Dim decLast_detail_bottom As Single
            ' The same count is sent to the deviation service and printed at the start of that
            ' subreport's title, so the two always agree.
            intN_top_deviations = 5
            ' Holds the vertical position where the next machine's block starts; it begins at 0,
            ' so the first caption lands at 10.
            decLast_detail_bottom = 0

            Dim xrsrpt_parts_production As DevExpress.XtraReports.UI.XRSubreport
            Dim rpt_parts_production As fensavo_report_production_machine_parts

            Dim xrsrpt_efficiency_production As DevExpress.XtraReports.UI.XRSubreport
            Dim rpt_efficiency_production As fensavo_report_production_machine_efficiency

            Dim xrsrpt_n_top_deviations As DevExpress.XtraReports.UI.XRSubreport
            Dim rpt_n_top_deviations As fensavo_report_production_machine_deviation

            Dim xrsrpt_mtbf_production As DevExpress.XtraReports.UI.XRSubreport
            Dim rpt_mtbf_production As fensavo_report_production_machine_mtbf

            Dim intCounter As Integer
            intCounter = 0
            Dim rpt_report_maskin As fensavo_report_production_report_machine

            ' get all machines to run report for
            Dim bolNot_use_engineering_departments As Boolean = True

            Dim bolCreate_child_for_grandparent As Boolean
            bolCreate_child_for_grandparent = False

            ' When the company id equals this literal, parent machines are fetched and the MTBF
            ' call later receives True for bolCreate_child_for_grandparent. Every other company
            ' gets the regular machine list with bolNot_use_engineering_departments passed as
            ' True.
            If StrCompany_id = "5075" Then
                bolCreate_child_for_grandparent = True
                dsTemp = objws.fensavo_get_parent_machines(StrCompany_id, StrCompany_key, strFrom_dep, strTo_dep, strFrom_cat, strTo_cat, strFrom_zone, strTo_zone, strFrom_machine, strTo_machine)
            Else
                dsTemp = objws.fensavo_get_machines_16_1_13(StrCompany_id, StrCompany_key, strFrom_dep, strTo_dep, strFrom_cat, strTo_cat, strFrom_zone, strTo_zone, strFrom_machine, strTo_machine, bolNot_use_engineering_departments)
            End If

            ' The master report is created, and its header labels are filled with the selected
            ' ranges, only when the machine list is valid.
            If ds_is_valid(dsTemp) Then
                rpt_report_maskin = New fensavo_report_production_report_machine()

                '' insert header data
                rpt_report_maskin.lblDate.Text = tlFensavo.Tl(41) & ": " & strFrom_date & " - " & strTo_date
                rpt_report_maskin.lblMachine.Text = tlFensavo.Tl(1) & ": " & strFrom_machine & " - " & strTo_machine
                ' With no custom title, the standard text becomes the title and the extra label
                ' stays blank. With a custom title, that title goes on top and the standard text
                ' moves to the extra label.
                If strReport_title = "" Then
                    rpt_report_maskin.lblTitle.Text = tlFensavo.Tl(4829)
                    rpt_report_maskin.lblTitle_extra.Text = ""
                Else
                    rpt_report_maskin.lblTitle.Text = strReport_title
                    rpt_report_maskin.lblTitle_extra.Text = tlFensavo.Tl(4829)
                End If
                rpt_report_maskin.lblCategory.Text = tlFensavo.Tl(332) & ": " & strFrom_cat & " - " & strTo_cat
                rpt_report_maskin.lblCompany.Text = StrCompany_name
                rpt_report_maskin.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                rpt_report_maskin.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strFrom_dep & " - " & strTo_dep
                rpt_report_maskin.lblZone.Text = tlFensavo.Tl(331) & ": " & strFrom_zone & " - " & strTo_zone
                rpt_report_maskin.lblShift.Text = tlFensavo.Tl(245) & ": " & strFrom_shift & " - " & strTo_shift

                ' intCounter is the 1-based row number in the machine table. It is incremented for
                ' every row, including rows that produce nothing in the report.
                intCounter = 1
                For Each rowTemp In dsTemp.Tables(0).Rows
                    ' A DBNull id or description becomes an empty string. An empty id skips every
                    ' service call for that row.
                    strMachine_id = IIf(IsDBNull(rowTemp("object_no")), "", rowTemp("object_no")).ToString
                    strMachine_description = IIf(IsDBNull(rowTemp("object_description")), "", rowTemp("object_description")).ToString
                    ' These are reset on each pass so that a dataset fetched for the previous
                    ' machine is never bound to this one when a flag is off or the id is empty.
                    dsN_top_deviations = Nothing
                    dsParts_production = Nothing
                    dsEfficiency_production = Nothing
                    dsEfficiency_sum_production = Nothing
                    dsMtbf_production = Nothing

                    ' Shows the progress as row/total; for example, the third of twelve machines
                    ' shows 3/12.
                    frmClient.lblMessage2.Text = "Bearbetare post " & intCounter.ToString & "/" & dsTemp.Tables(0).Rows.Count.ToString

                    If Not String.IsNullOrEmpty(strMachine_id) Then

                        If bolShow_n_top_deviations Then
                            ' get n top deviations
                            dsN_top_deviations = objws.fensavo_get_n_top_deviations_15_2_155(StrCompany_id, StrCompany_key, intN_top_deviations, strMachine_id, strFrom_date, strTo_date, strFrom_shift, strTo_shift, strFrom_part, strTo_part)
                        End If

                        ' get production of parts during period per machine group
                        If bolShow_parts_production Then
                            dsParts_production = objws.fensavo_get_parts_production_report_machine_15_2_126(StrCompany_id, StrCompany_key, strMachine_id, strFrom_date, strTo_date, strFrom_shift, strTo_shift, strFrom_part, strTo_part)
                        End If

                        ' get production efficiency during period per machine group
                        If bolShow_efficiency_production Then
                            dsEfficiency_production = objws.fensavo_get_efficiency_production_report_machine_15_2_126(StrCompany_id, StrCompany_key, strMachine_id, strFrom_date, strTo_date, strFrom_shift, strTo_shift, strFrom_part, strTo_part)
                            ' The sum dataset is fetched only together with the efficiency data.
                            ' It feeds only the total VG cell and plays no part in deciding
                            ' whether the machine is printed.
                            dsEfficiency_sum_production = objws.fensavo_get_efficiency_sum_production_report_machine_15_2_126(StrCompany_id, StrCompany_key, strMachine_id, strFrom_date, strTo_date, strFrom_shift, strTo_shift, strFrom_part, strTo_part)
                        End If

                        If bolShow_statistics_production Then
                            ' get mtbf
                            dsMtbf_production = objws.fensavo_get_mtbf_production_report_machine_16_1_15(StrCompany_id, StrCompany_key, strMachine_id, strFrom_date, strTo_date, strFrom_shift, strTo_shift, strFrom_part, strTo_part, False, bolCreate_child_for_grandparent)
                        End If
                    End If

                    ' A machine block is added only when at least one of these four datasets is
                    ' valid; the efficiency sum dataset is not part of the test. VB Or evaluates
                    ' all four calls without short-circuiting.
                    If ds_is_valid(dsN_top_deviations) Or ds_is_valid(dsParts_production) Or ds_is_valid(dsEfficiency_production) Or ds_is_valid(dsMtbf_production) Then
                        ' Because intCounter counts every row, the caption without a separator
                        ' appears only when the table's first row has data. If that row has none,
                        ' even the first printed machine gets a line above its caption.
                        If intCounter = 1 Then
                            ' add title 
                            xrlblCaption = New DevExpress.XtraReports.UI.XRLabel
                            xrlblCaption.Text = strMachine_id & IIf(Not String.IsNullOrEmpty(strMachine_description), " - " & strMachine_description.ToString, "").ToString
                            xrlblCaption.Font = New Font("Arial", 9.75, FontStyle.Bold)
                            xrlblCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                            ' The width is the page width minus both margins; for example, a width
                            ' of 850 with 50 on each side gives 750, so the caption spans the
                            ' printable area.
                            xrlblCaption.WidthF = rpt_report_maskin.PageWidth - (rpt_report_maskin.Margins.Left + rpt_report_maskin.Margins.Right)
                            ' The caption starts 10 below the previous block; if the last MTBF
                            ' subreport ended at 300, this caption starts at 310.
                            xrlblCaption.TopF = decLast_detail_bottom + 10
                            rpt_report_maskin.Detail.Controls.Add(xrlblCaption)
                        Else
                            ' draw a horizontal line before title
                            xrlineProduction_top = New DevExpress.XtraReports.UI.XRLine()
                            xrlineProduction_top.LineWidth = 2
                            xrlineProduction_top.WidthF = rpt_report_maskin.PageWidth - (rpt_report_maskin.Margins.Left + rpt_report_maskin.Margins.Right)
                            xrlineProduction_top.AnchorHorizontal = DevExpress.XtraReports.UI.HorizontalAnchorStyles.Right + DevExpress.XtraReports.UI.HorizontalAnchorStyles.Left
                            ' The separator takes the 10-unit gap, and the caption below is placed
                            ' at the line's BottomF instead, so the caption follows the line
                            ' rather than the previous block.
                            xrlineProduction_top.TopF = decLast_detail_bottom + 10

                            ' add title 
                            xrlblCaption = New DevExpress.XtraReports.UI.XRLabel
                            xrlblCaption.Text = strMachine_id & IIf(Not String.IsNullOrEmpty(strMachine_description), " - " & strMachine_description.ToString, "").ToString
                            xrlblCaption.Font = New Font("Arial", 9.75, FontStyle.Bold)
                            xrlblCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                            xrlblCaption.WidthF = rpt_report_maskin.PageWidth - (rpt_report_maskin.Margins.Left + rpt_report_maskin.Margins.Right)
                            xrlblCaption.TopF = xrlineProduction_top.BottomF
                            rpt_report_maskin.Detail.Controls.Add(xrlblCaption)

                            rpt_report_maskin.Detail.Controls.Add(xrlineProduction_top)
                        End If

                        ' stannega rullgrupper
                        rpt_parts_production = New fensavo_report_production_machine_parts
                        xrsrpt_parts_production = New DevExpress.XtraReports.UI.XRSubreport

                        If rpt_parts_production IsNot Nothing Then

                            ' The parts and efficiency column headers are fixed Swedish strings,
                            ' while the deviation subreport takes its texts from tlFensavo.Tl.
                            rpt_parts_production.lblTitle.Text = "Rullgrupper innevarande dygn"

                            rpt_parts_production.XrTableCell1.Text = "Rullgrupp"
                            rpt_parts_production.XrTableCell2.Text = "Utfall/tim"
                            rpt_parts_production.XrTableCell3.Text = "VG"
                            rpt_parts_production.XrTableCell4.Text = "Plan/tim"
                            rpt_parts_production.XrTableCell5.Text = "Medelhastighet"

                        End If

                        If ds_is_valid(dsParts_production) Then
                            ' A valid dataset goes through convertFromLocalToDBTime before
                            ' binding. An invalid one leaves the subreport unbound and invisible,
                            ' but the subreport is still added below so the position chain stays
                            ' intact.
                            convertFromLocalToDBTime(dsParts_production)
                            rpt_parts_production.DataSource = dsParts_production
                        Else
                            rpt_parts_production.DataSource = Nothing
                            rpt_parts_production.Visible = False
                        End If

                        xrsrpt_parts_production.ReportSource = rpt_parts_production
                        xrsrpt_parts_production.CanGrow = True
                        ' CanGrow lets the subreport stretch with its rows, which is why the next
                        ' subreport is placed at this one's BottomF rather than at a fixed offset.
                        xrsrpt_parts_production.TopF = xrlblCaption.BottomF
                        rpt_report_maskin.Detail.Controls.Add(xrsrpt_parts_production)

                        rpt_efficiency_production = New fensavo_report_production_machine_efficiency
                        xrsrpt_efficiency_production = New DevExpress.XtraReports.UI.XRSubreport

                        If rpt_efficiency_production IsNot Nothing Then

                            rpt_efficiency_production.lblTitle.Text = "Verkningsgrad innevarande dygn och skift"

                            rpt_efficiency_production.XrTableCell1.Text = "Skift"
                            rpt_efficiency_production.XrTableCell2.Text = "Start"
                            rpt_efficiency_production.XrTableCell3.Text = "Plan. Kg"
                            rpt_efficiency_production.XrTableCell4.Text = "VG"
                            rpt_efficiency_production.XrTableCell5.Text = "Utfall Kg"
                            rpt_efficiency_production.XrTableCell11.Text = "Slut"
                            rpt_efficiency_production.XrTableCell15.Text = "Summa"
                            rpt_efficiency_production.XrTableCell13.Text = "Ej. prod. tid"
                            rpt_efficiency_production.XrTableCell20.Text = "Förb. prima kg"

                        End If

                        If ds_is_valid(dsEfficiency_production) Then

                            ' Only the detail dataset is converted; the sum dataset is read
                            ' directly for its vg value.
                            convertFromLocalToDBTime(dsEfficiency_production)

                            rpt_efficiency_production.DataSource = dsEfficiency_production

                            If ds_is_valid(dsEfficiency_sum_production) Then
                                ' Only the first row's vg column is read. A DBNull there, or an
                                ' invalid sum dataset, shows "-" in the total cell.
                                rpt_efficiency_production.XrTableCell18.Text = IIf(IsDBNull(dsEfficiency_sum_production.Tables(0).Rows(0)("vg")), "-", dsEfficiency_sum_production.Tables(0).Rows(0)("vg").ToString)
                            Else
                                rpt_efficiency_production.XrTableCell18.Text = "-"
                            End If
                        Else
                            rpt_efficiency_production.DataSource = Nothing
                            rpt_efficiency_production.Visible = False
                        End If

                        xrsrpt_efficiency_production.ReportSource = rpt_efficiency_production
                        xrsrpt_efficiency_production.CanGrow = True
                        xrsrpt_efficiency_production.TopF = xrsrpt_parts_production.BottomF
                        rpt_report_maskin.Detail.Controls.Add(xrsrpt_efficiency_production)

                        rpt_n_top_deviations = New fensavo_report_production_machine_deviation
                        xrsrpt_n_top_deviations = New DevExpress.XtraReports.UI.XRSubreport

                        If rpt_n_top_deviations IsNot Nothing Then

                            ' The title is the count followed by translated text, which with the
                            ' current setting gives "5 " and then the text.
                            rpt_n_top_deviations.lblTitle.Text = intN_top_deviations.ToString & " " & tlFensavo.Tl(4834)
                            rpt_n_top_deviations.XrTableCell3.Text = tlFensavo.Tl(4835)
                            ' Durations in this subreport are labelled hh:mm, the same as the MTBF
                            ' and stop-time columns of the statistics subreport.
                            rpt_n_top_deviations.XrTableCell4.Text = tlFensavo.Tl(27) & " (hh:mm)"

                        End If

                        If ds_is_valid(dsN_top_deviations) Then
                            convertFromLocalToDBTime(dsN_top_deviations)
                            rpt_n_top_deviations.DataSource = dsN_top_deviations
                        Else
                            rpt_n_top_deviations.DataSource = Nothing
                            rpt_n_top_deviations.Visible = False
                        End If

                        xrsrpt_n_top_deviations.ReportSource = rpt_n_top_deviations
                        xrsrpt_n_top_deviations.CanGrow = True
                        xrsrpt_n_top_deviations.TopF = xrsrpt_efficiency_production.BottomF
                        rpt_report_maskin.Detail.Controls.Add(xrsrpt_n_top_deviations)

                        rpt_mtbf_production = New fensavo_report_production_machine_mtbf
                        xrsrpt_mtbf_production = New DevExpress.XtraReports.UI.XRSubreport
                        If rpt_mtbf_production IsNot Nothing Then

                            rpt_mtbf_production.lblTitle.Text = "Statistik"

                            rpt_mtbf_production.XrTableCell1.Text = "Maskin ID"
                            ' lblMTBS and lblMST receive the MTBF and MDT header texts.
                            rpt_mtbf_production.lblMTBS.Text = "MTBF (hh:mm)"
                            rpt_mtbf_production.lblMST.Text = "MDT (hh:mm)"
                            rpt_mtbf_production.XrTableCell4.Text = "Stopptid (hh:mm)"
                            rpt_mtbf_production.XrTableCell5.Text = "Stoppkvantitet"

                        End If

                        If ds_is_valid(dsMtbf_production) Then
                            convertFromLocalToDBTime(dsMtbf_production)
                            rpt_mtbf_production.DataSource = dsMtbf_production
                        Else
                            rpt_mtbf_production.DataSource = Nothing
                            rpt_mtbf_production.Visible = False
                        End If

                        xrsrpt_mtbf_production.ReportSource = rpt_mtbf_production
                        xrsrpt_mtbf_production.CanGrow = True
                        xrsrpt_mtbf_production.TopF = xrsrpt_n_top_deviations.BottomF


                        rpt_report_maskin.Detail.Controls.Add(xrsrpt_mtbf_production)

                        ' This value is updated only when a machine block was added, so rows
                        ' without data leave no empty gap.
                        decLast_detail_bottom = xrsrpt_mtbf_production.BottomF

                    End If
                    intCounter += 1
                Next
            End If

            If bolToPdf Then
                ' save to pdf instead
                If Not strFile_path.EndsWith(IO.Path.DirectorySeparatorChar) And Not strFile_name.StartsWith(IO.Path.DirectorySeparatorChar) Then
                    strFile_path &= IO.Path.DirectorySeparatorChar
                End If
                If Not strFile_name.EndsWith(".pdf") Then
                    strFile_name &= ".pdf"
                End If
                ' CreateDocument builds the pages before ExportToPdf writes them, and the report
                ' is disposed only on this export branch.
                rpt_report_maskin.CreateDocument()
                rpt_report_maskin.ExportToPdf(strFile_path & strFile_name)
                rpt_report_maskin.Dispose()
            Else
                ' show report
                Dim tool As New ReportPrintTool(rpt_report_maskin)
                tool.ShowRibbonPreview(DevExpress.LookAndFeel.UserLookAndFeel.Default)
            End If

            ' The progress label is cleared only on the success path; after an exception it keeps
            ' the last row counter.
            frmClient.lblMessage2.Text = ""

            Return "ok"
        Catch ex As Exception
            ' After logging, adding a breadcrumb and notifying, execution runs through Finally and
            ' reaches the final Return "FAILED".
            logg("Exception in modReport - production_report_machine, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred modReport - production_report_machine", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            objws.Timeout = intPrevious_timeout_report
        End Try
        Return "FAILED"

    End Function

    ''' <summary>
    ''' Looks up a setting by its control name. Any exception raised by the lookup, including one
    ''' from dictXml being Nothing, returns strStandard_value instead.
    ''' </summary>
    Private Function get_tag_from_dictionary(strTag As String, Optional strStandard_value As String = "") As String

        Dim strValue As String

        Try
            ' get value of global constants: only accessable in modReport.vb
            strValue = dictXml.Item(strTag)
            Return strValue
        Catch ex As Exception
            Return strStandard_value
        End Try

    End Function

    Private Function generate_consumption_analysis_tool_report() As String

        ' get
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = strStart_date
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = strStop_date
        Dim strOp_number As String = get_tag_from_dictionary("txtOp_number", "")
        Dim intParsed_op_number As Integer = 0
        ' The operation number must parse as an Integer. If it does not, a message box appears
        ' unless output goes to PDF, and "error" is returned without calling
        ' consumption_tool_analysis.
        If Integer.TryParse(strOp_number, intParsed_op_number) Then
            If Integer.Parse(get_tag_from_dictionary("txtOp_number", "")) > Integer.MaxValue Then
                ' ans too large
                strRes = tlFensavo.Tl(1665) & tlFensavo.Tl(1666)
            End If

            ' The tag is parsed again for the module field, and the work order number is read only
            ' on this success path. The result of consumption_tool_analysis is stored in strRes
            ' and returned.
            intOp_number = Integer.Parse(get_tag_from_dictionary("txtOp_number", ""))
            strWork_order_no = get_tag_from_dictionary("txtWork_order_no", "")
            strRes = consumption_tool_analysis(strWork_order_no, intOp_number)
            Return strRes
        Else
            If Not bolToPdf Then
                MsgBox(tlFensavo.Tl(321), MsgBoxStyle.OkOnly, tlFensavo.Tl(34))
            End If
            Return "error"
        End If

    End Function


    ''' <summary>
    ''' Collects the checklist follow-up filters from dictXml, stores the resolved title in the
    ''' module field, and returns whatever checklist_action_list_report produces.
    ''' </summary>
    Private Function generate_followup_checklist_report() As String

        '1.2.0
        Dim strStart_time As String
        ' Missing time tags default to the full day, and missing date tags default to today as
        ' yyyy-MM-dd, which is exactly 10 characters.
        strStart_time = get_tag_from_dictionary("dtpStart_time", "00:00:00")
        Dim strStop_time As String
        strStop_time = get_tag_from_dictionary("dtpStop_time", "23:59:59")
        Dim strStart_date As String
        strStart_date = get_tag_from_dictionary("dtpStart_date", Now.ToString("yyyy-MM-dd"))
        Dim strStop_date As String
        strStop_date = get_tag_from_dictionary("dtpStop_date", Now.ToString("yyyy-MM-dd"))
        Dim strFrom_dep As String
        ' Range bounds from combo boxes pass through get_value_in_string, but the part bounds
        ' below are taken from the dictionary unchanged.
        strFrom_dep = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        Dim strTo_dep As String
        strTo_dep = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        Dim strFrom_zone As String
        strFrom_zone = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        Dim strTo_zone As String
        strTo_zone = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        Dim strFrom_cat As String
        strFrom_cat = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        Dim strTo_cat As String
        strTo_cat = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        Dim strFrom_Machine As String
        strFrom_Machine = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        Dim strTo_Machine As String
        strTo_Machine = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        Dim strFrom_part As String
        strFrom_part = get_tag_from_dictionary("cmbPart_from", "")
        Dim strTo_part As String
        strTo_part = get_tag_from_dictionary("cmbPart_to", "")

        Dim strFrom_date_time As String
        ' Combines the first 10 characters of the date with the last 8 characters of the time. The
        ' default time 00:00:00 has length 8, so Substring starts at 0 and keeps it whole. A
        ' stored date shorter than 10 characters, or a time shorter than 8, makes Substring throw
        ' outside any Try.
        strFrom_date_time = strStart_date.Substring(0, 10) & " " & strStart_time.Substring(strStart_time.Length - 8)
        Dim strTo_date_time As String
        strTo_date_time = strStop_date.Substring(0, 10) & " " & strStop_time.Substring(strStop_time.Length - 8)

        Dim strInternal_activities_status As String
        strInternal_activities_status = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_status", ""))
        Dim strInternal_activities_status_end As String
        strInternal_activities_status_end = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_status_end", ""))
        Dim strInternal_activities_type As String
        strInternal_activities_type = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_type", ""))
        Dim strInternal_activities_type_end As String
        strInternal_activities_type_end = get_value_in_string(get_tag_from_dictionary("cmbInternal_activities_type_end", ""))
        ' A "-" selected in a status or type combo is turned into an empty string before being
        ' passed on.
        If strInternal_activities_type = "-" Then
            strInternal_activities_type = ""
        End If
        If strInternal_activities_type_end = "-" Then
            strInternal_activities_type_end = ""
        End If
        If strInternal_activities_status = "-" Then
            strInternal_activities_status = ""
        End If
        If strInternal_activities_status_end = "-" Then
            strInternal_activities_status_end = ""
        End If

        Dim strRows As String
        ' The row count is passed on as the raw string, without parsing.
        strRows = get_tag_from_dictionary("txtRows", "")
        Dim strFrom_Activity As String
        strFrom_Activity = get_value_in_string(get_tag_from_dictionary("cmbActivity_from", ""))
        Dim strTo_Activity As String
        strTo_Activity = get_value_in_string(get_tag_from_dictionary("cmbActivity_to", ""))

        Dim strFollowup_checklist_summary As String
        strFollowup_checklist_summary = get_tag_from_dictionary("cbxFollowup_checklist_summary", "")
        Dim strFollowup_checklist_list As String
        strFollowup_checklist_list = get_tag_from_dictionary("cbxFollowup_checklist_list", "")

        Dim strInternal_activities_wo_start As String
        Try
            strInternal_activities_wo_start = get_tag_from_dictionary("txtInternal_activities_wo_start", "")
        Catch ex As Exception
            strInternal_activities_wo_start = ""
        End Try
        Dim strInternal_activities_wo_end As String
        Try
            strInternal_activities_wo_end = get_tag_from_dictionary("txtInternal_activities_wo_end", "")
        Catch ex As Exception
            strInternal_activities_wo_end = ""
        End Try
        Dim strMulti_select_checklist_status As String
        Try
            strMulti_select_checklist_status = get_tag_from_dictionary("cmbMulti_select_checklist_status", "")
        Catch ex As Exception
            strMulti_select_checklist_status = ""
        End Try
        Dim bolShow_deviation_summation As Boolean
        bolShow_deviation_summation = False
        Try
            ' The string converts to Boolean only for values such as True or False. The empty
            ' default, or any other text, raises a cast exception and lands in the Catch, which
            ' leaves the flag False.
            bolShow_deviation_summation = get_tag_from_dictionary("cbxFollowup_checklist_show_deviation_summation", "")
        Catch ex As Exception
            bolShow_deviation_summation = False
        End Try
        Dim strMulti_select_part_type As String
        Try
            strMulti_select_part_type = get_tag_from_dictionary("cmbMulti_select_part_type", "")
        Catch ex As Exception
            strMulti_select_part_type = ""
        End Try

        ' This local variable hides the module field of the same name, so after the Try the
        ' resolved title is copied with the modReport qualifier. That makes it visible to report
        ' builders that read strReport_title, as production_report_machine does.
        Dim strReport_title As String
        Try
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ' Empty strings fill the argument slots this report has no values for; if the call
            ' throws, the title falls back to empty.
            Call replace_title_placeholders_with_data(strReport_title, strFrom_dep, strTo_dep, strFrom_zone, strTo_zone, strFrom_cat, strTo_cat, strFrom_Machine, strTo_Machine, "", "", strFrom_date_time, strTo_date_time, "", "")
        Catch ex As Exception
            strReport_title = ""
        End Try

        ' variables used in modReport
        modReport.strReport_title = strReport_title

        ' time spent summation report
        strRes = checklist_action_list_report(strFrom_date_time, strTo_date_time,
                        strFrom_dep, strTo_dep,
                        strFrom_zone, strTo_zone,
                        strFrom_cat, strTo_cat,
                        strFrom_Machine, strTo_Machine,
                        strFrom_part, strTo_part,
                        strInternal_activities_status, strInternal_activities_status_end,
                        strInternal_activities_type, strInternal_activities_type_end,
                        strRows,
                        strFrom_Activity, strTo_Activity,
                        strFollowup_checklist_summary, strFollowup_checklist_list, strInternal_activities_wo_start, strInternal_activities_wo_end,
                        strMulti_select_checklist_status,
                        bolShow_deviation_summation, strMulti_select_part_type)

        ' strRes is the module-level field, so the builder's result also stays available after
        ' this function returns.
        Return strRes

    End Function

    ''' <summary>
    ''' Reads the date, machine and part ranges into module fields and returns the result of
    ''' batch_scrap_differences_per_week.
    ''' </summary>
    Private Function generate_rejection_difference_week_graph_report() As String

        ' As in the consumption report, the start is taken from the start of its day and the stop
        ' runs to 23:59:59.
        strStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00"
        dteStart_date = strStart_date
        strStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59"
        dteStop_date = strStop_date
        ' The id and the description come from the same combo tag, one through get_value_in_string
        ' and the other through get_value_in_string_end.
        strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
        strPart_from = get_tag_from_dictionary("txtPart_from", "")
        strPart_to = get_tag_from_dictionary("txtPart_to", "")

        ' The date fields, not the strings, are passed, so the builder receives the day-bounded
        ' values set above.
        strRes = batch_scrap_differences_per_week(strMachine_from, strMachine_description_from, strMachine_to, strMachine_description_to, strPart_from, strPart_to, dteStart_date, dteStop_date)
        Return strRes


    End Function

End Module
