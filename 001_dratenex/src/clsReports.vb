Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.ToolbarForm
Imports System.IO
Imports System.Xml
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPivotGrid
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraPrinting
Imports dratenex.clsSmtp
Imports DevExpress.XtraRichEdit
Imports DevExpress.Pdf
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGauges.Win.Base

Public MustInherit Class clsReports
    ''' <summary>
    ''' The machine placeholders in PopulatePlaceholders split on the literal "::;;::" rather than
    ''' this field, so a change here must also be made there.
    ''' </summary>
    Public Shared strMultiSelectSplitString As String = "::;;::" 'I need to use a split value that doesn't exist in tool, department etc

    Protected bolToPdf As Boolean
    Protected strReport_name As String
    Protected strReport_title As String
    Protected strXml_data As String
    Protected strFile_name As String
    Protected strFile_path As String
    Private bolUse_custom_xml As Boolean
    Private strCustom_xml As String

    Protected bolShowSettingsButton As Boolean = False
    'We need to save the report and dataset in case that we want to save as excel first need to create the report and dataset,
    'so that we can populate the personalization data from the excel file
    Protected lstSelection_components As New List(Of clsDataObjectContainer) 'List of data object containers that represent the components in the selection part of the user interface.
	''' <summary>
	''' Controls both Excel buttons in the viewer; a derived report sets it to False to hide them.
	''' </summary>
	Protected bolToExcel As Boolean = True

    ''' <summary>
    ''' Holds the finished PDF bytes written by prepare. ClearReport replaces it with a new empty
    ''' stream before every run, and CleanUp sets it to Nothing.
    ''' </summary>
    Public msMemory_stream As New MemoryStream

    Protected dictXml As New Dictionary(Of String, String)
    Protected dictPlaceholders As Dictionary(Of String, String)
    Protected dsDataset As DataSet
    Protected rptReport As XtraReport

    ''' <summary>
    ''' When this is Nothing or empty, the raw Excel export shows the whole dataset, and the sort
    ''' and filter below are not applied.
    ''' </summary>
    Protected lstColumn_names_to_excel As List(Of String)
    Protected strExcel_sort As String = ""
    Protected strExcel_filter As String = ""

    ''' <summary>
    ''' Raised on every set of reportMessage, even when the text has not changed.
    ''' </summary>
    Public Event ReportMessageUpdated(ByVal strReportMessage As String)
    Private strReportMessage As String
    Private bolShow_report_as_modal As Boolean = False
    Public Property Show_report_as_modal() As Boolean
        Get
            Return bolShow_report_as_modal
        End Get
        Set(ByVal value As Boolean)
            bolShow_report_as_modal = value
        End Set
    End Property
    Public Property reportMessage() As String
        Get
            Return strReportMessage
        End Get
        Set(ByVal value As String)
            strReportMessage = value
            RaiseEvent ReportMessageUpdated(strReportMessage)
        End Set
    End Property
    Public Property title() As String
        Get
            Return strReport_title
        End Get
        Set(value As String)
            strReport_title = value
        End Set
    End Property
    Public Property ds() As DataSet
        Get
            Return dsDataset
        End Get
        Set(value As DataSet)
            dsDataset = value
        End Set
    End Property
    Public ReadOnly Property report_name() As String
        Get
            Return strReport_name
        End Get
    End Property

    ''' <summary>
    ''' Set only by the constructor's catch blocks. When True, CreateReport also logs each of its
    ''' steps.
    ''' </summary>
    Public bolErrorOccured As Boolean = False

    ''' <summary>
    ''' The order of the steps matters. The xml is parsed first, the custom xml is merged over it,
    ''' placeholders are built from the merged values, and only then are the selection controls
    ''' added.
    ''' </summary>
    Public Sub New(ByVal strReport_name As String, ByVal strXml_data As String, ByVal bolToPdf As Boolean, ByVal strFile_path As String, ByVal strFile_name As String, _
                   ByVal bolUse_custom_xml As Boolean, ByVal strCustom_xml As String, bolEtouch As Boolean)

        bolErrorOccured = False

        Me.strReport_name = strReport_name
        Me.strXml_data = strXml_data
        Me.bolToPdf = bolToPdf
        Me.strFile_name = strFile_name
        Me.strFile_path = strFile_path
        Me.bolUse_custom_xml = bolUse_custom_xml
        Me.strCustom_xml = strCustom_xml

        Try
            ' An empty string gives Nothing here. Malformed xml or a repeated element name throws,
            ' and dictXml then keeps its initial empty dictionary.
            dictXml = xml_to_dictionary(Me.strXml_data)
        Catch ex As Exception
            logg("Exception in clsReports - New, when reading xml, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            bolErrorOccured = True
            Try
                logg("Exception occured in clsReports - New, when reading xml, InnerException : " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, when reading xml, full exception: " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, when reading xml, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Catch ex2 As Exception

            End Try
        End Try

        'Maybe we have a custom xml that we should use instead (that overrides the standard data)
        Try
            ' Custom values are merged only when the flag is set and the custom xml has content.
            If bolUse_custom_xml AndAlso Not String.IsNullOrEmpty(strCustom_xml) Then
                'Not using all data - lets check which data that are available in the custom xml and overwrite (and add) those values
                Dim dictCustom_xml As Dictionary(Of String, String) = xml_to_dictionary(strCustom_xml)
                If dictCustom_xml IsNot Nothing Then
                    ' dictXml is Nothing when the main xml was empty, so the custom values become
                    ' the whole selection.
                    If dictXml Is Nothing Then dictXml = New Dictionary(Of String, String)
                    For Each kvp As KeyValuePair(Of String, String) In dictCustom_xml
                        ' A custom value replaces a standard value with the same key. Keys found
                        ' only in the custom xml are added.
                        If dictXml.ContainsKey(kvp.Key) Then dictXml(kvp.Key) = kvp.Value Else dictXml.Add(kvp.Key, kvp.Value)
                    Next
                End If
                'Save these changes to "me.xmlData"
                Me.strXml_data = DictionaryToXml(dictXml)
            End If
        Catch ex As Exception
            logg("Exception in clsReports - New, when reading custom xml, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            bolErrorOccured = True
            Try
                logg("Exception occured in clsReports - New, when reading custom xml, InnerException : " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, when reading custom xml, full exception: " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, when reading custom xml, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Catch ex2 As Exception

            End Try
        End Try

        Try
            PopulatePlaceholders()
        Catch ex As Exception
            logg("Exception in clsReports - New, when populationg placeholders custom xml, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            bolErrorOccured = True
            Try
                logg("Exception occured in clsReports - New, when populationg placeholders, InnerException : " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, when populationg placeholders, full exception: " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, when populationg placeholders, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Catch ex2 As Exception

            End Try
        End Try

        Try
            ' This calls the derived override from the base constructor. The derived constructor
            ' body and its field initializers have not run yet, so the override must not depend on
            ' them.
            addReportSelectionControls()
        Catch ex As Exception
            logg("Exception in clsReports - New, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            bolErrorOccured = True
            Try
                logg("Exception occured in clsReports - New, InnerException : " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, full exception: " & ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                logg("Exception occured in clsReports - New, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Catch ex2 As Exception

            End Try
        End Try

        Try


            ' Failures here are logged only and do not set bolErrorOccured.
            GetReportSettingsMultitableValue()


        Catch ex As Exception
            logg("Exception occured in clsReports - New, multitablevalues: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' These are Shared, so every report instance sees the same values. They stay "" until
    ''' GetReportSettingsMultitableValue has loaded them.
    ''' </summary>
    Public Shared standardMinDepartment As String = ""
    Public Shared standardMaxDepartment As String = ""
    Public Shared standardMinCategory As String = ""
    Public Shared standardMaxCategory As String = ""
    Public Shared standardMinZone As String = ""
    Public Shared standardMaxZone As String = ""
    Public Shared firstTime As Boolean = True

    ''' <summary>
    ''' Fetches the report_settings table from the server and copies only the six known min/max
    ''' fieldnames into the Shared fields. Other rows are ignored, and a later row with the same
    ''' fieldname overwrites an earlier one.
    ''' </summary>
    Private Sub GetReportSettingsMultitableValue()
        ' Nothing is fetched unless firstTime is True.
        If firstTime Then
            Dim objFensavoSendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_multitable_value)
            objFensavoSendData.AddValue("company_id", StrCompany_id)
            objFensavoSendData.AddValue("company_key", StrCompany_key)
            objFensavoSendData.AddValue("table_name", "report_settings")
            objFensavoSendData.AddValue("full_table", True)
            Dim objReturnData As FensavoReturnData = objFensavoSendData.Execute

            If objReturnData.ValidReturnData Then
                Dim ds As DataSet = objReturnData.GetReturnValue
                If ds IsNot Nothing Then
                    If ds.Tables.Count > 0 Then
                        If ds.Tables(0).Rows.Count > 0 Then
                            ' The status table is removed before the rows are read, so Tables(0)
                            ' below refers to the first remaining table.
                            If ds.Tables.Contains("call_status") Then ds.Tables.Remove("call_status")
                            For Each row As DataRow In ds.Tables(0).Rows
                                If row("fieldname") = "min_department" Then
                                    standardMinDepartment = CStr(row("value"))
                                End If
                                If row("fieldname") = "max_department" Then
                                    standardMaxDepartment = CStr(row("value"))
                                End If

                                If row("fieldname") = "min_category" Then
                                    standardMinCategory = CStr(row("value"))
                                End If
                                If row("fieldname") = "max_category" Then
                                    standardMaxCategory = CStr(row("value"))
                                End If
                                If row("fieldname") = "min_zone" Then
                                    standardMinZone = CStr(row("value"))
                                End If
                                If row("fieldname") = "max_zone" Then
                                    standardMaxZone = CStr(row("value"))
                                End If
                            Next
                        End If
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Setting this re-parses the dictionary but does not rebuild the placeholders. CreateReport
    ''' rebuilds them before prepare runs. Malformed xml throws to the caller.
    ''' </summary>
    Public Property xmlData() As String
        Get
            Return strXml_data
        End Get
        Set(value As String)
            strXml_data = value
            dictXml = xml_to_dictionary(strXml_data)
        End Set
    End Property
    Public ReadOnly Property ShowSettingsButton() As Boolean
        Get
            Return bolShowSettingsButton
        End Get
    End Property
    Protected MustOverride Sub addReportSelectionControls()


    ''' <summary>
    ''' Rebuilds dictPlaceholders from scratch on every call. For each field the plain key is tried
    ''' first and its value goes through get_value_in_string. The _ttv key is used as stored. A
    ''' missing field gives "". If dictXml is Nothing, the dictionary stays empty and has no
    ''' &lt;%now%&gt; either.
    ''' </summary>
    Protected Overridable Sub PopulatePlaceholders()
        'Reading from "dictXml" the real tags and replace the values that goes inside those values.
        Try
            dictPlaceholders = New Dictionary(Of String, String)

            ' An exception in any step outside the inner Try blocks skips every placeholder after
            ' it.
            If dictXml IsNot Nothing Then

                'Creating an array of placeholders, based on the values that is present in "strXml_data".
                If dictXml.ContainsKey("cmbDepartment") Then
                    ' The plain keys have no _ttv suffix. add_selection_standard_controls creates
                    ' the _ttv names, so those names must stay in step with this method.
                    dictPlaceholders.Add("<%department_from%>", get_value_in_string(get_tag_from_dictionary("cmbDepartment")))
                ElseIf dictXml.ContainsKey("cmbDepartment_ttv") Then
                    dictPlaceholders.Add("<%department_from%>", get_tag_from_dictionary("cmbDepartment_ttv"))
                Else
                    dictPlaceholders.Add("<%department_from%>", "")
                End If

                If dictXml.ContainsKey("cmbDepartment_to") Then
                    dictPlaceholders.Add("<%department_to%>", get_value_in_string(get_tag_from_dictionary("cmbDepartment_to")))
                ElseIf dictXml.ContainsKey("cmbDepartment_to_ttv") Then
                    dictPlaceholders.Add("<%department_to%>", get_tag_from_dictionary("cmbDepartment_to_ttv"))
                Else
                    dictPlaceholders.Add("<%department_to%>", "")
                End If

                If dictXml.ContainsKey("cmbZone_from") Then
                    dictPlaceholders.Add("<%zone_from%>", get_value_in_string(get_tag_from_dictionary("cmbZone_from")))
                ElseIf dictXml.ContainsKey("cmbZone_from_ttv") Then
                    dictPlaceholders.Add("<%zone_from%>", get_tag_from_dictionary("cmbZone_from_ttv"))
                Else
                    dictPlaceholders.Add("<%zone_from%>", "")
                End If

                If dictXml.ContainsKey("cmbZone_to") Then
                    dictPlaceholders.Add("<%zone_to%>", get_value_in_string(get_tag_from_dictionary("cmbZone_to")))
                ElseIf dictXml.ContainsKey("cmbZone_to_ttv") Then
                    dictPlaceholders.Add("<%zone_to%>", get_tag_from_dictionary("cmbZone_to_ttv"))
                Else
                    dictPlaceholders.Add("<%zone_to%>", "")
                End If

                If dictXml.ContainsKey("cmbCategory_from") Then
                    dictPlaceholders.Add("<%category_from%>", get_value_in_string(get_tag_from_dictionary("cmbCategory_from")))
                ElseIf dictXml.ContainsKey("cmbCategory_from_ttv") Then
                    dictPlaceholders.Add("<%category_from%>", get_tag_from_dictionary("cmbCategory_from_ttv"))
                Else
                    dictPlaceholders.Add("<%category_from%>", "")
                End If

                If dictXml.ContainsKey("cmbCategory_to") Then
                    dictPlaceholders.Add("<%category_to%>", get_value_in_string(get_tag_from_dictionary("cmbCategory_to")))
                ElseIf dictXml.ContainsKey("cmbCategory_to_ttv") Then
                    dictPlaceholders.Add("<%category_to%>", get_tag_from_dictionary("cmbCategory_to_ttv"))
                Else
                    dictPlaceholders.Add("<%category_to%>", "")
                End If

                If dictXml.ContainsKey("cmbMachine") Then
                    dictPlaceholders.Add("<%machine_from%>", get_value_in_string(get_tag_from_dictionary("cmbMachine")))
                ElseIf dictXml.ContainsKey("cmbMachine_ttv") Then
                    dictPlaceholders.Add("<%machine_from%>", get_tag_from_dictionary("cmbMachine_ttv"))
                ElseIf dictXml.ContainsKey("ccbeMachine") Then
                    Try
                        ' This assumes every selected machine is followed by the separator.
                        ' "M1::;;::M2::;;::" becomes "M1, M2, ", and dropping the last two
                        ' characters gives "M1, M2".
                        Dim strMachines As String = get_tag_from_dictionary("ccbeMachine")
                        'Let's replace "::;;::" with ","
                        strMachines = strMachines.Replace("::;;::", ", ")
                        ' A value shorter than two characters throws here. The empty catch then
                        ' leaves <%machine_from%> out of the dictionary.
                        strMachines = strMachines.Remove(strMachines.Length - 2)
                        dictPlaceholders.Add("<%machine_from%>", strMachines)
                    Catch ex As Exception
                    End Try
                Else
                    ' This is a single space, unlike the "" defaults. ReplaceTitlePlaceholders
                    ' skips empty values, so this tag is blanked in the title while tags with ""
                    ' stay as written.
                    dictPlaceholders.Add("<%machine_from%>", " ")
                End If

                If dictXml.ContainsKey("cmbMachine_to") Then
                    dictPlaceholders.Add("<%machine_to%>", get_value_in_string(get_tag_from_dictionary("cmbMachine_to")))
                ElseIf dictXml.ContainsKey("cmbMachine_to_ttv") Then
                    dictPlaceholders.Add("<%machine_to%>", get_tag_from_dictionary("cmbMachine_to_ttv"))
                ElseIf dictXml.ContainsKey("ccbeMachine") Then
                    Try
                        Dim strMachines As String = get_tag_from_dictionary("ccbeMachine")
                        'Let's replace "::;;::" with ","
                        strMachines = strMachines.Replace("::;;::", ", ")
                        ' The same rule applies as for machine_from: a value shorter than two
                        ' characters leaves <%machine_to%> out.
                        strMachines = strMachines.Remove(strMachines.Length - 2)
                        dictPlaceholders.Add("<%machine_to%>", strMachines)
                    Catch ex As Exception
                    End Try
                Else
                    dictPlaceholders.Add("<%machine_to%>", "")
                End If

                If dictXml.ContainsKey("cmbShift_from") Then
                    dictPlaceholders.Add("<%shift_from%>", get_value_in_string(get_tag_from_dictionary("cmbShift_from")))
                ElseIf dictXml.ContainsKey("cmbShift_from_ttv") Then
                    dictPlaceholders.Add("<%shift_from%>", get_tag_from_dictionary("cmbShift_from_ttv"))
                Else
                    dictPlaceholders.Add("<%shift_from%>", "")
                End If

                If dictXml.ContainsKey("cmbShift_to") Then
                    dictPlaceholders.Add("<%shift_to%>", get_value_in_string(get_tag_from_dictionary("cmbShift_to")))
                ElseIf dictXml.ContainsKey("cmbShift_to_ttv") Then
                    dictPlaceholders.Add("<%shift_to%>", get_tag_from_dictionary("cmbShift_to_ttv"))
                Else
                    dictPlaceholders.Add("<%shift_to%>", "")
                End If

                Try
                    ' The _time key takes precedence. The date part is the first 10 characters of
                    ' dtpStart_date, which is all of it if shorter. An empty date gives " "
                    ' followed by the time.
                    If dictXml.ContainsKey("dtpStart_date_time") Then
                        dictPlaceholders.Add("<%date_from%>", Left(get_tag_from_dictionary("dtpStart_date"), 10) & " " & get_tag_from_dictionary("dtpStart_date_time"))
                    ElseIf dictXml.ContainsKey("dtpStart_date") Then
                        Dim dateDateTime As DateTime
                        If dictXml.ContainsKey("dtpStart_time") Then
                            ' The concatenated text is converted back into a DateTime, and Add
                            ' turns it into text again in the current culture. A parse failure is
                            ' caught below, and then no <%date_from%> entry is added at all.
                            dateDateTime = System.DateTime.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString & " " & System.DateTime.Parse(get_tag_from_dictionary("dtpStart_time")).ToLongTimeString
                        Else
                            dateDateTime = System.DateTime.Parse(get_tag_from_dictionary("dtpStart_date")).ToShortDateString
                        End If

                        dictPlaceholders.Add("<%date_from%>", dateDateTime)
                    Else
                        dictPlaceholders.Add("<%date_from%>", "")
                    End If
                Catch ex As Exception
                End Try

                Try

                    ' This follows the same rules as date_from: the _time key wins, and a parse
                    ' failure leaves <%date_to%> out.
                    If dictXml.ContainsKey("dtpStop_date_time") Then
                        dictPlaceholders.Add("<%date_to%>", Left(get_tag_from_dictionary("dtpStop_date"), 10) & " " & get_tag_from_dictionary("dtpStop_date_time"))
                    ElseIf dictXml.ContainsKey("dtpStop_date") Then
                        Dim dateDateTime As DateTime
                        If dictXml.ContainsKey("dtpStop_time") Then
                            dateDateTime = System.DateTime.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString & " " & System.DateTime.Parse(get_tag_from_dictionary("dtpStop_time")).ToLongTimeString
                        Else
                            dateDateTime = System.DateTime.Parse(get_tag_from_dictionary("dtpStop_date")).ToShortDateString
                        End If

                        dictPlaceholders.Add("<%date_to%>", dateDateTime)
                    Else
                        dictPlaceholders.Add("<%date_to%>", "")
                    End If
                Catch ex As Exception
                End Try

                If dictXml.ContainsKey("cmbTool_id_from") Then
                    dictPlaceholders.Add("<%tool_from%>", get_value_in_string(get_tag_from_dictionary("cmbTool_id_from")))
                ElseIf dictXml.ContainsKey("cmbTool_id_from_ttv") Then
                    dictPlaceholders.Add("<%tool_from%>", get_tag_from_dictionary("cmbTool_id_from_ttv"))
                Else
                    dictPlaceholders.Add("<%tool_from%>", "")
                End If

                If dictXml.ContainsKey("cmbTool_id_to") Then
                    dictPlaceholders.Add("<%tool_to%>", get_value_in_string(get_tag_from_dictionary("cmbTool_id_to")))
                ElseIf dictXml.ContainsKey("cmbTool_id_to_ttv") Then
                    dictPlaceholders.Add("<%tool_to%>", get_tag_from_dictionary("cmbTool_id_to_ttv"))
                Else
                    dictPlaceholders.Add("<%tool_to%>", "")
                End If

                'add placeholder for now
                dictPlaceholders.Add("<%now%>", Now.ToString("yyyy-MM-dd HH:mm:ss"))
            End If

        Catch ex As Exception
            logg("Exception occured in clsReports - populate_placeholders, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - populate_placeholders, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - populate_placeholders, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    'Every concrete report should implement its customized prepare function. If prepare fails it will return a string with an error description (why the report was not created). i.e. no data.
    'Succesfull creation of a report should return "". Then the to_pdf() or to_report should be called to get the pdf file or show the report in a preview window
	Public Function CreateReport() As String
        ' bolErrorOccured is only set in the constructor, so these step logs appear only for
        ' reports whose setup already failed.
        If Me.bolErrorOccured Then 'Only going into these logging commands in case that an error has happened. This will improve speed in normal cases.
            logg("Starting Create report. ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
        ' Rebuilt here so that a change to xmlData after construction reaches the placeholders.
        PopulatePlaceholders()
        If Me.bolErrorOccured Then 'Only going into these logging commands in case that an error has happened. This will improve speed in normal cases.
            logg("Placeholders populated. ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
        ' This must run before prepare. prepare writes into the fresh stream, and toReport and
        ' toPdf treat an empty stream as "no report".
        ClearReport() 'Cleaning up just to make sure that the report reports a new one when we change parameters.
        If Me.bolErrorOccured Then 'Only going into these logging commands in case that an error has happened. This will improve speed in normal cases.
            logg("Report cleared. ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        'Creating the report, and the prepare-function in the extending class should handle the storing of memory_stream, dataset and report. Sometimes the prepare function stores xmlSchema in memory_stream
        Dim strResult As String = prepare()
        If Me.bolErrorOccured Then 'Only going into these logging commands in case that an error has happened. This will improve speed in normal cases.
            logg("Report prepared ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        'Should we save result of this to archive?
        SaveReportToArchive()
        If Me.bolErrorOccured Then 'Only going into these logging commands in case that an error has happened. This will improve speed in normal cases.
            logg("Report saved to archive", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        ' "" means the report was created. Any other text is the reason it was not.
        Return strResult
	End Function
    ''' <summary>
    ''' This drops the references only. The report and stream are disposed in CleanUp.
    ''' </summary>
    Private Sub ClearReport()
        msMemory_stream = New MemoryStream
        rptReport = Nothing
        dsDataset = Nothing
    End Sub


    'For the report classes that wants to be able to save the report as PDF directly the msMemoryStream will handle the file data.
    'Convert the data in the msMemoryStream into a PDF and then save it either as an attachment (if called as ticket) or as a file on the local disk (the file path/name is stored in
    Public Overridable Function prepare() As String

        'If result is empty string, we have issues with the creation of the report, and we should write those issues in a plain text message. 
        'In case that we return something different from "" then the string should be sent as a file with the file name "Reason for not creating the report.txt" or similar.
    End Function

    'Creating the archive path according to reports archive settings.
    Private Sub SaveReportToArchive()
        ' When the archive setting cannot be read, ShouldReportBeSavedToArchive returns False and
        ' nothing is saved.
        If ShouldReportBeSavedToArchive() Then
            If StrApp = "fensavo_scheduler" Then
                ' If the folder setting is empty or the folder does not exist, nothing is saved
                ' and nothing is logged.
                Dim strSchedulerPath As String = get_multitable_value("save_to_archive", "folder")
                If Not String.IsNullOrEmpty(strSchedulerPath) Then
                    strSchedulerPath = Trim(strSchedulerPath)
                    If Not strSchedulerPath.EndsWith(Path.DirectorySeparatorChar) Then
                        strSchedulerPath &= Path.DirectorySeparatorChar
                    End If
                    If Directory.Exists(strSchedulerPath) Then
                        'We have enough information in the report_setting table, and we have a path that exists... Lets save the file there.
                        Dim strOriginalFilePath As String = strFile_path
                        Dim strOriginalFileName As String = strFile_name
                        strFile_name = GetReportName() & GetFileEnding()
                        ' The time part of GetReportName contains ":", which is not allowed in
                        ' Windows file names. A report R run at 02:05:09 becomes
                        ' "R_<date>_02_05_09.pdf".
                        strFile_name = strFile_name.Replace(":", "_")
                        strFile_path = strSchedulerPath
                        'It seems like "overwrite" is standard if we have saved to file before, or we just fail (so, let's try that at the moment).
                        toPdf()
                        strFile_name = strOriginalFileName
                        strFile_path = strOriginalFilePath
                    End If
                End If
            Else
                ' Outside the scheduler, the archive request goes to the server with schedule_type
                ' "archive" and record_no -1, together with the current selection xml and custom
                ' xml.
                Dim objFensavoSendData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_report_settings)
                objFensavoSendData.AddValue("username", usFensavo.Username)
                objFensavoSendData.AddValue("command", "save")
                objFensavoSendData.AddValue("setting_name", "save_to_archive")
                objFensavoSendData.AddValue("report_name", report_name)
                objFensavoSendData.AddValue("xml", strXml_data)
                objFensavoSendData.AddValue("schedule_type", "archive") 'Archive is used as schedule type when we save for the archive. That way we can create a new line in the database for "archive" and not conflict with a 
                objFensavoSendData.AddValue("use_custom_xml", bolUse_custom_xml)
                objFensavoSendData.AddValue("custom_xml", strCustom_xml)
                objFensavoSendData.AddValue("record_no", -1)
                Dim intResultCommandId As Integer = objFensavoSendData.Execute.call_code
            End If
        End If
    End Sub
    Public Overridable Function GetReportName() As String
        ' "hh" is the 12-hour clock, so runs at 02:05:09 and 14:05:09 give the same name.
        Return report_name & "_" & Now.ToString("yyyy-MM-dd") & "_" & Now.ToString("hh:mm:ss")
    End Function

    'Checking if we should save the report in the archive or not. 
    Private Function ShouldReportBeSavedToArchive() As Boolean
        Dim bolCreateReportInArchive As Boolean = False
        Try
            ' Any exception from the web service is logged and treated as "do not archive".
            bolCreateReportInArchive = objws.fensavo_get_report_to_archive_company_setting(StrCompany_id, StrCompany_key, report_name)
        Catch ex As Exception
            logg("Exception occured in clsReports - ShouldReportBeSavedToArchive, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - ShouldReportBeSavedToArchive, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - ShouldReportBeSavedToArchive, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return bolCreateReportInArchive
    End Function

    ''' <summary>
    ''' After this, msMemory_stream is Nothing and show_report returns the "cannot create pdf" text
    ''' until CreateReport runs again.
    ''' </summary>
    Public Overridable Sub CleanUp()
        Try
            If msMemory_stream IsNot Nothing Then
                msMemory_stream.Dispose()
                msMemory_stream = Nothing
            End If

            If rptReport IsNot Nothing AndAlso Not rptReport.IsDisposed Then
                rptReport.Dispose()
                rptReport = Nothing
            End If
            dsDataset = Nothing
        Catch ex As Exception
            logg("Exception occured in clsReports - CleanUp, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - CleanUp, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - CleanUp, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
#Region "Interfaces for different types of files"

    'We don't show a report if we want to save the file on the local disk, send it as a ticket or send it as a attachment inemail.
    Public Overridable Function show_report() As String
        ' With no parent, the viewer has no owner window.
        Return show_report(Nothing)
    End Function
    ''' <summary>
    ''' Returns "" when the viewer was opened. Otherwise it returns the translated "cannot create
    ''' pdf" text.
    ''' </summary>
    Public Overridable Function show_report(ByVal parent As Object) As String
        Dim result As String = ""
        Try
            'Showing the created report by decoding the stream and show it as we have the standard viewer.
            result = toReport(parent)
        Catch ex As Exception
            result = tlFensavo.Tl(4660) ' Cannot create pdf file.
            logg("Exception occured in clsReports - show_report, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - show_report, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - show_report, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return result
    End Function
    Private Function toReport(ByVal parent As Object) As String
        Dim result As String = ""
        Try
            If msMemory_stream IsNot Nothing Then
                ' An empty stream means prepare wrote no PDF.
                If msMemory_stream.Length > 0 Then
                    Dim frmPDF As New frmPDF_report_viewer

                    frmPDF.PdfViewer1.LoadDocument(msMemory_stream)
                    frmPDF.Size = New Point(1200, 800)
                    frmPDF.Text = strReport_title
                    ' The layout-based Excel button needs rptReport. The raw-data button only
                    ' needs the dataset, so it is shown even when no report object was kept.
                    If rptReport IsNot Nothing Then
                        frmPDF.showExcelButton = bolToExcel
                    End If
                    frmPDF.showExcelRawDataButton = bolToExcel
                    ' These handlers pass Nothing as the parent, so the Excel windows opened from
                    ' the viewer have no owner.
                    AddHandler frmPDF.toExcelPressed, AddressOf toExcelEvent
                    AddHandler frmPDF.toExcelRawDataPressed, AddressOf toExcelRawDataEvent
                    ' In modal mode this call blocks until the viewer is closed.
                    If Show_report_as_modal Then
                        frmPDF.ShowDialog(parent)
                    Else
                        frmPDF.Show(parent)
                    End If
                Else
                    result = tlFensavo.Tl(4660) '  Cannot create pdf file.
                End If
            Else
                result = tlFensavo.Tl(4660) '  Cannot create pdf file.
            End If
        Catch ex As Exception
            ' Exceptions are logged and the result stays "", so show_report reports success for
            ' errors caught here.
            logg("Exception occured in clsReports - toReport, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - toReport, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - toReport, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return result
    End Function

	'Stores a pdf file on the local disk
	'If result=True then we have successful and if it's false it has failed.
	Public Overridable Function toPdf() As Boolean
        Dim bolResult As Boolean = False
        If True Or Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                'Showing the created report by decoding the stream and show it as we have the standard viewer.

                If msMemory_stream IsNot Nothing AndAlso msMemory_stream.Length > 0 Then
                    Dim PdfViewer1 As New DevExpress.XtraPdfViewer.PdfViewer
                    PdfViewer1.MaxPrintingDpi = 300
                    PdfViewer1.LoadDocument(msMemory_stream)
                    ' If strFile_path or strFile_name is Nothing, the EndsWith calls throw. The
                    ' catch logs it and the function returns False.
                    Dim strFull_file_path As String = strFile_path
                    If Not strFull_file_path.EndsWith(Path.DirectorySeparatorChar) Then strFull_file_path &= Path.DirectorySeparatorChar
                    ' The check is case-sensitive, so "x.PDF" becomes "x.PDF.pdf". The change
                    ' stays in strFile_name after the call.
                    If Not strFile_name.EndsWith(".pdf") Then strFile_name &= (".pdf")
                    strFull_file_path &= strFile_name
                    PdfViewer1.SaveDocument(strFull_file_path)
                    PdfViewer1.CloseDocument()
                    ' True only after SaveDocument has returned.
                    bolResult = True

                End If
            Catch ex As Exception
                logg("Could not create report in clsReport - toPdf, message = " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try

        Else
            logg("Could not create file in clsReport, no file name or file path missing, report name '" & strReport_name & "'", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If

        Return bolResult
    End Function

    Public Overridable Function toExcelRawData(ByVal parent As Object) As String
        Dim result As String = "failed"
        Try
            'Showing the created report by decoding the stream and show it as we have the standard viewer.
            If ds_is_valid(dsDataset) Then
                Dim frmExcel_rawData_viewer As New frmExcel_viewer
                Dim ds_for_excel As New DataSet

                If lstColumn_names_to_excel IsNot Nothing AndAlso lstColumn_names_to_excel.Count > 0 Then
                    ' Only the first table is exported when columns are listed. strExcel_sort and
                    ' strExcel_filter use DataView syntax, and "" means unsorted and unfiltered.
                    Dim dv As New DataView(dsDataset.Tables(0))
                    dv.Sort = strExcel_sort
                    dv.RowFilter = strExcel_filter
                    ' A column name missing from the table throws, which is logged, and the result
                    ' is "failed".
                    ds_for_excel.Tables.Add(dv.ToTable("resultTable", False, lstColumn_names_to_excel.ToArray))
                Else
                    ' Without a column list, the whole dataset is passed, with all its tables
                    ' unsorted.
                    ds_for_excel = dsDataset
                End If

                frmExcel_rawData_viewer.enter_datasources(ds_for_excel, Nothing, Nothing, Nothing, Nothing)
                frmExcel_rawData_viewer.Show()
                result = "OK"
            End If


        Catch ex As Exception
            logg("Exception occured in clsReports - toExcelRawData, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - toExcelRawData, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - toExcelRawData, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return result
    End Function

    Public Overridable Function toExcel(ByVal parent As Object) As String
        Dim result As String = "failed"
        Try
            'Exporting the created report to xls and show it in the excel viewer.
            Dim msNew_stream As New MemoryStream
            ' With no report object kept by prepare, this throws and the exception is only logged.
            rptReport.ExportToXls(msNew_stream, Nothing)
            Dim frmExcel As New frmExcel_viewer
            frmExcel.scControl.LoadDocument(msNew_stream)

            frmExcel.Show(parent)
        Catch ex As Exception
            logg("Exception occured in clsReports - toExcel, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - toExcel, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - toExcel, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return result
    End Function

    Private Sub toExcelEvent()
        toExcel(Nothing)
    End Sub

    Private Sub toExcelRawDataEvent()
        toExcelRawData(Nothing)
    End Sub

    Protected Function get_tag_from_dictionary(ByVal strTag As String, Optional ByVal strStandard_value As String = "") As String
        Try
            ' The default value is returned both for a missing dictionary and for a missing key.
            ' For a missing key, the KeyNotFoundException is caught below.
            If dictXml Is Nothing Then Return strStandard_value
            Dim strValue As String = dictXml(strTag)
            'Workaround due to a potential but with multiselect controls
            'Not re-reviewing this functionality in the client due to different tools with different functionality being used from clients for other purposes.

            If strValue = "true" Then
                strValue = "True"
            End If
            Return strValue
        Catch ex As Exception
            Return strStandard_value
        End Try
    End Function
    ''' <summary>
    ''' Reads only the direct children of the root. Attributes are ignored, and a child's value is
    ''' the joined text of all its descendants, so
    ''' "&lt;r&gt;&lt;a&gt;1&lt;/a&gt;&lt;b&gt;&lt;c&gt;2&lt;/c&gt;&lt;/b&gt;&lt;/r&gt;" gives a=1
    ''' and b=2. A repeated element name throws from Add. An empty string or Nothing returns
    ''' Nothing.
    ''' </summary>
    Private Function xml_to_dictionary(ByVal strXml As String) As Dictionary(Of String, String)
        'Very simple parse of an XML, implemented due to security restrictions on previously implemented method "xpath" and security specification of ERP systems.
        'This method does not respect any names etc. just create a dictionary which adds the tagname as key and the data as value.
        'Tested and it works as expected on results from clsConnection_handler when those results saves xml data in the database.
        'Probably not working if data includes multi-nested tags or <> or similar data inside tag data or as multiselect data. We will see how it works in practise. It needs to be considered before every release if this part is subject to change.
        If strXml <> "" Then
            Dim xe As XElement

            ' Throws XmlException for text that is not well-formed.
            xe = XElement.Parse(strXml)

            Dim xg As Dictionary(Of String, String) = New Dictionary(Of String, String)

            For Each element As XElement In xe.Elements
                xg.Add(element.Name.LocalName, element.Value)
            Next

            Return xg
        Else
            Return Nothing
        End If
    End Function
    'Replace placeholdes in the report title (strReport_title)
	Protected Sub ReplaceTitlePlaceholders()
        Try
            If dictPlaceholders IsNot Nothing Then
                For Each kvp As KeyValuePair(Of String, String) In dictPlaceholders
                    ' Empty values are skipped, so their tags stay visible in the title.
                    If Not String.IsNullOrEmpty(kvp.Key) AndAlso Not String.IsNullOrEmpty(kvp.Value) AndAlso Not String.IsNullOrEmpty(strReport_title) Then
                        strReport_title = strReport_title.Replace(kvp.Key, kvp.Value)
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception occured in clsReports - replace_title_placeholders, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - replace_title_placeholders, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - replace_title_placeholders, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
	End Sub

    'General procedure for looking for all controls in a report, and replace any tags found in the text value.
	Protected Sub replace_tags_in_report(ByVal report As XtraReport, ByVal dictTags As Dictionary(Of String, String))
        Try
            ' Find all label controls of the report.
            For Each label As XRLabel In report.AllControls(Of XRLabel)()
                ' Only texts holding both markers are processed, which skips the replacement loop
                ' for plain labels.
                If contains_tag(label.Text) Then
                    ' Replace the text value of the label.
                    For Each kvp As KeyValuePair(Of String, String) In dictTags
                        label.Text = label.Text.Replace(kvp.Key, kvp.Value)
                    Next
                End If
            Next

            ' Find all Xrtable controls of the report.
            For Each label As XRTableCell In report.AllControls(Of XRTableCell)()
                If contains_tag(label.Text) Then
                    ' Replace the text value of the label.
                    For Each kvp As KeyValuePair(Of String, String) In dictTags
                        label.Text = label.Text.Replace(kvp.Key, kvp.Value)
                    Next
                End If
            Next
        Catch ex As Exception
            logg("Exception occured in clsReports - replace_tags_in_report, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - replace_tags_in_report, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - replace_tags_in_report, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
	End Sub
    Private Function contains_tag(ByVal text As String) As Boolean
        ' Both markers must appear somewhere in the text, in any order. It does not check that
        ' they form one tag.
        Return text.Contains("<%") And text.Contains("%>")
    End Function
    ''' <summary>
    ''' Returns the next free row. Point X is the column (0 or 1) and Y is the row. For example,
    ''' with "date", a combo machine, shift and tools, the rows are title 0, department 1, zone 2,
    ''' category 3, machine 4, shift 5, interval picker 6, dates 7 and tools 8, and the return value
    ''' is 9.
    ''' </summary>
    Protected Function add_selection_standard_controls(ByVal show_date As String, ByVal machine_selection As String, ByVal show_shift As Boolean, Optional ByVal show_tools As Boolean = False, Optional bolOnly_used_tools As Boolean = False) As Integer
        Dim result As Integer = 0

        Try
            'Title question.
            Dim title_container As New clsDataObjectContainer("txtReport_title", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.TitleAdder, clsData.enmDataType.None, tlFensavo.Tl(3791))
            title_container.showShift = show_shift
            title_container.showTools = show_tools
            title_container.columnSpan = 2
            lstSelection_components.Add(title_container)
            result += 1

            'Department
            lstSelection_components.Add(New clsDataObjectContainer("cmbDepartment_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Department, tlFensavo.Tl(3794)))
            lstSelection_components.Add(New clsDataObjectContainer("cmbDepartment_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Department, tlFensavo.Tl(3795)))
            result += 1

            'Zone
            lstSelection_components.Add(New clsDataObjectContainer("cmbZone_from_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Zone, tlFensavo.Tl(3796)))
            lstSelection_components.Add(New clsDataObjectContainer("cmbZone_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Zone, tlFensavo.Tl(3797)))
			result += 1

            'Category (or class).
            lstSelection_components.Add(New clsDataObjectContainer("cmbCategory_from_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Category, tlFensavo.Tl(3799)))
            lstSelection_components.Add(New clsDataObjectContainer("cmbCategory_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Category, tlFensavo.Tl(3798)))
            result += 1

            'Machine
            If machine_selection = "CheckedComboBoxEdit" Then
                ' The checked combo saves its selection under "ccbeMachine" with the multi-select
                ' separator. PopulatePlaceholders uses that value for both machine placeholders.
                Dim cont_container As New clsDataObjectContainer("ccbeMachine", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.CheckedComboBoxEdit, clsData.enmDataType.Machine, tlFensavo.Tl(3800))
                cont_container.AddAll = True
                lstSelection_components.Add(cont_container)
                result += 1
            Else
                lstSelection_components.Add(New clsDataObjectContainer("cmbMachine_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine, tlFensavo.Tl(3800)))
                lstSelection_components.Add(New clsDataObjectContainer("cmbMachine_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine, tlFensavo.Tl(3801)))
                result += 1
            End If

            'Shift control.
            If show_shift Then
                Dim shift_container As New clsDataObjectContainer("cmbShift_from_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Shift, tlFensavo.Tl(3803))
                shift_container.SkipShift0And999 = True
                lstSelection_components.Add(shift_container)
                Dim shift_to_container As New clsDataObjectContainer("cmbShift_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Shift, tlFensavo.Tl(3802))
                shift_to_container.SkipShift0And999 = True
                lstSelection_components.Add(shift_to_container)
                result += 1
            End If

            'Date controls.
            If Not show_date = "text" AndAlso Not show_date = "combo" Then
                If show_date = "date_and_time" Then
                    ' The interval picker takes the current row and the two date edits the row
                    ' below it, which is why two rows are counted.
                    lstSelection_components.Add(New clsDataObjectContainer("dtpStart_date", New System.Drawing.Point(0, result + 1), clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None, tlFensavo.Tl(4009)))
                    lstSelection_components.Add(New clsDataObjectContainer("dtpStop_date", New System.Drawing.Point(1, result + 1), clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None, tlFensavo.Tl(4010)))
                    lstSelection_components.Add(New clsDataObjectContainer("tipTime_interval_picker", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.TimeIntervalPicker, clsData.enmDataType.None, tlFensavo.Tl(1974)))
                    result += 2
                ElseIf show_date = "date" Then
                    lstSelection_components.Add(New clsDataObjectContainer("dtpStart_date", New System.Drawing.Point(0, result + 1), clsDataObjectContainer.enmContainerType.DateEdit, clsData.enmDataType.None, tlFensavo.Tl(4009)))
                    lstSelection_components.Add(New clsDataObjectContainer("dtpStop_date", New System.Drawing.Point(1, result + 1), clsDataObjectContainer.enmContainerType.DateEdit, clsData.enmDataType.None, tlFensavo.Tl(4010)))
                    lstSelection_components.Add(New clsDataObjectContainer("tipTime_interval_picker", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.TimeIntervalPicker, clsData.enmDataType.None, tlFensavo.Tl(1974)))
                    result += 2
                End If
            End If

            'Adding the Tool control
            If show_tools Then
                ' The two branches differ only in the data type of the list.
                If bolOnly_used_tools Then
                    Dim cont_no_filter As New clsDataObjectContainer("cmbTool_id_from_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ToolsInUse, tlFensavo.Tl(3804))
                    cont_no_filter.AddNone = True
                    ' The "-" entry stores "", which gives an empty tool placeholder.
                    cont_no_filter.NoneValue = ""
                    cont_no_filter.NoneDescription = "-"
                    lstSelection_components.Add(cont_no_filter)
                    Dim cont As New clsDataObjectContainer("cmbTool_id_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ToolsInUse, tlFensavo.Tl(3805))
                    cont.AddNone = True
                    cont.NoneValue = ""
                    cont.NoneDescription = "-"
                    lstSelection_components.Add(cont)
                Else
                    Dim cont_no_filter As New clsDataObjectContainer("cmbTool_id_from_ttv", New System.Drawing.Point(0, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Tool, tlFensavo.Tl(3804))
                    cont_no_filter.AddNone = True
                    cont_no_filter.NoneValue = ""
                    cont_no_filter.NoneDescription = "-"
                    lstSelection_components.Add(cont_no_filter)
                    Dim cont As New clsDataObjectContainer("cmbTool_id_to_ttv", New System.Drawing.Point(1, result), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Tool, tlFensavo.Tl(3805))
                    cont.AddNone = True
                    cont.NoneValue = ""
                    cont.NoneDescription = "-"
                    lstSelection_components.Add(cont)
                End If
                result += 1
            End If
        Catch ex As Exception
            logg("Exception occured in clsReports - add_selection_standard_controls, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - add_selection_standard_controls, inner exception message: " & ex.GetInnerExceptionMessage, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Exception occured in clsReports - add_selection_standard_controls, stacktrace: " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' If an exception occurs partway, the controls added so far stay in the list, and the row
        ' count reached so far is returned.
        Return result
    End Function

    Public Function getReportSelectionList() As List(Of clsDataObjectContainer)
        ' This returns the list itself, so changes made by the caller affect this report.
        Return lstSelection_components
    End Function
#End Region

    Public Overridable Function GetDsWithXmlSchema() As DataSet
        ' The base version returns an empty DataSet with no schema.
        Return New DataSet
    End Function
    Public Overridable Function GetFileEnding() As Object
        ' Used to build the archive file name. toPdf appends ".pdf" again if the name does not
        ' already end with it.
        Return ".pdf"
    End Function

End Class
