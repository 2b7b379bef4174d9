' Prepares the data and output for a detailed production report. Stop rows are rebuilt through web
' service calls into a "stop_list" table related to the machines table, and stop notes are merged
' per machine and stop reason. When strExcelTemplate is non-empty, output is a workbook saved to
' strResultFile, which show_report opens and toPdf copies to the configured folder. Otherwise both
' defer to the base report. GetFileEnding applies the same template test, so the extension always
' matches the output path.
Imports dratenex.clsDatatables
Imports dratenex.clsReports.ToControls
Imports eltevik
Imports DevExpress.XtraReports.UI

Partial Public Class clsReport_production_report_details
    Inherits clsReports

    ''' <summary>
    ''' Works in two passes over stop_time. The first pass collects the distinct trimmed notes per
    ''' machine and stop reason and joins them, each followed by "; ". The second pass overwrites
    ''' every row's note with the joined string for its pair. For example, notes "a", " a " and "b"
    ''' for machine M and reason R all become "a; b; ".
    ''' </summary>
    Private Sub CreateStopNoteString()
        Try
            Dim dicMachineStopReasonNote As New Dictionary(Of String, Dictionary(Of String, String))
            ' Mirrors the string dictionary and is only used for the duplicate test, so both
            ' dictionaries must always be updated together at the same keys.
            Dim dicMachineStopReasonList As New Dictionary(Of String, Dictionary(Of String, List(Of String)))
            Dim currentMachine As String
            Dim currentStopReason As String

            'Create a string with all the stop notes and add to the dictionaries above.
            For Each r As DataRow In dsDataset.Tables("stop_time").Rows
                ' Rows whose trimmed note is "@!" add nothing to the joined text. The second pass
                ' still rewrites them, to their pair's string or to "" if no other row of that
                ' pair contributed.
                If LTrim(RTrim(CStr(r.Item("note")))) = "@!" Then Continue For
                currentMachine = CStr(r.Item("machine_id"))
                currentStopReason = CStr(r.Item("stop_reason"))

                If dicMachineStopReasonNote.ContainsKey(currentMachine) Then 'Check if machine exist in dictionary
                    If dicMachineStopReasonNote(currentMachine).ContainsKey(currentStopReason) Then 'Check if stop reasone is already processed
                        ' List.Contains compares exact trimmed text, so notes differing only in
                        ' letter case are both kept.
                        If Not dicMachineStopReasonList(currentMachine)(currentStopReason).Contains(LTrim(RTrim(CStr(r.Item("note"))))) Then
                            'If note is not already added
                            dicMachineStopReasonNote(currentMachine)(currentStopReason) += LTrim(RTrim(CStr(r.Item("note")))) & "; "
                            dicMachineStopReasonList(currentMachine)(currentStopReason).Add(LTrim(RTrim(CStr(r.Item("note")))))
                        End If
                    Else
                        dicMachineStopReasonNote(currentMachine).Add(currentStopReason, LTrim(RTrim(CStr(r.Item("note")))) & "; ")
                        dicMachineStopReasonList(currentMachine).Add(currentStopReason, New List(Of String))
                        dicMachineStopReasonList(currentMachine)(currentStopReason).Add(LTrim(RTrim(CStr(r.Item("note")))))
                    End If
                Else
                    dicMachineStopReasonNote.Add(currentMachine, New Dictionary(Of String, String))
                    dicMachineStopReasonNote(currentMachine).Add(currentStopReason, LTrim(RTrim(CStr(r.Item("note")))) & "; ")
                    dicMachineStopReasonList.Add(currentMachine, New Dictionary(Of String, List(Of String)))
                    dicMachineStopReasonList(currentMachine).Add(currentStopReason, New List(Of String))
                    dicMachineStopReasonList(currentMachine)(currentStopReason).Add(LTrim(RTrim(CStr(r.Item("note")))))
                End If
            Next

            'Add the stop note strings instead of the original stop notes
            For Each r As DataRow In dsDataset.Tables("stop_time").Rows
                currentMachine = CStr(r.Item("machine_id"))
                currentStopReason = CStr(r.Item("stop_reason"))

                If dicMachineStopReasonNote.ContainsKey(currentMachine) Then
                    If dicMachineStopReasonNote(currentMachine).ContainsKey(currentStopReason) Then
                        ' The rewrite happens in place, so any later reader of stop_time sees the
                        ' merged text rather than the per-row notes.
                        r.Item("note") = dicMachineStopReasonNote(currentMachine)(currentStopReason)
                    Else
                        r.Item("note") = ""
                    End If
                Else
                    r.Item("note") = ""
                End If
            Next

        Catch ex As Exception
            ' The exception is logged and reported but not rethrown, so report generation carries
            ' on with whatever rows were already rewritten.
            logg("Exception occured in clsReport_time_distribution_department_list2 - generate report, failed stop notes message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - generate failed stop notes", Bugsnag.BreadcrumbType.Log)
            bugsnagClient.Notify(ex)
        End Try

    End Sub
    ' The stop list is built on the server under this key (the username parameter), so that
    ' each report object reads back only its own rows.
    Private ReadOnly strObject_ID As String = Guid.NewGuid().ToString("N")
    ''' <summary>
    ''' Returns the same per-instance key on every call, so all calls in CreateAndInsertStopList
    ''' write and read one server-side list.
    ''' </summary>
    Private Function GetObject_ID() As String
        Return strObject_ID
    End Function
    ''' <summary>
    ''' Call order matters. The first call passes an empty machine and True, then one call is made
    ''' per machine with False, and only then is the result fetched. This requires dsDataset to
    ''' already hold a "machines" table with object_no. Running it twice on one dataset would fail,
    ''' because "stop_list" and the relation name would already exist.
    ''' </summary>
    Private Sub CreateAndInsertStopList()
        'Fill stop_list with time for the machines between start and stop. 
        'Therefore first add all the machines in the department, then table machine will contain the machines.
        Dim ds As DataSet = Nothing

        'Add relegant machines to the department
        objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, "",
                                                  strStart_date, strStop_date, "", GetObject_ID, intShift_from, intShift_to,
                                                  "", "", "", "", 0, True, False)

        'Then add the relevant stops times to the machines
        For Each r As DataRow In dsDataset.Tables("machines").Rows
            ' Each machine's object_no is passed so the server adds that machine's stops between
            ' strStart_date and strStop_date within the shift range.
            objws.fensavo_report_stop_list_16_1_44(StrCompany_id, StrCompany_key, CStr(r.Item("object_no")),
                                                         strStart_date, strStop_date, "", GetObject_ID, intShift_from, intShift_to,
                                                         "", "", "", "", 0, False, False)

        Next
        ds = objws.get_stop_reason_list_result(StrCompany_id, StrCompany_key,
                                                             "normal", "", GetObject_ID, "report_stopreason_list")
        ' When nothing comes back, neither the table nor the relation is added, so later consumers
        ' must cope with their absence.
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            ds.Tables(0).TableName = "stop_list"
            ' A copy is added because a DataTable can belong to only one DataSet, and adding the
            ' fetched table directly would throw.
            dsDataset.Tables.Add(ds.Tables(0).Copy)
            ' By default this relation also creates constraints, so object_no must be unique and
            ' every stop_list machine_id must match a machine, or Add throws.
            dsDataset.Relations.Add(New DataRelation("machine -> stop_list", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("stop_list").Columns("machine_id")))
        End If
    End Sub

    ''' <summary>
    ''' A template value of "-1" skips loading a stored template. Any failure while fetching or
    ''' loading one, including a non-numeric value in CInt, is swallowed and leaves a blank
    ''' workbook.
    ''' </summary>
    Private Sub CreateExcelFile()
        Dim excelviewer As New frmExcel_viewer
        If Me.strExcelTemplate <> "-1" Then
            Try
                Dim ds As DataSet = objws.fensavo_get_file_by_record_no(StrCompany_id, StrCompany_key, CInt(Me.strExcelTemplate))
                If ds_is_valid(ds) Then
                    Try
                        Dim DataRow As DataRow = ds.Tables(0).Rows(0)
                        excelviewer.load_template(DataRow.Item("data"))
                    Catch ex As Exception

                    End Try
                End If
            Catch ex As Exception

            End Try
        End If

        ' Fills the workbook from the whole dsDataset, including the merged notes and the
        ' stop_list relation if they were built.
        excelviewer.enter_production_report_detailed_datasource(dsDataset)
        excelviewer.scControl.ActiveWorksheet.Workbook.SaveDocument(strResultFile)
        ' Replaces the loaded document before disposal, after the file has already been written to
        ' strResultFile.
        excelviewer.scControl.CreateNewDocument()
        excelviewer.Dispose()
    End Sub

    ''' <summary>
    ''' On the template path, the saved workbook is opened with the program the shell associates
    ''' with it. If the file is missing, a translated message is returned instead.
    ''' </summary>
    Public Overrides Function show_report(ByVal parent As Object) As String

        Dim str As String = "error"

        If strExcelTemplate <> "" Then
            CreateExcelFile()

            If IO.File.Exists(strResultFile) Then
                System.Diagnostics.Process.Start(strResultFile)
            Else
                str = tlFensavo.Tl(5166) 'Vi kunde inte skapa en rapport med angivna inställningar.
            End If
        Else
            str = MyBase.show_report(parent)
        End If

        Return str

    End Function

    ''' <summary>
    ''' On the template path, this copies the workbook rather than producing a PDF. For example,
    ''' path "C:\out" and name "rep" give "C:\out\rep.xlsx".
    ''' </summary>
    Public Overrides Function toPdf() As Boolean

        Dim boolAns As Boolean = False

        If strExcelTemplate <> "" Then
            CreateExcelFile()
            If Not String.IsNullOrEmpty(Me.strFile_name) And Not String.IsNullOrEmpty(Me.strFile_path) Then
                'Copy file to designated folder and name. 
                Try
                    Dim partialPath As String = Me.strFile_path
                    If Not partialPath.EndsWith(IO.Path.DirectorySeparatorChar) Then partialPath &= IO.Path.DirectorySeparatorChar
                    ' The test is case-sensitive, so "rep.XLSX" becomes "rep.XLSX.xlsx".
                    ' strFile_name itself is changed, not just the local path.
                    If Not Me.strFile_name.EndsWith(".xlsx") Then
                        Me.strFile_name &= ".xlsx"
                    End If
                    partialPath &= Me.strFile_name
                    If IO.File.Exists(strResultFile) Then
                        ' File.Copy without the overwrite flag throws if the target exists. The
                        ' Catch then logs it and the method returns False.
                        IO.File.Copy(strResultFile, partialPath)
                        boolAns = True
                    Else
                        boolAns = False
                    End If
                Catch ex As Exception
                    logg("Could not copy report in clsReport_production_follow_up_to_excel - toPdf, message = " & ex.Message)
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - toPdf", Bugsnag.BreadcrumbType.Log)
                    bugsnagClient.Notify(ex)
                End Try
            Else
                logg("Could not create file in clsReport_production_follow_up_to_excel, no file name or file path missing, report name '" & Me.strReport_name & "'")
            End If
        Else
            boolAns = MyBase.toPdf()
        End If

        Return boolAns

    End Function

    Public Overrides Function GetFileEnding() As Object
        If strExcelTemplate <> "" Then
            Return ".xlsx"
        Else
            Return ".pdf"
        End If
    End Function

    ''' <summary>
    ''' Pairs each target type code with its translated label, in the order week, daily, shift.
    ''' </summary>
    Private Function CreateListOfTargetTypes() As List(Of TextToValue)
        Dim list As New List(Of TextToValue)
        list.Add(New TextToValue("week", tlFensavo.Tl(129)))
        list.Add(New TextToValue("daily", tlFensavo.Tl(1371)))
        list.Add(New TextToValue("shift", tlFensavo.Tl(197)))
        Return list
    End Function
    ''' <summary>
    ''' Hour totals for one OEE calculation. Every field starts at 0, so an unfilled category adds
    ''' nothing.
    ''' </summary>
    Private Class OeeData
        Public runTimeHours As Double = 0 'Time machine is operating  
        Public stopTimeHours As Double = 0 'Number stop hours 
        Public earnedHours As Double = 0 'Time for produced parts
        Public scrapHours As Double = 0
        Public nonProductionHours As Double = 0
        Public stopTimeALossHours As Double = 0 'ok stop (stop marked A) 
        ''' <summary>
        ''' Kept apart from scrapHours so this scrap time can be left out of the OEE figures.
        ''' </summary>
        Public scrapHoursExcludedFromOee As Double = 0 'Time for scrap that should be excluded 
    End Class
End Class
