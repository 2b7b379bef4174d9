' Builds a performance deviation pivot/graph report from saved filter settings. prepare runs the
' base preparation and then read_xml_settings, which fills the filter fields from dictXml and
' calls generate_report. generate_report queries the web service, fills in default colours and
' descriptions on the rows, and creates the report viewer form. show_report, toPdf and CleanUp
' then act on that form, so they only have something to work with after generate_report has
' succeeded.
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraPivotGrid

Public Class clsReport_performance_deviation_pivot_graph
    Inherits clsReports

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
    Private intShift_from As Integer
    Private strShift_from_description As String
    Private intShift_to As Integer
    Private strShift_to_description As String
    ''' <summary>
    ''' Stays -1 when the layout tag cannot be read or converted, and is passed unchanged to the
    ''' viewer.
    ''' </summary>
    Private intLayoutID As Integer = -1
    Private strPart_from As String
    Private strPart_to As String
    ''' <summary>
    ''' Status filter sent to the web service; it stays Nothing if reading the status tag fails
    ''' before the array is sized.
    ''' </summary>
    Private lstStatuses As Integer()

    ''' <summary>
    ''' Set only in generate_report, and only when the returned dataset is valid; shared by
    ''' show_report, toPdf and CleanUp.
    ''' </summary>
    Private frmReport_viewer As frmReport_viewer

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

    End Sub

    ''' <summary>
    ''' Returns read_xml_settings' result: "OK", "Failed to generate report", or an error message
    ''' when reading the settings threw.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        Return read_xml_settings()
    End Function


    Private Function read_xml_settings() As String
        Try
            ' The time tag is optional. When present, the short date text of dtpStart_date is
            ' joined with the long time text of dtpStart_time and converted back to a Date, so the
            ' date and time come from separate tags; without it the start is midnight of that
            ' date.
            If dictXml.ContainsKey("dtpStart_time") Then
                dteStart_date = (Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString)
            Else
                dteStart_date = (Date.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString)
            End If

            ' Same rule for the stop bound: without dtpStop_time the stop is midnight at the start
            ' of the stop date, not its end.
            If dictXml.ContainsKey("dtpStop_time") Then
                dteStop_date = (Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString)
            Else
                dteStop_date = (Date.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString)
            End If
            ' Each combo tag is read twice: get_value_in_string gives the filter value sent to the
            ' web service, and get_value_in_string_end gives the description listed in the
            ' viewer's filter information.
            strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment"))
            strDepartment_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment"))
            strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to"))
            strDepartment_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to"))

            strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from"))
            strCategory_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from"))
            strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to"))
            strCategory_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to"))

            strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from"))
            strZone_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from"))
            strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to"))
            strZone_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to"))
            strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine"))
            strMachine_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine"))
            strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to"))
            strMachine_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to"))
            ' The string is converted implicitly to Integer; a non-numeric value throws and ends
            ' in the outer catch's error message.
            intShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from"))
            strShift_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from"))
            intShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to"))
            strShift_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to"))

            Try
                ' Any failure here, whether the tag is missing or cannot be converted, only resets
                ' the layout to -1 and does not stop the report.
                intLayoutID = get_tag_from_dictionary("rvlcLayout_chooser")
            Catch ex As Exception
                intLayoutID = -1
            End Try


            ' The part bounds are optional and stay Nothing when their tags are absent; Nothing is
            ' then passed to the service and the filter list.
            If dictXml.ContainsKey("cmbPart_from") Then
                strPart_from = get_tag_from_dictionary("cmbPart_from")
            End If
            If dictXml.ContainsKey("cmbPart_to") Then
                strPart_to = get_tag_from_dictionary("cmbPart_to")
            End If

            Try
                ' The array is sized to the number of split pieces and shrunk by one for each
                ' empty piece, so it ends up holding only the filled slots. Example: "2",
                ' separator, "5", separator splits into "2", "5", "" and leaves an array of 2 and
                ' 5. Each piece is converted implicitly to Integer. Exceptions are swallowed,
                ' leaving the array as far as it got.
                Dim strStatuses As String() = Split(get_tag_from_dictionary("cmbMulti_select_status"), strString_separator)
                ReDim Preserve lstStatuses(strStatuses.Length - 1)
                Dim i As Integer = 0
                For Each strStatus As String In strStatuses
                    If strStatus <> "" Then
                        lstStatuses(i) = strStatus
                        i += 1
                    Else
                        ReDim Preserve lstStatuses(lstStatuses.Length - 2)
                    End If

                Next
            Catch
            End Try

            strReport_title = get_tag_from_dictionary("txtReport_title")
            ReplaceTitlePlaceholders()

            ' The data query runs during prepare, so prepare's return value reports the outcome of
            ' generating the report.
            Return generate_report()
        Catch ex As Exception
            Return "Error in generate_performance_deviation_pivot_graph: " & ex.Message
        End Try
    End Function

    Function generate_report() As String
        Dim dic_filter_information As New Dictionary(Of String, String)
        Dim strResult As String = "Failed to generate report"

        Try
            Dim call_result = objws.Timeout
            objws.Timeout = 180000 '3 minutes timeout

            ' Both bounds are sent as 24-hour "yyyy-MM-dd HH:mm:ss" text, independent of the
            ' culture used when they were parsed.
            dsDataset = objws.fensavo_get_performance_deviation_data(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to,
                                                                       strMachine_from, strMachine_to, intShift_from, intShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strPart_from, strPart_to, lstStatuses)

            ' On an invalid dataset no viewer is created and the result stays "Failed to generate
            ' report".
            If ds_is_valid(dsDataset) Then
                convertFromLocalToDBTime(dsDataset)

                ' Dictionary.Add throws on a duplicate key, so each label here must stay distinct;
                ' the two part labels come from translated texts.
                dic_filter_information.Add("From department", strDepartment_from_description)
                dic_filter_information.Add("To department", strDepartment_to_description)
                dic_filter_information.Add("From category", strCategory_from_description)
                dic_filter_information.Add("To category", strCategory_to_description)
                dic_filter_information.Add("From zone", strZone_from_description)
                dic_filter_information.Add("To zone", strZone_to_description)
                dic_filter_information.Add("From machine", strMachine_from_description)
                dic_filter_information.Add("To machine", strMachine_to_description)
                dic_filter_information.Add("From shift", strShift_from_description)
                dic_filter_information.Add("To shift", strShift_to_description)
                dic_filter_information.Add("From date", dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"))
                dic_filter_information.Add("To date", dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"))
                dic_filter_information.Add(tlFensavo.Tl(3191), strPart_from)
                dic_filter_information.Add(tlFensavo.Tl(3192), strPart_to)


                ' Each rule below fills a colour only when the row's colour is null or empty,
                ' treating DBNull as "-" for codes and "" for colours. Example: a row whose code
                ' and colour are both DBNull compares as "-" and "", so it becomes Yellow.
                For Each rwA As DataRow In dsDataset.Tables(0).Rows

                    If IIf(IsDBNull(rwA.Item("performance_deviation_code")), "-", rwA.Item("performance_deviation_code")) = "-" And IIf(IsDBNull(rwA.Item("performance_deviation_color")), "", rwA.Item("performance_deviation_color")) = "" Then
                        rwA.Item("performance_deviation_color") = "Yellow"
                    End If

                    If IIf(IsDBNull(rwA.Item("group_id")), "-", rwA.Item("group_id")) = "-" And IIf(IsDBNull(rwA.Item("performance_deviation_group_color")), "", rwA.Item("performance_deviation_group_color")) = "" Then
                        rwA.Item("performance_deviation_group_color") = "Yellow"
                    End If

                    ' Code "-99" with no colour becomes Red; this cannot clash with the Yellow
                    ' rule above, which needs code "-".
                    If IIf(IsDBNull(rwA.Item("performance_deviation_code")), "-", rwA.Item("performance_deviation_code")) = "-99" And IIf(IsDBNull(rwA.Item("performance_deviation_color")), "", rwA.Item("performance_deviation_color")) = "" Then
                        rwA.Item("performance_deviation_color") = "Red"
                    End If

                    ' The group rules mirror the code rules: a group id of "-" gives Yellow and
                    ' "-1" gives Red when no group colour is set.
                    If IIf(IsDBNull(rwA.Item("group_id")), "-", rwA.Item("group_id")) = "-1" And IIf(IsDBNull(rwA.Item("performance_deviation_group_color")), "", rwA.Item("performance_deviation_group_color")) = "" Then
                        rwA.Item("performance_deviation_group_color") = "Red"
                    End If

                    ' A row with status 99 and no description gets the translated text 32 followed
                    ' by " 99".
                    If IIf(IsDBNull(rwA.Item("status")), 0, rwA.Item("status")) = 99 And IIf(IsDBNull(rwA.Item("description")), "", rwA.Item("description")) = "" Then
                        rwA.Item("description") = tlFensavo.Tl(32) & " 99"
                    End If
                Next

                ' The viewer receives the dataset after the row edits above, together with the
                ' chosen layout; a non-empty custom title replaces the default data title.
                frmReport_viewer = New frmReport_viewer(strReport_name, dic_filter_information, dsDataset, intLayoutID, tlFensavo.Tl(5040), False, Nothing, -1, "", True)
                frmReport_viewer.DataTitle = tlFensavo.Tl(5040)
                If strReport_title <> "" Then
                    frmReport_viewer.forced_title = strReport_title
                End If

                strResult = "OK"

            End If
        Catch ex As Exception
            ' Errors are logged and reported, and the method still returns "Failed to generate
            ' report".
            logg("Errors occurred in time_per_stopreason_report_graph_2, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_performance_deviation_pivot_graph - generate_report")
            bugsnagClient.Notify(ex)
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Returns "" both on success and when no viewer exists; on failure it returns the translated
    ''' text 4660. The modal path blocks until the form is closed.
    ''' </summary>
    Public Overrides Function show_report(ByVal parent As Object) As String
        Dim strResult As String = ""

        Try
            If Show_report_as_modal = True Then
                If Not frmReport_viewer Is Nothing Then frmReport_viewer.ShowDialog(parent)
            Else
                If Not frmReport_viewer Is Nothing Then frmReport_viewer.Show(parent)

            End If
        Catch ex As Exception
            strResult = tlFensavo.Tl(4660)
            logg("Could not show report in clsReport_performance_deviation_pivot_graph - show_report, message = " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_performance_deviation_pivot_graph - show_report")
            bugsnagClient.Notify(ex)
        End Try

        Return strResult
    End Function

    ''' <summary>
    ''' Needs both a file name and a path, which are joined with a backslash. The viewer is disposed
    ''' after a successful export. If no viewer was created, the resulting exception is caught and
    ''' logged, and False is returned.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim bolResult As Boolean = False

        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                frmReport_viewer.export_all(strFile_path & "\" & strFile_name)
                bolResult = True
                frmReport_viewer.Dispose()
            Catch ex As Exception
                logg("Could not create report in clsReport - toPdf, message = " & ex.Message)
                LeaveBreadCrumbs("Errors occurred clsReport_performance_deviation_pivot_graph - toPdf")
                bugsnagClient.Notify(ex)
            End Try
        Else
            logg("Could not create file in clsReport, no file name or file path missing, report name '" & strReport_name & "'")
        End If

        Return bolResult

    End Function

    ''' <summary>
    ''' Runs the base cleanup and then disposes the viewer; any exception, such as when no viewer
    ''' exists, is ignored.
    ''' </summary>
    Public Overrides Sub CleanUp()
        MyBase.CleanUp()
        Try
            frmReport_viewer.Dispose()
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Adds no selection controls for this report.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()

    End Sub


End Class
