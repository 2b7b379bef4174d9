' Reshapes tables of the shared dsDataset into the datasets behind the production report graphs,
' and ties each new or changed table back to the machines table through a DataRelation on
' object_no. CreateOEEPartManDS copies oee_data into oee_data_man with a machines_in_line column.
' PrepareDSForLineHandeling reads that table, drops its machine_id relation and rebinds it, along
' with the scrap and stop-time tables, to line_parent_machine, so each child machine's rows follow
' the parent of its production line. CreateOverviewGraphDs and CreateOeeBreakdownDS each add one
' graph table keyed on machine_id. Failures are caught and written with logg, and relation
' failures in line handling also go to Bugsnag.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraGauges
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Model
Imports Dorvario.svc_Fensavo_performance_report
Imports DevExpress.XtraCharts.Wizard
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraPivotGrid
Imports Newtonsoft.Json
Partial Public Class clsReport_production_report_details
    Inherits clsReports

    ''' <summary>
    ''' Groups machines by production line and picks each line's parent machine. It then points the
    ''' scrap, stop-time and man-hour rows of the other machines to that parent through
    ''' line_parent_machine, rebuilds the three relations on that column and drops the machines
    ''' flagged "no" from the machines table. oee_data_man, oee_data_machine_scrap and
    ''' stop_time_line_no must already exist with a line_parent_machine column, and oee_data_man
    ''' also needs machines_in_line, earned_hours and good_qty.
    ''' </summary>
    Private Sub PrepareDSForLineHandeling()

        Dim StartTime As DateTime = Now

        ' Despite its name, this list holds the object numbers whose parent flag is "no", where a
        ' DBNull flag also counts as "no". These rows are removed from machines at the end.
        Dim lstParents As List(Of String) = New List(Of String)
        ' Maps line_no to a map of object_no to parent flag, e.g. {"L1": {"A": "yes", "B": "no",
        ' "C": "no"}}.
        Dim dicLines As Dictionary(Of String, Dictionary(Of String, String)) = New Dictionary(Of String, Dictionary(Of String, String))
        For Each rMaskin As DataRow In dsDataset.Tables("machines").Rows
            Dim LineNumber As String =
                IIf(IsDBNull(rMaskin("line_no")) = True, "", rMaskin("line_no"))

            Dim Parent As String =
                IIf(IsDBNull(rMaskin("parent")) = True, "no", rMaskin("parent"))

            Dim machineObjectNumber As String =
                IIf(IsDBNull(rMaskin("object_no")) = True, "", rMaskin("object_no"))

            ' Machines with no line number, no object number or an empty-string parent flag are
            ' left out of line handling and stay in the machines table.
            If (LineNumber) <> "" And (Parent) <> "" And (machineObjectNumber) <> "" Then
                If dicLines.ContainsKey(LineNumber) = False Then
                    dicLines.Add(LineNumber, New Dictionary(Of String, String))
                End If
                ' If an object number repeats within a line, only the flag from its first row is
                ' kept.
                If dicLines(LineNumber).ContainsKey(machineObjectNumber) = False Then
                    dicLines(LineNumber).Add(machineObjectNumber, Parent)
                    If Parent = "no" Then
                        lstParents.Add(machineObjectNumber)
                    End If
                End If
            End If


        Next

        'create relations for line handeling
        'try to create relation, if fail catch so we can error log!
        dsDataset.Relations.Remove("machine -> oee_data_machine_scrap")
        ' The old relations on machine_id are removed first, then their foreign-key constraints,
        ' so the same names can be reused for the relations on line_parent_machine further down.
        dsDataset.Relations.Remove("machine -> stop_time_line_no")
        dsDataset.Relations.Remove("machine -> oee_data_man")
        ' Adding a DataRelation with constraints leaves a ForeignKeyConstraint of the same name in
        ' the child table, so that constraint is removed separately, after its relation.
        dsDataset.Tables("oee_data_machine_scrap").Constraints.Remove("machine -> oee_data_machine_scrap")
        dsDataset.Tables("stop_time_line_no").Constraints.Remove("machine -> stop_time_line_no")
        dsDataset.Tables("oee_data_man").Constraints.Remove("machine -> oee_data_man")

        'Large dataset loops below, updating the default line_parent_machine = "" -> line_parent_machine = line parent object number
        'One loop per child machine, so that similair operations(dataset operations/updates) are done at the same time in the current loop. Data aggregation loops should improve performance dramatically, foreach in foreach with add operator to datatable seem to cost a lot.

        For Each lineKeyValue In dicLines
            'identify parent machine
            Dim parentMachine As String = ""
            ' Every machine whose flag is not "yes" goes into this list. If several machines are
            ' flagged "yes", the last one enumerated becomes parentMachine and the earlier ones
            ' land in neither place.
            Dim _machines_in_line As New List(Of String)
            For Each machineKeyValue In lineKeyValue.Value
                If machineKeyValue.Value = "yes" Then
                    parentMachine = machineKeyValue.Key
                Else
                    _machines_in_line.Add(machineKeyValue.Key)
                End If
            Next

            'create number of machines in line that matchches the real nr of machines
            For Each dataRow As DataRow In dsDataset.Tables("oee_data_man").Rows
                Dim machine_id As String = dataRow("machine_id")
                If lineKeyValue.Value.ContainsKey(machine_id) Then
                    ' Every machine of the line, parent included, gets the full count, so in the
                    ' example A, B and C all get 3. This runs before the parent check, so lines
                    ' without a "yes" machine still get their count, and machines outside any line
                    ' keep the default of 1.
                    dataRow("machines_in_line") = lineKeyValue.Value.Count
                End If
            Next

            'if no parent machine skip!
            If parentMachine = "" Then
                ' Lines without a "yes" machine keep their rows' line_parent_machine untouched,
                ' but their "no" machines are still in lstParents and are removed from machines
                ' later.
                Continue For
            End If


            'scrap for child machine
            'stop time for child machine
            'run time for child machine
            'aggregate to parent machine
            For Each machineKeyValue In lineKeyValue.Value
                ' The passes below match rows against the whole _machines_in_line list, not the
                ' current key, so each repetition writes the same values. In the example, the rows
                ' of B and C get line_parent_machine = "A".
                If machineKeyValue.Value = "no" Then
                    'handle oee_data_scrap
                    For Each row As DataRow In dsDataset.Tables("oee_data_machine_scrap").Rows
                        Dim machine_id As String = row("machine_id")
                        If _machines_in_line.Contains(machine_id) Then
                            row("line_parent_machine") = parentMachine
                        End If
                    Next

                    'handle stoptimes
                    For Each row As DataRow In dsDataset.Tables("stop_time_line_no").Rows
                        Dim machine_id As String = row("machine_id")
                        If _machines_in_line.Contains(machine_id) Then
                            row("line_parent_machine") = parentMachine
                        End If
                    Next

                    'handle oee_data_man - earned and good are included in child machine man.
                    For Each row As DataRow In dsDataset.Tables("oee_data_man").Rows
                        Dim machine_id As String = row("machine_id")
                        ' Child rows keep their time figures but carry zero earned_hours and
                        ' good_qty. Any total grouped by line_parent_machine therefore takes
                        ' output only from the parent's own rows.
                        If _machines_in_line.Contains(machine_id) Then
                            'set parent machine id
                            row("line_parent_machine") = parentMachine
                            'set earned hours to zero
                            row("earned_hours") = 0
                            'set good parts to zero
                            row("good_qty") = 0

                        End If
                    Next
                End If
            Next

        Next

        'delete all child machines from dataset so they will not be shown in performance graphs and reports.
        Try
            ' Each relation is added in its own Try. One can fail, for example when a
            ' line_parent_machine value matches no object_no; that failure is logged, breadcrumbed
            ' and sent to Bugsnag without stopping the other relations or the machine removal.
            dsDataset.Relations.Add(New DataRelation("machine -> oee_data_machine_scrap", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("oee_data_machine_scrap").Columns("line_parent_machine")))
        Catch ex As Exception
            logg("failed to create relation machine -> oee_data_machine_scrap " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data_machine_scrap", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Try
            dsDataset.Relations.Add(New DataRelation("machine -> stop_time_line_no", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("stop_time_line_no").Columns("line_parent_machine")))
        Catch ex As Exception
            logg("failed to create relation machine -> stop_time_line_no. " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - machine -> stop_time_line_no", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Try
            dsDataset.Relations.Add(New DataRelation("machine -> oee_data_man", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("oee_data_man").Columns("line_parent_machine")))
        Catch ex As Exception
            logg("failed to create relation machine -> oee_data_man. " & ex.Message)
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - machine -> oee_data_man", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' Walks from the last index down so that removing a row does not shift the indexes still
        ' to be visited. Rows of the removed machines stay in the child tables and, when their
        ' line has a parent, are reached through that parent's relations.
        For i As Integer = dsDataset.Tables("machines").Rows.Count - 1 To 0 Step -1
            Dim machine As String = dsDataset.Tables("machines").Rows(i).Item("object_no")
            If lstParents.Contains(machine) Then
                'remove
                dsDataset.Tables("machines").Rows.Remove(dsDataset.Tables("machines").Rows(i))
            End If
        Next

        Dim timedif As TimeSpan = Now - StartTime

        logg("prepareDsForLineHandeling took " & timedif.TotalMilliseconds & " miliseconds")

    End Sub
    ''' <summary>
    ''' Builds stop_time_production_time_graph from a copy of
    ''' stop_time_and_run_time_production_time, turns every stop row that carries a performance loss
    ''' into a run-time row, and relates the result to machines on machine_id. Any failure is only
    ''' logged, and whatever was added before the failure stays in place.
    ''' </summary>
    Private Sub CreateOverviewGraphDs()

        Dim dt As DataTable

        Try
            ' Working on a copy leaves the stop rows of the source table unchanged.
            dt = dsDataset.Tables("stop_time_and_run_time_production_time").Copy
            For Each row As DataRow In dt.Rows

                'if ther is a performance loss registered on a stop time we will change that to run time and remove 
                If IIf(IsDBNull(row.Item("performance_loss_stop_time")), 0, row.Item("performance_loss_stop_time")) <> 0 Then
                    row.Item("stop_reason_color") = "green"
                    row.Item("stop_group_color") = "green"
                    row.Item("stop_reason") = "R"
                    row.Item("stop_group_code") = "R"
                    row.Item("stop_description") = "run_time"
                    row.Item("stop_group_description") = "run_time"
                    row.Item("stop_group_view_order_statistics") = -1
                    row.Item("performance_loss_stop_time") = 0

                    row.Item("stop_time") = row.Item("stop_time")
                End If
            Next

            dt.TableName = "stop_time_production_time_graph"
            ' Adding a table whose name is already in dsDataset throws, so a second call ends in
            ' the Catch and the first graph table is kept.
            dsDataset.Tables.Add(dt.Copy)
            dsDataset.Relations.Add(New DataRelation("machine -> stop_time_production_time_graph",
                                                     dsDataset.Tables("machines").Columns("object_no"),
                                                     dsDataset.Tables("stop_time_production_time_graph").Columns("machine_id")))

        Catch ex As Exception
            logg("Exception in clsReport_production_report_details - CreateOeeBreakdownDS, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sums oee_data per machine_id into OeeData accumulators and turns each total into five
    ''' waterfall bars in oee_breakdown_graph. The y values of each bar add up to the previous bar's
    ''' y_value1, up to rounding. Nothing happens when dsDataset is Nothing or has no oee_data
    ''' table, and failures are only logged.
    ''' </summary>
    Private Sub CreateOeeBreakdownDS()
        Try
            Dim dicMachineData As New Dictionary(Of String, OeeData)
            If dsDataset IsNot Nothing AndAlso dsDataset.Tables.Contains("oee_data") Then
                For Each dataRow As DataRow In dsDataset.Tables("oee_data").Rows
                    Dim machine_id As String = dataRow.Item("machine_id")
                    Dim run_time_hours As Double = IIf(IsDBNull(dataRow.Item("run_time_hours")), 0, dataRow.Item("run_time_hours"))
                    Dim non_scheduled_hours As Double = IIf(IsDBNull(dataRow.Item("non_scheduled_hours")), 0, dataRow.Item("non_scheduled_hours"))
                    Dim stop_time_hours As Double = IIf(IsDBNull(dataRow.Item("stop_time_hours")), 0, dataRow.Item("stop_time_hours"))
                    Dim earned_hours As Double = IIf(IsDBNull(dataRow.Item("earned_hours")), 0, dataRow.Item("earned_hours"))
                    Dim scrap_hours As Double = IIf(IsDBNull(dataRow.Item("scrap_hours")), 0, dataRow.Item("scrap_hours"))
                    Dim non_production_hours As Double = IIf(IsDBNull(dataRow.Item("non_production_hours")), 0, dataRow.Item("non_production_hours"))
                    Dim performance_loss_stop_time As Double = IIf(IsDBNull(dataRow.Item("performance_loss_stop_time")), 0, dataRow.Item("performance_loss_stop_time"))
                    Dim shift As Integer = IIf(IsDBNull(dataRow.Item("shift")), 0, dataRow.Item("shift"))
                    Dim scrap_hours_excluded_from_oee As Double = IIf(IsDBNull(dataRow.Item("scrap_hours_excluded_from_oee")), 0, dataRow.Item("scrap_hours_excluded_from_oee"))

                    If Not dicMachineData.ContainsKey(machine_id) Then
                        dicMachineData.Add(machine_id, New OeeData)
                    End If
                    ' Performance loss recorded as stop time moves from stop to run: it is added
                    ' here and subtracted on the next line. Non-scheduled hours also count as run
                    ' time.
                    dicMachineData.Item(machine_id).runTimeHours += run_time_hours + performance_loss_stop_time + non_scheduled_hours
                    dicMachineData.Item(machine_id).stopTimeHours += stop_time_hours - performance_loss_stop_time
                    dicMachineData.Item(machine_id).earnedHours += earned_hours
                    dicMachineData.Item(machine_id).scrapHours += scrap_hours
                    dicMachineData.Item(machine_id).nonProductionHours += non_production_hours
                    dicMachineData.Item(machine_id).scrapHoursExcludedFromOee += scrap_hours_excluded_from_oee
                Next

                Dim dt As DataTable = New DataTable("oee_breakdown_graph")
                dt.Columns.Add("company_id", GetType(String))
                dt.Columns.Add("machine_id", GetType(String))
                dt.Columns.Add("shift", GetType(String))
                dt.Columns.Add("x_value", GetType(String))
                dt.Columns.Add("y_value1", GetType(Double))
                dt.Columns.Add("y_value2", GetType(Double))
                dt.Columns.Add("y_value3", GetType(Double))
                dt.Columns.Add("name", GetType(String))

                For Each keyValue In dicMachineData

                    'validate OEE value 
                    If keyValue.Value.earnedHours + keyValue.Value.scrapHours > keyValue.Value.runTimeHours Then
                        ' Raises run time to at least earned plus scrap so the subtraction below
                        ' never goes negative. For example, run 4 with earned 4 and scrap 1
                        ' becomes run 5, then 0.
                        keyValue.Value.runTimeHours = keyValue.Value.earnedHours + keyValue.Value.scrapHours
                    End If

                    'remove all loss (performance and quality) from running time to not account for it twice!!
                    keyValue.Value.runTimeHours -= (keyValue.Value.earnedHours + keyValue.Value.scrapHours)
                    'row 1
                    Dim datarow As DataRow = dt.NewRow
                    datarow("company_id") = StrCompany_id
                    datarow("machine_id") = keyValue.Key
                    ' shift also holds the machine key, and x_value holds the bar position as
                    ' text, "1" to "5".
                    datarow("shift") = keyValue.Key
                    datarow("x_value") = 1
                    ' After the subtraction, runTimeHours is only the time neither earned nor
                    ' scrapped, so the parts of the bars never overlap. Example: run 6, loss 1,
                    ' stop 3, earned 4, scrap 1, excluded 0.5 and non-production 2 give run 7 and
                    ' stop 2, then run 2. The bars are 11; 9+2; 7+2; 5+2; 4+0.5+0.5.
                    datarow("y_value1") = Math.Round(keyValue.Value.nonProductionHours + keyValue.Value.stopTimeHours + keyValue.Value.runTimeHours + keyValue.Value.scrapHours + keyValue.Value.earnedHours, 12)
                    datarow("y_value2") = 0
                    datarow("y_value3") = 0
                    datarow("name") = "All time"


                    'row 2
                    Dim datarow2 As DataRow = dt.NewRow
                    datarow2("company_id") = StrCompany_id
                    datarow2("machine_id") = keyValue.Key
                    datarow2("shift") = keyValue.Key
                    datarow2("x_value") = 2
                    datarow2("y_value1") = Math.Round(keyValue.Value.stopTimeHours + keyValue.Value.runTimeHours + keyValue.Value.scrapHours + keyValue.Value.earnedHours, 12)
                    ' y_value2 is the part lost between this bar and the previous one; here it is
                    ' the non-production hours.
                    datarow2("y_value2") = Math.Round(keyValue.Value.nonProductionHours, 12)
                    datarow2("y_value3") = 0
                    datarow2("name") = "production time"

                    'row 3
                    Dim datarow3 As DataRow = dt.NewRow
                    datarow3("company_id") = StrCompany_id
                    datarow3("machine_id") = keyValue.Key
                    datarow3("shift") = keyValue.Key
                    datarow3("x_value") = 3
                    datarow3("y_value1") = Math.Round(keyValue.Value.runTimeHours + keyValue.Value.scrapHours + keyValue.Value.earnedHours, 12)
                    datarow3("y_value2") = Math.Round(keyValue.Value.stopTimeHours, 12)
                    datarow3("y_value3") = 0
                    datarow3("name") = "run time"

                    'row 4
                    Dim datarow4 As DataRow = dt.NewRow
                    datarow4("company_id") = StrCompany_id
                    datarow4("machine_id") = keyValue.Key
                    datarow4("shift") = keyValue.Key
                    datarow4("x_value") = 4
                    datarow4("y_value1") = Math.Round(keyValue.Value.scrapHours + keyValue.Value.earnedHours, 12)
                    datarow4("y_value2") = Math.Round(keyValue.Value.runTimeHours, 12)
                    datarow4("y_value3") = 0
                    datarow4("name") = "produced and scrap time"

                    'row 5
                    Dim datarow5 As DataRow = dt.NewRow
                    datarow5("company_id") = StrCompany_id
                    datarow5("machine_id") = keyValue.Key
                    datarow5("shift") = keyValue.Key
                    datarow5("x_value") = 5
                    datarow5("y_value1") = Math.Round(keyValue.Value.earnedHours, 12)
                    ' Scrap is split: y_value2 is the scrap counted in OEE and y_value3 the scrap
                    ' excluded from it. Together they equal the rounded scrap hours.
                    datarow5("y_value2") = Math.Round(keyValue.Value.scrapHours, 12) - Math.Round(keyValue.Value.scrapHoursExcludedFromOee, 12)
                    datarow5("y_value3") = Math.Round(keyValue.Value.scrapHoursExcludedFromOee, 12)
                    datarow5("name") = "produced time"

                    dt.Rows.Add(datarow)
                    dt.Rows.Add(datarow2)
                    dt.Rows.Add(datarow3)
                    dt.Rows.Add(datarow4)
                    dt.Rows.Add(datarow5)

                Next
                ' The table and its relation are added only after all machines are processed, so
                ' an exception in the loop leaves dsDataset without oee_breakdown_graph.
                dsDataset.Tables.Add(dt.Copy)
                dsDataset.Relations.Add(New DataRelation("machine -> oee_breakdown_graph",
                                                     dsDataset.Tables("machines").Columns("object_no"),
                                                     dsDataset.Tables("oee_breakdown_graph").Columns("machine_id")))
            End If

        Catch ex As Exception
            logg("Exception in clsReport_production_report_details - CreateOeeBreakdownDS, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates oee_data_man as a copy of oee_data plus a machines_in_line column, and relates it to
    ''' machines on machine_id. PrepareDSForLineHandeling later fills machines_in_line and moves
    ''' this relation to line_parent_machine. Nothing happens when dsDataset is Nothing or lacks
    ''' oee_data.
    ''' </summary>
    Private Sub CreateOEEPartManDS()

        Try

            Dim dic As New Dictionary(Of String, Dictionary(Of String, OeeData))

            If dsDataset IsNot Nothing AndAlso dsDataset.Tables.Contains("oee_data") Then

                Dim dt As DataTable = dsDataset.Tables("oee_data").Copy
                dt.TableName = "oee_data_man"
                Dim colMachinesInLine As New DataColumn("machines_in_line", GetType(Integer))
                ' Adding a column with a default to a table that already has rows fills those rows
                ' with the default, so every machine starts at 1 until line handling counts its
                ' line.
                colMachinesInLine.DefaultValue = 1
                dt.Columns.Add(colMachinesInLine)
                ' The copy itself is added, so the zeroing done later in oee_data_man does not
                ' touch oee_data, which CreateOeeBreakdownDS reads.
                dsDataset.Tables.Add(dt)

                Try
                    ' A relation failure is logged and reported, but the new table stays in
                    ' dsDataset, and the inner Try keeps the error from reaching the outer Catch.
                    dsDataset.Relations.Add(New DataRelation("machine -> oee_data_man", dsDataset.Tables("machines").Columns("object_no"), dsDataset.Tables("oee_data_man").Columns("machine_id")))
                Catch ex As Exception
                    logg("failed to create relation machine -> oee_data_machine_scrap " & ex.Message)
                    LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data_machine_scrap", Bugsnag.BreadcrumbType.Log, Nothing)
                    bugsnagClient.Notify(ex)
                End Try
            End If

        Catch ex As Exception
            logg("Exception in clsReport_production_report_details - CreateOEEPartManDS, message: " & ex.Message)
        End Try

    End Sub

End Class
