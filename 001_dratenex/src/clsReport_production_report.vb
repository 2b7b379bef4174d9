' Builds a per-machine production report and exports it as PDF. prepare reads the selection tags
' into the fields (dates, department, category, zone, machine, shift, tool and layout) and then
' calls generate_report, so prepare must run first. generate_report asks the web service to insert
' report data for those ranges, fetches the prepared dataset for the same company and user, and
' optionally loads a stored layout. It then fills labels and column headers, writes the PDF into
' msMemory_stream and keeps the report in rptReport, returning "ok" or a translated message.
Imports System.IO
Imports DevExpress.DataAccess.DataFederation
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner.Native

''' <summary>
''' Production report per machine: reads the selection tags, asks the server to prepare the data,
''' then fills and exports fensavo_report_production_dep_2.
''' </summary>
Public Class clsReport_production_report
    Inherits clsReports

    ''' <summary>
    ''' Both dates are assigned twice in prepare; the Date.Parse block there decides the final
    ''' values.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date

    Private strDepartment_from As String
    Private strDepartment_to As String

    Private strDepartment_from_description As String
    Private strDepartment_to_description As String

    Private strMachine_from As String
    Private strMachine_to As String


    Private strMachine_from_description As String
    Private strMachine_to_description As String

    Private strZone_from As String
    Private strZone_to As String

    Private strZone_from_description As String
    Private strZone_to_description As String

    Private strCategory_from As String
    Private strCategory_to As String


    Private strCategory_from_description As String
    Private strCategory_to_description As String

    ''' <summary>
    ''' Shifts hold the code part of the shift combo tags, converted implicitly to Integer, so a
    ''' non-numeric code throws in prepare.
    ''' </summary>
    Private intShift_from As Integer
    Private strShift_from_description As String

    Private intShift_to As Integer
    Private strShift_to_description As String

    Private intProduction_time As Integer

    Private strTool_id_from As String
    Private strTool_id_to As String

    Private strPart_from As String
    Private strPart_to As String

    ''' <summary>
    ''' -1 means no stored layout is loaded; prepare sets it when the layout tag can't be converted.
    ''' </summary>
    Private intReport_layout As Integer

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

        ' Dataset column names for the Excel export; machine_id is also the sort field
        ' generate_report applies to the detail band.
        lstColumn_names_to_excel = New List(Of String)
        lstColumn_names_to_excel.Add("machine_id")
        lstColumn_names_to_excel.Add("run_time")
        lstColumn_names_to_excel.Add("prod_qty")
        lstColumn_names_to_excel.Add("prod_qty2")
        lstColumn_names_to_excel.Add("produced_cycles")
    End Sub

    Protected Overrides Sub PopulatePlaceholders()
        ' The base entries are added first; Dictionary.Add throws if the base already added either
        ' part key.
        MyBase.PopulatePlaceholders()

        dictPlaceholders.Add("<%part_from%>", strPart_from)
        dictPlaceholders.Add("<%part_to%>", strPart_to)
    End Sub


    Public Overrides Function prepare() As String
        ' The base result is discarded; this method returns whatever generate_report returns.
        MyBase.prepare()

        ' Keeps the first ten characters of each date tag and appends midnight or end of day,
        ' converted implicitly to Date; the Date.Parse block below replaces both values.
        dteStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) + " 00:00:00"
        dteStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) + " 23:59:59"

        ' Each combo tag is split in two: the code part goes to the web service and the
        ' description part is shown in the report header.
        strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
        strDepartment_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))

        strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
        strCategory_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))

        strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
        strZone_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))

        strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
        strMachine_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))


        ' With a time tag, the short date and long time strings are joined and converted back to
        ' Date; without one, the time is midnight, so a stop date without dtpStop_time becomes the
        ' start of that day and the 23:59:59 set above is lost.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString + " " + Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        Else
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If

        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString + " " + Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        Else
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
        End If

        ' An empty or non-numeric code part fails the Integer conversion and is not caught here,
        ' so prepare throws.
        intShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
        strShift_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))

        intShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
        strShift_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))

        ' Tool ids are read only when both tags exist; otherwise the fields keep their previous
        ' value, Nothing on first use.
        If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
            strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
            strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
        End If

        ' Any conversion failure turns into -1, which makes generate_report skip the stored-layout
        ' lookup.
        Try
            intReport_layout = get_tag_from_dictionary("ucReport_layout", "")

        Catch ex As Exception
            intReport_layout = -1
        End Try

        ' An empty title is checked in generate_report and replaced by the default translated
        ' title there.
        strReport_title = get_tag_from_dictionary("txtReport_title", "")
        ReplaceTitlePlaceholders()

        Return generate_report()
    End Function

    Private Function generate_report() As String
        Dim strToReturn As String = ""
        Dim intWs_orig_timeout As Integer
        Try
            ' The original timeout is saved so the Finally block can restore it on success and on
            ' error alike; the insert call then runs with 600000 ms.
            intWs_orig_timeout = objws.Timeout
            objws.Timeout = 180000

            ' With version 1 the condition below always picks the
            ' fensavo_report_TAK_data_insert_20_0_18 call.
            Dim intData_file_insert_version As Integer = 1
            Dim strLicense_plate As String = ""

            objws.Timeout = 600000

            Dim retval As Object
            If intData_file_insert_version <> 8 Then
                ' Both dates go to the server as yyyy-MM-dd HH:mm:ss strings, alongside the code
                ' parts of every range and the current username.
                retval = objws.fensavo_report_TAK_data_insert_20_0_18(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), usFensavo.Username, intShift_from, intShift_to, strTool_id_from, strTool_id_to, strLicense_plate, -1, 999, strPart_from, strPart_to)
            Else
                retval = objws.fensavo_report_TAK_data_employee_insert_16_1_44(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), usFensavo.Username, intShift_from, intShift_to, strTool_id_from, strTool_id_to, -1, 999, strPart_from, strPart_to)

            End If

            ' Data is fetched only when the insert answers "OK", by company and username, the same
            ' keys the insert received; otherwise dsDataset keeps its previous value and
            ' ds_is_valid decides.
            If retval = "OK" Then
                dsDataset = objws.fensavo_production_report(StrCompany_id, StrCompany_key, usFensavo.Username)
            End If

            If ds_is_valid(dsDataset) Then

                convertFromLocalToDBTime(dsDataset)

                ' An empty result table produces the no-data message instead of an empty PDF.
                If dsDataset.Tables(0).Rows.Count > 0 Then

                    Dim tmp As New fensavo_report_production_dep_2
                    ' A stored layout, if any, is loaded from its bytes; DBNull becomes Nothing
                    ' and is skipped, and the stream is rewound before LoadLayout reads it.
                    If intReport_layout <> -1 Then
                        Dim ds = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)

                        If ds_is_valid(ds) Then
                            Dim l() As Byte = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("report_layout")), Nothing, ds.Tables(0).Rows(0).Item("report_layout"))


                            If l IsNot Nothing Then
                                Dim lm As New MemoryStream(l)
                                lm.Position = 0
                                tmp.LoadLayout(lm)
                            End If
                        End If
                    End If

                        tmp.lblCompany.Text = StrCompany_name
                        ' A custom title becomes the main title and the default translated title
                        ' moves to the extra line; with no custom title the default is the main
                        ' title and the extra line is blank.
                        If strReport_title = "" Then
                            tmp.lblTitle.Text = tlFensavo.Tl(1180)
                            tmp.lblTitle_extra.Text = ""
                        Else
                            tmp.lblTitle.Text = strReport_title
                            tmp.lblTitle_extra.Text = tlFensavo.Tl(1180)
                        End If

                        tmp.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                        ' The header date range uses the same format that was sent to the server.
                        tmp.lblDate.Text = tlFensavo.Tl(41) + ": " + dteStart_date.ToString("yyyy-MM-dd HH:mm:ss") + " - " + dteStop_date.ToString("yyyy-MM-dd HH:mm:ss")


                        tmp.lblDepartment.Text = tlFensavo.Tl(2) + ": " + strDepartment_from_description + " - " + strDepartment_to_description
                        tmp.lblZone.Text = tlFensavo.Tl(331) + ": " + strZone_from_description + " - " + strZone_to_description
                        tmp.lblShift.Text = tlFensavo.Tl(245) + ": " + strShift_from_description + " - " + strShift_to_description
                        tmp.lblCategory.Text = tlFensavo.Tl(332) + ": " + strCategory_from_description + " - " + strCategory_to_description
                        tmp.lblMachine.Text = tlFensavo.Tl(1) + ": " + strMachine_from_description + " - " + strMachine_to_description

                        tmp.cellMachine.Text = tlFensavo.Tl(1)
                        tmp.cellRun_time.Text = tlFensavo.Tl(1179)
                        ' Header cells for the two quantity columns share one translated prefix;
                        ' the second gets a literal " C2" suffix.
                        tmp.cellProd_qty.Text = tlFensavo.Tl(1181) & " " & LCase(tlFensavo.Tl(574))
                        tmp.cellProd_qty_2.Text = tlFensavo.Tl(1181) & " C2"
                        tmp.cellProd_cycles.Text = tlFensavo.Tl(1758)
                        tmp.lblSum.Text = tlFensavo.Tl(459)

                        tmp.DataSource = dsDataset

                        ' Header grouping is removed, so rows are listed flat, sorted ascending by
                        ' machine_id.
                        tmp.ghHeader.GroupFields.Clear()
                        tmp.Detail.SortFields.Clear()
                        tmp.Detail.SortFields.Add(New GroupField("machine_id", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))

                        ' The PDF is written into the shared stream and rewound, so the caller
                        ' reads it from the start; rptReport keeps the filled report.
                        tmp.ExportToPdf(msMemory_stream)
                        msMemory_stream.Position = 0
                        strToReturn = "ok"
                        rptReport = tmp
                    Else
                    ' An empty table and an invalid dataset both return the same translated
                    ' message.
                    strToReturn = tlFensavo.Tl(1662)
                End If
            Else
                strToReturn = tlFensavo.Tl(1662)
            End If
        Catch ex As Exception
            ' A failure is logged, left as a breadcrumb and sent to Bugsnag, and the caller gets a
            ' combined translated error message instead of an exception.
            logg("Errors occurred in production_department_report, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred production_department_report - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            strToReturn = tlFensavo.Tl(1663) + ", " + tlFensavo.Tl(1354)
        Finally
            objws.Timeout = intWs_orig_timeout
        End Try

        Return strToReturn
    End Function

    ''' <summary>
    ''' Empty override: this report adds no selection controls of its own.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
    End Sub
End Class
