''' <summary>
''' Builds a grouped T-A-K report from web-service data and exports it to PDF. The selection
''' controls built in addReportSelectionControls supply the keys that prepare reads from dictXml
''' into the private fields, and prepare then calls generate_report. generate_report asks the
''' service to insert report rows for the chosen ranges and then reads them back. It totals hours
''' per group_id and, when a deviation type is chosen, keeps only the groups whose T, A, K or TAK
''' percentage lies within the bounds. It then configures fensavo_report_data_machine_hour_3 and
''' exports it to msMemory_stream; the list builders at the end supply the combo codes that prepare
''' and generate_report test.
''' </summary>
Public Class clsReport_OEE_material
    Inherits clsReports
    ''' <summary>
    ''' Stays -1 when cmbGrouping_term is absent; generate_report then matches none of its 1 to 13
    ''' cases, groups on machine_id and labels the grouping with the same text as case 1.
    ''' </summary>
    Private grouping_term As Integer = -1

    ''' <summary>
    ''' Only "T", "A", "K" or "TAK" switch on the deviation filter; the empty default, "-" or any
    ''' other text keeps every group in the report.
    ''' </summary>
    Private strDeviation_type As String = ""
    ''' <summary>
    ''' Inclusive lower and upper percentage bounds for the deviation filter; each stays -1 unless
    ''' its text box holds numeric text while one of the four filter types is selected.
    ''' </summary>
    Private dblMin_deviation As Double = -1
    Private dblMax_deviation As Double = -1
    ''' <summary>
    ''' Availability range passed to the insert call. prepare falls back to 0 and 6 when the keys
    ''' are missing or do not convert, and the string fields hold the descriptions shown in the
    ''' header label.
    ''' </summary>
    Private intFrom_availability_level As Integer = -1
    Private intTo_availability_level As Integer = -1
    Private strFrom_availability_level As String = ""
    Private strTo_availability_level As String = ""

    ''' <summary>
    ''' Part range passed to the insert call; each stays empty when its key is missing.
    ''' </summary>
    Private strPart_from As String = ""
    Private strPart_to As String = ""
    ''' <summary>
    ''' Copied to show_extra_information on the report object; false when the key is missing or does
    ''' not convert.
    ''' </summary>
    Private bolShow_extra_information As Boolean
    ''' <summary>
    ''' Both dates are set in prepare, and generate_report may pull the stop date back to Now before
    ''' computing the report length in seconds.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date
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
    Private strShift_from As String
    Private strShift_description_from As String
    Private strShift_to As String
    Private strShift_description_to As String
    ''' <summary>
    ''' Declared without a value, so both stay Nothing unless prepare finds a complete from/to key
    ''' pair of one kind.
    ''' </summary>
    Private strTool_id_from As String
    Private strTool_id_to As String
    ''' <summary>
    ''' Controls the visibility of the report's group header and shift footer together.
    ''' </summary>
    Private bolDrill_down_shift As Boolean
    Private bolOEE_24_7 As Boolean
    ''' <summary>
    ''' Always ends as machine_id or machine_description after prepare, whichever sort key branch
    ''' runs.
    ''' </summary>
    Private strSort_order As String = "" 'Sort on machine_id or machine_description

    ''' <summary>
    ''' Machine ids from the multi-select box, with empty entries dropped; an empty list or one
    ''' containing "&lt;all&gt;" adds no machine clause to the data read.
    ''' </summary>
    Private lstMachines As New List(Of String)
    ''' <summary>
    ''' Passed to the data read call; 0 when the key is missing or the text is not a number.
    ''' </summary>
    Private dblMin_order_time As Double
    ''' <summary>
    ''' -1 means no stored layout is loaded; any other value is sent to the service as the layout to
    ''' load.
    ''' </summary>
    Private intReport_layout As Integer
    ''' <summary>
    ''' When true, generate_report writes a correction value for groups whose earned plus scrap
    ''' hours exceed their real run time, and shows the real P and OEE labels.
    ''' </summary>
    Private bolA_max_100 As Boolean = False
    ''' <summary>
    ''' Set only by the _ttv sort codes 3 to 10; empty means the report keeps its default group
    ''' sorting and follows strSort_order alone.
    ''' </summary>
    Private strSortOnOEE As String = ""
    Private strAscDesc As String = ""
    ''' <summary>
    ''' Comma-joined availability values from the multi-select box, or empty when "&lt;all&gt;" is
    ''' among them; passed as the last argument of the insert call.
    ''' </summary>
    Private strMultiAvailability As String
    ''' <summary>
    ''' Summation key from the combo; only "category", "department" or "zone" change the report, and
    ''' only when grouping on machine id.
    ''' </summary>
    Private strSummation_term As String = ""
    ''' <summary>
    ''' When true, rows whose machine is not a mother machine are dropped before any totals are
    ''' taken.
    ''' </summary>
    Private bolHandle_lines As Boolean = False

    ''' <summary>
    ''' Passes every argument to the base class unchanged and turns on the settings button for this
    ''' report.
    ''' </summary>
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    ''' <summary>
    ''' Copies every selection out of dictXml into the fields, builds the title and runs
    ''' generate_report. Any exception in the parsing or report run is logged and sent to Bugsnag,
    ''' and the method returns "Failed to generate report". Otherwise it returns generate_report's
    ''' Boolean as text, "True" or "False".
    ''' </summary>
    Public Overrides Function prepare() As String
        Dim strMessage As String = "Failed to generate report"

        Try
            ' Runs before any dictXml lookup below.
            MyBase.prepare()

            ' Parse out the start_date and stop_date from xml and put in member variables
            dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " 00:00:00")
            dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " 23:59:59")

            ' We changed the method when we introduce data elements for the selections. It means that we now will have
            ' __ttv and __ttv_description ending on data element selections.
            ' If we have an ending like this it will indicate that we are getting data from new the table based "dxData",
            ' if not we need to get data based on old stuff.
            If dictXml.ContainsKey("cmbDepartment") Then
                ' This branch and its five siblings below follow the same rule: a plain key yields
                ' both the code and the description from one tag through get_value_in_string and
                ' get_value_in_string_end, while the _ttv keys hold them separately.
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

            ' Every branch here and below overwrites the midnight and 23:59:59 values set at the
            ' top. A stop date with no time key becomes 23:59:59 at the end of the stop day.
            If dictXml.ContainsKey("dtpStart_time") Then
                ' Takes the date part of dtpStart_date and the time part of dtpStart_time and
                ' joins them, so a date picker carrying a time of day never leaks its own time
                ' into the start.
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStart_time", "")).ToLongTimeString)
            ElseIf dictXml.ContainsKey("dtpStart_date_time") Then
                ' The time text is appended as stored, so it must be in a form CDate accepts after
                ' the first ten characters of the date.
                dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", ""))
            Else
                ' Without any time key the start is midnight of the start day.
                dteStart_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStart_date", "")).ToShortDateString)
            End If

            If dictXml.ContainsKey("dtpStop_time") Then
                ' Same joining as for the start: date part from dtpStop_date, time part from
                ' dtpStop_time.
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString & " " & Date.Parse(get_tag_from_dictionary("dtpStop_time", "")).ToLongTimeString)
            ElseIf dictXml.ContainsKey("dtpStop_date_time") Then
                dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", ""))
            Else
                ' Example: a stop date of day D gives D 00:00:00, plus one day is D+1 00:00:00,
                ' minus one second is D 23:59:59.
                dteStop_date = CDate(Date.Parse(get_tag_from_dictionary("dtpStop_date", "")).ToShortDateString).AddDays(1).AddSeconds(-1)
            End If

            ' Check if we have to use the old way to retrive the shift data
            If dictXml.ContainsKey("cmbShift_from") Then
                ' Shift codes feed both the insert and the read calls, and appear in the shift
                ' header label.
                strShift_from = get_value_in_string(get_tag_from_dictionary("cmbShift_from", ""))
                strShift_description_from = get_value_in_string_end(get_tag_from_dictionary("cmbShift_from", ""))
            Else 'Get data from table based dxData
                strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
                strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            End If

            ' Check if we have to use the old way to retrive the shift data
            If dictXml.ContainsKey("cmbShift_to") Then
                strShift_to = get_value_in_string(get_tag_from_dictionary("cmbShift_to", ""))
                strShift_description_to = get_value_in_string_end(get_tag_from_dictionary("cmbShift_to", ""))
            Else 'Get data from table based dxData
                strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
                strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")
            End If

            ' Check if we have to use the old way to retrive the tool_id data
            If dictXml.ContainsKey("cmbTool_id_from") And dictXml.ContainsKey("cmbTool_id_to") Then
                strTool_id_from = get_value_in_string(get_tag_from_dictionary("cmbTool_id_from", ""))
                strTool_id_to = get_value_in_string(get_tag_from_dictionary("cmbTool_id_to", ""))
            ElseIf dictXml.ContainsKey("cmbTool_id_from_ttv") And dictXml.ContainsKey("cmbTool_id_to_ttv") Then
                strTool_id_from = get_tag_from_dictionary("cmbTool_id_from_ttv", "")
                strTool_id_to = get_tag_from_dictionary("cmbTool_id_to_ttv", "")
            End If

            ' Read straight from dictXml and converted with CInt, so text that is not a whole
            ' number throws into the outer catch and the whole report fails.
            If dictXml.ContainsKey("cmbGrouping_term") Then grouping_term = CInt(dictXml("cmbGrouping_term"))

            ' Get Sort order
            If dictXml.ContainsKey("cmbSort_order") Then
                ' The older key knows only codes 1 and 2, so it never enables sorting on T, A, K
                ' or OEE.
                Select Case get_value_in_string(get_tag_from_dictionary("cmbSort_order", ""))
                    Case "1"
                        strSort_order = "machine_id"
                    Case "2"
                        strSort_order = "machine_description"
                    Case Else
                        strSort_order = "machine_id"
                End Select
            ElseIf dictXml.ContainsKey("cmbSort_order_ttv") Then ' With ttv it is the index number of the selection that is stored
                ' Codes 1 and 2 sort on machine id or description; 3 to 6 sort ascending and 7 to
                ' 10 descending on A, P, Q or OEE, each keeping machine_id as the base order.
                Select Case get_tag_from_dictionary("cmbSort_order_ttv", "")
                    Case "1"
                        strSortOnOEE = ""
                        strAscDesc = ""
                        strSort_order = "machine_id"
                    Case "2"
                        strSortOnOEE = ""
                        strAscDesc = ""
                        strSort_order = "machine_description"
                    Case "3"
                        strSortOnOEE = "A"
                        strAscDesc = "asc"
                        strSort_order = "machine_id"
                    Case "4"
                        strSortOnOEE = "P"
                        strAscDesc = "asc"
                        strSort_order = "machine_id"
                    Case "5"
                        strSortOnOEE = "Q"
                        strAscDesc = "asc"
                        strSort_order = "machine_id"
                    Case "6"
                        strSortOnOEE = "OEE"
                        strAscDesc = "asc"
                        strSort_order = "machine_id"
                    Case "7"
                        strSortOnOEE = "A"
                        strAscDesc = "desc"
                        strSort_order = "machine_id"
                    Case "8"
                        strSortOnOEE = "P"
                        strAscDesc = "desc"
                        strSort_order = "machine_id"
                    Case "9"
                        strSortOnOEE = "Q"
                        strAscDesc = "desc"
                        strSort_order = "machine_id"
                    Case "10"
                        strSortOnOEE = "OEE"
                        strAscDesc = "desc"
                        strSort_order = "machine_id"
                    Case Else
                        ' An unknown code clears the OEE sort but leaves strAscDesc as it was; it
                        ' is ignored because strSortOnOEE is empty.
                        strSortOnOEE = ""
                        strSort_order = "machine_id"
                End Select
            Else
                strSort_order = "machine_id"
            End If

            ' Get deviation type. Note that we are overwriting the variable.
            If dictXml.ContainsKey("cbxDeviation_type_tak") Then
                ' The combo value is used as is, so the comparisons below are case-sensitive.
                strDeviation_type = dictXml("cbxDeviation_type_tak")
            End If
            ' Bounds are read only for the four filter types; non-numeric text leaves the bound at
            ' -1.
            If strDeviation_type = "T" Or strDeviation_type = "A" Or strDeviation_type = "K" Or strDeviation_type = "TAK" Then
                If dictXml.ContainsKey("txtAllowed_negative_deviation") Then
                    Dim strAllowed_negative_deviation As String = get_tag_from_dictionary("txtAllowed_negative_deviation", "")
                    If IsNumeric(strAllowed_negative_deviation) Then
                        dblMin_deviation = StringToDouble(strAllowed_negative_deviation)
                    End If
                End If
                If dictXml.ContainsKey("txtAllowed_positive_deviation") Then
                    Dim strAllowed_positive_deviation As String = get_tag_from_dictionary("txtAllowed_positive_deviation", "")
                    If IsNumeric(strAllowed_positive_deviation) Then
                        dblMax_deviation = StringToDouble(strAllowed_positive_deviation)
                    End If
                End If
            End If

            Try
                If dictXml.ContainsKey("cmbFrom_availability_level") Then
                    ' Any failure in the conversion lands in the catch, which resets both the
                    ' level and its description.
                    intFrom_availability_level = CInt(get_value_in_string(get_tag_from_dictionary("cmbFrom_availability_level", "")))
                    strFrom_availability_level = get_value_in_string_end(get_tag_from_dictionary("cmbFrom_availability_level", ""))
                ElseIf dictXml.ContainsKey("cmbFrom_availability_level_ttv") Then 'E-touchen
                    ' The _ttv key holds the numeric level directly and its description under a
                    ' separate key.
                    intFrom_availability_level = CInt(get_tag_from_dictionary("cmbFrom_availability_level_ttv", ""))
                    strFrom_availability_level = get_tag_from_dictionary("cmbFrom_availability_level_ttv_description", "")
                Else
                    ' No key at all means the range starts at level 0.
                    intFrom_availability_level = 0
                    strFrom_availability_level = ""
                End If
            Catch ex As Exception
                intFrom_availability_level = 0
                strFrom_availability_level = ""
            End Try

            Try
                If dictXml.ContainsKey("cmbTo_availability_level") Then
                    intTo_availability_level = CInt(get_value_in_string(get_tag_from_dictionary("cmbTo_availability_level", "")))
                    strTo_availability_level = get_value_in_string_end(get_tag_from_dictionary("cmbTo_availability_level", ""))
                ElseIf dictXml.ContainsKey("cmbTo_availability_level_ttv") Then
                    intTo_availability_level = CInt(get_tag_from_dictionary("cmbTo_availability_level_ttv", ""))
                    strTo_availability_level = get_tag_from_dictionary("cmbTo_availability_level_ttv_description", "")
                Else
                    ' No key at all means the range ends at level 6.
                    intTo_availability_level = 6
                    strTo_availability_level = ""
                End If
            Catch ex As Exception
                intTo_availability_level = 6
                strTo_availability_level = ""
            End Try

            Try
                If dictXml.ContainsKey("cmbPart_from") Then
                    ' The part code is taken as stored; the "-" none value set in the selection
                    ' grid is passed through unchanged.
                    strPart_from = get_tag_from_dictionary("cmbPart_from", "")
                End If
            Catch ex As Exception
                strPart_from = ""
            End Try

            Try
                If dictXml.ContainsKey("cmbPart_to") Then
                    strPart_to = get_tag_from_dictionary("cmbPart_to", "")
                End If
            Catch ex As Exception
                strPart_to = ""
            End Try

            Try
                If dictXml.ContainsKey("ceShow_extended_report_data") Then
                    ' Text that CBool cannot convert ends in the catch, which sets false.
                    bolShow_extra_information = CBool(get_tag_from_dictionary("ceShow_extended_report_data", ""))
                Else
                    bolShow_extra_information = False
                End If
            Catch ex As Exception
                bolShow_extra_information = False
            End Try

            Try
                ' Boolean.Parse accepts only "True" or "False" in any case; anything else,
                ' including empty text, throws and gives false.
                bolDrill_down_shift = Boolean.Parse(get_tag_from_dictionary("cbxShow_shift", ""))
            Catch ex As Exception
                bolDrill_down_shift = False
            End Try

            Try
                bolOEE_24_7 = Boolean.Parse(get_tag_from_dictionary("cbxTak24_7", ""))
            Catch ex As Exception
                bolOEE_24_7 = False
            End Try

            'Get selected machines
            Try
                ' Splits the multi-select text on strString_separator; an empty string yields one
                ' empty entry, which the loop below skips, leaving the list empty.
                Dim machines() As String = Split(get_tag_from_dictionary("cmbMulti_select_machines", ""), strString_separator)
                lstMachines.Clear()

                For Each m As String In machines
                    ' "<all>" is kept as an entry; generate_report checks for it and then skips
                    ' the machine clause entirely.
                    If m <> "" Then lstMachines.Add(m)
                Next
            Catch ex As Exception
                lstMachines.Clear()
            End Try

            Try
                If dictXml.ContainsKey("seMin_order_time") Then
                    ' CDbl throws on non-numeric text, and the catch sets 0.
                    dblMin_order_time = CDbl(get_tag_from_dictionary("seMin_order_time", ""))
                Else
                    dblMin_order_time = 0
                End If
            Catch ex As Exception
                dblMin_order_time = 0
            End Try

            ' 0 = Normal layout
            ' 1 = Minimized layout
            Try
                If dictXml.ContainsKey("ucReport_layout") Then
                    ' A missing key or unconvertible text leaves -1, which generate_report reads
                    ' as no stored layout.
                    intReport_layout = CInt(get_tag_from_dictionary("ucReport_layout", ""))
                Else
                    intReport_layout = -1
                End If
            Catch ex As Exception
                intReport_layout = -1
            End Try

            Try
                bolA_max_100 = CBool(get_tag_from_dictionary("ceA_max_100", ""))
            Catch ex As Exception
                bolA_max_100 = False
            End Try

            Try
                strMultiAvailability = ""
                ' Example: entries "1", "", "3" give "1,3"; if "<all>" is met, the list is cleared
                ' and the loop stops, so values before it are discarded too.
                For Each strMultiAvailability_value As String In Split(get_tag_from_dictionary("cmbMulti_select_availability", ""), strString_separator)
                    If strMultiAvailability_value <> "" Then
                        If strMultiAvailability_value = "<all>" Then
                            strMultiAvailability = ""
                            Exit For
                        Else
                            If strMultiAvailability = "" Then
                                strMultiAvailability = strMultiAvailability_value
                            Else
                                strMultiAvailability &= "," & strMultiAvailability_value
                            End If
                        End If
                    End If
                Next

            Catch ex As Exception
            End Try

            Try
                bolHandle_lines = CBool(get_tag_from_dictionary("ceHandle_lines", ""))
            Catch ex As Exception
                bolHandle_lines = False
            End Try

            Try
                ' The catch stores the text "False", which matches no summation case in
                ' generate_report.
                strSummation_term = get_tag_from_dictionary("cmbSummation_term", "")
            Catch ex As Exception
                strSummation_term = CStr(False)
            End Try

            ' The title is read last so ReplaceTitlePlaceholders runs after every other field is
            ' set.
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()

            ' generate_report returns Boolean; the assignment converts it to "True" or "False".
            strMessage = generate_report()

        Catch ex As Exception
            ' Logged, left as a breadcrumb and sent to Bugsnag; strMessage still holds the initial
            ' failure text.
            logg("exception in clsReport_OEE_material - prepare, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred clsReport_OEE_material - prepare", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)

        End Try

        Return strMessage

    End Function

    ''' <summary>
    ''' Runs the insert call, reads the prepared rows, totals them per group, applies the deviation
    ''' filter and sets up and exports the report. Returns true only when strMessage ends as "ok" in
    ''' any case; service messages, no-data text and errors all return false. The service timeout is
    ''' raised for the run and restored in Finally on every path.
    ''' </summary>
    Public Function generate_report() As String
        Dim intOriginal_timeout As Integer
        Dim intNumber_of_rows As Integer = 0
        Dim strMessage As String = "Failed to generate report"
        Dim intAll_report_seconds As Integer
        Dim strHaving_expression As String = ""

        Try
            ' Saved so the Finally block can restore it whether or not the calls succeed.
            intOriginal_timeout = objws.Timeout

            ' Modify stop time if it describes a time later than now
            If dteStop_date > Now Then dteStop_date = Now

            ' Example: a start at 00:00:00 and a stop at 23:59:59 of the same day give 86399
            ' seconds; the value is stored on every row and on the report.
            intAll_report_seconds = CInt(DateDiff(DateInterval.Second, dteStart_date, dteStop_date))

            Dim group_term As String = ""

            ' Find the group term and sort columns to use for the report
            If grouping_term = 1 Then group_term = "machine_id"
            ' Empty and null tool ids both become '-', so they fall into a single group.
            If grouping_term = 2 Then group_term = "case tool_id when '' then '-' else isnull(tool_id, '-') end"
            If grouping_term = 3 Then group_term = "isnull(part_no, '-')"
            If grouping_term = 4 Then group_term = "isnull(shift, '-')"
            If grouping_term = 5 Then group_term = "isnull(department, '-')"
            If grouping_term = 6 Then group_term = "isnull(zone, '-')"
            If grouping_term = 7 Then group_term = "isnull(category, '-')"
            If grouping_term = 8 Then group_term = "isnull(employee_id, '-')"
            ' Example: an hour of 7 becomes '07', so hours sort as two-digit text.
            If grouping_term = 9 Then group_term = "isnull(right('00' + cast(DATEPART(hour, trans_time) as varchar(2)), 2), '-')"
            ' Grouped on the weekday number that the server returns.
            If grouping_term = 10 Then group_term = "DATEPART(weekday, trans_time)"
            If grouping_term = 11 Then group_term = "isnull(right('00' + cast(DATEPART(year, trans_time) as varchar(4)), 4) + '-' + right('00' + cast(DATEPART(month, trans_time) as varchar(2)), 2) + '-' +  right('00' + cast(DATEPART(day, trans_time) as varchar(2)), 2), '-')"
            ' Year and week number are joined with no padding, so weeks below 10 give a shorter
            ' text than weeks 10 and above.
            If grouping_term = 12 Then group_term = "convert(nvarchar, DatePart(Year, trans_time)) + convert(nvarchar, datepart(week, trans_time))"
            If grouping_term = 13 Then group_term = "isnull(right('00' + cast(DATEPART(year, trans_time) as varchar(4)), 4) + '-' + right('00' + cast(DATEPART(month, trans_time) as varchar(2)), 2) , '-')"

            'If there is no group_term selected we will apply machine_id as a default value.
            If group_term = "" Then group_term = "machine_id"

            'Set a large timeout value for this report
            objws.Timeout = 600000

            ' Create the report data
            strMessage = objws.fensavo_report_TAK_data_insert_21_11_0(StrCompany_id, StrCompany_key,
                                                                      strDepartment_from, strDepartment_to,
                                                                      strCategory_from, strCategory_to,
                                                                      strZone_from, strZone_to,
                                                                      strMachine_from, strMachine_to,
                                                                      dteStart_date.ToString("yyyy-MM-dd HH:mm:ss"), dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                      usFensavo.Username, strShift_from, strShift_to,
                                                                      strTool_id_from, strTool_id_to, group_term,
                                                                      intFrom_availability_level, intTo_availability_level,
                                                                      strPart_from, strPart_to, strMultiAvailability)

            ' The comparison with "OK" is exact; any other reply is kept in strMessage, and the
            ' final lower-case test against "ok" then returns false.
            If strMessage = "OK" Then
                ' Get the report data
                Dim strSelected_machines As String = ""
                ' Builds a bracketed OR clause with single quotes doubled inside each id. Example:
                ' M1 and M2 give "(rdmhv.machine_id = 'M1' or rdmhv.machine_id = 'M2' )".
                If lstMachines IsNot Nothing AndAlso lstMachines.Count > 0 AndAlso Not lstMachines.Contains("<all>") Then
                    strSelected_machines &= "("
                    For Each strMachine As String In lstMachines
                        strSelected_machines &= "rdmhv.machine_id = '" & strMachine.Replace("'", "''") & "' or "
                    Next
                    If strSelected_machines.Length > 0 Then
                        ' Cuts the trailing "or " so only a space remains before the closing
                        ' bracket.
                        strSelected_machines = strSelected_machines.Remove(strSelected_machines.Length - 3)
                    End If
                    strSelected_machines &= ")"
                End If

                ' Read only after a successful insert call, with the same company id, key and
                ' username.
                dsDataset = objws.fensavo_report_TAK_data_21_3_0(StrCompany_id, StrCompany_key, usFensavo.Username,
                                                     strShift_from, strShift_to, strSort_order, grouping_term, strSelected_machines, dblMin_order_time)

                ' An invalid or empty dataset leads to the no-data message and a false return.
                If ds_is_valid(dsDataset) Then
                    convertFromLocalToDBTime(dsDataset)

                    If bolHandle_lines Then
                        ' Filtering runs before the totals below, so removed rows count in no
                        ' group's hours.
                        RemoveRowsThatIsNotMother(dsDataset)
                    End If

                    ' Add new columns
                    ' Calculate earned hours for group
                    If Not (dsDataset.Tables(0).Columns.Contains("sum_man_qty")) Then
                        ' Added only when the service did not return it; every existing row then
                        ' holds 1.
                        Dim sum_man_qty_column As New DataColumn("sum_man_qty", GetType(Double))
                        sum_man_qty_column.DefaultValue = 1
                        dsDataset.Tables(0).Columns.Add(sum_man_qty_column)
                    End If

                    ' Six totals keyed by group_id, all filled in the same loop, so every group
                    ' present in one dictionary is present in all six.
                    Dim group_run_time As New Dictionary(Of String, Double)
                    Dim group_stop_time As New Dictionary(Of String, Double)
                    Dim group_plan_prod_time As New Dictionary(Of String, Double)
                    Dim group_earned_hours As New Dictionary(Of String, Double)
                    Dim group_scrap_hours As New Dictionary(Of String, Double)
                    Dim group_real_run_time As New Dictionary(Of String, Double)

                    Dim sum_stop_time As Double = 0

                    ' Each row adds its hours to its group; the first row of a group creates the
                    ' entries and later rows add to them.
                    For Each dr As DataRow In dsDataset.Tables("report_data_machine_hours_view").Rows
                        Dim strGroup_id As String = dr("group_id")

                        If group_run_time.ContainsKey(strGroup_id) Then
                            group_run_time(strGroup_id) += dr("run_time_hours")
                            group_stop_time(strGroup_id) += dr("stop_time_hours")
                            ' Planned production time for a group is its run time plus its stop
                            ' time.
                            group_plan_prod_time(strGroup_id) += dr("run_time_hours") + dr("stop_time_hours")
                            group_earned_hours(strGroup_id) += dr("earned_hours")
                            group_scrap_hours(strGroup_id) += dr("scrap_hours")

                            ' Get real run time now
                            Dim real_run_time As Double = IIf(IsDBNull(dr("run_time_hours")), 0, dr("run_time_hours")) + IIf(IsDBNull(dr("performance_loss_stop_time")), 0, dr("performance_loss_stop_time"))
                            ' Real run time counts a DBNull run time or performance loss as 0.
                            group_real_run_time(strGroup_id) += real_run_time
                        Else
                            group_run_time.Add(strGroup_id, dr("run_time_hours"))
                            group_stop_time.Add(strGroup_id, dr("stop_time_hours"))
                            group_plan_prod_time.Add(strGroup_id, dr("run_time_hours") + dr("stop_time_hours"))
                            group_earned_hours.Add(strGroup_id, dr("earned_hours"))
                            group_scrap_hours.Add(strGroup_id, dr("scrap_hours"))

                            ' Get real run time now
                            Dim real_run_time As Double = IIf(IsDBNull(dr("run_time_hours")), 0, dr("run_time_hours")) + IIf(IsDBNull(dr("performance_loss_stop_time")), 0, dr("performance_loss_stop_time"))
                            group_real_run_time.Add(strGroup_id, real_run_time)
                        End If

                        ' Totals performance loss over all rows; a total of 0 later hides the
                        ' performance loss cells.
                        sum_stop_time += IIf(IsDBNull(dr("performance_loss_stop_time")), 0, dr("performance_loss_stop_time"))
                    Next

                    ' Modify the dataset for the report, if we have to
                    Try
                        ' If either column already exists, Add throws, the catch swallows it and
                        ' the machine counter is not filled.
                        Dim group_list As New List(Of String)
                        Dim machine_counter As New DataColumn("machine_counter", GetType(Int32))
                        ' Rows default to 0, and only the first row seen for each machine id gets
                        ' 1. Example: rows for M1, M1, M2 get 1, 0, 1.
                        machine_counter.DefaultValue = 0
                        dsDataset.Tables("report_data_machine_hours_view").Columns.Add(machine_counter)

                        ' All report seconds
                        Dim all_report_seconds As New DataColumn("all_report_seconds", GetType(Int32))
                        ' Every row gets the same value, the number of report seconds computed
                        ' above.
                        all_report_seconds.DefaultValue = intAll_report_seconds
                        dsDataset.Tables("report_data_machine_hours_view").Columns.Add(all_report_seconds)

                        For Each dr As DataRow In dsDataset.Tables("report_data_machine_hours_view").Rows
                            Dim strMachine_id As String = dr("machine_id")
                            If Not group_list.Contains(strMachine_id) Then
                                group_list.Add(strMachine_id)
                                dr("machine_counter") = 1
                            End If
                        Next
                    Catch ex As Exception
                        ' Not able to add the columns
                    End Try

                    ' Need to filter on deviation. Need to calculate the value for each machine
                    ' The dsDataset.Tables("report_data_machine_hours_view").Rows contains data sum sorted on group id (sorting term)
                    If strDeviation_type = "T" Or strDeviation_type = "A" Or strDeviation_type = "K" Or strDeviation_type = "TAK" Then
                        ' Computes each group's percentages from the totals and adds the group to
                        ' the filter text when its chosen value lies within the bounds.
                        For Each kvp As KeyValuePair(Of String, Double) In group_run_time
                            Dim T As Double
                            Dim A As Double
                            Dim K As Double

                            ' Get T
                            If group_plan_prod_time(kvp.Key) <> 0 Then
                                ' Example: run 6 and stop 2 hours give a plan of 8 and T = 75; a
                                ' zero plan gives 0 instead of dividing.
                                T = 100 * group_run_time(kvp.Key) / group_plan_prod_time(kvp.Key)
                            Else
                                T = 0
                            End If

                            ' Get A
                            If group_run_time(kvp.Key) <> 0 Then
                                ' Example: 4.5 earned hours over 6 run hours give A = 75.
                                A = 100 * group_earned_hours(kvp.Key) / group_run_time(kvp.Key)
                            Else
                                A = 0
                            End If

                            ' Get K
                            If (group_earned_hours(kvp.Key) + group_scrap_hours(kvp.Key)) <> 0 Then
                                ' Example: 4.5 earned and 0.5 scrap hours give K = 90.
                                K = 100 * group_earned_hours(kvp.Key) / (group_earned_hours(kvp.Key) + group_scrap_hours(kvp.Key))
                            Else
                                K = 0
                            End If
                            ' The product of the three ratios as a percentage. Example: T 75, A
                            ' 75, K 90 give 50.625.
                            Dim TAK As Double = 100 * (T / 100 * (A / 100) * (K / 100))

                            ' Only the clause for the selected type can be true; with a bound left
                            ' at -1, T, A and K, which are at least 0 for non-negative hours, can
                            ' never satisfy an upper bound of -1.
                            If (strDeviation_type = "T" And T >= dblMin_deviation And T <= dblMax_deviation) Or
                               (strDeviation_type = "A" And A >= dblMin_deviation And A <= dblMax_deviation) Or
                               (strDeviation_type = "K" And K >= dblMin_deviation And K <= dblMax_deviation) Or
                               (strDeviation_type = "TAK" And TAK >= dblMin_deviation And TAK <= dblMax_deviation) Then
                                ' Adds " or " before every match after the first, so the
                                ' expression reads "[group_id] = 'a' or [group_id] = 'b'".
                                If intNumber_of_rows <> 0 Then strHaving_expression &= " or "
                                intNumber_of_rows += 1
                                ' Single quotes in the group id are doubled so the filter text
                                ' stays well formed.
                                strHaving_expression &= "[group_id] = '" & kvp.Key.Replace("'", "''") & "'"
                            End If
                        Next
                    Else
                        ' No sellection. OK. Set number of rows equal to number of groups
                        intNumber_of_rows = group_earned_hours.Count
                    End If

                    ' Zero means either no groups at all or no group inside the deviation bounds;
                    ' both return the no-data message.
                    If intNumber_of_rows > 0 Then
                        Dim rptReport As New fensavo_report_data_machine_hour_3

                        ' Summation only applies when grouping on machine id; it fills
                        ' sorting_term and sorting_description from the chosen id and description
                        ' columns and shows the part summation bands.
                        If grouping_term = 1 Then ' Machine id
                            Select Case strSummation_term
                                Case "category"
                                    AssignSortingTerm("category_id", "category_description", dsDataset)
                                    rptReport.ghSorting_sum.Visible = True
                                    rptReport.gfSorting_sum.Visible = True
                                    rptReport.lblSummation_label.Text = tlFensavo.Tl(332) ' Category
                                    rptReport.bolUse_part_summation = True
                                Case "department"
                                    ' Department passes the id column first and the description
                                    ' column second, like category and zone.
                                    AssignSortingTerm("department_id", "department_description", dsDataset)
                                    rptReport.ghSorting_sum.Visible = True
                                    rptReport.gfSorting_sum.Visible = True
                                    rptReport.lblSummation_label.Text = tlFensavo.Tl(2) ' Department
                                    rptReport.bolUse_part_summation = True
                                Case "zone"
                                    AssignSortingTerm("zone_id", "zone_description", dsDataset)
                                    rptReport.ghSorting_sum.Visible = True
                                    rptReport.gfSorting_sum.Visible = True
                                    rptReport.lblSummation_label.Text = tlFensavo.Tl(331) ' Zone
                                    rptReport.bolUse_part_summation = True
                            End Select
                        End If

                        ' Added on every run with a default of 0; groups that need no correction
                        ' keep 0.
                        Dim column As New DataColumn("a_max_100_correction_value")
                        column.DataType = System.Type.GetType("System.Double")
                        column.DefaultValue = 0
                        column.Unique = False
                        dsDataset.Tables(0).Columns.Add(column)

                        If bolA_max_100 Then
                            For Each kvp As KeyValuePair(Of String, Double) In group_earned_hours
                                ' Example: earned 7 and scrap 1 against a real run time of 7.5
                                ' give a correction of 0.5.
                                If group_earned_hours(kvp.Key) + group_scrap_hours(kvp.Key) > group_real_run_time(kvp.Key) Then
                                    Dim correction_value As Double = group_earned_hours(kvp.Key) + group_scrap_hours(kvp.Key) - group_real_run_time(kvp.Key)
                                    ' Update sub report dataset

                                    For Each dr As DataRow In dsDataset.Tables(0).Rows
                                        ' Only the first row of the matching group receives the
                                        ' value; other rows of that group keep 0.
                                        If dr("group_id") = kvp.Key Then
                                            dr("a_max_100_correction_value") = correction_value
                                            Exit For
                                        End If
                                    Next
                                End If
                            Next

                            ' Make P,Q and OEE real title visible
                            rptReport.lblReal_p.Visible = True
                            rptReport.lblReal_p_report.Visible = True
                            rptReport.lblReal_oee.Visible = True
                            rptReport.lblReal_oee_report.Visible = True

                        End If
                        ' Should we sort the report on the TAK values instead of sort order
                        If strSortOnOEE <> "" Then
                            ' Each case turns on sorting of the group header by its summary in the
                            ' chosen direction and tells the report which value to sort on; an
                            ' empty strSortOnOEE skips this block.
                            Select Case strSortOnOEE
                                Case "A" 'Sort on A-value for the machine group id
                                    rptReport.group_header.SortingSummary.Enabled = True
                                    If strAscDesc = "asc" Then
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending
                                    Else
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Descending
                                    End If
                                    rptReport.strSortOrder = "A"
                                Case "P" 'Sort on P-value for the machine group id
                                    rptReport.group_header.SortingSummary.Enabled = True
                                    If strAscDesc = "asc" Then
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending
                                    Else
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Descending
                                    End If
                                    rptReport.strSortOrder = "P"
                                Case "Q" 'Sort on Q-value for the machine group id
                                    rptReport.group_header.SortingSummary.Enabled = True
                                    If strAscDesc = "asc" Then
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending
                                    Else
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Descending
                                    End If
                                    rptReport.strSortOrder = "Q"
                                Case "OEE" 'Sort on OEE-value for the machine group id
                                    rptReport.group_header.SortingSummary.Enabled = True
                                    If strAscDesc = "asc" Then
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending
                                    Else
                                        rptReport.group_header.SortingSummary.SortOrder = DevExpress.XtraReports.UI.XRColumnSortOrder.Descending
                                    End If
                                    rptReport.strSortOrder = "OEE"
                                Case Else

                                    ' Reached only for a value other than A, P, Q or OEE.
                                    rptReport.group_header.SortingSummary.Enabled = False

                            End Select
                        End If

                        ' Check if we have access to a user defined report layout
                        If intReport_layout <> -1 Then
                            ' Loads the stored layout before the settings below, so the
                            ' visibility, label and binding changes that follow are applied after
                            ' the load.
                            Dim ds_layout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intReport_layout)
                            If ds_is_valid(ds_layout) Then
                                ' A DBNull layout becomes Nothing and nothing is loaded.
                                Dim report_layout() As Byte = IIf(IsDBNull(ds_layout.Tables(0).Rows(0)("report_layout")) = True, Nothing, ds_layout.Tables(0).Rows(0)("report_layout"))
                                If report_layout IsNot Nothing Then
                                    Dim msLayoutControl As New IO.MemoryStream(report_layout)
                                    ' The stream is set to its start before LoadLayout reads it.
                                    msLayoutControl.Position = 0
                                    rptReport.LoadLayout(msLayoutControl)
                                End If
                            End If
                        End If

                        ' With no performance loss in any row, all five performance loss and stop
                        ' time cells are hidden.
                        If sum_stop_time = 0 Then
                            rptReport.lblPerformance_loss_report.Visible = False
                            rptReport.lblPerformance_loss_shift.Visible = False
                            rptReport.cellPerformance_loss.Visible = False
                            rptReport.cellStopptimeA.Visible = False
                            rptReport.lblA_loss_part_summation.Visible = False
                        End If

                        ' The report receives the same seconds value that was stored in each row.
                        rptReport.all_report_seconds = intAll_report_seconds
                        ' Holds the count of groups that passed the deviation filter, or all
                        ' groups when no filter is active.
                        rptReport.machine_count = intNumber_of_rows

                        ' For this single company id the TO% column becomes TA% and both its
                        ' machine and report totals are rebound to a new expression.
                        If StrCompany_id = "5036" Then
                            rptReport.ta_over_to = True

                            rptReport.cellTO.Text = "TA%"

                            rptReport.cellT0sum_machine.ExpressionBindings.Clear()
                            ' Real run over planned time times earned hours over real run time,
                            ' times 100, with each ratio 0 when its denominator is not positive.
                            ' Example: real run 6, plan 8, earned 4.5 give 0.75 times 0.75 times
                            ' 100, that is 56.25.
                            rptReport.cellT0sum_machine.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "IIf(sumsum([cfPlan_prod_time]) > 0, sumsum([cfReal_run_time]) / sumsum([cfPlan_prod_time]), 0) * IIf(sumsum([cfReal_run_time]) > 0, sumSum([earned_hours]) / sumSum([cfReal_run_time]), 0) * 100"))

                            rptReport.cellT0_rep.ExpressionBindings.Clear()
                            rptReport.cellT0_rep.ExpressionBindings.Add(New DevExpress.XtraReports.UI.ExpressionBinding("Text", "IIf(sumsum([cfPlan_prod_time]) > 0, sumsum([cfReal_run_time]) / sumsum([cfPlan_prod_time]), 0) * IIf(sumsum([cfReal_run_time]) > 0, sumSum([earned_hours]) / sumSum([cfReal_run_time]), 0) * 100"))
                        Else
                            rptReport.cellTO.Text = "TO%"

                        End If

                        ' Passes the 24/7 checkbox through to the report unchanged.
                        rptReport.bolOee_24_7 = bolOEE_24_7
                        ' Empty when no deviation filter is active, so then every group stays
                        ' visible.
                        rptReport.FilterString = strHaving_expression
                        ' The dataset is bound after all columns used by the report have been
                        ' added.
                        rptReport.DataSource = dsDataset

                        Dim strGrouping_text As String = ""
                        ' The heading of the grouping column follows grouping_term; the time-based
                        ' groupings 9 to 13 also hide the T0 value.
                        Select Case grouping_term
                            Case 1 ' Maskin
                                strGrouping_text = tlFensavo.Tl(1)
                            Case 2 'Tool
                                strGrouping_text = tlFensavo.Tl(704)
                            Case 3 'Part
                                strGrouping_text = tlFensavo.Tl(393)
                            Case 4 'Shift
                                strGrouping_text = tlFensavo.Tl(197)
                            Case 5 'Department
                                strGrouping_text = tlFensavo.Tl(2)
                            Case 6 'Zone
                                strGrouping_text = tlFensavo.Tl(331)
                            Case 7 ' Category
                                strGrouping_text = tlFensavo.Tl(332)
                            Case 8 ' Operator/Employee
                                strGrouping_text = tlFensavo.Tl(578)
                            Case 9 ' Hour in day
                                strGrouping_text = tlFensavo.Tl(3895)
                                rptReport.showT0 = False
                            Case 10 ' Day in week
                                strGrouping_text = tlFensavo.Tl(3196)
                                rptReport.showT0 = False
                            Case 11 ' Date in month
                                strGrouping_text = tlFensavo.Tl(1371)
                                rptReport.showT0 = False
                            Case 12 ' Week i year
                                strGrouping_text = tlFensavo.Tl(129)
                                rptReport.showT0 = False
                            Case 13 ' Month in year
                                strGrouping_text = tlFensavo.Tl(912)
                                rptReport.showT0 = False
                            Case Else
                                strGrouping_text = tlFensavo.Tl(1)
                        End Select

                        rptReport.lblCompany.Text = StrCompany_name
                        ' With no custom title the standard report text is the title; with one,
                        ' the standard text moves to the extra title line.
                        If strReport_title = "" Then
                            rptReport.lblTitle.Text = tlFensavo.Tl(3558) 'T-A-K report
                            rptReport.lblTitle_extra.Text = ""
                        Else
                            rptReport.lblTitle.Text = strReport_title
                            rptReport.lblTitle_extra.Text = tlFensavo.Tl(3558) ' T-A-K report
                        End If

                        rptReport.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                        ' Shows the final start and stop, after any pull-back of the stop to Now.
                        rptReport.lblDate.Text = tlFensavo.Tl(41) & ": " & dteStart_date.ToString() & " - " & dteStop_date.ToString()
                        rptReport.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to
                        rptReport.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to
                        rptReport.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to
                        rptReport.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & strMachine_description_from & " - " & strMachine_description_to
                        ' The shift label shows the codes, not the descriptions that prepare also
                        ' collects.
                        rptReport.lblShift.Text = tlFensavo.Tl(245) & " >= " & strShift_from & " " & tlFensavo.Tl(969) & " " & tlFensavo.Tl(245) & " <= " & strShift_to
                        rptReport.lblTool.Text = tlFensavo.Tl(496) & ": " & strTool_id_from & " - " & strTool_id_to
                        rptReport.lblAvailability_level.Text = tlFensavo.Tl(1590) & ": " & strFrom_availability_level & " - " & strTo_availability_level
                        rptReport.lblPart_no.Text = tlFensavo.Tl(604) & ": " & strPart_from & " - " & strPart_to ' part_no
                        rptReport.cellMachine_id.Text = strGrouping_text
                        rptReport.cellMachine_description.Text = tlFensavo.Tl(19)
                        rptReport.cellEarned_hours.Text = tlFensavo.Tl(3898)
                        rptReport.cellRun_time.Text = tlFensavo.Tl(659) '"Run time"
                        rptReport.cellStop_time.Text = tlFensavo.Tl(217) ' Stoptime
                        rptReport.cellPlaned_prod_time.Text = tlFensavo.Tl(746)
                        rptReport.cellEarned_planed.Text = tlFensavo.Tl(486) & " / " & tlFensavo.Tl(746) ' Pror.time
                        rptReport.cellNon_scheduled_time.Text = tlFensavo.Tl(734) ' Not planned
                        rptReport.cellNon_prod_time.Text = tlFensavo.Tl(687) 'Icke plan
                        rptReport.cellScrap_hours.Text = tlFensavo.Tl(5955)
                        rptReport.cellStopptimeA.Text = tlFensavo.Tl(5951)
                        rptReport.cellGood_qty.Text = tlFensavo.Tl(4542)
                        rptReport.cellTarget_qty.Text = tlFensavo.Tl(4541)
                        rptReport.cellDiff_qty.Text = tlFensavo.Tl(4543)
                        rptReport.cellDiff_time.Text = tlFensavo.Tl(4544)
                        rptReport.cellM.Text = tlFensavo.Tl(755)
                        rptReport.cellP.Text = tlFensavo.Tl(1532) & "%"
                        rptReport.cellQ.Text = tlFensavo.Tl(1639)
                        rptReport.cellOEE.Text = tlFensavo.Tl(599) & "%"
                        rptReport.lblSum.Text = tlFensavo.Tl(7079)
                        rptReport.lblSum_average.Text = tlFensavo.Tl(7081)
                        rptReport.lblPart_summation_label.Text = tlFensavo.Tl(7080)
                        rptReport.lblPart_summation_average.Text = tlFensavo.Tl(7081)
                        ' Header and footer are tied to the same drill-down checkbox.
                        rptReport.group_header.Visible = bolDrill_down_shift
                        rptReport.shift_footer.Visible = bolDrill_down_shift
                        rptReport.show_extra_information = bolShow_extra_information

                        ' The PDF is written to the shared stream, which is then set back to its
                        ' start so a reader gets the whole file.
                        rptReport.ExportToPdf(msMemory_stream, Nothing)
                        ' Set after the PDF export, so it affects only later XLS exports of the
                        ' stored report.
                        rptReport.ExportOptions.Xls.RawDataMode = True
                        msMemory_stream.Position = 0
                        ' The report object is kept on the base class for use after this method
                        ' returns.
                        Me.rptReport = rptReport
                        strMessage = "ok"
                    Else
                        ' Reached when the filter leaves no group, and uses the same text as the
                        ' no-data case.
                        strMessage = tlFensavo.Tl(1662)  'No more to filter on
                    End If
                Else
                    ' The log message names a different routine from this method.
                    logg("modReport - report_TAK_data_2: Unable to generate report. No return data.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    strMessage = tlFensavo.Tl(1662)        ' "No data found for the specified selection"
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in report_TAK_data_2 - generate_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            LeaveBreadCrumbs("Errors occurred report_TAK_data_2 - generate_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' Replaces any earlier message with the error text; the lower-case test below then
            ' returns false.
            strMessage = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354) ' Error occurred when generating report. Check log. + ", "

        Finally
            ' Runs after success, failure or exception alike, so the raised timeout never outlives
            ' this call.
            objws.Timeout = intOriginal_timeout

        End Try

        ' Case-insensitive, so "ok" set above counts; the insert reply "OK" never reaches here
        ' unchanged, because a successful insert always moves on to later steps that reassign
        ' strMessage.
        Return strMessage.ToLower = "ok"

    End Function

    ''' <summary>
    ''' Keeps only rows whose machine_id belongs to a mother machine in the machine data. If that
    ''' data is missing or empty the mother list stays empty and every row is removed.
    ''' </summary>
    Private Sub RemoveRowsThatIsNotMother(ByRef ds As DataSet)
        'Get all mothers
        Dim dsMachines As DataSet = usFensavo.dataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Machine, False))
        ' Holds the object_no of every mother machine; the same id can be added more than once.
        Dim lstMothers As New List(Of String)

        ' Machine rows with an empty or DBNull object_no are skipped.
        If dsMachines IsNot Nothing AndAlso dsMachines.Tables.Count > 0 Then
            For Each dr As DataRow In dsMachines.Tables(0).Rows
                ' DBNull values become empty strings so the tests below can treat them the same
                ' way.
                Dim strMachine_id As String = IIf(IsDBNull(dr("object_no")) = True, "", dr("object_no"))
                Dim strLine_id As String = IIf(IsDBNull(dr("line_no")) = True, "", dr("line_no"))
                Dim strMother_is_parent As String = IIf(IsDBNull(dr("parent")) = True, "", dr("parent"))
                If Not String.IsNullOrEmpty(strMachine_id) Then
                    ' A machine counts as a mother when it has no line number, or when its parent
                    ' flag equals "yes" in any case.
                    If String.IsNullOrEmpty(strLine_id) OrElse strMother_is_parent.ToLower = "yes" Then
                        lstMothers.Add(strMachine_id)
                    End If
                End If
            Next
        End If

        'Loop over the rows in the dataset and remove all rows that is not mother at this report.
        For i As Integer = ds.Tables(0).Rows.Count - 1 To 0 Step -1
            ' The loop runs from the last row to the first, so removing a row never shifts rows
            ' that are still to be visited.
            Dim dr As DataRow = ds.Tables(0).Rows(i)

            Dim strMachine_id As String = dr("machine_id")

            ' A linear search on each row; the comparison is exact and case-sensitive.
            If Not lstMothers.Contains(strMachine_id) Then
                ds.Tables(0).Rows.Remove(dr)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Copies the named id and description columns into sorting_term and sorting_description on
    ''' every row of the first table; both target columns must already exist or the assignment
    ''' throws.
    ''' </summary>
    Private Sub AssignSortingTerm(term As String, description_term As String, ds As DataSet)
        For Each dr As DataRow In ds.Tables(0).Rows
            dr("sorting_term") = dr(term)
            dr("sorting_description") = dr(description_term)
        Next
    End Sub

    ''' <summary>
    ''' Lays out the selection controls on a two-column grid, with each Point giving the column (0
    ''' or 1) and the row. intTop starts below the standard date and time controls and moves down
    ''' one row per pair. Each control name matches a dictXml key that prepare reads.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intTop As Integer = add_selection_standard_controls("date_and_time", "standard", True, True, True)
        ' The combo named with _ttv supplies the sort codes "1" to "10" that prepare maps to the
        ' sort column and direction.
        Dim cmbSort_order_ttv As New clsDataObjectContainer("cmbSort_order_ttv", New Point(0, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(1783))
        cmbSort_order_ttv.listOfData = CreateListOfSortOrder()
        cmbSort_order_ttv.OutputFormatString = "{t}"   'This will force the output text to be only text.
        lstSelection_components.Add(cmbSort_order_ttv)
        ' Its values 1 to 13 are the grouping codes generate_report turns into SQL grouping
        ' expressions.
        Dim cmbGrouping_term As New clsDataObjectContainer("cmbGrouping_term", New Point(1, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(3194))
        cmbGrouping_term.listOfData = CreateListOfGroupingTerms()
        cmbGrouping_term.OutputFormatString = "{t}"   'This will force the output text to be only text.
        lstSelection_components.Add(cmbGrouping_term)

        intTop += 1

        ' Feeds bolDrill_down_shift through the cbxShow_shift key.
        lstSelection_components.Add(New clsDataObjectContainer("cbxShow_shift", New Point(0, intTop), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(1684)))
        ' Its values "-", "T", "A", "K" and "TAK" are the strings prepare and generate_report
        ' compare; "-" leaves the filter off.
        Dim cbxDeviation_type_tak As New clsDataObjectContainer("cbxDeviation_type_tak", New Point(1, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(3579))
        cbxDeviation_type_tak.listOfData = CreateListOfDeviationTypes()
        cbxDeviation_type_tak.OutputFormatString = "{t}"   'This will force the output text to be only text.
        lstSelection_components.Add(cbxDeviation_type_tak)

        intTop += 1

        ' Both bounds start at no less than 0; only the upper bound starts at 100, so the default
        ' range is 0 to 100.
        Dim txtAllowed_negative_deviation As New clsDataObjectContainer("txtAllowed_negative_deviation", New Point(0, intTop), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(3806))
        txtAllowed_negative_deviation.spinEditMinValue = 0
        lstSelection_components.Add(txtAllowed_negative_deviation)
        Dim txtAllowed_positive_deviation As New clsDataObjectContainer("txtAllowed_positive_deviation", New Point(1, intTop), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(3807))
        txtAllowed_positive_deviation.spinEditMinValue = 0
        txtAllowed_positive_deviation.spinEditStartValue = 100
        lstSelection_components.Add(txtAllowed_positive_deviation)


        intTop += 1

        ' The none entry has value 0, the same level prepare uses when no lower bound key exists.
        Dim cmbFrom_availability_level_ttv As New clsDataObjectContainer("cmbFrom_availability_level_ttv", New Point(0, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(3929))
        cmbFrom_availability_level_ttv.AddNone = True
        cmbFrom_availability_level_ttv.NoneValue = 0
        cmbFrom_availability_level_ttv.NoneDescription = "0: " & tlFensavo.Tl(833) ' description
        lstSelection_components.Add(cmbFrom_availability_level_ttv)


        ' Its none entry also has value 0, so choosing none sets the upper level to 0 rather than
        ' the fallback of 6.
        Dim cmbTo_availability_level_ttv As New clsDataObjectContainer("cmbTo_availability_level_ttv", New Point(1, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(3930))
        cmbTo_availability_level_ttv.AddNone = True
        cmbTo_availability_level_ttv.NoneValue = 0
        cmbTo_availability_level_ttv.NoneDescription = "0: " & tlFensavo.Tl(833) ' description
        lstSelection_components.Add(cmbTo_availability_level_ttv)
        intTop += 1

        ' ToolOrPart
        Dim cmbPart_from As New clsDataObjectContainer("cmbPart_from", New Point(0, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3191))
        ' Choosing none stores "-" as the part code, which prepare passes on unchanged.
        cmbPart_from.AddNone = True
        cmbPart_from.NoneValue = "-"
        cmbPart_from.NoneDescription = "-"
        lstSelection_components.Add(cmbPart_from)

        Dim cmbPart_to As New clsDataObjectContainer("cmbPart_to", New Point(1, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part, tlFensavo.Tl(3192))
        cmbPart_to.AddNone = True
        cmbPart_to.NoneValue = "-"
        cmbPart_to.NoneDescription = "-"
        lstSelection_components.Add(cmbPart_to)

        intTop += 1

        ' These two checkboxes feed bolShow_extra_information and bolOEE_24_7.
        lstSelection_components.Add(New clsDataObjectContainer("ceShow_extended_report_data", New Point(0, intTop), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(4540)))
        lstSelection_components.Add(New clsDataObjectContainer("cbxTak24_7", New Point(1, intTop), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(4712)))

        intTop += 1

        ' Multi select machine
        Dim cmbMulti_select_machines As New clsDataObjectContainer("cmbMulti_select_machines", New Point(0, intTop), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.Machine, tlFensavo.Tl(1977))
        ' "<all>" is the value that generate_report checks to skip the machine clause.
        cmbMulti_select_machines.AddAll = True
        cmbMulti_select_machines.AllValue = "<all>"
        cmbMulti_select_machines.AllDescription = tlFensavo.Tl(570) ' All first on the list
        lstSelection_components.Add(cmbMulti_select_machines)

        ' Feeds dblMin_order_time; an empty or non-numeric value becomes 0 in prepare.
        lstSelection_components.Add(New clsDataObjectContainer("seMin_order_time", New Point(1, intTop), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(5476)))

        intTop += 1

        ' Supplies the layout number that generate_report loads from the service when it is not
        ' -1.
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intTop), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))

        intTop += 1

        ' Feeds bolA_max_100 through the ceA_max_100 key.
        lstSelection_components.Add(New clsDataObjectContainer("ceA_max_100", New Point(0, intTop), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(6101)))

        ' "<all>" here clears the availability list in prepare; the none entry adds the value "0"
        ' to it.
        Dim ceAvailability As New clsDataObjectContainer("cmbMulti_select_availability", New Point(1, intTop), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.AvailabilityLevel, tlFensavo.Tl(1590))
        ceAvailability.AddAll = True
        ceAvailability.AllValue = "<all>"
        ceAvailability.AllDescription = tlFensavo.Tl(570)
        ceAvailability.AddNone = True
        ceAvailability.NoneValue = "0"
        ceAvailability.NoneDescription = "0: " & tlFensavo.Tl(833) ' description
        lstSelection_components.Add(ceAvailability)

        intTop += 1

        ' Its values must match the lower-case cases tested in generate_report; "none" matches no
        ' case and leaves the report unchanged.
        Dim cmbSummation_term As New clsDataObjectContainer("cmbSummation_term", New Point(1, intTop), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StaticData, tlFensavo.Tl(7077))
        cmbSummation_term.listOfData = CreateListOfSummationTerms()
        cmbSummation_term.OutputFormatString = "{t}"   'This will force the output text to be only text.
        lstSelection_components.Add(cmbSummation_term)
        ' Feeds bolHandle_lines, which turns on RemoveRowsThatIsNotMother.
        lstSelection_components.Add(New clsDataObjectContainer("ceHandle_lines", New Point(0, intTop), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(7082)))

        intTop += 1


    End Sub

    ''' <summary>
    ''' Each numeric value here must stay in step with the grouping_term cases in generate_report,
    ''' which pick both the SQL expression and the column heading.
    ''' </summary>
    Private Function CreateListOfGroupingTerms() As List(Of TextToValue)
        Dim lstGrouping_terms As New List(Of TextToValue)

        ' The display text for codes 2, 3 and 8 uses other text ids than the headings
        ' generate_report sets for the same codes.
        lstGrouping_terms.Add(New TextToValue(1, tlFensavo.Tl(1))) ' MAskin
        lstGrouping_terms.Add(New TextToValue(2, tlFensavo.Tl(777))) ' Tool
        lstGrouping_terms.Add(New TextToValue(3, tlFensavo.Tl(107))) ' Part
        lstGrouping_terms.Add(New TextToValue(4, tlFensavo.Tl(197))) ' Shift
        lstGrouping_terms.Add(New TextToValue(5, tlFensavo.Tl(2))) ' Department
        lstGrouping_terms.Add(New TextToValue(6, tlFensavo.Tl(331))) ' Zone
        lstGrouping_terms.Add(New TextToValue(7, tlFensavo.Tl(332))) ' Category
        lstGrouping_terms.Add(New TextToValue(8, tlFensavo.Tl(2519))) ' Operator

        lstGrouping_terms.Add(New TextToValue(9, tlFensavo.Tl(3895)))  ' Hour in day
        lstGrouping_terms.Add(New TextToValue(10, tlFensavo.Tl(3196)))  ' Day in week
        lstGrouping_terms.Add(New TextToValue(11, tlFensavo.Tl(1371)))  ' Date in month
        lstGrouping_terms.Add(New TextToValue(12, tlFensavo.Tl(129)))  ' Week in year
        lstGrouping_terms.Add(New TextToValue(13, tlFensavo.Tl(912)))  ' Month in year

        Return lstGrouping_terms

    End Function


    ''' <summary>
    ''' The string values are compared with the summation cases in generate_report; only department,
    ''' zone and category have a case there.
    ''' </summary>
    Private Function CreateListOfSummationTerms() As List(Of TextToValue)
        Dim lstGrouping_terms As New List(Of TextToValue)

        lstGrouping_terms.Add(New TextToValue("none", tlFensavo.Tl(833))) ' N/A
        lstGrouping_terms.Add(New TextToValue("department", tlFensavo.Tl(2))) ' Department
        lstGrouping_terms.Add(New TextToValue("zone", tlFensavo.Tl(331))) ' Zone
        lstGrouping_terms.Add(New TextToValue("category", tlFensavo.Tl(332))) ' Category

        Return lstGrouping_terms
    End Function

    ''' <summary>
    ''' The value strings "1" to "10" are the codes prepare tests for cmbSort_order_ttv; the number
    ''' prefix in each text mirrors its value.
    ''' </summary>
    Private Function CreateListOfSortOrder() As List(Of TextToValue)
        Dim lstSortOrder As New List(Of TextToValue)

        lstSortOrder.Add(New TextToValue("1", "1:" & tlFensavo.Tl(179)))
        lstSortOrder.Add(New TextToValue("2", "2:" & tlFensavo.Tl(1739)))
        ' Codes 3 to 6 pair a value name with the same direction text, and 7 to 10 with the other,
        ' matching the ascending and descending groups in prepare.
        lstSortOrder.Add(New TextToValue("3", "3:" & tlFensavo.Tl(755) & " " & tlFensavo.Tl(6294)))
        lstSortOrder.Add(New TextToValue("4", "4:" & tlFensavo.Tl(1898) & " " & tlFensavo.Tl(6294)))
        lstSortOrder.Add(New TextToValue("5", "5:" & tlFensavo.Tl(1639) & " " & tlFensavo.Tl(6294)))
        lstSortOrder.Add(New TextToValue("6", "6:" & tlFensavo.Tl(1640) & " " & tlFensavo.Tl(6294)))
        lstSortOrder.Add(New TextToValue("7", "7:" & tlFensavo.Tl(755) & " " & tlFensavo.Tl(6295)))
        lstSortOrder.Add(New TextToValue("8", "8:" & tlFensavo.Tl(1898) & " " & tlFensavo.Tl(6295)))
        lstSortOrder.Add(New TextToValue("9", "9:" & tlFensavo.Tl(1639) & " " & tlFensavo.Tl(6295)))
        lstSortOrder.Add(New TextToValue("10", "10:" & tlFensavo.Tl(1640) & " " & tlFensavo.Tl(6295)))

        Return lstSortOrder
    End Function


    ''' <summary>
    ''' Values must match the four strings prepare and generate_report compare exactly; "-" is the
    ''' entry that disables filtering.
    ''' </summary>
    Private Function CreateListOfDeviationTypes() As List(Of TextToValue)
        Dim lstDeviation_types As New List(Of TextToValue)

        lstDeviation_types.Add(New TextToValue("-", tlFensavo.Tl(580)))
        lstDeviation_types.Add(New TextToValue("T", tlFensavo.Tl(755)))
        lstDeviation_types.Add(New TextToValue("A", tlFensavo.Tl(1898)))
        lstDeviation_types.Add(New TextToValue("K", tlFensavo.Tl(1639)))
        lstDeviation_types.Add(New TextToValue("TAK", tlFensavo.Tl(1640)))

        Return lstDeviation_types
    End Function

End Class
