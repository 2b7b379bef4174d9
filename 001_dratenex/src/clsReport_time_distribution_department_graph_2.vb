''' <summary>
''' Builds a time distribution graph report in four steps: it declares its selection controls, reads
''' the saved choices from dictXml into fields, fetches a data set through a remote call with a
''' raised timeout, and filters and relabels the rows. It then wraps the result in a
''' frmReport_viewer that show_report displays or toPdf exports. The required order is prepare
''' first, which runs load_report and then generate_report, followed by show_report or toPdf. Until
''' prepare has built the viewer, show_report shows nothing and toPdf returns False. Each range
''' filter is read either from an older combined tag or from separate value and description tags, so
''' saved settings in both shapes still load. prepare returns "ok" on success and a message text
''' otherwise.
''' </summary>
Public Class clsReport_time_distribution_department_graph_2
    Inherits clsReports

    Private strDepartment_from As String
    Private strDepartment_description_from As String
    Private strDepartment_to As String
    Private strDepartment_description_to As String
    Private strCategory_from As String
    Private strCategory_description_from As String
    Private strCategory_to As String
    Private strCategory_description_to As String
    Private strZone_from As String
    Private strZone_description_from As String
    Private strZone_to As String
    Private strZone_description_to As String
    Private strMachine_from As String
    Private strMachine_description_from As String
    Private strMachine_to As String
    Private strMachine_description_to As String
    Private dteStart_date As Date
    Private dteStop_date As Date
    Private strShift_from As String
    Private strShift_description_from As String
    Private strShift_to As String
    Private strShift_description_to As String
    Private bolRun_time As Boolean
    ''' <summary>
    ''' The availability range is reset on every load_report; when a bound is missing or unreadable
    ''' it falls back to 0 for the lower bound and 6 for the upper bound.
    ''' </summary>
    Dim intFrom_availability_level As Integer = -1
    Dim intTo_availability_level As Integer = -1
    Dim strFrom_availability_level As String = ""
    Dim strTo_availability_level As String = ""
    ''' <summary>
    ''' Holds 1, 2 or 3, matching the values in CreateProductionTimeList, and generate_report maps
    ''' it to the remote filter text.
    ''' </summary>
    Private intProduction_time As Integer
    ''' <summary>
    ''' Set to -1 when the saved layout tag cannot be converted to an integer; it is handed
    ''' unchanged to the viewer.
    ''' </summary>
    Private intLayoutID As Integer
    ''' <summary>
    ''' Machine ids picked in the multi-select. When the list is empty or contains "&lt;all&gt;",
    ''' generate_report applies no extra machine filter.
    ''' </summary>
    Private lstMachines As New List(Of String)
    ''' <summary>
    ''' Created by generate_report, used by show_report and toPdf, and disposed at the end of toPdf.
    ''' </summary>
    Private frmReport_viewer As frmReport_viewer

    Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, _
            ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch) ' Sets the report name and the xml data
        bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()

        ' The standard date and time controls come first, and the returned row is the first free
        ' row below them. Each control is placed at a (column, row) point, so controls that share
        ' a row are placed side by side.
        Dim intStarting_row As Integer = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        ' Container names such as "rvlcLayout_chooser" and "cbxRun_time_choice" are the same keys
        ' that load_report reads back. Renaming a control here without changing load_report means
        ' its value is no longer found.
        lstSelection_components.Add(New clsDataObjectContainer("rvlcLayout_chooser", New Point(0, intStarting_row), clsDataObjectContainer.enmContainerType.ReportLayoutSelectorPivotGraph, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        lstSelection_components.Add(New clsDataObjectContainer("cbxRun_time_choice", New Point(1, intStarting_row), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(714) & " " & tlFensavo.Tl(659)))
        intStarting_row += 1

        Dim objProdction_time As New clsDataObjectContainer("cmbProduction_time_chooser", New Point(0, intStarting_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(1209)) With {.listOfData = CreateProductionTimeList()}
        lstSelection_components.Add(objProdction_time)

        intStarting_row += 1
        ' Both availability combos add an extra none entry whose value is 0, which equals the
        ' default lower bound used when nothing is saved.
        Dim objFrom_Availability_level As New clsDataObjectContainer("cmbFrom_availability_level_ttv", New Point(0, intStarting_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(3929)) With {.AddNone = True, .NoneValue = 0, .NoneDescription = "0: " & tlFensavo.Tl(833)}
        lstSelection_components.Add(objFrom_Availability_level)

        Dim objTo_Availability_level As New clsDataObjectContainer("cmbTo_availability_level_ttv", New Point(1, intStarting_row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(3930)) With {.AddNone = True, .NoneValue = 0, .NoneDescription = "0: " & tlFensavo.Tl(833)}
        lstSelection_components.Add(objTo_Availability_level)
        intStarting_row += 1

        ' The multi-select offers an "<all>" entry whose value "<all>" is exactly the string
        ' generate_report checks to skip machine filtering.
        Dim objZones As New clsDataObjectContainer("cmbMulti_select_machines", New Point(0, intStarting_row), clsDataObjectContainer.enmContainerType.PopupContainerEdit, clsData.enmDataType.Machine, tlFensavo.Tl(17)) With {.AddAll = True, .AllValue = "<all>", .AllDescription = tlFensavo.Tl(570)}
        lstSelection_components.Add(objZones)
        intStarting_row += 1
    End Sub

    ''' <summary>
    ''' Runs the base preparation first, then reads the selections and builds the report; the string
    ''' returned comes from generate_report.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        Return load_report()
    End Function

    ''' <summary>
    ''' Copies every saved selection into fields. For each from/to filter, a combined tag such as
    ''' "cmbDepartment" is split by get_value_in_string into the value and by
    ''' get_value_in_string_end into the description. If the combined tag is absent, the separate
    ''' "_ttv" value tag and "_ttv_description" tag are read instead.
    ''' </summary>
    Private Function load_report() As String
        If dictXml.ContainsKey("cmbDepartment") Then

            strDepartment_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            strDepartment_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
        Else
            strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
            strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbDepartment_to") Then
            strDepartment_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            strDepartment_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
        Else
            strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
            strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
        End If


        If dictXml.ContainsKey("cmbCategory_from") Then
            strCategory_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
            strCategory_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
        Else
            strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
            strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbCategory_to") Then
            strCategory_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            strCategory_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
        Else
            strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
            strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
        End If
        If dictXml.ContainsKey("cmbZone_from") Then
            strZone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            strZone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
        Else
            strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
            strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbZone_to") Then
            strZone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            strZone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
        Else
            strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
            strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
        End If


        If dictXml.ContainsKey("cmbMachine") Then
            strMachine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            strMachine_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
        Else
            strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbMachine_to") Then
            strMachine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
            strMachine_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
        Else
            strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
        End If


        ' Three saved date shapes are accepted. In the first, separate date and time tags are each
        ' parsed and then joined as a short date plus a long time. In the second, the first 10
        ' characters of the date tag are joined with a "dtpStart_date_time" text. In the third, a
        ' date alone is parsed as midnight of that day.
        If dictXml.ContainsKey("dtpStart_time") Then ' preserve backwards compatability
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
        ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
            dteStart_date = CDate(Strings.Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", ""))
        Else
            dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
        End If

        If dictXml.ContainsKey("dtpStop_time") Then ' preserve backwards compatability
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
        ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
            dteStop_date = CDate(Strings.Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", ""))
        Else
            ' A stop date saved without a time is extended to 23:59:59, so rows from the whole
            ' last day fall inside the range.
            dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & "23:59:59")
        End If

        If dictXml.ContainsKey("cmbShift_from") Then
            strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
            strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
        Else
            strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
            strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
        End If

        If dictXml.ContainsKey("cmbShift_to") Then
            strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
            strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))
        Else
            strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
            strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
        End If


        ' The value must read "True" or "False" (any case); any other text makes Boolean.Parse
        ' throw, and that exception leaves load_report.
        bolRun_time = Boolean.Parse(get_tag_from_dictionary("cbxRun_time_choice", ""))
        Try
            ' The text before the first colon is converted implicitly to an integer, so a saved
            ' "2:x" gives 2. If reading or converting fails, the field keeps its previous value,
            ' which is 0 on the first run.
            intProduction_time = get_tag_from_dictionary("cmbProduction_time_chooser", "").Split(CChar(":"))(0)
        Catch ex As Exception

        End Try


        Try
            ' An implicit string-to-integer conversion; an empty or non-numeric value throws and
            ' is mapped to -1, meaning no saved layout.
            intLayoutID = get_tag_from_dictionary("rvlcLayout_chooser", "")
        Catch ex As Exception
            intLayoutID = -1
        End Try

        Try
            ' The combined tag takes priority over the "_ttv" pair, and a missing or unconvertible
            ' value gives a lower bound of 0 with an empty description.
            If dictXml.ContainsKey("cmbFrom_availability_level") Then
                intFrom_availability_level = get_value_in_string(get_tag_from_dictionary("cmbFrom_availability_level", ""))
                strFrom_availability_level = get_value_in_string_end(get_tag_from_dictionary("cmbFrom_availability_level", ""))
            ElseIf dictXml.ContainsKey("cmbFrom_availability_level_ttv") Then

                intFrom_availability_level = get_tag_from_dictionary("cmbFrom_availability_level_ttv", "")
                strFrom_availability_level = get_tag_from_dictionary("cmbFrom_availability_level_ttv_description", "")
            Else
                intFrom_availability_level = 0
                strFrom_availability_level = ""
            End If
        Catch ex As Exception
            intFrom_availability_level = 0
            strFrom_availability_level = ""
        End Try

        Try
            If dictXml.ContainsKey("cmbTo_availability_level") Then
                intTo_availability_level = get_value_in_string(get_tag_from_dictionary("cmbTo_availability_level", ""))
                strTo_availability_level = get_value_in_string_end(get_tag_from_dictionary("cmbTo_availability_level", ""))
            ElseIf dictXml.ContainsKey("cmbTo_availability_level_ttv") Then

                intTo_availability_level = get_tag_from_dictionary("cmbTo_availability_level_ttv", "")
                strTo_availability_level = get_tag_from_dictionary("cmbTo_availability_level_ttv_description", "")
            Else
                ' With neither tag present, the upper bound defaults to 6, so together with the
                ' lower default the range runs from 0 to 6.
                intTo_availability_level = 6
                strTo_availability_level = ""
            End If
        Catch ex As Exception
            intTo_availability_level = 6
            strTo_availability_level = ""
        End Try

        Try
            ' The saved value is split on strString_separator and empty parts are dropped. For
            ' example, "A", separator, separator, "B" gives the list {A, B}. Any failure empties
            ' the list, which turns the machine filter off.
            Dim strMachines() As String = Split(get_tag_from_dictionary("cmbMulti_select_machines", ""), strString_separator)
            lstMachines.Clear()
            For Each strMachine In strMachines
                If strMachine <> "" Then
                    lstMachines.Add(strMachine)
                End If
            Next
        Catch ex As Exception
            lstMachines.Clear()
        End Try
        ' The title has to be set before ReplaceTitlePlaceholders runs, and generate_report later
        ' passes the non-empty result to the viewer as its forced title.
        strReport_title = get_tag_from_dictionary("txtReport_title", "") ' Sets the report title
        ReplaceTitlePlaceholders()
        Return generate_report()
        ' Creates the report

    End Function

    ''' <summary>
    ''' Fetches and prepares the data, builds the viewer and returns "ok", a no-data message or an
    ''' error message. bolTimeout_changed is set only after the old timeout has been saved and
    ''' replaced, so the Finally block never restores a value it did not read.
    ''' </summary>
    Private Function generate_report() As String

        Dim strResult As String = "failed"
        Dim dictData As New Dictionary(Of String, String)
        Dim intOldTimeout As Integer
        Dim bolTimeout_changed As Boolean = False
        Try
            intOldTimeout = objws.Timeout
            objws.Timeout = 180000
            bolTimeout_changed = True
            Dim strProduction_time As String
            ' Maps the choice to the remote filter text: 1 becomes "", 2 becomes "yes" and 3
            ' becomes "no".
            Select Case intProduction_time
                Case 1
                    strProduction_time = ""
                Case 2
                    strProduction_time = "yes"
                Case 3
                    strProduction_time = "no"
            End Select

            ' Both dates are sent as yyyy-MM-dd HH:mm:ss strings. The from/to machine range is
            ' applied by the remote call, and the multi-select list narrows the rows again
            ' afterwards.
            Dim ds As DataSet = objws.fensavo_report_time_per_stopreason_graph_16_1_31(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to,
                                                                             strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                          strProduction_time, intFrom_availability_level, intTo_availability_level, bolRun_time)

            If ds_is_valid(ds) Then
                convertFromLocalToDBTime(ds)

                ' Rebuilds table 0 with only the rows whose machine_id is in the list. For
                ' example, the list {M1, M2} keeps rows for M1 and M2 and drops rows whose
                ' machine_id is DBNull. Clone copies the schema including the table name, so the
                ' table can still be found by name further down. The original is removed before
                ' the copy is added because a DataSet cannot hold two tables with the same name.
                If lstMachines.Count > 0 AndAlso Not lstMachines.Contains("<all>") Then
                    Dim filteredTable As DataTable = ds.Tables(0).Clone()
                    For Each row As DataRow In ds.Tables(0).Rows
                        Dim strMachineID As String = IIf(IsDBNull(row("machine_id")), "", row("machine_id"))
                        If Not String.IsNullOrEmpty(strMachineID) AndAlso lstMachines.Contains(strMachineID) Then
                            filteredTable.ImportRow(row)
                        End If
                    Next
                    ds.Tables.RemoveAt(0)
                    ds.Tables.Add(filteredTable)
                End If

                ' When run time is included, rows whose stop_description is "run_time" get the
                ' same display text in both description columns, so they group together with the
                ' stop rows.
                If bolRun_time Then
                    For Each data_row As DataRow In ds.Tables(0).Rows
                        If data_row("stop_description") = "run_time" Then
                            data_row("stop_description") = tlFensavo.Tl(951)
                            data_row("stop_group_description") = tlFensavo.Tl(951)
                        End If
                    Next
                End If

                If ds.Tables("object_stop_reason_history").Rows.Count > 0 Then


                    Dim strSelection_info As String = tlFensavo.Tl(456) & vbCrLf & tlFensavo.Tl(41) & ": " & dteStart_date & " - " & dteStop_date _
                                       & vbCrLf & tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to _
                                       & vbCrLf & tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to _
                                       & vbCrLf & tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to _
                                       & vbCrLf & tlFensavo.Tl(1) & ": " & strMachine_description_from & " - " & strMachine_description_to _
                                       & vbCrLf & tlFensavo.Tl(245) & ": " & strShift_description_from & " - " & strShift_description_to


                End If

                'Adding the search criteria to the dictData dictionary that in turn will be added to the report
                dictData.Add("Include run time", IIf(bolRun_time, "Yes", "No"))
                ' Dictionary.Add throws on a duplicate key, so every criterion label here must be
                ' unique; a repeat would end in the Catch block and return the error message
                ' instead of "ok".
                dictData.Add("From department", strDepartment_description_from)
                dictData.Add("To department", strDepartment_description_to)
                dictData.Add("From category", strCategory_description_from)
                dictData.Add("To category", strCategory_description_to)
                dictData.Add("From zone", strZone_description_from)
                dictData.Add("To zone", strZone_description_to)
                dictData.Add("From machine", strMachine_description_from)
                dictData.Add("To machine", strMachine_description_to)
                dictData.Add("From shift", strShift_description_from)
                dictData.Add("To shift", strShift_description_to)
                dictData.Add("From date", dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"))
                dictData.Add("To date", dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"))
                dictData.Add("From " & tlFensavo.Tl(1590), strFrom_availability_level)
                dictData.Add("To " & tlFensavo.Tl(1590), strTo_availability_level)


                ' Records the production-time choice as readable text for the criteria shown with
                ' the report.
                Select Case intProduction_time
                    Case 1
                        dictData.Add("Production time", "All")
                    Case 2
                        dictData.Add("Production time", "Yes")
                        strProduction_time = "yes"
                    Case 3
                        dictData.Add("Production time", "No")

                End Select

                ' The viewer receives the filtered data set, the criteria and the chosen layout
                ' id, which is -1 when no saved layout was selected.
                frmReport_viewer = New frmReport_viewer("time_distribution_department_graph_2", dictData, ds, intLayoutID, tlFensavo.Tl(1868), False, Nothing, -1, "", True)
                frmReport_viewer.DataTitle = tlFensavo.Tl(3166)
                If strReport_title <> "" Then frmReport_viewer.forced_title = strReport_title

                ' if everything was successfull, we return ok (the report will then be shown)
                strResult = "ok"

            Else
                strResult = tlFensavo.Tl(1662) ' "No data was found in the system matching the supplied search criterias."
            End If

        Catch ex As Exception
            ' Any exception from the remote call, the filtering or the viewer construction is
            ' logged, left as a breadcrumb and reported to Bugsnag, and the caller receives the
            ' error text instead of "ok".
            logg("Errors occurred in time_per_stopreason_report_graph_2 - generate_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            strResult = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) ' "An error occured generating the report."
            LeaveBreadCrumbs("Errors occurred time_per_stopreason_report_graph_2 - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            If bolTimeout_changed Then objws.Timeout = intOldTimeout
        End Try

        Return strResult
    End Function
    ''' <summary>
    ''' The values "2", "3" and "1" match the cases in generate_report; the entry for all (1) is
    ''' listed last.
    ''' </summary>
    Private Function CreateProductionTimeList() As List(Of TextToValue)
        Dim lstProduction_time As New List(Of TextToValue)

        lstProduction_time.Add(New TextToValue("2", tlFensavo.Tl(2996)))
        lstProduction_time.Add(New TextToValue("3", tlFensavo.Tl(2997)))
        lstProduction_time.Add(New TextToValue("1", tlFensavo.Tl(570)))
        CreateProductionTimeList = lstProduction_time
    End Function


    ''' <summary>
    ''' Shows the viewer built by prepare, as a modal dialog when Show_report_as_modal is set.
    ''' Returns "" on success, and also returns "" when no viewer exists and nothing is shown; an
    ''' exception returns an error text instead.
    ''' </summary>
    Public Overrides Function show_report(ByVal parent As Object) As String

        Dim strResult As String = ""

        Try
            If Show_report_as_modal Then
                If Not frmReport_viewer Is Nothing Then
                    frmReport_viewer.ShowDialog(parent)
                End If
            Else
                If Not frmReport_viewer Is Nothing Then
                    frmReport_viewer.Show(parent)
                End If
            End If

        Catch ex As Exception
            strResult = tlFensavo.Tl(4660)
            logg("Could not show report in time_per_stopreason_report_graph_2 - show_report, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred time_per_stopreason_report_graph_2 - show_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return strResult

    End Function

    ''' <summary>
    ''' Exports the viewer to strFile_path and strFile_name joined with a backslash, so the folder
    ''' "out" and the name "r.pdf" give "out\r.pdf". The viewer is disposed whether or not the
    ''' export succeeds, so it cannot be shown again after this call.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim bolResult As Boolean = False ' sets the automatic result to false

        ' Both the file name and the path are required; if either is empty, the result is False
        ' and only a log line is written.
        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then ' continue if we have a file name and a file path submitted

            Try

                frmReport_viewer.export_all(strFile_path & "\" & strFile_name)
                bolResult = True


            Catch ex As Exception

                logg("Could not create report in clsReport - toPdf, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred time_per_stopreason_report_graph_2 - toPdf", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)

            Finally
                If frmReport_viewer IsNot Nothing Then frmReport_viewer.Dispose()
            End Try
        Else
            logg("Could not create file in clsReport, no file name or file path missing, report name '" & strReport_name & "'", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        Return bolResult

    End Function

End Class
