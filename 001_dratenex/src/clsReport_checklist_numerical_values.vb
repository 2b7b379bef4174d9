' Builds the checklist numerical values report, from the selection controls through a server
' request to a PDF. addReportSelectionControls registers the controls whose names are later used
' as keys by get_tag_from_dictionary. prepare resets the viewer and calls load_report, which
' copies those selections into the class fields and then calls generate_report. generate_report
' reads only those fields, so load_report must always run first. It sends the selection to the
' server, adds a numeric copy of each entered value, fills the labels of a layout report and
' exports it as a PDF into msMemory_stream.
Imports System.IO

Public Class clsReport_checklist_numerical_values
    Inherits clsReports

    ''' <summary>
    ''' Each date is built in load_report from a date tag and a separate time tag; both are sent to
    ''' the server and printed in the header.
    ''' </summary>
    Dim dteStart_date As Date
    Dim dteStop_date As Date

    ''' <summary>
    ''' Each range keeps a code, which is sent to the server, and a description, which is only shown
    ''' in the report header; the same pattern holds for category, zone, machine and shift.
    ''' </summary>
    Dim strDepartment_from As String
    Dim strDepartment_description_from As String
    Dim strDepartment_to As String
    Dim strDepartment_description_to As String

    Dim strCategory_from As String
    Dim strCategory_description_from As String
    Dim strCategory_to As String
    Dim strCategory_description_to As String

    Dim strZone_from As String
    Dim strZone_description_from As String
    Dim strZone_to As String
    Dim strZone_description_to As String

    Dim strMachine_from As String
    Dim strMachine_description_from As String
    Dim strMachine_to As String
    Dim strMachine_description_to As String

    Dim strShift_from As String
    Dim strShift_description_from As String
    Dim strShift_to As String
    Dim strShift_description_to As String

    ''' <summary>
    ''' Raw drawing selection as read from the tag dictionary; it is sent to the server unchanged
    ''' and is only split for the header text.
    ''' </summary>
    Dim strDrawings As String

    ''' <summary>
    ''' Both flags are read from the checkboxes; when both are False, generate_report returns a
    ''' message and never calls the server.
    ''' </summary>
    Dim bolShowSummary As Boolean = False
    Dim bolShowDetails As Boolean = False

    ''' <summary>
    ''' A value of -1 means no stored layout is loaded and the built-in layout of the report class
    ''' is used.
    ''' </summary>
    Dim intLayoutId As Integer

    Dim reportViewer As frmReport_viewer

    ''' <summary>
    ''' These lists are cleared at the start of every load_report, so selections from an earlier run
    ''' never carry over; they hold trimmed, non-empty values without duplicates.
    ''' </summary>
    Dim lstWorkOrders As New List(Of String)
    Dim lstParts As New List(Of String)

    ''' <summary>
    ''' All arguments go straight to the base class; only the settings button flag is set here.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, ByVal bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        MyBase.bolShowSettingsButton = True
    End Sub


    ''' <summary>
    ''' add_selection_standard_controls returns the next free row, and each further control row is
    ''' placed one row lower. Column 0 holds the combo box and column 1 holds a free-text box for
    ''' the same item. The container names are the keys load_report reads back, so renaming one here
    ''' means changing it there too.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()
        Dim intRows = add_selection_standard_controls("date_and_time", "standard", False, False, False)

        'layout selection control
        lstSelection_components.Add(New clsDataObjectContainer("ucReport_layout", New Point(0, intRows), clsDataObjectContainer.enmContainerType.ReportLayoutSelector, clsData.enmDataType.None, tlFensavo.Tl(2062)))
        intRows = intRows + 1

        lstSelection_components.Add(New clsDataObjectContainer("ccbeWorkOrder", New Point(0, intRows), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.WorkOrdersSimple, tlFensavo.Tl(67)))
        lstSelection_components.Add(New clsDataObjectContainer("txtWorkOrder", New Point(1, intRows), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(67)))
        intRows = intRows + 1

        lstSelection_components.Add(New clsDataObjectContainer("ccbeParts", New Point(0, intRows), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.Part, tlFensavo.Tl(84)))
        lstSelection_components.Add(New clsDataObjectContainer("txtParts", New Point(1, intRows), clsDataObjectContainer.enmContainerType.TextEdit, clsData.enmDataType.None, tlFensavo.Tl(84)))
        intRows = intRows + 1

        Dim drawing As New clsDataObjectContainer("ccbeDrawing", New Point(0, intRows), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.ChecklistNumericalValueDrawings, tlFensavo.Tl(6642))
        ' Only the drawing container gets this output format; its tag is later passed to the
        ' server exactly as read.
        drawing.OutputFormatString = "{v}"
        lstSelection_components.Add(drawing)
        intRows = intRows + 1

        Dim showDetails As New clsDataObjectContainer("ceShowDetails", New Point(0, intRows), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(1636))
        ' Both sections start checked, so by default the report contains details and summary.
        showDetails.checkEditChecked = True
        lstSelection_components.Add(showDetails)
        Dim showSummary As New clsDataObjectContainer("ceShowSummary", New Point(1, intRows), clsDataObjectContainer.enmContainerType.CheckEdit, clsData.enmDataType.None, tlFensavo.Tl(3893))
        showSummary.checkEditChecked = True
        lstSelection_components.Add(showSummary)
        intRows += 1

    End Sub

    ''' <summary>
    ''' The base prepare runs first, then the viewer reference is dropped. The returned string is
    ''' "ok" on success, otherwise a message for the user.
    ''' </summary>
    Public Overrides Function prepare() As String
        MyBase.prepare()
        reportViewer = Nothing

        Return load_report()
    End Function


    ''' <summary>
    ''' Any exception not caught by an inner Try, such as an unparsable date or checkbox tag, is
    ''' logged and reported, and the fixed failure text below is returned instead of a report.
    ''' </summary>
    Private Function load_report() As String
        Try

            lstWorkOrders.Clear()
            lstParts.Clear()

            strDepartment_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
            strDepartment_description_from = get_tag_from_dictionary("cmbDepartment_ttv_description", "")
            strDepartment_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
            strDepartment_description_to = get_tag_from_dictionary("cmbDepartment_to_ttv_description", "")

            strCategory_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
            strCategory_description_from = get_tag_from_dictionary("cmbCategory_from_ttv_description", "")
            strCategory_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
            strCategory_description_to = get_tag_from_dictionary("cmbCategory_to_ttv_description", "")

            strZone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
            strZone_description_from = get_tag_from_dictionary("cmbZone_from_ttv_description", "")
            strZone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
            strZone_description_to = get_tag_from_dictionary("cmbZone_to_ttv_description", "")

            strMachine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            strMachine_description_from = get_tag_from_dictionary("cmbMachine_ttv_description", "")
            strMachine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            strMachine_description_to = get_tag_from_dictionary("cmbMachine_to_ttv_description", "")

            ' The first 10 characters of the date tag are joined with a space to the time tag. If
            ' CDate cannot parse the result, it throws and the outer Catch handles it.
            dteStart_date = CDate(Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", ""))
            dteStop_date = CDate(Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", ""))

            strShift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
            strShift_description_from = get_tag_from_dictionary("cmbShift_from_ttv_description", "")
            strShift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
            strShift_description_to = get_tag_from_dictionary("cmbShift_to_ttv_description", "")

            'layout
            Try
                ' An empty or non-numeric layout tag makes CInt throw, and this falls back to -1
                ' (no stored layout).
                intLayoutId = CInt(get_tag_from_dictionary("ucReport_layout", ""))
            Catch ex As Exception
                intLayoutId = -1
            End Try

            'select workorders
            Try
                ' Work orders come from two sources that are merged into one list: the combo value
                ' split on strString_separator and the text box split on semicolons. For example,
                ' combo entries A and B plus text " B; C;" give A, B, C. Blanks are skipped and
                ' the first occurrence keeps its place.
                For Each st As String In Split(get_tag_from_dictionary("ccbeWorkOrder", ""), strString_separator)
                    st = st.Trim
                    If Not String.IsNullOrEmpty(st) Then
                        If Not lstWorkOrders.Contains(st) Then lstWorkOrders.Add(st)
                    End If
                Next
            Catch ex As Exception
                logg("Exception occured in clsReport_checklist_numerical_values - load_report, work orders1, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred clsReport_checklist_numerical_values - load_report", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
            Try
                ' A separate Try means a failure in the text box source does not discard the work
                ' orders already taken from the combo.
                For Each st As String In get_tag_from_dictionary("txtWorkOrder", "").Split(";"c)
                    st = st.Trim
                    If Not String.IsNullOrEmpty(st) Then
                        If Not lstWorkOrders.Contains(st) Then lstWorkOrders.Add(st)
                    End If
                Next
            Catch ex As Exception
                logg("Exception occured in clsReport_checklist_numerical_values - load_report, work orders2, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred clsReport_checklist_numerical_values - load_report work orders2", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try

            'select parts
            Try
                ' Parts are merged the same way as work orders: combo values split on
                ' strString_separator, text box values on semicolons, trimmed and deduplicated.
                For Each st As String In Split(get_tag_from_dictionary("ccbeParts", ""), strString_separator)
                    st = st.Trim
                    If Not String.IsNullOrEmpty(st) Then
                        If Not lstParts.Contains(st) Then lstParts.Add(st)
                    End If
                Next
            Catch ex As Exception
                logg("Exception occured in clsReport_checklist_numerical_values - load_report, parts 1, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred clsReport_checklist_numerical_values - load_report, parts 1", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try
            Try
                For Each st As String In get_tag_from_dictionary("txtParts", "").Split(";"c)
                    st = st.Trim
                    If Not String.IsNullOrEmpty(st) Then
                        If Not lstParts.Contains(st) Then lstParts.Add(st)
                    End If
                Next
            Catch ex As Exception
                logg("Exception occured in clsReport_checklist_numerical_values - load_report, parts 2, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                LeaveBreadCrumbs("Errors occurred clsReport_checklist_numerical_values - load_report, parts 2", Bugsnag.BreadcrumbType.Log, Nothing)
                bugsnagClient.Notify(ex)
            End Try

            'select drawings
            Try
                ' Any exception here is ignored, and strDrawings keeps whatever value it had
                ' before.
                strDrawings = get_tag_from_dictionary("ccbeDrawing", "")
            Catch ex As Exception
            End Try

            ' CBool on an empty or non-boolean tag throws, which sends the whole load to the outer
            ' failure path.
            bolShowSummary = CBool(get_tag_from_dictionary("ceShowSummary", ""))
            bolShowDetails = CBool(get_tag_from_dictionary("ceShowDetails", ""))


            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            ReplaceTitlePlaceholders()

            Return generate_report()
        Catch ex As Exception
            logg("Exception occured in clsReport_checklist_numerical_values - load_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_checklist_numerical_values - load_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Return "failed to generate report"
    End Function


    ''' <summary>
    ''' Returns "ok" after the PDF is written to msMemory_stream, otherwise a translated message.
    ''' The web service timeout is raised to 3 * 60 * 1000 = 180000 ms for this call. It is always
    ''' put back in Finally, including after Exit Try and exceptions.
    ''' </summary>
    Private Function generate_report() As String

        Dim ret As String = "failed"

        Dim dstReport_data As DataSet
        Dim dctReportValues As New Dictionary(Of String, String)
        Dim intTimeout As Integer

        Try
            ' The current timeout is saved first so Finally can restore it.
            intTimeout = objws.Timeout
            objws.Timeout = 3 * 60 * 1000

            Dim strWorkOrdersAsString = ""
            Dim strWorkOrdersAs_Pretty_String = ""
            Dim strPartsAsString = ""
            Dim strPartsAs_Pretty_String = ""
            Dim strDrawingsAs_Pretty_String As String

            ' Two forms are built. The server form puts a separator after every item, including
            ' the last, so A and B give "A<sep>B<sep>". The display form joins items with commas,
            ' giving "A, B".
            For Each strWorkOrder As String In lstWorkOrders
                strWorkOrdersAsString += strWorkOrder & strString_separator
                If strWorkOrdersAs_Pretty_String = "" Then
                    strWorkOrdersAs_Pretty_String += strWorkOrder
                Else
                    strWorkOrdersAs_Pretty_String += ", " & strWorkOrder
                End If

            Next

            For Each strPart As String In lstParts
                strPartsAsString += strPart & strString_separator
                If strPartsAs_Pretty_String = "" Then
                    strPartsAs_Pretty_String += strPart
                Else
                    strPartsAs_Pretty_String += ", " & strPart
                End If

            Next

            'join the drawings together, if there are more than one drawing selected
            strDrawingsAs_Pretty_String = ""
            ' Empty pieces are skipped, so a trailing separator does not add a dangling ", " to
            ' the header text.
            For Each strDrawing As String In Split(strDrawings, strString_separator)
                If Not String.IsNullOrEmpty(strDrawing) Then
                    If strDrawingsAs_Pretty_String = "" Then
                        strDrawingsAs_Pretty_String += strDrawing
                    Else
                        strDrawingsAs_Pretty_String += ", " & strDrawing
                    End If
                End If
            Next


            ' This check runs after the strings are built but before any server call.
            If bolShowSummary = False AndAlso bolShowDetails = False Then
                ret = tlFensavo.Tl(6637)
                Exit Try
            End If

            ' Only the range codes go to the server, never the descriptions. The separator is sent
            ' as well, so the server can split the work order, part and drawing strings.
            Dim fensavoSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_report_checklist_numerical_values)
            fensavoSend.AddValue("machine_from", strMachine_from)
            fensavoSend.AddValue("machine_to", strMachine_to)
            fensavoSend.AddValue("department_from", strDepartment_from)
            fensavoSend.AddValue("department_to", strDepartment_to)
            fensavoSend.AddValue("category_from", strCategory_from)
            fensavoSend.AddValue("category_to", strCategory_to)
            fensavoSend.AddValue("zone_from", strZone_from)
            fensavoSend.AddValue("zone_to", strZone_to)
            fensavoSend.AddValue("start_date", dteStart_date)
            fensavoSend.AddValue("stop_date", dteStop_date)
            fensavoSend.AddValue("shift_from", strShift_from)
            fensavoSend.AddValue("shift_to", strShift_to)
            fensavoSend.AddValue("work_orders", strWorkOrdersAsString)
            fensavoSend.AddValue("parts", strPartsAsString)
            fensavoSend.AddValue("drawings", strDrawings)
            fensavoSend.AddValue("string_sepparator", strString_separator)

            Dim fensavoReturn As FensavoReturnData = fensavoSend.Execute
            ' call_code 0 means success. Otherwise the base ds field and the local dataset are
            ' both cleared, so the validity check below reports no records.
            If fensavoReturn.call_code = 0 Then
                ds = fensavoReturn.GetReturnValue
                dstReport_data = ds
            Else
                logg("clsReport_checklist_numerical_values - Failed to load category, call_code: " & fensavoReturn.call_code & ", call_message: " & fensavoReturn.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ds = Nothing
                dstReport_data = Nothing
            End If

            'If getting the internet data is successfull
            If ds_is_valid(dstReport_data) Then

                convertFromLocalToDBTime(dstReport_data)

                'generate an additional numeric value field. It is used for "sort descending" and the selecting of min and max values
                If Not dstReport_data.Tables(0).Columns.Contains("entered_value_double") Then dstReport_data.Tables(0).Columns.Add("entered_value_double", GetType(Double))
                For Each dr As DataRow In dstReport_data.Tables(0).Rows
                    Dim intValue As Double = StringToDouble(CStr(IIf(IsDBNull(dr("entered_value")), -9999999999, dr("entered_value"))))
                    If intValue = -9999999999 Then
                    Else
                        dr("entered_value_double") = intValue
                    End If
                Next

                ' The section flags are copied onto the report before any stored layout is loaded.
                Dim layoutReport As New fensavo_report_checklist_numerical_values()

                layoutReport.bolShowDetails = bolShowDetails
                layoutReport.bolShowSummary = bolShowSummary

                'if there is a specific name for the report, then use this report layout
                If intLayoutId <> -1 Then
                    Dim dstReportLayout As DataSet = objws.fensavo_get_specific_devexpress_report_layout(StrCompany_id, StrCompany_key, strReport_name, intLayoutId)
                    If ds_is_valid(dstReportLayout) Then
                        Dim imgData As Byte() = CType(IIf(IsDBNull(dstReportLayout.Tables(0).Rows(0).Item("report_layout")), Nothing, dstReportLayout.Tables(0).Rows(0).Item("report_layout")), Byte())
                        If imgData IsNot Nothing Then
                            ' The stream is rewound to 0 so LoadLayout reads the layout from its
                            ' first byte.
                            Dim xmlStream As New MemoryStream(imgData)
                            xmlStream.Position = 0
                            layoutReport.LoadLayout(xmlStream)
                        End If
                    End If
                End If

                ' The header labels are filled after any stored layout has been loaded.
                layoutReport.lblCompany.Text = StrCompany_name
                ' Without a custom title, the default translated title goes in the main label and
                ' the extra label is blank. With one, the custom title is the main label and the
                ' default moves to the extra label.
                If strReport_title = "" Then
                    layoutReport.lblTitle.Text = (tlFensavo.Tl(6605))
                    layoutReport.lblTitle_extra.Text = ""
                Else
                    layoutReport.lblTitle.Text = strReport_title
                    layoutReport.lblTitle_extra.Text = (tlFensavo.Tl(6605))
                End If

                layoutReport.lblCreated_date.Text = Now.ToString("yyyy-MM-dd HH:mm:ss")
                ' The period uses the same start and stop values that were sent to the server,
                ' shown in yyyy-MM-dd HH:mm:ss format.
                layoutReport.lblDate.Text = tlFensavo.Tl(41) & ": " & (dteStart_date.ToString("yyyy-MM-dd HH:mm:ss") & " - " & dteStop_date.ToString("yyyy-MM-dd HH:mm:ss"))

                ' The header shows the range descriptions, while the server received the codes.
                layoutReport.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to
                layoutReport.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to
                layoutReport.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to
                layoutReport.lblMachine_list.Text = tlFensavo.Tl(1) & ": " & strMachine_description_from & " - " & strMachine_description_to
                layoutReport.lblParts.Text = tlFensavo.Tl(604) & ": " & strPartsAs_Pretty_String
                layoutReport.lblWo.Text = tlFensavo.Tl(2832) & ": " & strWorkOrdersAs_Pretty_String
                layoutReport.lblDrawing_number_selection.Text = tlFensavo.Tl(6642) & ": " & strDrawingsAs_Pretty_String

                layoutReport.lblDrawing_number.Text = tlFensavo.Tl(6576)
                layoutReport.lblMeasure_position.Text = tlFensavo.Tl(6577)
                layoutReport.lblPart_no.Text = tlFensavo.Tl(107)
                layoutReport.lblFinished_date.Text = tlFensavo.Tl(41)
                layoutReport.lblMachine_id.Text = tlFensavo.Tl(1)
                layoutReport.lblWork_order.Text = tlFensavo.Tl(67)
                layoutReport.lblSignature.Text = tlFensavo.Tl(578)
                layoutReport.lblLower_resonable_limit.Text = tlFensavo.Tl(4891)
                layoutReport.lblLower_limit.Text = tlFensavo.Tl(4890)
                layoutReport.lblNominal_value.Text = tlFensavo.Tl(1859)
                layoutReport.lblValue.Text = tlFensavo.Tl(2958)
                layoutReport.lblUpper_limit.Text = tlFensavo.Tl(4893)
                layoutReport.lblUpper_reasonable_limit.Text = tlFensavo.Tl(4894)

                layoutReport.lblQuantity.Text = tlFensavo.Tl(574) & ":"
                layoutReport.lblAverage.Text = tlFensavo.Tl(1773) & ":"
                layoutReport.lblMedian.Text = tlFensavo.Tl(1530) & ":"
                layoutReport.lblMin_value.Text = tlFensavo.Tl(6641) & ":"
                layoutReport.lblMax_value.Text = tlFensavo.Tl(4846) & ":"
                ' CP and CPK are fixed texts; every other label comes from the translation table.
                layoutReport.lblCP.Text = "CP:"
                layoutReport.lblCPK.Text = "CPK:"
                layoutReport.lblStandard_deviation.Text = tlFensavo.Tl(6638) & ":"
                layoutReport.lblOutside_lower_tolerance.Text = tlFensavo.Tl(6639) & ":"
                layoutReport.lblOutside_upper_tolerance.Text = tlFensavo.Tl(6640) & ":"

                ' The returned dataset, including the added numeric column, becomes the data
                ' source of the report.
                layoutReport.DataSource = dstReport_data

                ret = "ok"
                ' The base class keeps the report object, and the PDF is written into the shared
                ' memory stream. The stream is then rewound to position 0 so whoever reads it next
                ' starts at the beginning.
                Me.rptReport = layoutReport
                layoutReport.ExportToPdf(Me.msMemory_stream, Nothing)
                msMemory_stream.Position = 0
                Exit Try
            Else
                ret = tlFensavo.Tl(1662) 'No records found
                Exit Try
            End If

        Catch ex As Exception
            logg("Exception occured in clsReport_checklist_numerical_values - load_report, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_checklist_numerical_values - load_report", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            ' On an exception, the caller gets a combined translated message instead of "ok", and
            ' Finally still restores the timeout.
            ret = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
        Finally
            objws.Timeout = intTimeout
        End Try

        Return ret

    End Function

End Class
