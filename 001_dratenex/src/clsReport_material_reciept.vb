' Builds the material receipt report: it defines the selection controls, reads back the values the
' user chose, fetches report data from the web service, optionally appends the result of a saved
' SQL query, applies a stored layout and exports the bound report to PDF. prepare runs the steps
' in a fixed order: base preparation, then ReadXMLVariables fills the private filter fields, then
' generateReport reads those fields. AddSQLTags packs the same fields into dsSQLTags for the query
' call. Results come back as strings: empty means success, "NoData" means no tables, and anything
' else is an error message.
Imports System.IO
Public Class clsReport_material_reciept
    Inherits clsReports
    Private strPOrder As String
    Private strCardNo As String
    Private strWorkOrder As String
    Private strMachineID As String
    ''' <summary>
    ''' -1 means no stored layout was chosen, so the designed default layout is used.
    ''' </summary>
    Private intReport_layout As Integer
    Private bolPlannedOrder As Boolean
    ''' <summary>
    ''' Integer.MinValue means no query was selected. It matches the NoneValue of the cmbSqlQuery1
    ''' combo box and the fallback in ReadXMLVariables.
    ''' </summary>
    Private intSqlQuery1 As Integer
    ''' <summary>
    ''' Both containers are reused on every run; AddSQLTags empties them before refilling.
    ''' </summary>
    Private dtSQLTags As New DataTable
    Private dsSQLTags As New DataSet

    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()
        ' i is the grid row. Controls on the same row share it: card number sits at (0,1) and work
        ' order at (1,1), then machine moves to row 2.
        Dim i = 0
        lstSelection_components.Add(New clsDataObjectContainer("txtP_order", New Point(0, i), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3233)))
        i += 1
        lstSelection_components.Add(New clsDataObjectContainer("txtCard_no", New Point(0, i), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(1767)))
        lstSelection_components.Add(New clsDataObjectContainer("txtWork_order", New Point(1, i), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(30)))
        i += 1
        lstSelection_components.Add(New clsDataObjectContainer("cmbMachine_id", New Point(0, i), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine, tlFensavo.Tl(1)))
        i += 1

        Dim objCard_layout As New clsDataObjectContainer("ucReport_layout", New Point(0, i), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062))
        objCard_layout.needXmlSchema = True
        lstSelection_components.Add(objCard_layout)
        i += 1
        lstSelection_components.Add(New clsDataObjectContainer("cbxPlanned_work_order", New Point(0, i), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(5668)))
        i += 1

        Dim objComboBox1 As New clsDataObjectContainer("cmbSqlQuery1", New Point(0, i), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.SqlQueries, tlFensavo.Tl(3285) + " 1")
        ' Picking the "none" entry yields Integer.MinValue, which generateReport tests to skip the
        ' extra query entirely.
        objComboBox1.AddNone = True
        objComboBox1.NoneValue = Integer.MinValue
        objComboBox1.columnSpan = 2
        objComboBox1.shouldUpdateXmlSchema = True
        lstSelection_components.Add(objComboBox1)
        i += 1
    End Sub

    Public Overrides Function prepare() As String
        MyBase.prepare()
        Dim strError_message As String = ""
        strError_message = ReadXMLVariables()
        ' On success ReadXMLVariables reaches its end without a Return and yields Nothing. VB's
        ' string = treats Nothing as equal to "", so generation still runs. Any error text stops
        ' it and is returned unchanged.
        If strError_message = "" Then strError_message = generateReport()

        Return strError_message
    End Function

    Private Function ReadXMLVariables() As String
        Try
            ' The four text and machine tags have no Try of their own, so a failure here aborts
            ' through the outer Catch.
            strPOrder = get_tag_from_dictionary("txtP_order")
            strCardNo = get_tag_from_dictionary("txtCard_no")
            strWorkOrder = get_tag_from_dictionary("txtWork_order")
            strMachineID = get_tag_from_dictionary("cmbMachine_id")
            ' Each optional tag has its own Try, so a missing or unconvertible value falls back to
            ' a default instead of aborting: layout -1, planned false, query Integer.MinValue.
            Try
                intReport_layout = get_tag_from_dictionary("ucReport_layout")
            Catch ex As Exception
                intReport_layout = -1
            End Try
            Try
                bolPlannedOrder = get_tag_from_dictionary("cbxPlanned_work_order")
            Catch ex As Exception
                bolPlannedOrder = False
            End Try
            Try
                intSqlQuery1 = get_tag_from_dictionary("cmbSqlQuery1")
            Catch ex As Exception
                intSqlQuery1 = Integer.MinValue
            End Try

        Catch ex As Exception
            logg("Exception occured in report clsReport_material_recipt - ReadXMLVariables, message: " + ex.Message)
            reportMessage = "Exception occured when generating report"
            LeaveBreadCrumbs("Errors occurred clsReport_material_recipt - ReadXMLVariables", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
            Return "Exception occured when generating report"
        End Try
    End Function

    Private Function generateReport() As String
        Dim etRe_object As DevExpress.XtraReports.UI.XtraReport
        Try
            ' The report class and the later DataMember depend on this flag. Labels are set here
            ' and again after the layout load, because a loaded layout can replace their text.
            If bolPlannedOrder Then
                etRe_object = New fensavo_report_material_recipt_planned_order()
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblOrder_no.Text = tlFensavo.Tl(2832) & ":"
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPrint_date_label.Text = tlFensavo.Tl(41) & ":"
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblCustomer.Text = tlFensavo.Tl(4677) & ":" '(customer)
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPart_no.Text = tlFensavo.Tl(2471) & ":"
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPart_description.Text = tlFensavo.Tl(2510) & ":"
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblMachine.Text = tlFensavo.Tl(1) & ":" '(machine)
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblMaterial.Text = tlFensavo.Tl(3658) & ":"
                ' The print date comes from the local clock, formatted as year-month-day, for
                ' example 2024-03-05.
                CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPrintDate.Text = Now.ToString("yyyy-MM-dd")

            Else
                etRe_object = New fensavo_report_material_recipt()
                CType(etRe_object, fensavo_report_material_recipt).lblOrder_no.Text = tlFensavo.Tl(2832) & ":"
                CType(etRe_object, fensavo_report_material_recipt).lblPrint_date_label.Text = tlFensavo.Tl(41) & ":"
                CType(etRe_object, fensavo_report_material_recipt).lblCustomer.Text = tlFensavo.Tl(4677) & ":" '(customer)
                CType(etRe_object, fensavo_report_material_recipt).lblPart_no.Text = tlFensavo.Tl(2471) & ":"
                CType(etRe_object, fensavo_report_material_recipt).lblPart_description.Text = tlFensavo.Tl(2510) & ":"
                CType(etRe_object, fensavo_report_material_recipt).lblMachine.Text = tlFensavo.Tl(1) & ":" '(machine)
                CType(etRe_object, fensavo_report_material_recipt).lblMaterial.Text = tlFensavo.Tl(3658) & ":"
                CType(etRe_object, fensavo_report_material_recipt).lblPrintDate.Text = Now.ToString("yyyy-MM-dd")
            End If
            ' The four filters go to the service as read; the result may be Nothing, which the
            ' checks below handle.
            dsDataset = objws.fensavo_material_reciept_report(StrCompany_id, StrCompany_key, strMachineID, strCardNo, strWorkOrder,
                                                                strPOrder)

            ' The query runs only when one was selected and the base data exists. The tags it
            ' receives are built from the current filter fields.
            If intSqlQuery1 <> Integer.MinValue AndAlso dsDataset IsNot Nothing Then
                AddSQLTags()
                Dim dsQueryDataset As DataSet = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, intSqlQuery1, dsSQLTags)
                If dsQueryDataset IsNot Nothing AndAlso dsQueryDataset.Tables.Count > 0 Then
                    ' The renamed table can be referenced by the name of its selector. Copy is
                    ' needed because a DataTable can belong to only one DataSet, and adding the
                    ' original would throw.
                    dsQueryDataset.Tables(0).TableName = "cmbSqlQuery1"
                    dsDataset.Tables.Add(dsQueryDataset.Tables(0).Copy)
                End If
            End If

            ' Only a dataset with at least one table is rendered; otherwise the caller gets
            ' "NoData".
            If dsDataset IsNot Nothing AndAlso dsDataset.Tables.Count > 0 Then
                If intReport_layout <> -1 Then
                    ' The stored layout is looked up by report name and the selected layout id.
                    Dim dsLayouts As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)

                    If ds_is_valid(dsLayouts) Then
                        ' A DBNull layout column becomes Nothing, so the report keeps its designed
                        ' layout.
                        Dim ByteArray As Byte() = IIf(IsDBNull(dsLayouts.Tables(0).Rows(0)("report_layout")), Nothing, dsLayouts.Tables(0).Rows(0)("report_layout"))

                        If ByteArray IsNot Nothing Then
                            Dim ms As MemoryStream

                            ms = New MemoryStream(ByteArray)
                            ms.Position = 0

                            etRe_object.LoadLayout(ms)
                        End If
                    End If
                End If

                ' Stamps the selected machine id onto every planned-order row. When that table is
                ' absent the lookup yields Nothing, and the resulting exception is swallowed, so
                ' the step is skipped for ordinary work orders.
                Try
                    For Each row As DataRow In dsDataset.Tables("object_planned_work_order").Rows
                        row("machine_id") = strMachineID
                    Next
                Catch ex As Exception
                End Try

                ' The whole dataset is bound; DataMember then picks object_planned_work_order or
                ' object_work_order to match the report class chosen above.
                etRe_object.DataSource = dsDataset
                If bolPlannedOrder Then
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblOrder_no.Text = tlFensavo.Tl(2832) & ":"
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPrint_date_label.Text = tlFensavo.Tl(41) & ":"
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblCustomer.Text = tlFensavo.Tl(4677) & ":" '(customer)
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPart_no.Text = tlFensavo.Tl(2471) & ":"
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPart_description.Text = tlFensavo.Tl(2510) & ":"
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblMachine.Text = tlFensavo.Tl(1) & ":" '(machine)
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblMaterial.Text = tlFensavo.Tl(3658) & ":"
                    CType(etRe_object, fensavo_report_material_recipt_planned_order).lblPrintDate.Text = Now.ToString("yyyy-MM-dd")
                    etRe_object.DataMember = "object_planned_work_order"

                Else
                    CType(etRe_object, fensavo_report_material_recipt).lblOrder_no.Text = tlFensavo.Tl(2832) & ":"
                    CType(etRe_object, fensavo_report_material_recipt).lblPrint_date_label.Text = tlFensavo.Tl(41) & ":"
                    CType(etRe_object, fensavo_report_material_recipt).lblCustomer.Text = tlFensavo.Tl(4677) & ":" '(customer)
                    CType(etRe_object, fensavo_report_material_recipt).lblPart_no.Text = tlFensavo.Tl(2471) & ":"
                    CType(etRe_object, fensavo_report_material_recipt).lblPart_description.Text = tlFensavo.Tl(2510) & ":"
                    CType(etRe_object, fensavo_report_material_recipt).lblMachine.Text = tlFensavo.Tl(1) & ":" '(machine)
                    CType(etRe_object, fensavo_report_material_recipt).lblMaterial.Text = tlFensavo.Tl(3658) & ":"
                    CType(etRe_object, fensavo_report_material_recipt).lblPrintDate.Text = Now.ToString("yyyy-MM-dd")
                    etRe_object.DataMember = "object_work_order"
                End If

                ' The PDF goes into the inherited memory stream, and the report object is kept in
                ' rptReport for the caller.
                etRe_object.ExportToPdf(msMemory_stream)
                rptReport = etRe_object

                Return ""
            Else
                logg("No data was returned in report clsReport_material_recipt - aborting report")

                Return "NoData"
            End If


        Catch ex As Exception
            ' Errors are logged, set as reportMessage, left as a breadcrumb and sent to Bugsnag.
            ' The same text is returned so prepare passes it on.
            logg("Exception occured in report clsReport_material_recipt - generateReport, message: " + ex.Message)
            reportMessage = "Exception occured when generating report"
            LeaveBreadCrumbs("Errors occurred clsReport_material_recipt - generateReport", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
            Return "Exception occured when generating report"
        End Try
    End Function

    ''' <summary>
    ''' Calls the same service as generateReport with every filter empty and returns that DataSet
    ''' for its table and column structure.
    ''' </summary>
    Public Overrides Function GetDsWithXmlSchema() As DataSet
        Return objws.fensavo_material_reciept_report(StrCompany_id, StrCompany_key, "", "", "", "")
    End Function

    Private Sub AddSQLTags()
        ' Rows and tables are both cleared. Otherwise a second call would add a second "SQL_tags"
        ' table to dsSQLTags, and DataSet rejects duplicate table names.
        dtSQLTags.Clear()
        dsSQLTags.Clear()
        dsSQLTags.Tables.Clear()
        add_or_update_sql_tag("p_order", strPOrder, dtSQLTags)
        add_or_update_sql_tag("card_no", strCardNo, dtSQLTags)
        add_or_update_sql_tag("work_order", strWorkOrder, dtSQLTags)
        add_or_update_sql_tag("machine_id", strMachineID, dtSQLTags)
        ' The selected query id travels as a tag alongside the filter values.
        add_or_update_sql_tag("sql_query1", intSqlQuery1, dtSQLTags)
        dtSQLTags.TableName = "SQL_tags"
        ' A copy is added because dtSQLTags stays owned by this class and a table cannot sit in
        ' two datasets.
        dsSQLTags.Tables.Add(dtSQLTags.Copy)
    End Sub

End Class
