''' <summary>
''' Builds an operation card report for one work order and operation number. prepare reads both
''' numbers from the inherited tag dictionary, fetches the dataset from the web service, and passes
''' it through dsDataset to generate_report. generate_report fills a main report and a material
''' subreport from that same dataset with translated captions, puts the subreport under the report
''' footer, and exports a PDF into the inherited memory stream. Both methods return "OK" only when
''' the export succeeds, and otherwise return the failure text and log the exception. GetReportName
''' uses work_order, so it reflects the order only after prepare has run.
''' </summary>
Public Class clsReport_operation_card
    Inherits clsReports


    ''' <summary>
    ''' Set by prepare, and left empty when the tag is absent or its lookup throws; GetReportName
    ''' also puts it into the report name.
    ''' </summary>
    Dim work_order As String
    Dim op_no As String
    ''' <summary>
    ''' Passes every argument to the base class unchanged; this class adds no construction logic of
    ''' its own.
    ''' </summary>
    Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, _
      ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, bolEtouch As Boolean)

        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
    End Sub


    Public Overrides Function prepare() As String
        Dim strRetval As String = "Failed to generate report"
        Dim ds_Report As DataSet = Nothing
        Try
            MyBase.prepare()

            Try
                ' Each lookup has its own Try, so a failure reading one tag falls back to ""
                ' without skipping the other.
                Try
                    work_order = get_tag_from_dictionary("txtWork_order_no", "")
                Catch ex As Exception
                    work_order = ""
                End Try

                Try
                    op_no = get_tag_from_dictionary("txtOp_number", "")
                Catch ex As Exception
                    op_no = ""
                End Try

                ' The service is called only when both values are non-empty; otherwise ds_Report
                ' stays Nothing and is handed on as is.
                If work_order <> "" And op_no <> "" Then
                    ds_Report = objws.fensavo_report_op_card_analysis(StrCompany_id, StrCompany_key, work_order, op_no)

                End If
                strReport_title = get_tag_from_dictionary("txtReport_title", "")
                ' Runs the inherited placeholder substitution on the title that was just read.
                ReplaceTitlePlaceholders()
            Catch ex As Exception
                ' Fetch errors are only logged here, so execution still continues to
                ' generate_report with whatever ds_Report holds.
                logg("Errors occurred in modReport - generate_op_card_analysis, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

            dsDataset = ds_Report
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ' The outcome of rendering becomes this method's return value, so "OK" means the PDF
            ' was produced.
            strRetval = generate_report()
        Catch ex As Exception
            logg("exception in clsReport_operation_card - prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_operation_card - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


        Return strRetval

    End Function
    Public Function generate_report() As String
        Dim strRetval As String = "Failed to generate report"

        Try
            ' When the dataset fails validation, nothing is rendered and the failure text is
            ' returned.
            If ds_is_valid(dsDataset) = True Then


                Dim rptCard As New fensavo_report_operation_card_analysis
                Dim rptMaterial As New fensavo_report_operation_card_analysis_material
                ' This subreport control hosts the material report inside the card; CanGrow lets
                ' it expand to fit all material rows.
                Dim report_material As New DevExpress.XtraReports.UI.XRSubreport
                report_material.ReportSource = rptMaterial
                report_material.CanGrow = True
                rptCard.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                rptCard.lblCompany.Text = StrCompany_name
                ' An empty title falls back to a fixed translated caption.
                If strReport_title <> "" Then
                    rptCard.lblTitle.Text = strReport_title
                Else
                    rptCard.lblTitle.Text = tlFensavo.Tl(4600)
                End If

                rptCard.DataSource = dsDataset

                rptCard.lblPart_no.Text = tlFensavo.Tl(393) & "/" & tlFensavo.Tl(19)
                rptCard.lblPlanned_start_time.Text = tlFensavo.Tl(51)
                rptCard.lblPlanned_end_time.Text = tlFensavo.Tl(53)
                rptCard.lblPlanned_qty_order.Text = tlFensavo.Tl(4734)
                rptCard.lblPlanned_qty_pallets.Text = tlFensavo.Tl(4733)
                rptCard.lblPlanned_qty_rolls.Text = tlFensavo.Tl(4732)
                rptCard.lblCustomer_name.Text = tlFensavo.Tl(4677)
                rptCard.lblCustomer_no.Text = tlFensavo.Tl(4639)
                rptCard.lblCustomer_order_no.Text = tlFensavo.Tl(6223)
                rptCard.lblPlanned_qty.Text = tlFensavo.Tl(574)
                rptCard.lblWork_order.Text = tlFensavo.Tl(2832) & ": "
                rptCard.lblSpecification.Text = tlFensavo.Tl(4674)
                rptCard.lblTarget_value.Text = tlFensavo.Tl(4675)
                rptCard.lblTolerance.Text = tlFensavo.Tl(4676)
                rptCard.lblPart_info1.Text = tlFensavo.Tl(2297)
                rptCard.lblPart_info2.Text = tlFensavo.Tl(2298)
                rptCard.lblPart_info3.Text = tlFensavo.Tl(2299)
                rptCard.lblPart_info4.Text = tlFensavo.Tl(2300)
                rptCard.lblPart_info5.Text = tlFensavo.Tl(2301)
                rptCard.lblPart_info6.Text = tlFensavo.Tl(2302)
                rptCard.lblPart_info7.Text = tlFensavo.Tl(2303)
                rptCard.lblPart_info8.Text = tlFensavo.Tl(2304)
                rptCard.lblPart_info10.Text = tlFensavo.Tl(2306)
                rptCard.lblPart_info20.Text = tlFensavo.Tl(4621)
                rptCard.lblPart_info22.Text = tlFensavo.Tl(4623)
                rptCard.lblPart_info23.Text = tlFensavo.Tl(4624)

                rptCard.lblOtherInfo1.Text = tlFensavo.Tl(4628)
                rptCard.lblOtherInfo2.Text = tlFensavo.Tl(4629)
                rptCard.lblOtherInfo3.Text = tlFensavo.Tl(4630)
                rptCard.lblOtherInfo4.Text = tlFensavo.Tl(4631)
                rptCard.lblOtherInfo5.Text = tlFensavo.Tl(4632)
                rptCard.lblOtherInfo6.Text = tlFensavo.Tl(4633)
                rptCard.lblOtherInfo7.Text = tlFensavo.Tl(4634)
                rptCard.lblOtherInfo8.Text = tlFensavo.Tl(4635)
                rptCard.lblOtherInfo9.Text = tlFensavo.Tl(4636)
                rptCard.lblOtherInfo10.Text = tlFensavo.Tl(4637)
                rptCard.lblOtherInfo11.Text = tlFensavo.Tl(4638)
                rptCard.lblOtherInfo20.Text = tlFensavo.Tl(4647)
                rptCard.lblPlanned_qty.Text = tlFensavo.Tl(2546)
                rptCard.lblMachine_id.Text = tlFensavo.Tl(1)
                rptCard.lblPlannedStartTime.Text = tlFensavo.Tl(51)
                rptCard.lblPlannedEndTime.Text = tlFensavo.Tl(53)
                rptCard.lblOp_no.Text = tlFensavo.Tl(4897)

                ' The material subreport binds to the same dataset as the card, so both read from
                ' one service result.
                rptMaterial.DataSource = dsDataset
                rptMaterial.lblMaterial_description.Text = tlFensavo.Tl(19)
                rptMaterial.lblMaterial_no.Text = tlFensavo.Tl(327)
                rptMaterial.lblMaterial_qty.Text = tlFensavo.Tl(2546)

                ' The subreport is placed at the footer's current bottom before being added, so it
                ' sits below the existing footer content.
                report_material.TopF = rptCard.ReportFooter.BottomF
                rptCard.ReportFooter.Controls.Add(report_material)

                ' Exports into the inherited stream; the position is then reset so readers start
                ' at the first byte of the PDF.
                rptCard.ExportToPdf(msMemory_stream, Nothing)

                msMemory_stream.Position = 0
                ' Keeps the rendered report object on the base class, alongside the stream.
                rptReport = rptCard
                strRetval = "OK"
            End If

        Catch ex As Exception
            logg("exception in clsReport_operation_card - generate_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_operation_card - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return strRetval

    End Function
    ''' <summary>
    ''' This report adds no selection controls, so the override is left empty.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()

    End Sub
    Public Overrides Function GetReportName() As String
        ' Joins report_name, "_", the work order, and the current time with no separator between
        ' the last two. For example, "card" and "W1" give "card_W1" followed directly by the
        ' yyyy-MM-dd HH:mm:ss text, which contains a space and colons.
        Return report_name & "_" & work_order & Now.ToString("yyyy-MM-dd HH:mm:ss")
    End Function
End Class
