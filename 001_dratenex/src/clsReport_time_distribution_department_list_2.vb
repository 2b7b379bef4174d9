' Produces a stop-time report grouped by machine, department, zone, category, shift or tool, and
' within that by stop reason, then exports it to PDF. addReportSelectionControls declares the
' input controls, and their names are the keys that load_report later reads from dictXml. prepare
' runs the base preparation and then load_report. load_report fills the private fields and calls
' generate_report. generate_report queries the web service, can merge stop notes, filters machines
' and stop reasons in memory, sets grouping, sorting and header labels, and returns "ok" or a
' translated message.
Imports System.Web.Services.Protocols


''' <summary>
''' The private fields are the shared state between load_report, which fills them from the
''' selection, and generate_report, which reads them. load_report must therefore run first, and it
''' does so through prepare.
''' </summary>
Public Class clsReport_time_distribution_department_list_2
    Inherits clsReports

    ''' <summary>
    ''' Each range is a from/to pair of codes with a matching description. The codes go to the web
    ''' service call, and the descriptions only appear in the report header labels.
    ''' </summary>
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
    ''' <summary>
    ''' Both dates are built in load_report from concatenated strings that are implicitly converted
    ''' to Date. They are sent to the service as "yyyy-MM-dd HH:mm:ss" and shown in the header with
    ''' the default ToString.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date
    Private strShift_from As String
    Private strShift_description_from As String
    Private strShift_to As String
    Private strShift_description_to As String
    ''' <summary>
    ''' When true, generate_report fetches the total run time and makes the run time label, its text
    ''' and its line visible.
    ''' </summary>
    Private bolRun_time As Boolean
    Private strTool_id_from As String
    Private strTool_id_to As String
    Private strPart_no_from As String
    Private strPart_no_to As String
    Private strVariant As String
    ''' <summary>
    ''' Card numbers are trimmed on load. The "to" control starts at "999999" while the "from"
    ''' control starts empty.
    ''' </summary>
    Private strStart_card_no As String
    Private strEnd_card_no As String
    ''' <summary>
    ''' A selection holding "all" adds no stop reason filter, and neither does an empty list.
    ''' Otherwise only the listed reasons are kept.
    ''' </summary>
    Private lstStopreasons As New List(Of String)
    ''' <summary>
    ''' A selection holding "&lt;all&gt;" adds no machine filter, and neither does an empty list.
    ''' Otherwise only the listed machine ids are kept.
    ''' </summary>
    Private lstMachines As New List(Of String)
    ''' <summary>
    ''' -1 keeps the layout built into the report class. Any other value is a stored layout id
    ''' fetched from the service.
    ''' </summary>
    Private intReport_layout As Integer = -1
    ''' <summary>
    ''' The default matches the first option of CreateListOfSortOrder and the first Case in
    ''' generate_report's sort selection.
    ''' </summary>
    Private strSortOrder As String = "stop_reason"
    Private bolShowNote As Boolean = False
    ''' <summary>
    ''' Holds "", "yes" or "no", mapped in load_report from the production time combo value and
    ''' passed as the last service argument.
    ''' </summary>
    Private strProduction_time As String


    ''' <summary>
    ''' Passes every argument unchanged to clsReports and sets the inherited bolShowSettingsButton
    ''' flag.
    ''' </summary>
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' Each container name given here is the dictXml key that load_report reads, so renaming one
    ''' side without the other silently drops that setting. The two controls of a pair share row
    ''' intY, with X 0 for the first and X 1 for the second.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intY As Integer

        ' The value returned here is the row where the custom controls begin. Each later intY += 1
        ' starts a new row.
        intY = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        Dim clContainer_card_no_from As New clsDataObjectContainer("txtFrom_card_no", New Point(0, intY), clsDataObjectContainer.enmContainerType.CardNoPicker, clsData.enmDataType.None, tlFensavo.Tl(1015) & " " & LCase(tlFensavo.Tl(848)))
        lstSelection_components.Add(clContainer_card_no_from)
        Dim clContainer_card_no_to As New clsDataObjectContainer("txtTo_card_no", New Point(1, intY), clsDataObjectContainer.enmContainerType.CardNoPicker, clsData.enmDataType.None, tlFensavo.Tl(1072) & " " & LCase(tlFensavo.Tl(848)))
        ' Only the upper bound gets a start value, so an untouched card range runs from an empty
        ' string to "999999".
        clContainer_card_no_to.TextStartValue = "999999"
        lstSelection_components.Add(clContainer_card_no_to)


        intY += 1
        lstSelection_components.Add(New clsDataObjectContainer("txtTool_id_from", New Point(0, intY), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(777) & " " & tlFensavo.Tl(77)))
        Dim clContainer_tool_id_to As New clsDataObjectContainer("txtTool_id_to", New Point(1, intY), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(777) & " " & tlFensavo.Tl(78))
        ' The tool range likewise starts from empty to "zzz" when the user leaves it untouched.
        clContainer_tool_id_to.TextStartValue = "zzz"
        lstSelection_components.Add(clContainer_tool_id_to)

        intY += 1
        Dim clContainer_part_from As New clsDataObjectContainer("cmbPart_from", New Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3191))
        ' The none entry's value "-" is passed as is into strPart_no_from or strPart_no_to. It is
        ' not replaced by an empty string.
        clContainer_part_from.AddNone = True
        clContainer_part_from.NoneValue = "-"
        clContainer_part_from.NoneDescription = "-"
        lstSelection_components.Add(clContainer_part_from)
        Dim clContainer_part_to As New clsDataObjectContainer("cmbPart_to", New Point(1, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3192))
        clContainer_part_to.AddNone = True
        clContainer_part_to.NoneValue = "-"
        clContainer_part_to.NoneDescription = "-"
        lstSelection_components.Add(clContainer_part_to)

        intY += 1
        Dim clVariant As New clsDataObjectContainer("cmbVariant_ttv", New Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(765))
        ' This combo is named with the "_ttv" suffix, so load_report takes strVariant from the
        ' "cmbVariant_ttv" key unless a plain "cmbVariant" key is present.
        clVariant.listOfData = CreateVariantList()
        clVariant.OutputFormatString = "{t}"
        lstSelection_components.Add(clVariant)

        ' load_report reads this checkbox with Boolean.Parse.
        lstSelection_components.Add(New clsDataObjectContainer("cbxRun_time_choice", New Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(714) & " " & tlFensavo.Tl(659)))

        intY += 1

        Dim clMulti_machine As New clsDataObjectContainer("cmbMulti_select_machines", New Point(0, intY), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.Machine, tlFensavo.Tl(1977))
        clMulti_machine.AddAll = True
        ' "<all>" must stay identical to the literal tested in generate_report's machine filter,
        ' or selecting it would filter on a machine id "<all>".
        clMulti_machine.AllValue = "<all>"
        clMulti_machine.AllDescription = tlFensavo.Tl(570)
        lstSelection_components.Add(clMulti_machine)

        Dim clMulti_stop_Reason As New clsDataObjectContainer("cmbMulti_select_stopreason", New Point(1, intY), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.StopReason, tlFensavo.Tl(423))
        clMulti_stop_Reason.AddNone = True
        ' Choosing the none entry is a real filter: it keeps only rows whose stop_reason equals
        ' "-".
        clMulti_stop_Reason.NoneValue = "-"
        clMulti_stop_Reason.NoneDescription = "<" & tlFensavo.Tl(3479) & ">"
        clMulti_stop_Reason.AddAll = True
        ' "all" is the literal generate_report checks to skip the stop reason filter. It differs
        ' from the machine combo's "<all>".
        clMulti_stop_Reason.AllValue = "all"
        clMulti_stop_Reason.AllDescription = "<" & tlFensavo.Tl(570) & ">"
        lstSelection_components.Add(clMulti_stop_Reason)

        intY += 1
        Dim clCombo_box_sort_order As New clsDataObjectContainer("cmbSort", New Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(1783))
        ' The option values "stop_reason", "max_time" and "most_stops" are the exact strings
        ' matched by Select Case strSortOrder in generate_report.
        clCombo_box_sort_order.listOfData = CreateListOfSortOrder()
        clCombo_box_sort_order.OutputFormatString = "{t}"
        lstSelection_components.Add(clCombo_box_sort_order)

        lstSelection_components.Add(New clsDataObjectContainer("cbxShow_note", New Point(1, intY), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6240)))

        intY += 1
        ' The selected layout becomes intReport_layout. A missing or non-numeric value falls back
        ' to -1.
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intY), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))

        intY += 1
        Dim clProduction As New clsDataObjectContainer("cmbProduction_time_chooser", New Point(0, intY), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(1209))
        ' The option values are turned into strProduction_time by the Select Case in load_report.
        clProduction.listOfData = CreateProductionTimeList()
        lstSelection_components.Add(clProduction)

        intY += 1
    End Sub

    ''' <summary>
    ''' Values "2", "3" and "1" map in load_report to "yes", "no" and "" respectively. Listing "2"
    ''' first makes it the first choice, and it is also the fallback for unknown values.
    ''' </summary>
    Private Function CreateProductionTimeList() As List(Of TextToValue)
        Dim lstOpts As New List(Of TextToValue)
        lstOpts.Add(New TextToValue("2", tlFensavo.Tl(2996)))
        lstOpts.Add(New TextToValue("3", tlFensavo.Tl(2997)))
        lstOpts.Add(New TextToValue("1", tlFensavo.Tl(570)))
        Return lstOpts
    End Function
    ''' <summary>
    ''' Each value here must match a Case in generate_report. Any other string falls to Case Else,
    ''' which groups by stop reason alone without a sorting summary.
    ''' </summary>
    Private Function CreateListOfSortOrder() As List(Of TextToValue)
        Dim lstOpts As New List(Of TextToValue)
        lstOpts.Add(New TextToValue("stop_reason", tlFensavo.Tl(423)))
        lstOpts.Add(New TextToValue("max_time", tlFensavo.Tl(5998)))
        lstOpts.Add(New TextToValue("most_stops", tlFensavo.Tl(479)))
        Return lstOpts
    End Function



    ''' <summary>
    ''' The base prepare runs first so that dictXml and the inherited settings exist before
    ''' load_report reads them. The string returned is generate_report's result.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()


        Return load_report()
    End Function
    ''' <summary>
    ''' Reads every selection out of dictXml into the fields, then builds the report. Ranges come in
    ''' two encodings: a plain combo key holding both value and description, split with
    ''' get_value_in_string and get_value_in_string_end, or separate "_ttv" and "_ttv_description"
    ''' keys.
    ''' </summary>
    Private Function load_report() As String
        ' The plain key takes priority when present. Otherwise missing "_ttv" keys yield the
        ' default "".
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
        ' Three forms are accepted. Separate date and time tags are parsed and joined. A
        ' "dtpStart_date_time" tag is appended to the first 10 characters of the date tag, which
        ' is the "yyyy-MM-dd" part. A date alone gives midnight.
        If dictXml.ContainsKey("dtpStart_time") Then
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString
        ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
            dteStart_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
        Else
            dteStart_date = Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString
        End If
        If dictXml.ContainsKey("dtpStop_time") Then
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString
        ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
            dteStop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")
        Else
            ' Without a time, the stop moves to 23:59:59 so the whole stop day is included. The
            ' start date in the same case stays at midnight.
            dteStop_date = Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " 23:59:59"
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
        ' Boolean.Parse accepts "True" or "False" in any letter case.
        bolRun_time = Boolean.Parse(get_tag_from_dictionary("cbxRun_time_choice", ""))
        strTool_id_from = get_tag_from_dictionary("txtTool_id_from", "")
        strTool_id_to = get_tag_from_dictionary("txtTool_id_to", "")
        strPart_no_from = get_tag_from_dictionary("cmbPart_from", "")
        strPart_no_to = get_tag_from_dictionary("cmbPart_to", "")
        ' If neither variant key exists, strVariant keeps its current value. Nothing falls to Case
        ' Else in generate_report and groups by machine.
        If dictXml.ContainsKey("cmbVariant") Then
            strVariant = get_value_in_string(get_tag_from_dictionary("cmbVariant", ""))
        ElseIf dictXml.ContainsKey("cmbVariant_ttv") Then
            strVariant = get_tag_from_dictionary("cmbVariant_ttv", "")
        End If
        strStart_card_no = Trim(get_tag_from_dictionary("txtFrom_card_no", ""))
        strEnd_card_no = Trim(get_tag_from_dictionary("txtTo_card_no", ""))

        ' Consecutive or trailing separators produce empty pieces, and those are skipped. Any
        ' exception clears the list, which means no machine filter.
        Try
            lstMachines.Clear()
            For Each strItem In Split(get_tag_from_dictionary("cmbMulti_select_machines", ""), strString_separator)
                If strItem <> "" Then lstMachines.Add(strItem)
            Next
        Catch ex As Exception
            lstMachines.Clear()
        End Try

        ' Unlike the machine list, a failure here leaves the reasons already added in place.
        Try
            lstStopreasons.Clear()
            For Each strItem In Split(get_tag_from_dictionary("cmbMulti_select_stopreason", ""), strString_separator)
                If strItem <> "" Then lstStopreasons.Add(strItem)
            Next
        Catch ex As Exception
        End Try
        Try
            If dictXml.ContainsKey("ucReport_layout") Then
                ' The tag string is converted implicitly to Integer. A non-numeric value throws
                ' and falls back to -1, the built-in layout.
                intReport_layout = get_tag_from_dictionary("ucReport_layout", "")
            Else
                intReport_layout = -1
            End If
        Catch ex As Exception
            intReport_layout = -1
        End Try
        Try
            If dictXml.ContainsKey("cmbSort") Then
                strSortOrder = get_tag_from_dictionary("cmbSort", "")
            Else
                strSortOrder = "stop_reason"
            End If
        Catch ex As Exception
            strSortOrder = "stop_reason"
        End Try
        Try
            If dictXml.ContainsKey("cbxShow_note") Then
                ' The tag string is converted implicitly to Boolean. Text that cannot convert ends
                ' in the Catch and hides notes.
                bolShowNote = get_tag_from_dictionary("cbxShow_note", "")
            Else
                bolShowNote = False
            End If
        Catch ex As Exception
            bolShowNote = False
        End Try
        Try
            ' Only the part before the first ":" is used. For example "3:text" gives 3 and
            ' therefore "no". A missing tag makes CInt("") throw, which sets "yes", the same as an
            ' unknown number.
            Select Case CInt(get_tag_from_dictionary("cmbProduction_time_chooser", "").Split(":")(0))
                Case 1 ' total time
                    strProduction_time = ""
                Case 2 ' production time
                    strProduction_time = "yes"
                Case 3 ' run time
                    strProduction_time = "no"
                Case Else
                    strProduction_time = "yes"
            End Select
        Catch ex As Exception
            strProduction_time = "yes"
        End Try


        ' The inherited ReplaceTitlePlaceholders must run after strReport_title is set and before
        ' generate_report copies it to the title label.
        strReport_title = get_tag_from_dictionary("txtReport_title", "")
        ReplaceTitlePlaceholders()

        Return generate_report()
    End Function
    ''' <summary>
    ''' Returns "ok" after exporting the report into msMemory_stream and setting rptReport.
    ''' Otherwise it returns translated no-data or failure text. Any exception ends in the outer
    ''' Catch, which logs it and notifies Bugsnag.
    ''' </summary>
    Private Function generate_report() As String
        generate_report = "failed"
        Dim strExtra_data_column As String = ""
        Dim strExtra_header_column As String = ""
        Dim strExtra_width_column As String = ""

        Try
            ' The client timeout is raised only for the long report query. The Finally restores
            ' the previous value even when the call throws.
            Dim intOriginal_timeout = objws.Timeout
            objws.Timeout = 600000

            Dim ds As DataSet = Nothing
            Try
                ds = objws.fensavo_report_time_per_stopreason_list_24_7_0(StrCompany_id, StrCompany_key, strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"), strTool_id_from, strTool_id_to, strPart_no_from, strPart_no_to, strStart_card_no, strEnd_card_no, strProduction_time)
            Finally
                objws.Timeout = intOriginal_timeout
            End Try
            Dim dblTotal_run_time As Double
            ' The total is divided by 3600 and rounded to two decimals, so 5400 becomes 1.5. When
            ' the option is off it stays 0 and its labels are hidden.
            If bolRun_time Then
                dblTotal_run_time = get_run_time_all_choices(strDepartment_from, strDepartment_to, strCategory_from, strCategory_to, strZone_from, strZone_to, strMachine_from, strMachine_to, strShift_from, strShift_to, dteStart_date, dteStop_date)
                dblTotal_run_time = Math.Round(dblTotal_run_time / 3600, 2)
            End If
            If ds_is_valid(ds) Then
                ' The inherited time conversion runs on the raw service data before any column is
                ' added or any row is filtered.
                convertFromLocalToDBTime(ds)
                ' Adding a column with a DefaultValue fills every existing row with that value, so
                ' each row carries the show-notes choice. Filtered tables created later by ToTable
                ' copy the column.
                Dim dcShow_note As New DataColumn("show_note", GetType(Boolean))
                dcShow_note.DefaultValue = bolShowNote
                ds.Tables(0).Columns.Add(dcShow_note)
                If bolShowNote Then
                    Try
                        ' First pass: concatenate each distinct trimmed note per machine and stop
                        ' reason, each followed by "; ". The parallel dictionary of lists holds
                        ' the notes already added to each pair so that duplicates are skipped.
                        Dim dictNotes_per_reason_per_machine As New Dictionary(Of String, Dictionary(Of String, String)) 'dictionary containing notes per reason per machine
                        Dim dictList_of_notes_to_ensure_no_duplicates As New Dictionary(Of String, Dictionary(Of String, List(Of String)))

                        For Each stop_row As DataRow In ds.Tables(0).Rows
                            ' Rows whose trimmed note is exactly "@!" add nothing to the merge.
                            If LTrim(RTrim(stop_row("note"))) <> "@!" Then
                                ' Three cases follow: the machine and reason pair already exists
                                ' and only a new note is appended; the machine exists but the
                                ' reason is new; or both are new. Both dictionaries are always
                                ' created together, so indexing the list dictionary below cannot
                                ' miss.
                                If dictNotes_per_reason_per_machine.ContainsKey(stop_row("machine_id")) Then
                                    If dictNotes_per_reason_per_machine(stop_row("machine_id")).ContainsKey(stop_row("stop_reason")) Then
                                        If Not dictList_of_notes_to_ensure_no_duplicates(stop_row("machine_id"))(stop_row("stop_reason")).Contains(LTrim(RTrim(stop_row("note")))) Then
                                            dictNotes_per_reason_per_machine(stop_row("machine_id"))(stop_row("stop_reason")) += LTrim(RTrim(stop_row("note"))) & "; "
                                            dictList_of_notes_to_ensure_no_duplicates(stop_row("machine_id"))(stop_row("stop_reason")).Add(LTrim(RTrim(stop_row("note"))))
                                        End If
                                    Else
                                        dictNotes_per_reason_per_machine(stop_row("machine_id")).Add(stop_row("stop_reason"), LTrim(RTrim(stop_row("note"))) & "; ")
                                        dictList_of_notes_to_ensure_no_duplicates(stop_row("machine_id")).Add(stop_row("stop_reason"), New List(Of String))
                                        dictList_of_notes_to_ensure_no_duplicates(stop_row("machine_id"))(stop_row("stop_reason")).Add(LTrim(RTrim(stop_row("note"))))
                                    End If

                                Else
                                    dictNotes_per_reason_per_machine.Add(stop_row("machine_id"), New Dictionary(Of String, String))
                                    dictNotes_per_reason_per_machine(stop_row("machine_id")).Add(stop_row("stop_reason"), LTrim(RTrim(stop_row("note"))) & "; ")
                                    dictList_of_notes_to_ensure_no_duplicates.Add(stop_row("machine_id"), New Dictionary(Of String, List(Of String)))
                                    dictList_of_notes_to_ensure_no_duplicates(stop_row("machine_id")).Add(stop_row("stop_reason"), New List(Of String))
                                    dictList_of_notes_to_ensure_no_duplicates(stop_row("machine_id"))(stop_row("stop_reason")).Add(LTrim(RTrim(stop_row("note"))))
                                End If
                            End If

                        Next
                        ' Second pass: every row's note is replaced by the merged text of its
                        ' pair. For machine M1 and reason R with notes "a", "a" and "b", every
                        ' M1/R row gets "a; b; ". Pairs that only had "@!" notes get "".
                        For Each stop_row As DataRow In ds.Tables(0).Rows
                            If dictNotes_per_reason_per_machine.ContainsKey(stop_row("machine_id")) Then
                                If dictNotes_per_reason_per_machine(stop_row("machine_id")).ContainsKey(stop_row("stop_reason")) Then
                                    stop_row("note") = dictNotes_per_reason_per_machine(stop_row("machine_id"))(stop_row("stop_reason"))
                                Else
                                    stop_row("note") = ""
                                End If
                            Else
                                stop_row("note") = ""
                            End If
                        Next
                    Catch ex As Exception
                        ' A failure while merging is logged and reported, but the report still
                        ' builds, possibly with only some notes rewritten.
                        logg("Exception occured in clsReport_time_distribution_department_list2 - generate report, failed stop notes message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        LeaveBreadCrumbs("Errors occurred clsReport_time_distribution_department_list2 - generate", Bugsnag.BreadcrumbType.Log, Nothing)
                        bugsnagClient.Notify(ex)
                    End Try
                End If

                Try
                    ' Builds an OR filter such as "(machine_id = 'A' or machine_id = 'B' )".
                    ' Doubling single quotes turns an id A'1 into the literal 'A''1' inside the
                    ' filter.
                    If lstMachines IsNot Nothing AndAlso lstMachines.Count > 0 Then
                        Dim strfilter = ""
                        If Not lstMachines.Contains("<all>") Then
                            strfilter &= "("
                            For Each strMachine In lstMachines
                                strfilter &= "machine_id = '" & Replace(strMachine, "'", "''") & "' or "
                            Next
                            ' Removing the last 3 characters strips the trailing "or " and leaves
                            ' a space before the closing parenthesis.
                            If strfilter.Length > 0 Then strfilter = strfilter.Remove(strfilter.Length - 3)
                            strfilter &= ")"
                        End If
                        If strfilter <> "" Then
                            ' The filtered view is copied with ToTable, which keeps the source
                            ' table's name. That lets the stop reason filter and the row count
                            ' check below find "report_time_per_stopreason" again after the
                            ' original table is removed.
                            Dim dvHandle_filter As New DataView
                            dvHandle_filter.Table = ds.Tables("report_time_per_stopreason")
                            dvHandle_filter.RowFilter = strfilter
                            ds.Tables.Remove("report_time_per_stopreason")
                            ds.Tables.Add(dvHandle_filter.ToTable)
                        End If

                    End If
                Catch ex As Exception
                    'can be that the field is empty, so we do not need to handle exception
                End Try
                ' Same pattern on stop_reason, applied to the machine-filtered table. An empty
                ' list or one holding "all" leaves strfilter empty, so no table is replaced.
                Try
                    If lstStopreasons IsNot Nothing Then
                        Dim strfilter = ""
                        If lstStopreasons.Count > 0 AndAlso Not lstStopreasons.Contains("all") Then
                            strfilter &= "("
                            For Each stop_reason In lstStopreasons
                                strfilter &= "stop_reason = '" & Replace(stop_reason, "'", "''") & "' or "
                            Next
                            If strfilter.Length > 0 Then strfilter = strfilter.Remove(strfilter.Length - 3)
                            strfilter &= ")"
                        End If
                        If strfilter <> "" Then
                            Dim dvHandle_filter As New DataView
                            dvHandle_filter.Table = ds.Tables("report_time_per_stopreason")
                            dvHandle_filter.RowFilter = strfilter
                            ds.Tables.Remove("report_time_per_stopreason")
                            ds.Tables.Add(dvHandle_filter.ToTable)
                        End If

                    End If
                Catch ex As Exception
                    'can be that the field is empty, so we do not need to handle exception
                End Try
                ' Rows may have existed before filtering. If the machine and stop reason filters
                ' removed them all, the no-data message is returned and no report is built.
                If ds.Tables("report_time_per_stopreason").Rows.Count > 0 Then

                    Dim rpt As New fensavo_report_time_per_stopreason_2

                    'apply new layout
                    If intReport_layout <> -1 Then
                        Dim ds_layout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                        If ds_is_valid(ds_layout) Then
                            ' A DBNull layout column becomes Nothing and the built-in layout is
                            ' kept.
                            Dim abytes_xml As Byte() = IIf(IsDBNull(ds_layout.Tables(0).Rows(0)("report_layout")), Nothing, ds_layout.Tables(0).Rows(0)("report_layout"))
                            If abytes_xml IsNot Nothing Then
                                Dim msLayout As New System.IO.MemoryStream(abytes_xml)
                                msLayout.Position = 0

                                rpt.LoadLayout(msLayout)
                            End If

                        End If
                    End If
                    rpt.ghNote.Visible = bolShowNote
                    Dim dblTotal_sum_group As Double()
                    Dim intLines As Integer = 0
                    Dim strFieldname_for_id As String = ""
                    Dim strFieldname_for_id_extra As String = ""
                    Dim strStandard As String
                    ' The variant picks the grouping column and the group caption. "1" and "2"
                    ' behave the same, and Case Else also groups by machine but uses a different
                    ' caption. The key column is the field name plus the extra part, for example
                    ' "machine_id", "department" or "tool_id".
                    Select Case strVariant
                        Case "1"
                            strFieldname_for_id = "machine"
                            strFieldname_for_id_extra = "_id"
                            strStandard = tlFensavo.Tl(1)
                        Case "2"
                            strFieldname_for_id = "machine"
                            strFieldname_for_id_extra = "_id"
                            strStandard = tlFensavo.Tl(1)
                        Case "3"
                            strFieldname_for_id = "department"
                            strStandard = tlFensavo.Tl(2)
                        Case "4"
                            strFieldname_for_id = "zone"
                            strStandard = tlFensavo.Tl(331)
                        Case "5"
                            strFieldname_for_id = "category"
                            strStandard = tlFensavo.Tl(332)
                        Case "6"
                            strFieldname_for_id = "shift"
                            strStandard = tlFensavo.Tl(245)
                        Case "7"
                            strFieldname_for_id = "tool"
                            strFieldname_for_id_extra = "_id"
                            strStandard = tlFensavo.Tl(704)
                        Case Else
                            strFieldname_for_id = "machine"
                            strFieldname_for_id_extra = "_id"
                            strStandard = tlFensavo.Tl(579)
                    End Select
                    ds.Tables(0).DefaultView.Sort = strFieldname_for_id & strFieldname_for_id_extra & " ASC"

                    intLines = 0
                    ReDim dblTotal_sum_group(0)
                    ' Sums stop_time per group key across all rows. Rows for machine A with 10 and
                    ' 5 and for machine B with 3 give {A: 15, B: 3}, which is handed to the report
                    ' as dPart_sym.
                    Dim dictPart_sym As New Dictionary(Of String, Double)

                    For Each row As DataRow In ds.Tables(0).Rows
                        If Not dictPart_sym.ContainsKey(row(strFieldname_for_id & strFieldname_for_id_extra)) Then
                            dictPart_sym.Add(row(strFieldname_for_id & strFieldname_for_id_extra), 0)
                        End If
                        dictPart_sym(row(strFieldname_for_id & strFieldname_for_id_extra)) += Convert.ToDouble(row("stop_time"))
                    Next
                    For Each kvp As KeyValuePair(Of String, Double) In dictPart_sym
                        ReDim Preserve dblTotal_sum_group(intLines)
                        dblTotal_sum_group(intLines) = kvp.Value
                        intLines += 1
                    Next
                    rpt.dPart_sym = dictPart_sym
                    rpt.strSort_order = strFieldname_for_id & strFieldname_for_id_extra

                    ' The outer group is the chosen key in ascending order, replacing any group
                    ' field the layout defined.
                    rpt.ghSort.GroupFields.Clear()
                    rpt.ghSort.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField(strFieldname_for_id & strFieldname_for_id_extra, DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                    ' Every option groups by stop_reason. "max_time" orders reason groups by
                    ' descending total stop_time, and "most_stops" by descending total
                    ' nr_of_stops. The other options keep reasons in alphabetical order.
                    Select Case strSortOrder
                        Case "stop_reason"
                            rpt.ghSort_stop_reason.GroupFields.Clear()
                            rpt.ghSort_stop_reason.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                        Case "max_time"
                            rpt.ghSort_stop_reason.GroupFields.Clear()
                            rpt.ghSort_stop_reason.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                            rpt.ghSort_stop_reason.SortingSummary.Enabled = True
                            rpt.ghSort_stop_reason.SortingSummary.FieldName = "stop_time"
                            rpt.ghSort_stop_reason.SortingSummary.Function = DevExpress.XtraReports.UI.SortingSummaryFunction.Sum
                            rpt.ghSort_stop_reason.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Descending
                        Case "most_stops"
                            rpt.ghSort_stop_reason.GroupFields.Clear()
                            rpt.ghSort_stop_reason.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                            rpt.ghSort_stop_reason.SortingSummary.Enabled = True
                            rpt.ghSort_stop_reason.SortingSummary.FieldName = "nr_of_stops"
                            rpt.ghSort_stop_reason.SortingSummary.Function = DevExpress.XtraReports.UI.SortingSummaryFunction.Sum
                            rpt.ghSort_stop_reason.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Descending
                        Case Else
                            rpt.ghSort_stop_reason.GroupFields.Clear()
                            rpt.ghSort_stop_reason.GroupFields.Add(New DevExpress.XtraReports.UI.GroupField("stop_reason", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending))
                    End Select
                    ' The group captions bind to the key column and to the field name plus
                    ' "_description". For tools these are "tool_id" and "tool_description".
                    rpt.lblSort.DataBindings.Clear()
                    rpt.lblSort.DataBindings.Add("Text", rpt.DataSource, strFieldname_for_id & strFieldname_for_id_extra)
                    rpt.lblSort_description.DataBindings.Clear()
                    rpt.lblSort_description.DataBindings.Add("Text", rpt.DataSource, strFieldname_for_id & "_description")

                    ' The DataSet is attached only after grouping and bindings are configured, and
                    ' before the labels are filled.
                    rpt.DataSource = ds

                    rpt.lblRun_time.Visible = bolRun_time
                    rpt.lblRun_time_text.Visible = bolRun_time
                    rpt.lineRun_time.Visible = bolRun_time

                    rpt.lblCompany.Text = StrCompany_name
                    ' With no custom title, the default text goes in the main title label and the
                    ' extra label is cleared. With a custom title, the default text moves to the
                    ' extra label.
                    If strReport_title = "" Then
                        rpt.lblTitle.Text = tlFensavo.Tl(456) 'Report
                        rpt.lblTitle_extra.Text = ""
                    Else
                        rpt.lblTitle.Text = strReport_title
                        rpt.lblTitle_extra.Text = tlFensavo.Tl(456) 'Report
                    End If
                    rpt.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")

                    ' Department, zone, category, machine and shift show the stored descriptions,
                    ' not the codes. Tool and part show the raw range values.
                    rpt.lblDate.Text = tlFensavo.Tl(41) & ": " & dteStart_date.ToString & " - " & dteStop_date.ToString
                    rpt.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to
                    rpt.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to
                    rpt.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to
                    rpt.lblMachine.Text = tlFensavo.Tl(1) & ": " & strMachine_description_from & " - " & strMachine_description_to
                    rpt.lblShift.Text = tlFensavo.Tl(245) & " >= " & strShift_description_from & " " & tlFensavo.Tl(969) & " " & tlFensavo.Tl(245) & " <= " & strShift_description_to
                    rpt.lblTool_id.Text = tlFensavo.Tl(496) & ": " & strTool_id_from & " - " & strTool_id_to
                    rpt.lblPart.Text = tlFensavo.Tl(393) & ": " & strPart_no_from & " - " & strPart_no_to
                    rpt.lblStop_reason.Text = tlFensavo.Tl(423)
                    rpt.lblStop_time.Text = tlFensavo.Tl(58)
                    rpt.lblStandard.Text = strStandard
                    rpt.lblRun_time_text.Text = tlFensavo.Tl(57)
                    ' The Double is converted implicitly to text, for example "1.5". When the
                    ' option is off the value is 0, but the label is hidden.
                    rpt.lblRun_time.Text = dblTotal_run_time
                    rpt.lblCount.Text = tlFensavo.Tl(574)

                    rpt.lblSum_group.Text = tlFensavo.Tl(459)
                    rpt.lblSum_total.Text = tlFensavo.Tl(459)
                    rptReport = rpt

                    ' The PDF goes into the inherited msMemory_stream, which is rewound so readers
                    ' start at byte 0. RawDataMode is set after the PDF export, so it only affects
                    ' later Excel exports of rptReport.
                    rpt.ExportToPdf(msMemory_stream)
                    rpt.ExportOptions.Xls.RawDataMode = True
                    msMemory_stream.Position = 0
                    rptReport = rpt

                    generate_report = "ok"
                Else
                    generate_report = tlFensavo.Tl(1662) 'No data found for this time period
                End If

            Else
                generate_report = tlFensavo.Tl(1662) 'No data found for this time period
            End If
        Catch ex As Exception
            logg("Errors occurred in clsReport_time_distribution_department_list2, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            generate_report = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) 'failed to create report, try again later
            LeaveBreadCrumbs("Errors occurred clsReport_time_distribution_department_list2 - generate", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Function

    ''' <summary>
    ''' Offers variants "2" through "7", each text starting with its own number. "1" is never
    ''' offered, though generate_report still handles it.
    ''' </summary>
    Private Function CreateVariantList() As List(Of TextToValue)
        Dim lstOpts As New List(Of TextToValue)
        lstOpts.Add(New TextToValue("2", "2 : " & tlFensavo.Tl(1)))
        lstOpts.Add(New TextToValue("3", "3 : " & tlFensavo.Tl(2)))
        lstOpts.Add(New TextToValue("4", "4 : " & tlFensavo.Tl(331)))
        lstOpts.Add(New TextToValue("5", "5 : " & tlFensavo.Tl(332)))
        lstOpts.Add(New TextToValue("6", "6 : " & tlFensavo.Tl(245)))
        lstOpts.Add(New TextToValue("7", "7 : " & tlFensavo.Tl(704)))
        Return lstOpts
    End Function

End Class
