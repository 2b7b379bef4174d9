' Builds the shift handover report as an Excel workbook. prepare clears any earlier viewer and
' reads the date/time range, report number and optional template record number. It then calls
' generate_report, which stores the web service dataset in dsDataset. show_report and toPdf both
' call CreateExcelFile, which loads a downloaded template into a fresh frmExcel_viewer, binds
' dsDataset, sets the chart title and saves to strResultFile. show_report opens that file, and
' toPdf copies it to the configured path, so prepare has to run first.
Imports System.IO
Imports DevExpress.Spreadsheet
Imports dratenex.modShared


Public Class clsReport_shift_handover_to_excel
    Inherits dratenex.clsReports

    Dim strStart_date As String
    Dim strStop_date As String

    Dim intReport_number As Integer

    ''' <summary>
    ''' IIf adds a separator only when the working directory lacks one. This field is declared
    ''' before strResultFile, so it is already set when that path is built.
    ''' </summary>
    Dim strCurrentDirectory As String = IIf(Directory.GetCurrentDirectory.EndsWith(Path.DirectorySeparatorChar), Directory.GetCurrentDirectory, Directory.GetCurrentDirectory & Path.DirectorySeparatorChar)
    Dim strResultFile As String = strCurrentDirectory & "user_files" & Path.DirectorySeparatorChar & "report_shift_handover.xlsx"
    Dim strSql_template As String

    ''' <summary>
    ''' Created by CreateExcelFile and disposed and cleared both there and in prepare, so no viewer
    ''' outlives one build.
    ''' </summary>
    Private frmExcel As frmExcel_viewer

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)

        bolShowSettingsButton = True

    End Sub

    Protected Overrides Sub addReportSelectionControls()
        Try
            Dim intRow As Integer

            intRow = 0

            ' Layout: the interval picker is at row 0, start and stop at row 1 in columns 0 and 1,
            ' the report number at row 2, and the template combo at row 3 spanning two columns.
            lstSelection_components.Add(New clsDataObjectContainer("dtpStart_date", New System.Drawing.Point(0, intRow + 1), clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None, tlFensavo.Tl(4009)))
            lstSelection_components.Add(New clsDataObjectContainer("dtpStop_date", New System.Drawing.Point(1, intRow + 1), clsDataObjectContainer.enmContainerType.DateAndTimeEdit, clsData.enmDataType.None, tlFensavo.Tl(4010)))
            lstSelection_components.Add(New clsDataObjectContainer("tipTime_interval_picker", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.TimeIntervalPicker, clsData.enmDataType.None, tlFensavo.Tl(1974)))
            intRow += 2

            Dim tmpReport_edit As New clsDataObjectContainer("seReport_edit", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.SpinEdit, clsData.enmDataType.None, tlFensavo.Tl(5847))
            lstSelection_components.Add(tmpReport_edit)
            intRow += 1

            Dim tmp_cnt As New clsDataObjectContainer("cmbExcel_template", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ExcelTemplate, tlFensavo.Tl(4412))
            tmp_cnt.AddNone = True
            ' The no-template entry carries "-1", the value CreateExcelFile checks before
            ' downloading a template.
            tmp_cnt.NoneValue = "-1"
            tmp_cnt.columnSpan = 2
            lstSelection_components.Add(tmp_cnt)
            intRow += 1

        Catch ex As Exception
            logg("Exception occured in clsReport_shift_handover_to_excel - addReportSelectionControls, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_shift_handover_to_excel - addReportSelectionControls")
            bugsnagClient.Notify(ex)
        End Try
    End Sub
    Public Overrides Function prepare() As String
        MyBase.prepare()
        If frmExcel IsNot Nothing Then frmExcel.Dispose()
        frmExcel = Nothing
        Dim strReturn As String = ""

        Try

            '* remove old file *
            If File.Exists(strResultFile) Then File.Delete(strResultFile)
            '**** start timing ***
            Try
                Dim dtmStart As Date
                Dim dtmStop As Date

                ' The joined date and time text is converted implicitly to Date. If the conversion
                ' fails, the empty handler keeps the previous strStart_date and strStop_date
                ' values.
                dtmStart = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
                dtmStop = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")

                ' The fixed "yyyy-MM-dd HH:mm:ss" text is what the web service receives, whatever
                ' the local date format.
                strStart_date = dtmStart.ToString("yyyy-MM-dd HH:mm:ss")
                strStop_date = dtmStop.ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex As Exception
            End Try

            ' Converted implicitly to Integer; text that is not numeric throws into the outer
            ' handler, so prepare returns "" without querying.
            intReport_number = get_tag_from_dictionary("seReport_edit", "")
            '*** optional parameters ***
            Try
                ' CInt turns any non-numeric selection into an exception, which maps it to "-1"
                ' (no template).
                strSql_template = CInt(get_tag_from_dictionary("cmbExcel_template", ""))
            Catch ex As Exception
                strSql_template = "-1"
            End Try

            strReturn = generate_report()
        Catch ex As Exception
            logg("Exception occured Integer clsReport_shift_handover_to_excel - prepare, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_shift_handover_to_excel - prepare")
            bugsnagClient.Notify(ex)
        End Try

        Return strReturn

    End Function
    Private Function generate_report() As String

        Dim strReturn As String = ""
        Try

            ' Success requires a dataset with at least one table. Otherwise the failure text is
            ' also stored in reportMessage.
            dsDataset = objws.fensavo_get_report_shift_handover_report(StrCompany_id, StrCompany_key, strStart_date, strStop_date, intReport_number)

            If dsDataset IsNot Nothing AndAlso dsDataset.Tables.Count > 0 Then
                strReturn = "OK"
            Else
                strReturn = "failed downloding data. "
                reportMessage = strReturn
            End If

        Catch ex As Exception
            logg("Exception occured in clsReport_shift_handover_to_excel - generate_report, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_shift_handover_to_excel - generate_report")
            bugsnagClient.Notify(ex)
            strReturn = tlFensavo.Tl(1663) & ", " & tlFensavo.Tl(1354)
            reportMessage = strReturn
        End Try

        Return strReturn
    End Function

    Private Sub CreateExcelFile()
        If frmExcel IsNot Nothing Then frmExcel.Dispose()
        frmExcel = New frmExcel_viewer
        ' Unlike the production report, a chosen template is loaded straight from the downloaded
        ' bytes, with no temporary file. With "-1", or when the download fails, no template is
        ' loaded before binding.
        If strSql_template <> "-1" Then
            Try
                Dim tmpDataset As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, strSql_template)
                If ds_is_valid(tmpDataset) Then
                    Try
                        Dim dr As DataRow = tmpDataset.Tables(0).Rows(0)
                        frmExcel.load_template(dr("data"))
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        End If

        frmExcel.enter_datasources(dsDataset)

        ' The chart title is set whichever template is used: the report title, or a translated
        ' default when it is empty.
        Dim chart As Charts.Chart = frmExcel.get_chart_by_name("DiagramTemplate")
        If chart IsNot Nothing Then
            If strReport_title = "" Then
                chart.Title.SetValue(tlFensavo.Tl(5165))
            Else
                chart.Title.SetValue(strReport_title)
            End If
        End If

        frmExcel.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)

        ' The control is reset to an empty document, then the viewer is disposed and cleared so
        ' the next build starts fresh.
        frmExcel.scControl.CreateNewDocument()
        frmExcel.Dispose()
        frmExcel = Nothing

    End Sub
    Public Overrides Function show_report(parent As Object) As String
        Dim strReturn As String = ""

        Try
            ' An exception is logged and reported, and the translated error text is returned
            ' instead of an empty string.
            CreateExcelFile()
            If File.Exists(strResultFile) Then
                Process.Start(strResultFile)
            Else
                strReturn = tlFensavo.Tl(5166)
            End If

        Catch ex As Exception
            strReturn = tlFensavo.Tl(4660)
            logg("Could not show report in clsReport_shift_handover_to_excel - show_report, message = " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_shift_handover_to_excel - show_report")
            bugsnagClient.Notify(ex)
        End Try
        Return strReturn
    End Function
    ''' <summary>
    ''' Writes an .xlsx copy to the configured path and file name, adding a separator and extension
    ''' when missing. Returns True only when the copy succeeds; an existing target makes File.Copy
    ''' throw.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim bolReturn As Boolean = False

        Call CreateExcelFile()
        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                Dim strFileNameAndPath As String = strFile_path
                If Not strFileNameAndPath.EndsWith(Path.DirectorySeparatorChar) Then strFileNameAndPath = strFileNameAndPath & Path.DirectorySeparatorChar
                If Not strFile_name.EndsWith(".xlsx") Then strFile_name = strFile_name & ".xlsx"
                strFileNameAndPath = strFileNameAndPath & strFile_name
                If File.Exists(strResultFile) Then
                    File.Copy(strResultFile, strFileNameAndPath)
                    bolReturn = True
                Else
                    logg(tlFensavo.Tl(5166))
                End If
            Catch ex As Exception
                logg("Could not copy report in clsReport_shift_handover_to_excel - toPdf, message = " & ex.Message)
                LeaveBreadCrumbs("Errors occurred clsReport_shift_handover_to_excel - toPdf")
                bugsnagClient.Notify(ex)
            End Try
        Else
            logg("Could not create file in clsReport_shift_handover_to_excel, no file name or file path missing, report name '" & strReport_name & "'")
        End If

        Return bolReturn

    End Function
    ''' <summary>
    ''' Matches the .xlsx file that toPdf copies.
    ''' </summary>
    Public Overrides Function GetFileEnding()
        Return ".xlsx"
    End Function
End Class
