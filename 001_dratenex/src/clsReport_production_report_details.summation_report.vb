' Builds a company-wide summation variant of the detailed production report, where all machines
' are merged into one block instead of one group per machine. CreateSummationReport copies the
' shared dsDataset and swaps its machines table for a one-row table holding only StrCompany_id. It
' then clears the copied relations and constraints, rewrites machine_id in two graph tables to the
' company id, and relates each detail table to the single company row through company_id. The
' class's show flags and top-X counts are copied onto the report so it knows which sub-reports to
' print, and every caption is filled from tlFensavo.Tl text ids. Each relation is added inside its
' own Try, so a failure is logged and reported while the build goes on.
Imports System.Drawing
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPdfViewer
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI

Partial Public Class clsReport_production_report_details
    Inherits clsReports


    ''' <summary>
    ''' Returns a new report set up to print one combined block for the selected company rather than
    ''' one section per machine. It reads the class fields (flags, counts, selection descriptions,
    ''' StrCompany_id, dsDataset) and does not change dsDataset itself, because all data work is
    ''' done on a copy.
    ''' </summary>
    Private Function CreateSummationReport() As fensavo_report_production_report_detailed
        ' A fresh report instance is made on each call, so the cleared group fields, replaced
        ' binding expressions and renamed chart series never carry over into a later build.
        Dim afReportNew As New fensavo_report_production_report_detailed


        'report groupfields
        afReportNew.GroupHeaderMachineID.GroupFields.Clear()

        'hide header
        afReportNew.GroupHeaderMachineID.Visible = False

        'show header company
        afReportNew.GroupHeaderMachineOverviewAllMachines.Visible = True

        ' The page header is hidden along with the per-machine group header, so the company
        ' overview header is the only heading band left on.
        afReportNew.PageHeader.Visible = False

        'visa upp bara allt sammanslaget
        afReportNew.GroupHeaderSelection.Visible = False

        'fälte i rapporten döps om i soka_documentet
        ' för att översättningen ska sitta korrekt
        If bolShowStopQuantity = True Then
            ' The header shows the reason code and its trimmed description joined by " - ". For
            ' example, reason "12" with description "Tool change  " gives "12 - Tool change".
            afReportNew.lblStopReasonQuantityStopReason.Text = strStopQuantityStopReason & " - " & strStopQuantityStopDescription.Trim

            ' Each of the four stop-quantity labels has its first expression binding edited in
            ' place: every occurrence of an empty quoted literal '' is replaced by the reason code
            ' in quotes. For example, with strStopQuantityStopReason = "12", each '' becomes '12'.
            ' The label must already have at least one binding, or ExpressionBindings(0) throws.
            afReportNew.lblStopQuantityStopReason.ExpressionBindings(0).Expression = afReportNew.lblStopQuantityStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")
            ' The time label gets the same reason code as the quantity label above, so quantity
            ' and time are filtered on one reason.
            afReportNew.lblStopTimeStopReason.ExpressionBindings(0).Expression = afReportNew.lblStopTimeStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")

            ' The NonStopReason pair receives the same reason code as the StopReason pair. Any
            ' difference between the two pairs comes from the expressions already in the report,
            ' not from this substitution.
            afReportNew.lblStopQuantityNonStopReason.ExpressionBindings(0).Expression = afReportNew.lblStopQuantityNonStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")
            ' The substitution runs only when bolShowStopQuantity is True. Otherwise the
            ' expressions keep their empty '' literal exactly as defined in the report.
            afReportNew.lblStopTimeNonStopReason.ExpressionBindings(0).Expression = afReportNew.lblStopTimeNonStopReason.ExpressionBindings(0).Expression.Replace("''", "'" & strStopQuantityStopReason & "'")

        End If


        '*******************************************************************************************************************
        '                      Berätta vad som ska visas om delrapport. Alla parametrar med "Show" 
        '*******************************************************************************************************************

        'produktion da
        afReportNew.bolShowOverview = bolShowOverview

        'quantity
        afReportNew.bolShowQuantity = bolShowQuantity

        'oee
        afReportNew.bolShowOEE = bolShowOEE


        'stop reason
        afReportNew.bolShowStopReason = bolShowStopReason

        'part number
        afReportNew.bolShowPartInformation = bolShowPartInformation

        'part alternative unite
        afReportNew.bolShowQuantityAlternativeUnit = bolShowQuantityAlternativeUnit

        'work order info
        afReportNew.bolShowOrderInfo = bolShowOrderInfo

        'work order alternative information
        afReportNew.bolShowOrderInfoAlternativeUnit = bolShowOrderInfoAlternativeUnit

        'shift info
        afReportNew.bolShowShiftInformation = bolShowShiftInformation

        'visa baseroll
        afReportNew.bolShowBaseRolls = bolShowBaseRolls


        'visa partinfo simple
        afReportNew.bolShowPartInfoSimple = bolShowPartInfoSimple

        'Produktionsdata manuellt Alternative
        afReportNew.bolShowProductionInfoAlternative = bolShowProductionInfoAlternative

        'graph
        afReportNew.bolShowProductionGraph = bolShowProductionGraph

        'topp x 
        afReportNew.bolShowTopXStopReasons = bolShowTopXStopReasons
        ' The count also feeds the top stop reasons header further down, where "[x]" in text
        ' Tl(6716) is replaced by this number. For example, 5 gives "5", while 0 replaces "[x]"
        ' with an empty string so no number appears.
        afReportNew.intShowTopXStopReasons = intShowTopXStopReasons

        'topp x scrap
        afReportNew.bolShowTopXScrapReasons = bolShowTopXScrapReasons
        ' Same handling as the stop count: intShowTopXScrapReasons fills "[x]" in the scrap header
        ' Tl(6717), and 0 leaves the header without a number.
        afReportNew.intShowTopXScrapReasons = intShowTopXScrapReasons

        'översikt total och per dag
        afReportNew.bolShowTarget = bolTargetSummation

        'stop per shift
        afReportNew.bolShowStopsPerShift = bolShowStopsPerShift

        'oee breakdown
        afReportNew.bolShowOeeBreakdownGraph = bolShowOeeBreakdownGraph

        'stop quantity
        afReportNew.bolShowStopQuantity = bolShowStopQuantity

        'part manuel
        afReportNew.bolShowPartInfoMan = bolShowPartInformationMan

        'produktionsdata manuel
        afReportNew.bolShowProductionDataMan = bolShowOEEMan

        'stop list
        afReportNew.bolShowStopList = bolShowStopList

        ' bolShowBaseRollsShift also decides, together with bolShowBaseRolls, whether the
        ' base_rolls relation is created below.
        afReportNew.bolShowBaseRollsShift = bolShowBaseRollsShift

        '*******************************************************************************************************************
        'Datatables för alla delrappporter
        '*******************************************************************************************************************
        Dim dsDstemp As DataSet = dsDataset.Copy()

        'Rename the machines table to machines_old
        dsDstemp.Tables("machines").TableName = "machines_old"

        'Skapa en ny datatabel machines. Stoppa in alla företags_id:n som den har hittat.

        ' Create a new DataTable named "machines"
        Dim machinesTable As New DataTable("machines")

        ' Add company_id column to the new machines datatable
        machinesTable.Columns.Add(New DataColumn("company_id"))


        ' Sort by company_id and group it so you don't get the company text on each machine.
        afReportNew.GroupHeaderMachineOverviewAllMachines.GroupFields.Add(New GroupField("company_id"))


        ' Add a row with a company_id that is selected above and add it as a datatable to the dataset.
        Dim newRow As DataRow = machinesTable.NewRow()
        ' This single row is the only parent row the report iterates, so the whole report body
        ' prints once and every related table is summed under it. The new company_id column has no
        ' type given, so it is a String column. DataRelation requires parent and child columns of
        ' the same type, so each child table's company_id must also be String or the matching
        ' relation add fails.
        newRow("company_id") = StrCompany_id
        ' The old machines table was renamed to machines_old before this point. That rename is
        ' what lets a second table named "machines" be added without a duplicate-name exception.
        machinesTable.Rows.Add(newRow)
        'Add the table back to the dataset before you copy the relationships which connects to machines tables.
        dsDstemp.Tables.Add(machinesTable)


        'nuga länkar mellan tabellerna
        dsDstemp.Relations.Clear()

        'ta bort alla constraints  
        For Each tbl As DataTable In dsDstemp.Tables
            ' Relations were cleared just before this loop. That order matters, because a
            ' constraint still owned by a relation cannot be removed, and Constraints.Clear would
            ' throw if relations were still present. Clearing the copied keys and constraints also
            ' stops old per-machine rules from clashing with the company-keyed relations added
            ' below.
            tbl.Constraints.Clear()
        Next

        'change machine id to company id
        For Each row As DataRow In dsDstemp.Tables("oee_breakdown_graph").Rows
            'set the machine id column to the company id
            row("machine_id") = row("company_id")

        Next

        ' Like the oee_breakdown_graph loop above, this copies company_id into machine_id on every
        ' row. Anything in the charts keyed on machine_id then sees one value and merges all
        ' machines into one entry. This loop has no Try, so both tables must exist with both
        ' columns of assignable types, or the whole method fails here.
        For Each row As DataRow In dsDstemp.Tables("stop_time_production_time_graph").Rows
            'set the machine id column to the company id
            row("machine_id") = row("company_id")
        Next

        ' Each relation attempt is preceded by a numbered progress line in the log. The last
        ' marker written therefore shows which relation the build reached.
        modShared.logg("Creating table relations", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        ' Every relation sits in its own Try, so a missing table or a rejected relation only loses
        ' that one link and the remaining relations are still attempted. If
        ' dsDstemp.Tables("stop_time") is Nothing, the .Columns call raises an exception that
        ' lands in this Catch.
        Try
            'lägg till länkarna  
            dsDstemp.Relations.Add(New DataRelation("machine -> stop_time", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_time").Columns("company_id")))
        Catch ex As Exception
            ' The failure is written to the local log with the exception message, so the cause can
            ' be read without the error reporter.
            modShared.logg("failed to create relation machine -> stop_time. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' A breadcrumb naming the failed relation is recorded before Notify, so the report
            ' sent by bugsnagClient carries that context.
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_time", Bugsnag.BreadcrumbType.Log, Nothing)
            ' The exception is reported and then swallowed. The method continues, and the report
            ' is built without this relation.
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations2", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' Adding a relation also creates, by default, a unique constraint on
            ' machines.company_id and a foreign key on the child column. Because the dataset copy
            ' keeps its EnforceConstraints setting, a run_time row whose company_id is not
            ' StrCompany_id can make this add fail. Rows with a null company_id do not break the
            ' foreign key.
            dsDstemp.Relations.Add(New DataRelation("machine -> run_time", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("run_time").Columns("company_id")))


        Catch ex As Exception
            modShared.logg("failed to create relation machine -> run_time. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> run_time", Bugsnag.BreadcrumbType.Log, Nothing)
            ' Same logging and reporting as for stop_time; only the relation name in the texts
            ' differs.
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations3", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' The unique constraint on the parent column was already created by the first
            ' successful relation. Later relations reuse it, and the single parent row always
            ' satisfies it.
            dsDstemp.Relations.Add(New DataRelation("machine -> stop_time_and_run_time", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_time_and_run_time").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> stop_time_and_run_time " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_time_and_run_time", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations4", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' oee_data is linked the same way. Its rows reach the report only through this
            ' relation, since the report's DataMember is the machines table.
            dsDstemp.Relations.Add(New DataRelation("machine -> oee_data", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("oee_data").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> oee_data. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 5", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try

            ' Each relation name is the key the DataSet uses to find child rows, for example
            ' through GetChildRows("machine -> orders"). A rename must be matched anywhere that
            ' name is used.
            dsDstemp.Relations.Add(New DataRelation("machine -> orders", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("orders").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> orders " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> orders ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relation 6", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try

            ' oee_data_machine is keyed to the company here even though its name refers to
            ' machines, so all of its rows fall under the one company row.
            dsDstemp.Relations.Add(New DataRelation("machine -> oee_data_machine", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("oee_data_machine").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> oee_data_machine " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data_machine ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 7", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' These relations do not depend on one another, so their order only affects the order
            ' of the log markers.
            dsDstemp.Relations.Add(New DataRelation("machine -> stop_time_production_time", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_time_production_time").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create machine -> stop_time_production_time " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_time_production_time ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 8", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' Each child column is looked up by the exact name "company_id". A table lacking that
            ' column leads to a Nothing column and a failed add in this block.
            dsDstemp.Relations.Add(New DataRelation("machine -> stop_time_and_run_time_production_time", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_time_and_run_time_production_time").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> stop_time_and_run_time_production_time " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_time_and_run_time_production_time ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 9", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' The work order data is linked like the others, with one relation per child table all
            ' hanging off the same parent column.
            dsDstemp.Relations.Add(New DataRelation("machine -> oee_data_machine_work_order", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("oee_data_machine_work_order").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> oee_data_machine_work_order " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data_machine_work_order ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 10", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' The base_rolls relation is added only when one of the two base-roll flags is on.
            ' With both off, no relation exists and base_rolls rows cannot be reached from the
            ' company row.
            If bolShowBaseRolls = True Or bolShowBaseRollsShift = True Then
                dsDstemp.Relations.Add(New DataRelation("machine -> base_rolls", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("base_rolls").Columns("company_id")))
            End If
        Catch ex As Exception
            modShared.logg("failed to create relation machine -> base_rolls " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> base_rolls ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 11", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' Scrap rows per machine are merged under the company row through this link.
            dsDstemp.Relations.Add(New DataRelation("machine -> oee_data_machine_scrap", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("oee_data_machine_scrap").Columns("company_id")))

        Catch ex As Exception
            modShared.logg("failed to create relation machine -> oee_data_machine_scrap " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> oee_data_machine_scrap ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 12", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try

            ' stop_time_line_no is linked to the company row like the other stop tables.
            dsDstemp.Relations.Add(New DataRelation("machine -> stop_time_line_no", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_time_line_no").Columns("company_id")))


        Catch ex As Exception
            modShared.logg("failed to create relation machine -> stop_time_line_no. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_time_line_no ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        modShared.logg("Creating table relations 13", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Try
            ' oee_breakdown_graph had its machine_id overwritten with company_id earlier, so here
            ' its rows are joined on company_id and also carry the company id in machine_id.
            dsDstemp.Relations.Add(New DataRelation("machine -> oee_breakdown_graph", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("oee_breakdown_graph").Columns("company_id")))


        Catch ex As Exception
            modShared.logg("failed to create relation machine -> oee_breakdown_graph. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relationmachine -> oee_breakdown_graph ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' Unlike the earlier blocks, no "Creating table relations" marker is logged before this
        ' attempt or the stop_list one. A failure here appears only as the "failed" line.
        Try
            ' stop_time_production_time_graph is the second table whose machine_id was replaced by
            ' company_id above.
            dsDstemp.Relations.Add(New DataRelation("machine -> stop_time_production_time_graph", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_time_production_time_graph").Columns("company_id")))


        Catch ex As Exception
            modShared.logg("failed to create relation machine -> stop_time_production_time_graph. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_time_production_time_graph ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        Try
            ' The stop_list relation is created only when the stop list sub-report is switched on.
            ' Otherwise stop_list rows stay unlinked.
            If bolShowStopList = True Then
                dsDstemp.Relations.Add(New DataRelation("machine -> stop_list", dsDstemp.Tables("machines").Columns("company_id"), dsDstemp.Tables("stop_list").Columns("company_id")))
            End If


        Catch ex As Exception
            modShared.logg("failed to create relation machine -> stop_list. " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - relation machine -> stop_list ", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

        ' DataMember names the new one-row machines table, not machines_old. The report therefore
        ' iterates the company row, and all detail comes in through the relations added above.
        afReportNew.DataMember = "machines"
        ' The report is bound to the modified copy, so the original dsDataset keeps its own
        ' machines table, relations and constraints for other reports.
        afReportNew.DataSource = dsDstemp

        '---------------------------------------------------------------------------------
        'Översättningar
        '-----------------------------------------------------------------------------------

        'company overview
        afReportNew.lblMachineOverviewAllMachines.Text = tlFensavo.Tl(297)

        'All machines
        afReportNew.lblAllMachines.Text = tlFensavo.Tl(396)

        'all shifts
        afReportNew.lblAll_shifts.Text = tlFensavo.Tl(197)


        '----------------------------------------------
        ' Selection summation
        '-----------------------------------------------
        'date
        afReportNew.lblDate.Text = tlFensavo.Tl(41) & ": " & strStart_date.ToString & " - " & strStop_date.ToString
        'department
        afReportNew.lblDepartment.Text = tlFensavo.Tl(2) & ": " & strDepartment_description_from & " - " & strDepartment_description_to

        'zon
        afReportNew.lblZone.Text = tlFensavo.Tl(331) & ": " & strZone_description_from & " - " & strZone_description_to

        'category
        afReportNew.lblCategory.Text = tlFensavo.Tl(332) & ": " & strCategory_description_from & " - " & strCategory_description_to

        'Shift
        afReportNew.lblShift.Text = tlFensavo.Tl(245) & ": " & strShift_description_from & " - " & strShift_description_to


        '-------------------------------------------------------------------------------------------------------------------
        'Produktionstid da
        '--------
        afReportNew.lblPlanned_production_time.Text = tlFensavo.Tl(5245) & " (" & tlFensavo.Tl(2644) & ")"

        'linetid = runtime latest!
        afReportNew.lblRun_time.Text = tlFensavo.Tl(951) & " (" & tlFensavo.Tl(2644) & ")" '"Körtid"
        'Produktionstid med flyt
        afReportNew.lblProduction_time_speed_loss.Text = tlFensavo.Tl(5950) & " (" & tlFensavo.Tl(2644) & ")"

        'Produktionstid utanför schema
        afReportNew.lblProduction_time_non_scheduled.Text = tlFensavo.Tl(5246) & " (" & tlFensavo.Tl(2644) & ")"

        'total stop time
        afReportNew.lblTotal_stop_time.Text = tlFensavo.Tl(3953) & " (" & tlFensavo.Tl(2644) & ")"

        'setup time
        afReportNew.lblSetup_time.Text = tlFensavo.Tl(661) & " (" & tlFensavo.Tl(2644) & ")"

        'stop time incl setup time
        afReportNew.lblStop_time.Text = tlFensavo.Tl(217) & " (" & tlFensavo.Tl(2644) & ")"

        'stoptime outside oee incl setup time
        afReportNew.lblStop_time_outside_oee.Text = tlFensavo.Tl(5247) & " (" & tlFensavo.Tl(2644) & ")"

        ' Each time label is built as a text followed by a unit text in brackets. For example, if
        ' Tl(400) returns "X" and Tl(2644) returns "Y", the label reads "X (Y)".
        afReportNew.lblTotal_time.Text = tlFensavo.Tl(400) & " (" & tlFensavo.Tl(2644) & ")"

        ' Produced quantity
        afReportNew.lblProducedQuantityHeader.Text = tlFensavo.Tl(1282)

        'produced quantity
        afReportNew.lblProduced_quantity.Text = tlFensavo.Tl(1282)

        'good quantity
        afReportNew.lblGood_quantity.Text = tlFensavo.Tl(2715)

        'scrap quantity
        afReportNew.lblScrap_quantity.Text = tlFensavo.Tl(1287)

        'produced quantity outside order
        afReportNew.lblProduced_quantity_non_scheduled.Text = tlFensavo.Tl(5248)

        'average order size
        afReportNew.lblAverege_order_size.Text = tlFensavo.Tl(5249)

        'order quantity
        afReportNew.lblOrder_quantity.Text = tlFensavo.Tl(5250)

        'machine qty 
        afReportNew.lblMachine_qty.Text = tlFensavo.Tl(6242)

        'machine qty with no order
        afReportNew.lblMachine_qty_no_order.Text = tlFensavo.Tl(6243)

        'produced quantity alternative unit
        afReportNew.lblProduced_qty_alt_unit_header.Text = tlFensavo.Tl(6252)

        '----------------------------------------------

        'produced quantity
        afReportNew.lblProduced_quantity_alt_unit.Text = tlFensavo.Tl(1282)

        'good quantity
        afReportNew.lblGood_quantity_alt_unit.Text = tlFensavo.Tl(2715)

        'scrap quantity
        afReportNew.lblScrap_quantity_alt_unit.Text = tlFensavo.Tl(1287)

        'produced quantity outside order
        afReportNew.lblProduced_quantity_non_scheduled_alt_unit.Text = tlFensavo.Tl(5248)

        'average order size
        afReportNew.lblAverege_order_size_alt_unit.Text = tlFensavo.Tl(5249)

        'order quantity
        afReportNew.lblOrder_quantity_alt_unit.Text = tlFensavo.Tl(5250)

        'machine qty 
        afReportNew.lblMachine_qty_alt_unit.Text = tlFensavo.Tl(6242)

        'machine qty with no order
        afReportNew.lblMachine_qty_no_order_alt_unit.Text = tlFensavo.Tl(6243)

        ' good per hour
        afReportNew.lblGood_qty_header.Text = tlFensavo.Tl(6254)

        ' The labels in the good-per-hour block take their texts as returned by Tl, with no unit
        ' suffix, unlike the time labels above.
        afReportNew.lblGood_qty.Text = tlFensavo.Tl(6557)
        afReportNew.lblQty_per_hour.Text = tlFensavo.Tl(6558)
        afReportNew.lblQty_per_8_hour.Text = tlFensavo.Tl(6559)
        ' Each of these four labels has its own text id. None of them reuses an id from the
        ' quantity block.
        afReportNew.lblParts.Text = tlFensavo.Tl(6560)
        '----------------------------------------------

        ' production data
        afReportNew.lblProductionDataHeader.Text = tlFensavo.Tl(5297)

        'real speed
        afReportNew.lblReal_speed.Text = tlFensavo.Tl(5251) & " (" & tlFensavo.Tl(5309) & ")"

        'target speed
        afReportNew.lblTarget_speed.Text = tlFensavo.Tl(5252)

        'Setup time
        afReportNew.lblAverege_setup_time.Text = tlFensavo.Tl(1082)

        'Produktionstid utanför order
        afReportNew.lblProuction_time_outside_order.Text = tlFensavo.Tl(5253) & " (" & tlFensavo.Tl(2644) & ")"

        'tillgänglighet
        afReportNew.lblAvailability.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)
        'produktionssäkerhet
        afReportNew.lblPerformance.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)
        'kvalitet
        afReportNew.lblQuality.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)
        'oee
        afReportNew.lblOee.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)

        ' invisible labels
        'tillgänglighet missing reason
        afReportNew.lblAvailabilityInvis.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)

        'produktionssäkerhet missing reason
        afReportNew.lblPerformanceInvis.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)

        'kvalitet missing reason
        afReportNew.lblQualityInvis.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)

        'oee missing reason
        afReportNew.lblOeeInvis.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)

        '-------------------------------------------------------------manual

        ' produktionsdata manuell
        afReportNew.lblProductionDataManHeader.Text = tlFensavo.Tl(7184)

        'real speed
        afReportNew.lblSpeedProductionMan.Text = tlFensavo.Tl(5251) & " (" & tlFensavo.Tl(5309) & ")"

        'target speed
        afReportNew.lblTargetSpeedProductionMan.Text = tlFensavo.Tl(5252) & " (" & tlFensavo.Tl(5309) & ")"

        'time per piece
        afReportNew.lblTimePerPieceProductionMan.Text = tlFensavo.Tl(1523) & " (s)"

        'Setup time
        afReportNew.lblAverageSetupTimeProductionMan.Text = tlFensavo.Tl(1082)

        'run time
        afReportNew.lblRunTimeProductionMan.Text = tlFensavo.Tl(7181)

        'stop time
        afReportNew.lblStopTimeProductionMan.Text = tlFensavo.Tl(7183)

        'Produktionstid utanför order
        afReportNew.lblProductionTimeOutsideOrderProductionMan.Text = tlFensavo.Tl(5253) & " (" & tlFensavo.Tl(2644) & ")"


        ' Baserolls      '
        '----------------------------------------------

        'Base Rolls
        afReportNew.lblBase_rolls_header.Text = tlFensavo.Tl(6569)

        'run time
        afReportNew.lblBase_roll_run_time.Text = tlFensavo.Tl(951) & " (" & tlFensavo.Tl(2644) & ")" '"Körtid"

        'baseroll speed
        afReportNew.lblBase_roll_speed.Text = tlFensavo.Tl(6562)

        'scanned base rolls
        afReportNew.lblScanned_base_rolls.Text = tlFensavo.Tl(6563)

        'good base rolls
        afReportNew.lblGood_base_rolls.Text = tlFensavo.Tl(6564)

        '----------------------------------------------

        'tillgänglighet
        afReportNew.lblBase_roll_availability.Text = tlFensavo.Tl(1549) & " " & tlFensavo.Tl(5308)
        'produktionssäkerhet
        afReportNew.lblBase_roll_performance.Text = tlFensavo.Tl(6009) & " " & tlFensavo.Tl(5308)
        'kvalitet
        afReportNew.lblBase_roll_quality.Text = tlFensavo.Tl(26) & " " & tlFensavo.Tl(5308)
        'oee
        afReportNew.lblBase_roll_oee.Text = tlFensavo.Tl(599) & " " & tlFensavo.Tl(5308)


        '----------------------------------------------

        'Stop reason
        afReportNew.lblStopReasonHeader.Text = tlFensavo.Tl(5948)

        'Stop reason
        afReportNew.lblStop_reason.Text = tlFensavo.Tl(2322)

        'Stop group
        afReportNew.lblStop_group.Text = tlFensavo.Tl(1568)

        'quantity
        afReportNew.lblStop_time_quantity.Text = tlFensavo.Tl(574)

        'stop time min
        afReportNew.lblStop_time_min.Text = tlFensavo.Tl(2005)

        'stop percent of stops
        afReportNew.lblStop_percent_of_stops.Text = tlFensavo.Tl(5255)

        'Stop percent of planned production
        afReportNew.lblStop_percent_of_planned_production.Text = tlFensavo.Tl(5256)

        ' Stop reason speed loss
        '----------------------------------------------
        'stop reason speed loss
        afReportNew.lblStopReasonSpeedLossHeader.Text = tlFensavo.Tl(5949)

        ' The speed-loss table headers reuse the same text ids as the stop reason table (2322,
        ' 1568, 574, 2005, 5255, 5256), so both tables carry matching column titles.
        afReportNew.lblStopReasonSpeedLoss.Text = tlFensavo.Tl(2322)

        'Stop group
        afReportNew.lblStopTypeSpeedLoss.Text = tlFensavo.Tl(1568)

        'quantity
        afReportNew.lblStopTimeSpeedLossQuantity.Text = tlFensavo.Tl(574)

        'stop time min
        afReportNew.lblStopTimeSpeedLoss.Text = tlFensavo.Tl(2005)

        'stop percent of stops
        afReportNew.lblStopPercentSpeedLoss.Text = tlFensavo.Tl(5255)

        'Stop percent of planned production
        afReportNew.lblProductionPercentSpeedLoss.Text = tlFensavo.Tl(5256)
        '----------------------------------------------

        'Stop reason no production
        '----------------------------------------------
        afReportNew.lblStopReasonNoProductionHeader.Text = tlFensavo.Tl(5298)

        ' The no-production table reuses four of those ids and has no percent columns, so Tl(5255)
        ' and Tl(5256) are not set for it.
        afReportNew.lblStop_reason_no_prod.Text = tlFensavo.Tl(2322)

        'Stop group
        afReportNew.lblStop_group_no_prod.Text = tlFensavo.Tl(1568)

        'quantity
        afReportNew.lblStop_time_no_prod_quantity.Text = tlFensavo.Tl(574)

        'stop time min
        afReportNew.lblStop_time_min_no_prod.Text = tlFensavo.Tl(2005)

        '----------------------------

        'part info ---------------------------------
        afReportNew.lblOeePartDataHeader.Text = tlFensavo.Tl(2291)

        'quantity
        afReportNew.lblPartInformationQuantity.Text = tlFensavo.Tl(2709)

        'time per piece
        afReportNew.lblPartInformationTimePerPiece.Text = tlFensavo.Tl(1523) & " (s)" 'Time/Piece (sek)

        'part
        afReportNew.cellGroup_id.Text = tlFensavo.Tl(604)

        'earned time
        afReportNew.cellEarned_hours.Text = tlFensavo.Tl(3898)

        'online time
        afReportNew.cellRun_time.Text = tlFensavo.Tl(659)

        'speed loss
        afReportNew.cellPerformance_loss.Text = tlFensavo.Tl(5951)

        'stop time
        afReportNew.cellStop_time.Text = tlFensavo.Tl(217)

        'scrap  time
        afReportNew.cellScrap_hours.Text = tlFensavo.Tl(690)

        'M
        afReportNew.cellM.Text = tlFensavo.Tl(755)

        'P
        afReportNew.cellP.Text = tlFensavo.Tl(1532) & "%"

        'Q
        afReportNew.cellQ.Text = tlFensavo.Tl(1639)

        'OEE 
        afReportNew.cellOEE.Text = tlFensavo.Tl(599) & "%"

        ' part info manual data -------
        afReportNew.lblPartManHeader.Text = tlFensavo.Tl(7180)

        'avarage man
        afReportNew.lblPartManAvarageMan.Text = tlFensavo.Tl(7186)

        'quantity
        afReportNew.lblPartInformationManQuantity.Text = tlFensavo.Tl(2709)

        'time per piece
        afReportNew.lblPartInformationManTimePerPiece.Text = tlFensavo.Tl(7187) & " (s)"

        'part
        afReportNew.lblPartPartMan.Text = tlFensavo.Tl(604)

        'earned time
        afReportNew.lblEarnedHoursPartMan.Text = tlFensavo.Tl(3898)

        'online time
        afReportNew.lblRunTimePartMan.Text = tlFensavo.Tl(7181)

        'speed loss
        afReportNew.lblSpeedLossPartMan.Text = tlFensavo.Tl(5951)

        'stop time
        afReportNew.lblStopTimePartMan.Text = tlFensavo.Tl(7183)

        'scrap  time
        afReportNew.lblScrapHoursPartMan.Text = tlFensavo.Tl(690)

        'M
        afReportNew.lblAPartMan.Text = tlFensavo.Tl(755)

        'P
        afReportNew.lblPPartMan.Text = tlFensavo.Tl(1532) & "%"

        'Q
        afReportNew.lblQPartMan.Text = tlFensavo.Tl(1639)

        'OEE 
        afReportNew.lblOEEPartMan.Text = tlFensavo.Tl(599) & "%"

        'sum
        afReportNew.lblSumPartMan.Text = tlFensavo.Tl(459)

        '----------------------------------------------

        'part info simple----------------------------
        afReportNew.lblPart_info_simple_header.Text = tlFensavo.Tl(2291)

        'part no
        afReportNew.lblPart_no.Text = tlFensavo.Tl(1594)

        'part description
        afReportNew.lblPart_description.Text = tlFensavo.Tl(2510)

        'OEE total
        afReportNew.lblOeeSum.Text = tlFensavo.Tl(459)
        '----------------------------------------------

        'Work Order ----------------------------
        afReportNew.lblWO_Work_order_header.Text = tlFensavo.Tl(1575)

        'work order
        afReportNew.lblWO_Work_order.Text = tlFensavo.Tl(67)

        'op no
        afReportNew.lblWO_op_no.Text = tlFensavo.Tl(1269)

        'part no
        afReportNew.lblWO_Part_no.Text = tlFensavo.Tl(393)


        'part description
        afReportNew.lblWO_part_description.Text = tlFensavo.Tl(2510)


        'Part info 1
        afReportNew.lblWO_Part_info1.Text = tlFensavo.Tl(6255) & " 1"

        'Part info 2
        afReportNew.lblWO_part_info2.Text = tlFensavo.Tl(6255) & " 2"


        'Part info 3
        afReportNew.lblWO_Part_info3.Text = tlFensavo.Tl(6255) & " 3"


        'Part info 4
        afReportNew.lblWO_part_info4.Text = tlFensavo.Tl(6255) & " 4"

        'Target qty
        afReportNew.lblWO_Target_qty.Text = tlFensavo.Tl(4541)


        'Good qty
        afReportNew.lblWO_Good_qty.Text = tlFensavo.Tl(2709)

        'scrap qty
        afReportNew.lblWO_scrap_qty.Text = tlFensavo.Tl(554)

        'percent
        afReportNew.lblWo_percent.Text = tlFensavo.Tl(6254) & " %"


        ' Alternative WORK ORDER-------------------------------------------
        afReportNew.lblWOA_work_order_header.Text = tlFensavo.Tl(6256)


        'work order
        afReportNew.lblWOA_work_order.Text = tlFensavo.Tl(67)

        'op no
        afReportNew.lblWOA_op_no.Text = tlFensavo.Tl(1269)

        'part no
        afReportNew.lblWOA_Part_no.Text = tlFensavo.Tl(393)


        'part description
        afReportNew.lblWOA_Part_description.Text = tlFensavo.Tl(2510)

        'Part info 1
        afReportNew.lblWOA_Part_info1.Text = tlFensavo.Tl(6255) & " 1"

        'Part info 2
        afReportNew.lblWOA_Part_info2.Text = tlFensavo.Tl(6255) & " 2"


        'Part info 3
        afReportNew.lblWOA_Part_info3.Text = tlFensavo.Tl(6255) & " 3"


        'Part info 4
        afReportNew.lblWOA_Part_info4.Text = tlFensavo.Tl(6255) & " 4"

        'Target qty
        afReportNew.lblWOA_target_qty.Text = tlFensavo.Tl(4541)


        'Good qty
        afReportNew.lblWOA_good_qty.Text = tlFensavo.Tl(2709)

        'scrap qty
        afReportNew.lblWOA_scrap_qty.Text = tlFensavo.Tl(554)

        'percent
        afReportNew.lblWOA_percent.Text = tlFensavo.Tl(6254) & " %"

        'graph
        afReportNew.lblProducedQuantityGraph.Text = tlFensavo.Tl(5297)

        'Top stop reasons
        afReportNew.lblTopStopReasonHeader.Text = tlFensavo.Tl(6716).Replace("[x]", CStr(IIf(intShowTopXStopReasons = 0, "", intShowTopXStopReasons)))

        'stop reason
        afReportNew.lblTopStopReasonsStopReason.Text = tlFensavo.Tl(4764)

        'stop description
        afReportNew.lblTopStopReasonsStopDescription.Text = tlFensavo.Tl(19)

        'stop time
        afReportNew.lblTopStopReasonsStopTime.Text = tlFensavo.Tl(2005)

        'stop quantity
        afReportNew.lblTopStopReasonsStopQuantity.Text = tlFensavo.Tl(574)

        'topp scrap reasons
        afReportNew.lblTopScrapReasonHeader.Text = tlFensavo.Tl(6717).Replace("[x]", CStr(IIf(intShowTopXScrapReasons = 0, "", intShowTopXScrapReasons)))

        'scrap reason
        afReportNew.lblTopScrapReasonScrapReason.Text = tlFensavo.Tl(2607)

        'scrap description
        afReportNew.lblTopScrapReasonScrapDescription.Text = tlFensavo.Tl(19)

        'scrap quantity
        afReportNew.lblTopScrapReasonScrapQuantity.Text = tlFensavo.Tl(574)

        'targets
        afReportNew.lblTargetHeader.Text = tlFensavo.Tl(729) & " "
        ' The header always starts with Tl(729) plus a trailing space. The comparison is exact and
        ' case-sensitive, so any other strTargetType value, including "Week" or empty, leaves only
        ' that prefix with its trailing space.
        If strTargetType = "week" Then
            afReportNew.lblTargetHeader.Text &= tlFensavo.Tl(129)
        ElseIf strTargetType = "daily" Then
            afReportNew.lblTargetHeader.Text &= tlFensavo.Tl(1371)
        ElseIf strTargetType = "shift" Then
            ' The shift target header uses text id 197, the same id used for the shift labels
            ' elsewhere in this method.
            afReportNew.lblTargetHeader.Text &= tlFensavo.Tl(197)
        End If
        'date
        afReportNew.lblTargetDate.Text = tlFensavo.Tl(41)

        'shift
        afReportNew.lblTargetShift.Text = tlFensavo.Tl(197)

        'plan run hours
        afReportNew.lblTargetPlanRunHours.Text = tlFensavo.Tl(5904)

        'real run hours
        afReportNew.lblTargetRealHours.Text = tlFensavo.Tl(659)

        'planned qty
        afReportNew.lblTargetPlannedQuantity.Text = tlFensavo.Tl(503)

        'real qty
        afReportNew.lblTargetRealQty.Text = tlFensavo.Tl(574)

        'plansetup time
        afReportNew.lblTargetPlanSetupTime.Text = tlFensavo.Tl(954)

        'real setup time
        afReportNew.lblTargetRealSetupTime.Text = tlFensavo.Tl(661)

        'day sum
        afReportNew.lblTargetDaySum.Text = tlFensavo.Tl(7104)

        'total sum
        afReportNew.lblTargetTotalSum.Text = tlFensavo.Tl(7105)

        'chart
        For Each s As Series In afReportNew.XrChart2.Series


            ' Series are matched by the exact names they have in the report designer. Any series
            ' not named Target, GoodQty or ScrapQty keeps its name.
            If s.Name = "Target" Then
                ' The target series takes text 503, the same text as the planned quantity column
                ' in the targets table.
                s.Name = tlFensavo.Tl(503)
            End If

            If s.Name = "GoodQty" Then
                ' The good quantity series shares text 1282 with the produced quantity labels.
                s.Name = tlFensavo.Tl(1282)
            End If

            If s.Name = "ScrapQty" Then
                ' The scrap series shares text 1287 with the scrap quantity labels.
                s.Name = tlFensavo.Tl(1287)
            End If

        Next

        'visa stops per shift
        'heder
        afReportNew.lblStopReasonPerShiftHeader.Text = tlFensavo.Tl(7129)
        'machine
        afReportNew.lblStopReasonPerShiftMachine.Text = tlFensavo.Tl(1)
        'stopreason
        afReportNew.lblStopReasonPerShiftStopReason.Text = tlFensavo.Tl(423)
        'qty
        afReportNew.lblStopReasonPerShiftQuantity.Text = tlFensavo.Tl(479)
        'time
        afReportNew.lblStopReasonPerShiftTime.Text = tlFensavo.Tl(2005)


        'stop reaon shiftdata
        afReportNew.lblStopReasonsPerShiftSkiftData.Text = tlFensavo.Tl(197)

        'stop reaon shift
        afReportNew.lblStopReasonsPerShiftSkift.Text = tlFensavo.Tl(197)

        'stop quantity graph
        'heder
        afReportNew.lblStopQuantityHeader.Text = tlFensavo.Tl(2772)
        'machine
        afReportNew.lblStopQuantityMachine.Text = tlFensavo.Tl(1)
        'stopreason
        afReportNew.lblStopQuantityStopReasonHeader.Text = tlFensavo.Tl(423)
        'qty
        afReportNew.lblStopQuantityQuantity.Text = tlFensavo.Tl(479)
        'time
        afReportNew.lblStopQuantityTime.Text = tlFensavo.Tl(2005)

        'non qty
        afReportNew.lblStopQuantityNonQuantity.Text = tlFensavo.Tl(7133)
        'non time
        afReportNew.lblStopQuantityNonTime.Text = tlFensavo.Tl(2005)


        'OEE Breakdown graph 
        'header
        afReportNew.lblOeeBreakdownGraphHeader.Text = tlFensavo.Tl(7130)

        'planerad tid
        'skift tid 
        afReportNew.lblOeeBreakdownGraphScheduledTime.Text = tlFensavo.Tl(3862)

        'produktionstid
        afReportNew.lblOeeBreakdownGraphProductionTime.Text = tlFensavo.Tl(1209)

        'körtid
        afReportNew.lblOeeBreakdownGraphRunTime.Text = tlFensavo.Tl(659)

        'förtjänadtid
        'uppnådd tid
        afReportNew.lblOeeBreakdownGraphEarnedTime.Text = tlFensavo.Tl(7134)


        'god tid
        afReportNew.lblOeeBreakdownGraphGoodTime.Text = tlFensavo.Tl(7135)

        'avail_sloss
        'Tillgänglighetsförlust
        afReportNew.lblOeeBreakdownGraphAvailabilityLoss.Text = tlFensavo.Tl(7136)

        'speed_loss
        'Produktionssäkerhetsförlust"
        afReportNew.lblOeeBreakdownGraphSpeedLoss.Text = tlFensavo.Tl(5797)

        'quality_sloss
        'Kvalitetsförlust"
        afReportNew.lblOeeBreakdownGraphQualityLoss.Text = tlFensavo.Tl(7137)

        '" Oee
        afReportNew.lblOeeBreakdownGraphOee.Text = tlFensavo.Tl(599)

        'Stop list
        'heder
        afReportNew.lblStopList.Text = tlFensavo.Tl(559)

        'from
        afReportNew.lblStopListFrom.Text = tlFensavo.Tl(77)

        'to
        afReportNew.lblStopListTom.Text = tlFensavo.Tl(78)

        'stoptime
        afReportNew.lblStopListStopp_time.Text = tlFensavo.Tl(217)


        'stops description
        afReportNew.lblStopListStop_description.Text = tlFensavo.Tl(92) & " " & tlFensavo.Tl(19)

        'part
        afReportNew.lbLStopListPartNo.Text = tlFensavo.Tl(393)

        'employee_nr
        afReportNew.lblStopListEmployee.Text = tlFensavo.Tl(578)

        'tool id
        afReportNew.lblStopListTool_id.Text = tlFensavo.Tl(777)

        'total sum of all stops
        afReportNew.lblStopListSum.Text = tlFensavo.Tl(459)

        'produktionsdata per skift
        'header
        afReportNew.lblProductionDataShiftHeader.Text = tlFensavo.Tl(7673)

        'shift
        afReportNew.lblProductionDataShiftShift.Text = tlFensavo.Tl(197) & " :"

        'speed
        afReportNew.lblProductionDataShiftSpeed.Text = tlFensavo.Tl(6562)

        'run time
        afReportNew.lblProductionDataShiftRunTime.Text = tlFensavo.Tl(951) & " (" & tlFensavo.Tl(2644) & ")" '"Körtid"


        ' The report is returned with its data source, visibility flags and captions set. Nothing
        ' here renders, exports or prints it.
        Return afReportNew
    End Function

End Class
