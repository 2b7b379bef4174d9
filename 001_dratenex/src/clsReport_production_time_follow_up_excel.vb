' Builds the production time follow-up report as an Excel workbook. prepare copies the selection
' values (date/time range, department, category, zone, machine and shift bounds, optional template
' and title) from the base class dictionary into fields, then calls generateReport, which stores
' the web service result in dsDataset. show_report and toPdf both call CreateExcelFile, which
' fills an Excel template with dsDataset and saves it to strResultFile. show_report then opens
' that file, while toPdf copies it to the configured target. Because of this, prepare must run
' before either output method, or the workbook is built from whatever dataset was last loaded.
Imports System.IO
Imports DevExpress.Spreadsheet
Imports dratenex.modShared

Public Class clsReport_production_time_follow_up_excel
    Inherits dratenex.clsReports

    ''' <summary>
    ''' Each holds a date part and a time part joined as text by prepare, and is passed to the web
    ''' service without parsing.
    ''' </summary>
    Private start_date As String
    Private stop_date As String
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
    ''' The shift bounds are Integer while every other bound is text, so prepare converts the tag
    ''' text implicitly; text that is not numeric throws into prepare's handler.
    ''' </summary>
    Private shift_from As Integer
    Private shift_from_description As String
    Private shift_to As Integer
    Private shift_to_description As String

    Dim strSql_template As String
    ''' <summary>
    ''' generateReport deletes this file and CreateExcelFile rewrites it; show_report and toPdf only
    ''' proceed if it exists.
    ''' </summary>
    Private strResultFile As String = currentDirectory & "user_files" & Path.DirectorySeparatorChar & "report_production_time_follow_up.xlsx"
    Dim currentDirectory As String = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar

    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml, bolEtouch)
        bolShowSettingsButton = True
    End Sub

    Protected Overrides Sub addReportSelectionControls()
        Dim intRow As Integer
        'add date & time
        intRow = add_selection_standard_controls("date_and_time", "standard", True, False, False)

        Dim tmp_cnt As New clsDataObjectContainer("cmbExcel_template", New System.Drawing.Point(0, intRow), clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ExcelTemplate, tlFensavo.Tl(4412))
        ' AddNone offers a no-template entry, so the user can keep the built-in workbook layout.
        tmp_cnt.AddNone = True
        lstSelection_components.Add(tmp_cnt)
    End Sub

    Public Overrides Function prepare() As String
        MyBase.prepare()
        ' Stays "failed" if anything before generateReport throws, because the handler below does
        ' not change it.
        Dim strReturn As String = "failed"

        Try
            '*** start timing ***
            start_date = Left(get_tag_from_dictionary("dtpStart_date", ""), 10) & " " & get_tag_from_dictionary("dtpStart_date_time", "")
            stop_date = Left(get_tag_from_dictionary("dtpStop_date", ""), 10) & " " & get_tag_from_dictionary("dtpStop_date_time", "")

            ' Whether the combo key exists decides the source: a combo value goes through
            ' get_value_in_string, otherwise the text-viewer "_ttv" value is used as typed.
            If dictXml.ContainsKey("cmbDepartment") Then
                department_from = get_value_in_string(get_tag_from_dictionary("cmbDepartment", ""))
            Else
                department_from = get_tag_from_dictionary("cmbDepartment_ttv", "")
            End If

            If dictXml.ContainsKey("cmbDepartment_to") Then
                department_to = get_value_in_string(get_tag_from_dictionary("cmbDepartment_to", ""))
            Else
                department_to = get_tag_from_dictionary("cmbDepartment_to_ttv", "")
            End If

            If dictXml.ContainsKey("cmbCategory_from") Then ' multiselect
                category_from = get_value_in_string(get_tag_from_dictionary("cmbCategory_from", ""))
                category_description_from = get_tag_from_dictionary("cmbCategory_from_description", "")
            Else ' textviewer
                category_from = get_tag_from_dictionary("cmbCategory_from_ttv", "")
            End If
            If dictXml.ContainsKey("cmbCategory_to") Then ' multiselect
                category_to = get_value_in_string(get_tag_from_dictionary("cmbCategory_to", ""))
            Else ' textviewer
                category_to = get_tag_from_dictionary("cmbCategory_to_ttv", "")
                category_description_to = get_tag_from_dictionary("cmbCategory_to_description", "")
            End If

            If dictXml.ContainsKey("cmbZone_from") Then
                zone_from = get_value_in_string(get_tag_from_dictionary("cmbZone_from", ""))
            Else
                zone_from = get_tag_from_dictionary("cmbZone_from_ttv", "")
                zone_description_from = get_tag_from_dictionary("cmbZone_from_description", "")
            End If
            If dictXml.ContainsKey("cmbZone_to") Then
                zone_to = get_value_in_string(get_tag_from_dictionary("cmbZone_to", ""))
            Else
                zone_to = get_tag_from_dictionary("cmbZone_to_ttv", "")
                zone_description_to = get_tag_from_dictionary("cmbZone_to_description", "")
            End If


            If dictXml.ContainsKey("cmbMachine") Then
                machine_from = get_value_in_string(get_tag_from_dictionary("cmbMachine", ""))
            Else
                machine_from = get_tag_from_dictionary("cmbMachine_ttv", "")
            End If
            If dictXml.ContainsKey("cmbMachine_to") Then
                machine_to = get_value_in_string(get_tag_from_dictionary("cmbMachine_to", ""))
            Else
                machine_to = get_tag_from_dictionary("cmbMachine_to_ttv", "")
            End If

            If dictXml.ContainsKey("cmbShift_from") Then
                shift_from = get_tag_from_dictionary("cmbShift_from", "")
            Else
                shift_from = get_tag_from_dictionary("cmbShift_from_ttv", "")
            End If

            If dictXml.ContainsKey("cmbShift_to") Then
                shift_to = get_tag_from_dictionary("cmbShift_to", "")
            Else
                shift_to = get_tag_from_dictionary("cmbShift_to_ttv", "")
            End If

            '*** optional parameters ***
            Try
                ' Any failure here leaves "-1", which CreateExcelFile treats as no custom
                ' template.
                strSql_template = get_tag_from_dictionary("cmbExcel_template", "")
            Catch ex As Exception
                strSql_template = "-1"
            End Try

            '*** report title ***
            strReport_title = get_tag_from_dictionary("txtReport_title", "")
            Call ReplaceTitlePlaceholders()

            ' The outcome of prepare is generateReport's "ok" or "failed".
            strReturn = generateReport()
        Catch ex As Exception
            logg("Errors occurred in clsReport_production_follow_up_excel - load_report, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_follow_up_excel - load_report")
            bugsnagClient.Notify(ex)
        End Try

        Return strReturn

    End Function
    Private Function generateReport()
        Dim strReturn As String = "failed"

        Try
            ' Removing the previous result first means a stale workbook cannot be opened or copied
            ' if the new one is never written.
            If File.Exists(strResultFile) Then File.Delete(strResultFile)
            ' The caller's timeout is saved and restored in Finally, so objws keeps it even when
            ' the long report call throws.
            Dim timeout = objws.Timeout
            objws.Timeout = 300000  ' 5 minuter
            Try
                dsDataset = objws.fensavo_report_production_time_follow_up_excel(StrCompany_id, StrCompany_key, machine_from, machine_to, department_from, department_to, category_from, category_to, zone_from, zone_to, shift_from, shift_to, start_date, stop_date)
            Finally
                objws.Timeout = timeout
            End Try
            ' Only Nothing counts as failure; a dataset with no tables or rows still returns "ok".
            If dsDataset IsNot Nothing Then
                strReturn = "ok"
            End If
        Catch ex As Exception
            logg("Errors occurred in clsReport_production_follow_up_excel - generateReport, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_follow_up_excel - generateReport")
            bugsnagClient.Notify(ex)
        End Try

        Return strReturn
    End Function
    ''' <summary>
    ''' Loads either a downloaded custom template or the built-in one, binds dsDataset, saves to
    ''' strResultFile and disposes the viewer.
    ''' </summary>
    Private Sub CreateExcelFile()
        Dim frmExcel As New frmExcel_viewer
        Dim strTemplate_name As String = currentDirectory & "excel_templates" & Path.DirectorySeparatorChar & "report_production_time_follow_up_template"

        If strSql_template <> "-1" And strSql_template <> "" And strSql_template <> "<none>" Then
            Try
                Dim tmpDataset As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, strSql_template)
                If ds_is_valid(tmpDataset) Then
                    Try
                        Dim dr As DataRow = tmpDataset.Tables(0).Rows(0)
                        ' The downloaded bytes go next to the built-in template with a "_temp"
                        ' suffix. The name changes only after the write succeeds, so a failed
                        ' download or write falls back to the built-in template.
                        File.WriteAllBytes(strTemplate_name & "_temp.xlsx", dr("data")) ' Requires System.IO
                        strTemplate_name = strTemplate_name & "_temp"

                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
            ' In the custom-template branch the chart title is left as the template defines it.
            frmExcel.load_template(strTemplate_name & ".xlsx")
            frmExcel.enter_datasources(dsDataset)
        Else
            frmExcel.load_template(strTemplate_name & ".xlsx")
            frmExcel.enter_datasources(dsDataset)

            ' The title is set only when the template has a chart named "DiagramTemplate": the
            ' report title if one was given, otherwise a translated default.
            Dim chart As Charts.Chart = frmExcel.get_chart_by_name("DiagramTemplate")
            If chart IsNot Nothing Then
                If strReport_title = "" Then
                    chart.Title.SetValue(tlFensavo.Tl(5165))
                Else
                    chart.Title.SetValue(strReport_title)
                End If
            End If
        End If

        ' The workbook is saved before the control is reset to an empty document and the viewer
        ' disposed.
        frmExcel.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)
        frmExcel.scControl.CreateNewDocument()
        frmExcel.Dispose()

    End Sub
    Public Overrides Function show_report(parent As Object) As String
        Dim strReturn As String = ""

        Try
            ' Returns an empty string on success; otherwise a translated message, either for a
            ' missing result file or for an exception.
            CreateExcelFile()
            If File.Exists(strResultFile) Then
                Process.Start(strResultFile)
            Else
                strReturn = tlFensavo.Tl(5166)
            End If

        Catch ex As Exception
            strReturn = tlFensavo.Tl(4660)
            logg("Could not show report in clsReport_production_follow_up_excel - generate_report, message = " & ex.Message)
        End Try
        Return strReturn
    End Function
    ''' <summary>
    ''' Produces an .xlsx copy of the result, not a PDF; returns True only after the copy succeeds.
    ''' </summary>
    Public Overrides Function toPdf() As Boolean
        Dim bolReturn As Boolean = False

        Call CreateExcelFile()
        If Not String.IsNullOrEmpty(strFile_name) And Not String.IsNullOrEmpty(strFile_path) Then
            Try
                Dim strFileNameAndPath As String = strFile_path
                ' For example, path "reports" and name "week" give "reports", a separator, then
                ' "week.xlsx".
                If Not strFileNameAndPath.EndsWith(Path.DirectorySeparatorChar) Then strFileNameAndPath = strFileNameAndPath & Path.DirectorySeparatorChar
                ' strFile_name is changed in place; the EndsWith check keeps repeated calls from
                ' adding ".xlsx" twice.
                If Not strFile_name.EndsWith(".xlsx") Then strFile_name = strFile_name & ".xlsx"
                strFileNameAndPath = strFileNameAndPath & strFile_name
                If File.Exists(strResultFile) Then
                    ' File.Copy does not overwrite, so an existing target throws; the exception is
                    ' logged and the result stays False.
                    File.Copy(strResultFile, strFileNameAndPath)
                    bolReturn = True
                Else
                    logg(tlFensavo.Tl(5166))
                End If
            Catch ex As Exception
                logg("Could not copy report in clsReport_production_follow_up_to_excel - toPdf, message = " & ex.Message)
                LeaveBreadCrumbs("Errors occurred clsReport_production_follow_up_excel - toPdf")
                bugsnagClient.Notify(ex)
            End Try
        Else
            logg("Could not create file in clsReport_production_follow_up_to_excel, no file name or file path missing, report name '" & strReport_name & "'")
        End If

        Return bolReturn
    End Function
    Public Overrides Function GetFileEnding()
        Return ".xlsx"
    End Function

End Class
