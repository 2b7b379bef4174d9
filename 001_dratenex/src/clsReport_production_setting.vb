''' <summary>
''' Builds the production setting report as a PDF for one machine, work order, operation number and
''' order-started flag. prepare logs and reads these values from the selection tags, then calls
''' generate_report. generate_report fetches the data source, optionally loads a stored layout,
''' replaces placeholder tags, binds the data and exports into msMemory_stream. Both methods catch
''' exceptions, log them and notify Bugsnag, and only a completed export returns "OK".
''' </summary>
Public Class clsReport_production_setting
    Inherits clsReports

    ''' <summary>
    ''' intReport_layout starts at -1, meaning no stored layout; the other fields are set in prepare
    ''' and read in generate_report.
    ''' </summary>
    Dim intReport_layout As Integer = -1, strWork_order_no As String, intOp_number As Integer, strMachine_id As String, bolOrder_started As Boolean, _
        dsDatasource As DataSet
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)

        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

    End Sub

    Public Overrides Function prepare() As String
        Try
            MyBase.prepare()

            ' Values are logged as read, before conversion, so if a CInt or CBool below fails, the
            ' raw input is still in the log.
            logg("clsReport_production_setting - prepare, layout: " & get_tag_from_dictionary("ucReport_layout", -1) & ", work_order_no: " & get_tag_from_dictionary("txtWork_order_no", "") &
                 ", op_number: " & get_tag_from_dictionary("txtOp_number", -1) & " , machine_id: " & get_value_in_string(get_tag_from_dictionary("cmbMachine", "")) & " , order_started: " &
                 get_tag_from_dictionary("cbxOrder_started", ""), Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' The layout and operation number default to -1 when missing; CBool of the empty
            ' default for cbxOrder_started throws, and the Catch turns that into the failure
            ' return.
            intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", -1))
            strWork_order_no = get_tag_from_dictionary("txtWork_order_no", "")
            intOp_number = CInt(get_tag_from_dictionary("txtOp_number", -1))
            strMachine_id = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            bolOrder_started = CBool(get_tag_from_dictionary("cbxOrder_started", ""))

            Return generate_report()

        Catch ex As Exception
            logg("Exception in clsReport_production_setting - prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_setting - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return "Failed to generate report"
    End Function


    Private Function generate_report() As String
        Try

            ' Timeout is set to 180000 before the data call.
            objws.Timeout = 1000 * 60 * 3
            dsDatasource = objws.fensavo_get_production_settings_report_data_source(StrCompany_id, StrCompany_key,
                                                                                     strMachine_id, strWork_order_no, intOp_number, bolOrder_started)
            If ds_is_valid(dsDatasource) Then
                Dim report As New fensavo_report_production_setting


                ' Same layout loading as the machine statistics report: only a chosen id with a
                ' non-DBNull report_layout replaces the built-in design.
                If intReport_layout <> -1 Then
                    Dim ds_layout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                    If ds_is_valid(ds_layout) Then

                        Dim bytes() As Byte = CType(IIf(IsDBNull(ds_layout.Tables(0).Rows(0)("report_layout")), Nothing, ds_layout.Tables(0).Rows(0)("report_layout")), Byte())
                        If bytes IsNot Nothing Then
                            Dim xtraStream As New IO.MemoryStream(bytes)
                            xtraStream.Position = 0
                            report.LoadLayout(xtraStream)
                        End If
                    End If
                End If

                ' Placeholders are replaced after any layout load, so tags in a loaded layout are
                ' covered too, and before the data is bound.
                replace_tags_in_report(report, dictPlaceholders)
                report.DataSource = dsDatasource


                rptReport = report
                report.ExportToPdf(msMemory_stream)
                msMemory_stream.Position = 0
                Return "OK"
            Else
                ' With no valid data, StrMessage gets the text keyed 555 for the caller and
                ' nothing is exported.
                StrMessage = tlFensavo.Tl(555)
                Return "Failed to generate report"
            End If

        Catch ex As Exception
            logg("Exception in clsReport_production_setting - generate_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_setting - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return "Failed to generate report"

    End Function

    ''' <summary>
    ''' No selection controls are added for this report; prepare reads its values only from tags.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
    End Sub

End Class
