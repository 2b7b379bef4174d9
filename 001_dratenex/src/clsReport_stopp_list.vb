' Turns the user's selections into a PDF list of machine stops and returns a status string.
' prepare runs the base preparation and then load_report. load_report copies each selection from
' dictXml into the private fields and then calls generate_report, which depends on those fields
' being filled first. generate_report calls the web service with them, narrows the
' report_stopreason_list table step by step with DataView filters and row removal, and fills the
' fensavo_report_stop_list_2 labels. It writes the PDF to msMemory_stream and keeps the report in
' rptReport. The result is "OK", "failed to generate report" or a translated error text.
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient



''' <summary>
''' This report lists machine stops for a period. It reads the user's selections, fetches stop rows
''' from the web service, narrows them with DataView filters and renders fensavo_report_stop_list_2
''' as a PDF into msMemory_stream.
''' </summary>
Public Class clsReport_stopp_list
    Inherits clsReports


    ''' <summary>
    ''' Filled from strings in load_report through implicit conversion, so the text is parsed with
    ''' the current culture. generate_report sends these to the web service as "yyyy-MM-dd HH:mm:ss"
    ''' text and prints them with ToString in the header.
    ''' </summary>
    Private start_date As Date, stop_date As Date
    ''' <summary>
    ''' The from/to codes for department, machine, zone and category go only to
    ''' get_machine_selection. The matching descriptions are used only in the header labels.
    ''' </summary>
    Private department_from As String
    Private department_to As String
    Private machine_from As String
    Private machine_to As String
    Private department_from_description As String
    Private department_to_description As String
    Private machine_from_description As String
    Private machine_to_description As String

    Private zone_from As String
    Private zone_to As String
    Private zone_description_from As String
    Private zone_description_to As String
    Private category_from As String
    Private category_to As String
    Private category_description_from As String
    Private category_description_to As String

    ''' <summary>
    ''' Parsed with CInt in load_report, so a non-numeric shift value throws and ends the load
    ''' through the outer Catch.
    ''' </summary>
    Private shift_from As Integer
    Private shift_from_description As String
    Private shift_to As Integer
    Private shift_to_description As String
    ''' <summary>
    ''' Part and work order bounds are kept as raw text. They are passed unchanged to the stop list
    ''' call and printed as typed.
    ''' </summary>
    Private part_from As String
    Private part_to As String
    Private wo_from As String
    Private wo_to As String
    ''' <summary>
    ''' Passed to the stop list call as an Integer and shown in the header followed by "s".
    ''' </summary>
    Private exclude_stops As Integer
    ''' <summary>
    ''' Filled from the multi-select controls. load_report clears and refills each list on every
    ''' run, so picks from an earlier load never carry over.
    ''' </summary>
    Dim lstStopreasons As New List(Of String)
    Dim lstStopreason_groups As New List(Of String)
    Dim lstParts As New List(Of String)
    ''' <summary>
    ''' 0 turns off the machine total filter in generate_report.
    ''' </summary>
    Dim intNr_of_stops_greater_than As Integer
    ''' <summary>
    ''' 0 or less turns off the top machines filter.
    ''' </summary>
    Dim intTop_x_nr_of_stops As Integer
    ''' <summary>
    ''' -1 means the built-in layout of fensavo_report_stop_list_2 is used instead of a stored one.
    ''' </summary>
    Dim intReport_layout As Integer
    ''' <summary>
    ''' When True, rows whose note is DBNull or empty are dropped before rendering.
    ''' </summary>
    Dim bolOnly_show_stops_with_stop_note As Boolean

    ''' <summary>
    ''' Hands every argument to the base class. Then it sets up the Excel column list, the sort and
    ''' the settings button.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean,
                   ByVal strFile_path As String, ByVal strFile_name As String,
                   ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

        ' Every name here is a column of the report_stopreason_list table that generate_report
        ' filters and binds, such as machine_id, part_no, note and nr_of_stops.
        lstColumn_names_to_excel = New List(Of String)

        lstColumn_names_to_excel.Add("machine_id")
        lstColumn_names_to_excel.Add("machine_description")
        lstColumn_names_to_excel.Add("start_date")
        lstColumn_names_to_excel.Add("stop_date")
        lstColumn_names_to_excel.Add("stop_time")
        lstColumn_names_to_excel.Add("stop_reason")
        lstColumn_names_to_excel.Add("stop_reason_description")
        lstColumn_names_to_excel.Add("part_no")
        lstColumn_names_to_excel.Add("note")
        lstColumn_names_to_excel.Add("stop_number")
        lstColumn_names_to_excel.Add("stop_group")
        lstColumn_names_to_excel.Add("nr_of_stops")
        lstColumn_names_to_excel.Add("employee")
        lstColumn_names_to_excel.Add("tool_id")
        lstColumn_names_to_excel.Add("line_no")
        lstColumn_names_to_excel.Add("line_description")
        ' Sorts by machine and then by start time within each machine, the same order the PDF
        ' groups and sorts by.
        strExcel_sort = "machine_id, start_date"


        bolShowSettingsButton = True

    End Sub

    ''' <summary>
    ''' The base prepare has to run before load_report. The string returned is whatever load_report
    ''' returns, "OK" on success.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        Dim strReturn As String = load_report()

        Return strReturn
    End Function

    ''' <summary>
    ''' Adds the selection controls for this report. Each Point is (column, row), so two controls
    ''' share a row and row moves down after each pair. The control names become the dictXml keys
    ''' that load_report reads.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()

        Dim row As Integer

        ' Adds the shared date and time controls and returns the first free row for the controls
        ' below.
        row = add_selection_standard_controls("date_and_time", "standard", True, False, False)


        ' The None entry gives the value "-" and the All entry gives "all". generate_report tests
        ' for "all" to skip the stop reason filter, while "-" goes into the filter like any other
        ' code.
        Dim control As New clsDataObjectContainer("cmbMulti_select_stopreason", New Point(0, row), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.StopReason, tlFensavo.Tl(423)) 'stopreason
        control.AddNone = True
        control.NoneValue = "-"
        control.NoneDescription = "<" & tlFensavo.Tl(3479) & ">"

        control.AddAll = True
        control.AllValue = "all"
        control.AllDescription = "<" & tlFensavo.Tl(570) & ">"

        lstSelection_components.Add(control)


        ' Same None and All values as the stop reason control. "all" here turns off the stop group
        ' filter.
        control = New clsDataObjectContainer("cmbMulti_select_stopreason_group", New Point(1, row), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.StopReasonGroup, tlFensavo.Tl(1568)) 'stopreason group
        control.AddNone = True
        control.NoneValue = "-"
        control.NoneDescription = "<" & tlFensavo.Tl(4564) & ">"

        control.AddAll = True
        control.AllValue = "all"
        control.AllDescription = "<" & tlFensavo.Tl(570) & ">"

        lstSelection_components.Add(control)

        row = row + 1
        ' Single-choice part bounds. Their names match the cmbPart_from_ttv and cmbPart_to_ttv
        ' keys that load_report falls back to when the plain cmbPart keys are absent.
        Dim ctrl1 As clsDataObjectContainer = New clsDataObjectContainer("cmbPart_from_ttv", New Point(0, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3191))
        ctrl1.AddNone = True
        ctrl1.NoneValue = "-"
        ctrl1.NoneDescription = "-"
        lstSelection_components.Add(ctrl1)

        Dim ctrl2 As clsDataObjectContainer = New clsDataObjectContainer("cmbPart_to_ttv", New Point(1, row), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3192))
        ctrl2.AddNone = True
        ctrl2.NoneValue = "-"
        ctrl2.NoneDescription = "-"
        lstSelection_components.Add(ctrl2)

        row = row + 1
        ' Free text with no validation. load_report copies the entered values as they are.
        lstSelection_components.Add(New clsDataObjectContainer("txtInternal_activities_wo_start", New Point(0, row), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3189))) 'wo start
        lstSelection_components.Add(New clsDataObjectContainer("txtInternal_activities_wo_end", New Point(1, row), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(3190))) 'wo end

        row = row + 1
        ' The first spin value is the number of seconds handed to the stop list call. The second
        ' is the threshold that the machine total filter in generate_report compares against.
        lstSelection_components.Add(New clsDataObjectContainer("seExclude_stops", New Point(0, row), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(4233))) 'exkludera korta stopp
        lstSelection_components.Add(New clsDataObjectContainer("seNr_of_stops_greater_than", New Point(1, row), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(4568))) 'antal stopp större än

        row = row + 1
        ' load_report reads both values inside their own Try blocks, so a bad value falls back to
        ' 0 or False instead of aborting the report.
        lstSelection_components.Add(New clsDataObjectContainer("seShow_top_x", New Point(0, row), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(4702))) 'Visa top x
        lstSelection_components.Add(New clsDataObjectContainer("ceOnly_show_stops_with_stop_note", New Point(1, row), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7218))) 'Visa endast stoppposter med notering

        row = row + 1
        ' No All entry is added to this list. generate_report skips the part filter only when the
        ' picks contain "<all>".
        lstSelection_components.Add(New clsDataObjectContainer("cmbMulti_select_parts", New Point(0, row), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.Part, tlFensavo.Tl(84))) 'artnr

        row = row + 1
        ' The chosen layout number ends up in intReport_layout and selects a stored layout in
        ' generate_report.
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, row), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062))) 'Skrivarlayout
        row = row + 1

    End Sub


    ''' <summary>
    ''' Reads every selection into the fields and then builds the report. Any exception that escapes
    ''' the inner Try blocks is logged, sent to Bugsnag and turned into "failed to generate report".
    ''' </summary>
    Private Function load_report() As String


        Try

            'department
            If dictXml.ContainsKey("cmbDepartment") Then
                department_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
                department_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                department_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
                department_from_description = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbDepartment_to") Then
                department_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))

                department_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                department_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
                department_to_description = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")
            End If
            'category
            If dictXml.ContainsKey("cmbCategory_from") Then
                category_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                category_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_from", ""))
            Else
                category_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
                category_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbCategory_to") Then
                category_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))

                category_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbCategory_to", ""))
            Else
                category_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                category_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")
            End If
            'zone
            If dictXml.ContainsKey("cmbZone_from") Then
                zone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
                zone_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                zone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                zone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_to") Then
                zone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
                zone_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                zone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                zone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")
            End If
            'machine
            If dictXml.ContainsKey("cmbMachine") Then
                machine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
                machine_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine", ""))
            Else
                machine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
                machine_from_description = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbMachine_to") Then
                machine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
                machine_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                machine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
                machine_to_description = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")
            End If

            ' Three date forms are accepted. With a separate time tag, the date part and the long
            ' time are joined. With a _date_time tag, the first 10 characters of the date tag are
            ' joined to the time text. Otherwise only the date is used, which gives midnight.
            If dictXml.ContainsKey("dtpStart_time") Then
                start_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                start_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
            Else
                start_date = DateTime.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
            End If

            If dictXml.ContainsKey("dtpStop_time") Then
                stop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & DateTime.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                stop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")
            Else
                stop_date = DateTime.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString
            End If

            ' The same two-form pattern as the ranges above, but the code is converted with CInt.
            ' An empty or non-numeric value throws into the outer Catch.
            If dictXml.ContainsKey("cmbShift_from") Then
                shift_from = CInt(get_value_in_string(get_tag_from_dictionary("cmbShift_from", "")))
                shift_from_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
            Else
                shift_from = CInt(get_tag_from_dictionary("cmbShift_from_ttv", ""))
                shift_from_description = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            End If

            If dictXml.ContainsKey("cmbShift_to") Then
                shift_to = CInt(get_value_in_string(get_tag_from_dictionary("cmbShift_to", "")))
                shift_to_description = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))
            Else
                shift_to = CInt(get_tag_from_dictionary("cmbShift_to_ttv", ""))
                shift_to_description = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
            End If

            Dim strStopReason As String
            Dim intFrom_pos As Integer = 0, intTo_pos As Integer = 0
            If dictXml.ContainsKey("cmbStopreason") Then
                strStopReason = get_tag_from_dictionary("cmbStopreason", "")
            Else
                strStopReason = ""
            End If

            If strStopReason <> "" AndAlso strStopReason <> "No stop reason" AndAlso strStopReason <> "All" Then
                intFrom_pos = InStr(strStopReason, ":")
                Dim code_1 As String = Trim(Left(strStopReason, intFrom_pos - 1))
                intTo_pos = strStopReason.Length
                Dim code_2 As String = Trim(Right(strStopReason, intTo_pos - intFrom_pos))

            End If

            If IsNumeric(shift_from) = False Then
                shift_from = "0" 'from the beginning
            End If

            If IsNumeric(shift_to) = False Then
                shift_to = "999"
            End If
            ' If neither key is present, part_from keeps its earlier value, which is Nothing on a
            ' first load.
            If dictXml.ContainsKey("cmbPart_from") Then
                part_from = get_tag_from_dictionary("cmbPart_from", "")
            ElseIf dictXml.ContainsKey("cmbPart_from_ttv") Then
                part_from = get_tag_from_dictionary("cmbPart_from_ttv", "")
            End If

            If dictXml.ContainsKey("cmbPart_to") Then
                part_to = get_tag_from_dictionary("cmbPart_to", "")
            ElseIf dictXml.ContainsKey("cmbPart_to_ttv") Then
                part_to = get_tag_from_dictionary("cmbPart_to_ttv", "")
            End If

            ' Work order bounds are set only when their keys exist, and otherwise keep earlier
            ' values.
            If dictXml.ContainsKey("txtInternal_activities_wo_start") Then
                wo_from = get_tag_from_dictionary("txtInternal_activities_wo_start", "")
            End If
            If dictXml.ContainsKey("txtInternal_activities_wo_end") Then
                wo_to = get_tag_from_dictionary("txtInternal_activities_wo_end", "")
            End If


            ' The tag text is converted implicitly to Integer, so a non-numeric value throws to
            ' the outer Catch rather than defaulting.
            If dictXml.ContainsKey("seExclude_stops") Then
                exclude_stops = get_tag_from_dictionary("seExclude_stops", "")
            End If

            If dictXml.ContainsKey("seNr_of_stops_greater_than") Then
                intNr_of_stops_greater_than = get_tag_from_dictionary("seNr_of_stops_greater_than", "")
            End If

            ' Each multi-select is split on strString_separator and empty pieces are dropped. For
            ' example, "A", "" and "B" joined by the separator give the list {A, B}. Errors here
            ' are swallowed and leave the list as far as it got.
            Try
                lstStopreasons.Clear()


                Dim arrString() As String

                arrString = Split(get_tag_from_dictionary("cmbMulti_select_stopreason", ""), strString_separator)

                For Each val As String In arrString
                    If Not val = "" Then
                        lstStopreasons.Add(val)
                    End If
                Next
            Catch ex As Exception

            End Try

            Try
                lstStopreason_groups.Clear()

                Dim arrString() As String

                arrString = Split(get_tag_from_dictionary("cmbMulti_select_stopreason_group", ""), strString_separator)

                For Each val As String In arrString
                    If Not val = "" Then
                        lstStopreason_groups.Add(val)
                    End If
                Next
            Catch ex As Exception

            End Try

            Try
                lstParts.Clear()

                Dim arrString() As String

                arrString = Split(get_tag_from_dictionary("cmbMulti_select_parts", ""), strString_separator)

                For Each val As String In arrString
                    If Not val = "" Then
                        lstParts.Add(val)
                    End If
                Next
            Catch ex As Exception

            End Try

            ' Any conversion error leaves top x at 0, which turns that filter off.
            Try
                If dictXml.ContainsKey("seShow_top_x") Then
                    intTop_x_nr_of_stops = get_tag_from_dictionary("seShow_top_x", "")
                End If
            Catch ex As Exception
                intTop_x_nr_of_stops = 0
            End Try

            ' -1 on failure makes generate_report keep the built-in layout.
            Try
                intReport_layout = get_tag_from_dictionary("ucReport_layout", "")
            Catch ex As Exception
                intReport_layout = -1
            End Try

            Try
                bolOnly_show_stops_with_stop_note = get_tag_from_dictionary("ceOnly_show_stops_with_stop_note", "")
            Catch ex As Exception
                bolOnly_show_stops_with_stop_note = False
            End Try

            ' The title is read before ReplaceTitlePlaceholders so that its placeholders can be
            ' replaced. An empty title makes generate_report use the default translated title.
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()

            ' On success, the status string of generate_report is passed straight back to prepare.
            Return generate_report()
        Catch ex As Exception
            logg("Errors occurred in clsReoport_stop_list - load_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReoport_stop_list - load_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return "failed to generate report"

    End Function

    ''' <summary>
    ''' Fetches and filters the stop rows and renders the PDF. The web service timeout is raised for
    ''' the duration and restored in Finally on every path, including the early return and
    ''' exceptions.
    ''' </summary>
    Private Function generate_report() As String

        Dim ds_machine_list As New DataSet, i As Integer = 0
        Dim result As String = "failed"
        ' Falls back to machine_from as the user argument when no user name is set.
        Dim strUser As String = usFensavo.Username
        Dim old_timeout As Integer

        Try
            ' The old value is saved first so Finally can restore it. The 3-minute limit is 3 × 60
            ' × 1000 = 180000 ms.
            old_timeout = objws.Timeout
            objws.Timeout = 3 * 60 * 1000 '3 minutes

            If strUser Is Nothing Then
                strUser = machine_from
            End If

            ' Returns the machines inside the department, category, zone and machine ranges. Its
            ' first table supplies the object_no values for the loop below.
            ds_machine_list = objws.get_machine_selection(StrCompany_id, StrCompany_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, "")
            convertFromLocalToDBTime(ds_machine_list)

            ' Called once with an empty machine, 1 as the next-to-last argument and 0 as the last.
            dsDataset = objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, "", start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), "", strUser, shift_from, shift_to, part_from, part_to, wo_from, wo_to, CInt(exclude_stops), 1, 0)
            convertFromLocalToDBTime(dsDataset)

            ' Calls the stop list once per selected machine, passing its object_no with 0 in both
            ' trailing arguments.
            While i < ds_machine_list.Tables(0).Rows.Count
                dsDataset = objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, ds_machine_list.Tables(0).Rows(i).Item("object_no"), start_date.ToString("yyyy-MM-dd HH:mm:ss"), stop_date.ToString("yyyy-MM-dd HH:mm:ss"), "", strUser, shift_from, shift_to, part_from, part_to, wo_from, wo_to, CInt(exclude_stops), 0, 0)
                convertFromLocalToDBTime(dsDataset)
                i = i + 1
            End While


            ' dsDataset now holds the stop reason list result. Every later filter, the row count
            ' check and the data binding work on its report_stopreason_list table.
            dsDataset = objws.get_stop_reason_list_result(StrCompany_id, StrCompany_key, "normal", "", strUser, "report_stopreason_list") 'stoptable

            ' An invalid result skips all filtering and rendering. It shows a message only when
            ' not exporting to PDF.
            If ds_is_valid(dsDataset) Then
                convertFromLocalToDBTime(dsDataset)
                If Not lstStopreasons Is Nothing And Not lstStopreasons Is Nothing Then
                    ' The filter text is built up piece by piece and applied only once, at the
                    ' end. Each list contributes a parenthesised OR group, and the groups are
                    ' joined with " and ".
                    Dim dv As DataView = New DataView(dsDataset.Tables("report_stopreason_list"))
                    Dim strFilter As String
                    strFilter = ""
                    ' With picks A and B the loop builds "(stop_reason = 'A' or stop_reason = 'B'
                    ' or ". Removing the last 3 characters drops the trailing "or ", and ")"
                    ' closes the group. Single quotes are doubled so codes containing quotes stay
                    ' valid in the filter.
                    If lstStopreasons.Count > 0 AndAlso Not lstStopreasons.Contains("all") Then
                        strFilter = strFilter & "("
                        For Each strReason In lstStopreasons
                            strFilter = strFilter & "stop_reason = '" & strReason.Replace("'", "''") & "' or "
                        Next

                        If strFilter.Length > 0 Then
                            strFilter = strFilter.Remove(strFilter.Length - 3)
                        End If
                        strFilter = strFilter & ")"
                    End If

                    ' Built the same way on stop_group and ANDed with the reason group when that
                    ' group exists.
                    If lstStopreason_groups.Count > 0 AndAlso Not lstStopreason_groups.Contains("all") Then
                        If strFilter.Length > 0 Then
                            strFilter = strFilter & " and "
                        End If
                        strFilter = strFilter & "("
                        For Each strGroup In lstStopreason_groups
                            strFilter = strFilter & "stop_group = '" & strGroup.Replace("'", "''") & "' or "
                        Next

                        If strFilter.Length > 0 Then
                            strFilter = strFilter.Remove(strFilter.Length - 3)
                        End If
                        strFilter = strFilter & ")"
                    End If
                    ' The part group is built the same way on part_no. Here the "all" marker
                    ' checked is "<all>".
                    If lstParts.Count > 0 AndAlso Not lstParts.Contains("<all>") Then
                        If strFilter.Length > 0 Then
                            strFilter = strFilter & " and "
                        End If
                        strFilter = strFilter & "("
                        For Each strpart_no In lstParts
                            strFilter = strFilter & "part_no = '" & strpart_no.Replace("'", "''") & "' or "
                        Next

                        If strFilter.Length > 0 Then
                            strFilter = strFilter.Remove(strFilter.Length - 3)
                        End If
                        strFilter = strFilter & ")"
                    End If

                    ' Totals are taken from dv before its RowFilter is set, so they count every
                    ' row of the table, not only rows that pass the reason, group or part filters.
                    If intNr_of_stops_greater_than <> 0 Then
                        Dim dt As DataTable = dv.ToTable
                        Dim dic_machine_total As New Dictionary(Of String, Integer)
                        ' Sums nr_of_stops per machine_id. For example, rows of 3 and 4 stops for
                        ' one machine give a total of 7.
                        For Each row As DataRow In dt.Rows
                            If dic_machine_total.ContainsKey(row("machine_id")) Then
                                dic_machine_total(row("machine_id")) += row("nr_of_stops")
                            Else
                                dic_machine_total.Add(row("machine_id"), row("nr_of_stops"))
                            End If
                        Next

                        ' Keeps only machines whose total is strictly greater than the threshold.
                        ' With a threshold of 5, a total of 7 is kept and a total of 5 is not. The
                        ' string starts as "(", so a length above 1 means at least one machine
                        ' qualified.
                        Dim strFilter_stop As String
                        strFilter_stop = ""
                        strFilter_stop = strFilter_stop & "("
                        For Each keyvalue As KeyValuePair(Of String, Integer) In dic_machine_total
                            If keyvalue.Value > intNr_of_stops_greater_than Then
                                strFilter_stop = strFilter_stop & "machine_id = '" & keyvalue.Key & "' or "
                            End If
                        Next
                        If strFilter_stop.Length > 1 Then
                            strFilter_stop = strFilter_stop.Remove(strFilter_stop.Length - 3)
                        End If
                        If strFilter.Length > 0 Then
                            strFilter = strFilter & " and "
                        End If
                        If strFilter_stop.Length > 1 Then
                            strFilter_stop = strFilter_stop & ")"
                            strFilter = strFilter & strFilter_stop
                        Else
                            ' When no machine qualifies, this condition is always false, so the
                            ' view ends up with no rows and the report returns the failure string.
                            strFilter = strFilter & " -1 = 1"
                        End If

                    End If

                    ' ToTable copies the filtered rows into a new table that keeps the name
                    ' report_stopreason_list, so lookups by name further down still find it.
                    dv.RowFilter = strFilter
                    dsDataset.Tables.Remove("report_stopreason_list")
                    dsDataset.Tables.Add(dv.ToTable)


                End If

                ' Matching rows are gathered first and removed afterwards, because removing rows
                ' from the collection while enumerating it would throw.
                If bolOnly_show_stops_with_stop_note Then
                    Dim lstRemoveRows As New List(Of DataRow)
                    For Each row As DataRow In dsDataset.Tables(0).Rows
                        If String.IsNullOrEmpty(IIf(IsDBNull(row.Item("note")), "", row.Item("note"))) Then
                            lstRemoveRows.Add(row)
                        End If
                    Next

                    For Each row As DataRow In lstRemoveRows
                        dsDataset.Tables(0).Rows.Remove(row)
                    Next
                End If

                ' Keeps only the machines with the most rows. The count is one per row here,
                ' unlike the nr_of_stops sum used for the threshold filter.
                If intTop_x_nr_of_stops > 0 Then
                    Dim dv_stop As DataView = New DataView(dsDataset.Tables(0))

                    Dim dic_machine_total As New Dictionary(Of String, Integer)

                    For Each row As DataRow In dsDataset.Tables(0).Rows
                        If dic_machine_total.ContainsKey(row("machine_id")) Then
                            dic_machine_total(row("machine_id")) += 1
                        Else
                            dic_machine_total.Add(row("machine_id"), 1)
                        End If
                    Next

                    Dim lstStops As List(Of KeyValuePair(Of String, Integer)) = New List(Of KeyValuePair(Of String, Integer))
                    For Each keyvalue As KeyValuePair(Of String, Integer) In dic_machine_total
                        lstStops.Add(keyvalue)
                    Next

                    ' Sorts by descending count. List.Sort is not stable, so the order of machines
                    ' with equal counts is not fixed, and ties at the cut-off can go either way.
                    lstStops.Sort(
                        Function(firstPair As KeyValuePair(Of String, Integer), nextPair As KeyValuePair(Of String, Integer))
                            Return nextPair.Value.CompareTo(firstPair.Value)
                        End Function)

                    ' With counts M1 = 9, M2 = 6, M3 = 2 and a top x of 2, the filter becomes
                    ' "machine_id in('M1', 'M2')". When there are no more machines than x, no
                    ' filter is set and every row is kept.
                    If lstStops.Count > intTop_x_nr_of_stops Then
                        Dim machine_list As String = ""
                        For i = 0 To intTop_x_nr_of_stops - 1
                            machine_list = machine_list & "'" & lstStops(i).Key & "'"
                            If i < intTop_x_nr_of_stops - 1 Then
                                machine_list = machine_list & ", "
                            End If
                        Next
                        dv_stop.RowFilter = "machine_id in(" & machine_list & ")"
                    End If
                    ' Replaced even when no filter was set, in which case the table is an
                    ' unchanged copy.
                    dsDataset.Tables.Remove("report_stopreason_list")
                    dsDataset.Tables.Add(dv_stop.ToTable)
                End If

                ' Filters that removed every row end here with the failure string and no PDF
                ' written.
                If dsDataset.Tables("report_stopreason_list").Rows.Count > 0 Then

                    Dim rpt_temp As New fensavo_report_stop_list_2
                    ' A stored layout is loaded before the labels are filled. A missing or DBNull
                    ' layout leaves the built-in one in place.
                    If Not intReport_layout = -1 Then
                        Dim dsDataset_layout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                        If ds_is_valid(dsDataset_layout) Then
                            ' DBNull becomes Nothing, so the If below skips loading and keeps the
                            ' built-in layout.
                            Dim bytes() As Byte = IIf(IsDBNull(dsDataset_layout.Tables(0).Rows(0).Item("report_layout")), Nothing, dsDataset_layout.Tables(0).Rows(0).Item("report_layout"))
                            If Not bytes Is Nothing Then
                                Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream(bytes)
                                stream.Position = 0
                                rpt_temp.LoadLayout(stream)
                            End If
                        End If
                    End If

                    rpt_temp.lblCompany.Text = StrCompany_name
                    ' Without a custom title, the default title goes in lblTitle and
                    ' lblTitle_extra is cleared. With one, the custom title takes lblTitle and the
                    ' default title moves to lblTitle_extra.
                    If strReport_title = "" Then
                        rpt_temp.lblTitle.Text = tlFensavo.Tl(559)
                        rpt_temp.lblTitle_extra.Text = ""
                    Else
                        rpt_temp.lblTitle.Text = strReport_title
                        rpt_temp.lblTitle_extra.Text = tlFensavo.Tl(559)

                    End If
                    rpt_temp.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    ' The header shows the descriptions read in load_report, while the parts and
                    ' work orders show their raw entered values.
                    rpt_temp.lblDate.Text = tlFensavo.Tl(41) & ": " & start_date.ToString & " - " & stop_date.ToString
                    rpt_temp.lblDepartment.Text = tlFensavo.Tl(2) & ": " & department_from_description & " - " & department_to_description
                    rpt_temp.lblZone.Text = tlFensavo.Tl(331) & ": " & zone_description_from & " - " & zone_description_to
                    rpt_temp.lblCategory.Text = tlFensavo.Tl(332) & ": " & category_description_from & " - " & category_description_to

                    rpt_temp.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & machine_from_description & " - " & machine_to_description
                    rpt_temp.lblShift.Text = tlFensavo.Tl(245) & ": " & shift_from_description & " - " & shift_to_description
                    rpt_temp.lblParts.Text = tlFensavo.Tl(604) & ": " & part_from & " - " & part_to
                    rpt_temp.lblWo.Text = tlFensavo.Tl(2832) & ": " & wo_from & " - " & wo_to
                    rpt_temp.lblExclude_stops.Text = tlFensavo.Tl(4234) & " " & exclude_stops & "s"

                    rpt_temp.lblEmployee.Text = tlFensavo.Tl(578)
                    rpt_temp.lblTool_id.Text = tlFensavo.Tl(777)
                    rpt_temp.lblFrom.Text = tlFensavo.Tl(77)
                    rpt_temp.lblTom.Text = tlFensavo.Tl(78)

                    rpt_temp.lblStopp_time.Text = tlFensavo.Tl(217)
                    rpt_temp.lblStop_description.Text = tlFensavo.Tl(92) & " " & tlFensavo.Tl(19)
                    rpt_temp.lblPart_no.Text = tlFensavo.Tl(393)
                    rpt_temp.lblMachine.Text = tlFensavo.Tl(939) & " / " & tlFensavo.Tl(1) & ": "
                    rpt_temp.lblSum.Text = tlFensavo.Tl(459) 'Summa

                    ' Groups by line and then machine, and sorts each group's rows by start time.
                    ' Both replace any grouping from the loaded layout.
                    rpt_temp.GroupHeaderBand2.GroupFields.Clear()
                    rpt_temp.GroupHeaderBand2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("line_no"))
                    rpt_temp.GroupHeaderBand2.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("machine_id"))
                    rpt_temp.Detail.SortFields.Clear()
                    rpt_temp.Detail.SortFields.Add(New DevExpress.XtraReports.UI.GroupField("start_date"))

                    ' Binds the table by name, so the replacements made above are the rows that
                    ' get rendered.
                    rpt_temp.DataSource = dsDataset.Tables("report_stopreason_list")

                    ' The report object is kept in rptReport. The PDF goes into msMemory_stream,
                    ' and Position is reset to 0 so the reader starts at the first byte.
                    rptReport = rpt_temp
                    rpt_temp.ExportToPdf(msMemory_stream)

                    msMemory_stream.Position = 0
                    result = "OK"

                Else
                    result = "failed to generate report"

                End If
            Else
                ' The message box appears only in interactive use. PDF exports just get the
                ' failure string back.
                If bolToPdf = False Then
                    MsgBox(tlFensavo.Tl(475), MsgBoxStyle.OkOnly, tlFensavo.Tl(34))
                End If
                Return "failed to generate report"
            End If
        Catch ex As Exception
            ' The error is logged and sent to Bugsnag, and the caller receives a translated error
            ' text instead of the failure string.
            logg("Errors occurred in clsReoport_stop_list - generate_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            result = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            LeaveBreadCrumbs("Errors occurred clsReoport_stop_list - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        Finally
            ' Runs on every path, so the raised timeout never stays on objws after this call.
            objws.Timeout = old_timeout
        End Try
        Return result


    End Function


End Class
