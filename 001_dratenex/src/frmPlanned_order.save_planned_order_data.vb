' Turns the form's list of planned operations into a DataSet holding one table named
' "planned_order", with one row per list entry. save_planned_order_data first builds the whole
' column schema, then walks AlPlanned_order from index 0 to Count - 1, filling a new row for each
' entry and appending it. The form-level flag bolCreate picks one of two fillings: a full one that
' also asks the objwsAdmin service for a machine mapping, and a shorter one that copies work order
' and card numbers but leaves many columns empty. StrCompany_id, StrCompany_key, bolCreate,
' objwsAdmin and AlPlanned_order are form state read during the call, so they must be set before
' it runs.
Imports dratenex.fensavo_service
Imports dorvario
Imports eltevik
Imports System.Web.Services

Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds and returns a new DataSet on each call and keeps nothing on the form. The part_no
    ''' parameter is written into every row in both branches, so all rows share one part number
    ''' whatever the list entries hold. With an empty AlPlanned_order the loop body never runs, and
    ''' the result still holds the table with its full 137-column schema but zero rows, so callers
    ''' should check the row count rather than expect at least one row.
    ''' </summary>
    Private Function save_planned_order_data(ByVal part_no As String) As DataSet
        ' Created fresh here and returned at the end; the caller owns it and the single table
        ' added to it below.
        Dim clsData As New DataSet
        ' The table name "planned_order" travels with the returned DataSet, so any code that looks
        ' the table up by name depends on this exact string.
        Dim clstableData As New DataTable("planned_order")
        ' Reused across loop passes, but each pass replaces it with a fresh NewRow, so no values
        ' carry over from the previous entry.
        Dim clsRowsData As DataRow
        ' Each column is typed through Type.GetType with a full type name. Values assigned below
        ' go through the DataRow indexer, which converts them to the column's type and throws if
        ' it cannot; such an exception is not caught and ends the whole build.
        Dim clscols As New DataColumn("company_id", Type.GetType("System.String"))
        Dim clscol2 As New DataColumn("work_order_no", Type.GetType("System.String"))
        Dim clscol3 As New DataColumn("card_no", Type.GetType("System.String"))
        Dim clscol4 As New DataColumn("tool_id", Type.GetType("System.String"))
        Dim clscol5 As New DataColumn("machine_id", Type.GetType("System.String"))
        Dim clscol6 As New DataColumn("part_no", Type.GetType("System.String"))
        Dim clscol7 As New DataColumn("part_description", Type.GetType("System.String"))
        ' Double column filled from InsatsDecimal, and only in the create branch; in the other
        ' branch it stays DBNull.
        Dim clscol8 As New DataColumn("insatser", Type.GetType("System.Double"))
        Dim clscol9 As New DataColumn("planned_op_qty", Type.GetType("System.Double"))
        Dim clscol10 As New DataColumn("remaining_op_qty", Type.GetType("System.Double"))
        ' The time columns are typed String, not DateTime, so they hold whatever text
        ' date_to_string returns; a DataTable Select or sort on them compares text, not dates.
        Dim clscol11 As New DataColumn("planned_start_time", Type.GetType("System.String"))
        Dim clscol12 As New DataColumn("planned_end_time", Type.GetType("System.String"))
        Dim clscol13 As New DataColumn("watch_qty", Type.GetType("System.Double"))
        Dim clscol14 As New DataColumn("quality_qty", Type.GetType("System.Double"))
        Dim clscol15 As New DataColumn("op_pack_qty", Type.GetType("System.Double"))
        Dim clscol16 As New DataColumn("produced_op_qty", Type.GetType("System.Double"))
        ' Int32 column; the create branch writes the literal 99 into it and the other branch
        ' leaves it DBNull.
        Dim clscol17 As New DataColumn("priority", Type.GetType("System.Int32"))
        Dim clscol18 As New DataColumn("plan_cycle_time", Type.GetType("System.Double"))
        Dim clscol19 As New DataColumn("planned_setup_time", Type.GetType("System.Double"))
        Dim clscol20 As New DataColumn("capacity_factor", Type.GetType("System.Double"))
        ' Op_number from each entry lands in this Int32 column in both branches; a value that
        ' cannot convert to Int32 raises an exception from the row indexer.
        Dim clscol21 As New DataColumn("op_number", Type.GetType("System.Int32"))
        Dim clscol22 As New DataColumn("scrap_op_qty", Type.GetType("System.Double"))
        Dim clscol23 As New DataColumn("revision", Type.GetType("System.String"))
        Dim clscol24 As New DataColumn("goods_location", Type.GetType("System.String"))
        Dim clscol25 As New DataColumn("prev_op_qty", Type.GetType("System.Double"))
        Dim clscol26 As New DataColumn("max_op_qty", Type.GetType("System.Double"))
        Dim clscol27 As New DataColumn("palett_type_raw", Type.GetType("System.String"))
        Dim clscol28 As New DataColumn("palett_type_finished", Type.GetType("System.String"))
        Dim clscol29 As New DataColumn("man_factor_setup", Type.GetType("System.Double"))
        Dim clscol30 As New DataColumn("man_factor_run", Type.GetType("System.Double"))
        Dim clscol31 As New DataColumn("planned_start_time2", Type.GetType("System.String"))
        Dim clscol32 As New DataColumn("planned_end_time2", Type.GetType("System.String"))
        Dim clscol33 As New DataColumn("part_type_id", Type.GetType("System.String"))
        Dim clscol34 As New DataColumn("alternative_unit_recalc_factor", Type.GetType("System.Double"))
        Dim clscol35 As New DataColumn("alternative_unit2_recalc_factor", Type.GetType("System.Double"))
        ' One String column per number from part_info1 to part_info100; each is filled only in the
        ' create branch, straight from the entry member with the same number.
        Dim part_info1 As New DataColumn("part_info1", Type.GetType("System.String"))
        Dim part_info2 As New DataColumn("part_info2", Type.GetType("System.String"))
        Dim part_info3 As New DataColumn("part_info3", Type.GetType("System.String"))
        Dim part_info4 As New DataColumn("part_info4", Type.GetType("System.String"))
        Dim part_info5 As New DataColumn("part_info5", Type.GetType("System.String"))
        Dim part_info6 As New DataColumn("part_info6", Type.GetType("System.String"))
        Dim part_info7 As New DataColumn("part_info7", Type.GetType("System.String"))
        Dim part_info8 As New DataColumn("part_info8", Type.GetType("System.String"))
        Dim part_info9 As New DataColumn("part_info9", Type.GetType("System.String"))
        Dim part_info10 As New DataColumn("part_info10", Type.GetType("System.String"))
        Dim part_info11 As New DataColumn("part_info11", Type.GetType("System.String"))
        Dim part_info12 As New DataColumn("part_info12", Type.GetType("System.String"))
        Dim part_info13 As New DataColumn("part_info13", Type.GetType("System.String"))
        Dim part_info14 As New DataColumn("part_info14", Type.GetType("System.String"))
        Dim part_info15 As New DataColumn("part_info15", Type.GetType("System.String"))
        Dim part_info16 As New DataColumn("part_info16", Type.GetType("System.String"))
        Dim part_info17 As New DataColumn("part_info17", Type.GetType("System.String"))
        Dim part_info18 As New DataColumn("part_info18", Type.GetType("System.String"))
        Dim part_info19 As New DataColumn("part_info19", Type.GetType("System.String"))
        Dim part_info20 As New DataColumn("part_info20", Type.GetType("System.String"))
        Dim part_info21 As New DataColumn("part_info21", Type.GetType("System.String"))
        Dim part_info22 As New DataColumn("part_info22", Type.GetType("System.String"))
        Dim part_info23 As New DataColumn("part_info23", Type.GetType("System.String"))
        Dim part_info24 As New DataColumn("part_info24", Type.GetType("System.String"))
        Dim part_info25 As New DataColumn("part_info25", Type.GetType("System.String"))
        Dim part_info26 As New DataColumn("part_info26", Type.GetType("System.String"))
        Dim part_info27 As New DataColumn("part_info27", Type.GetType("System.String"))
        Dim part_info28 As New DataColumn("part_info28", Type.GetType("System.String"))
        Dim part_info29 As New DataColumn("part_info29", Type.GetType("System.String"))
        Dim part_info30 As New DataColumn("part_info30", Type.GetType("System.String"))
        Dim part_info31 As New DataColumn("part_info31", Type.GetType("System.String"))
        Dim part_info32 As New DataColumn("part_info32", Type.GetType("System.String"))
        Dim part_info33 As New DataColumn("part_info33", Type.GetType("System.String"))
        Dim part_info34 As New DataColumn("part_info34", Type.GetType("System.String"))
        Dim part_info35 As New DataColumn("part_info35", Type.GetType("System.String"))
        Dim part_info36 As New DataColumn("part_info36", Type.GetType("System.String"))
        Dim part_info37 As New DataColumn("part_info37", Type.GetType("System.String"))
        Dim part_info38 As New DataColumn("part_info38", Type.GetType("System.String"))
        Dim part_info39 As New DataColumn("part_info39", Type.GetType("System.String"))
        Dim part_info40 As New DataColumn("part_info40", Type.GetType("System.String"))
        Dim part_info41 As New DataColumn("part_info41", Type.GetType("System.String"))
        Dim part_info42 As New DataColumn("part_info42", Type.GetType("System.String"))
        Dim part_info43 As New DataColumn("part_info43", Type.GetType("System.String"))
        Dim part_info44 As New DataColumn("part_info44", Type.GetType("System.String"))
        Dim part_info45 As New DataColumn("part_info45", Type.GetType("System.String"))
        Dim part_info46 As New DataColumn("part_info46", Type.GetType("System.String"))
        Dim part_info47 As New DataColumn("part_info47", Type.GetType("System.String"))
        Dim part_info48 As New DataColumn("part_info48", Type.GetType("System.String"))
        Dim part_info49 As New DataColumn("part_info49", Type.GetType("System.String"))
        Dim part_info50 As New DataColumn("part_info50", Type.GetType("System.String"))
        Dim part_info51 As New DataColumn("part_info51", Type.GetType("System.String"))
        Dim part_info52 As New DataColumn("part_info52", Type.GetType("System.String"))
        Dim part_info53 As New DataColumn("part_info53", Type.GetType("System.String"))
        Dim part_info54 As New DataColumn("part_info54", Type.GetType("System.String"))
        Dim part_info55 As New DataColumn("part_info55", Type.GetType("System.String"))
        Dim part_info56 As New DataColumn("part_info56", Type.GetType("System.String"))
        Dim part_info57 As New DataColumn("part_info57", Type.GetType("System.String"))
        Dim part_info58 As New DataColumn("part_info58", Type.GetType("System.String"))
        Dim part_info59 As New DataColumn("part_info59", Type.GetType("System.String"))
        Dim part_info60 As New DataColumn("part_info60", Type.GetType("System.String"))
        Dim part_info61 As New DataColumn("part_info61", Type.GetType("System.String"))
        Dim part_info62 As New DataColumn("part_info62", Type.GetType("System.String"))
        Dim part_info63 As New DataColumn("part_info63", Type.GetType("System.String"))
        Dim part_info64 As New DataColumn("part_info64", Type.GetType("System.String"))
        Dim part_info65 As New DataColumn("part_info65", Type.GetType("System.String"))
        Dim part_info66 As New DataColumn("part_info66", Type.GetType("System.String"))
        Dim part_info67 As New DataColumn("part_info67", Type.GetType("System.String"))
        Dim part_info68 As New DataColumn("part_info68", Type.GetType("System.String"))
        Dim part_info69 As New DataColumn("part_info69", Type.GetType("System.String"))
        Dim part_info70 As New DataColumn("part_info70", Type.GetType("System.String"))
        Dim part_info71 As New DataColumn("part_info71", Type.GetType("System.String"))
        Dim part_info72 As New DataColumn("part_info72", Type.GetType("System.String"))
        Dim part_info73 As New DataColumn("part_info73", Type.GetType("System.String"))
        Dim part_info74 As New DataColumn("part_info74", Type.GetType("System.String"))
        Dim part_info75 As New DataColumn("part_info75", Type.GetType("System.String"))
        Dim part_info76 As New DataColumn("part_info76", Type.GetType("System.String"))
        Dim part_info77 As New DataColumn("part_info77", Type.GetType("System.String"))
        Dim part_info78 As New DataColumn("part_info78", Type.GetType("System.String"))
        Dim part_info79 As New DataColumn("part_info79", Type.GetType("System.String"))
        Dim part_info80 As New DataColumn("part_info80", Type.GetType("System.String"))
        Dim part_info81 As New DataColumn("part_info81", Type.GetType("System.String"))
        Dim part_info82 As New DataColumn("part_info82", Type.GetType("System.String"))
        Dim part_info83 As New DataColumn("part_info83", Type.GetType("System.String"))
        Dim part_info84 As New DataColumn("part_info84", Type.GetType("System.String"))
        Dim part_info85 As New DataColumn("part_info85", Type.GetType("System.String"))
        Dim part_info86 As New DataColumn("part_info86", Type.GetType("System.String"))
        Dim part_info87 As New DataColumn("part_info87", Type.GetType("System.String"))
        Dim part_info88 As New DataColumn("part_info88", Type.GetType("System.String"))
        Dim part_info89 As New DataColumn("part_info89", Type.GetType("System.String"))
        Dim part_info90 As New DataColumn("part_info90", Type.GetType("System.String"))
        Dim part_info91 As New DataColumn("part_info91", Type.GetType("System.String"))
        Dim part_info92 As New DataColumn("part_info92", Type.GetType("System.String"))
        Dim part_info93 As New DataColumn("part_info93", Type.GetType("System.String"))
        Dim part_info94 As New DataColumn("part_info94", Type.GetType("System.String"))
        Dim part_info95 As New DataColumn("part_info95", Type.GetType("System.String"))
        Dim part_info96 As New DataColumn("part_info96", Type.GetType("System.String"))
        Dim part_info97 As New DataColumn("part_info97", Type.GetType("System.String"))
        Dim part_info98 As New DataColumn("part_info98", Type.GetType("System.String"))
        Dim part_info99 As New DataColumn("part_info99", Type.GetType("System.String"))
        Dim part_info100 As New DataColumn("part_info100", Type.GetType("System.String"))
        ' Declared after part_info100 but added to the table between part_info10 and part_info11,
        ' so its position in the table follows the Add calls below, not this declaration.
        Dim yearly_quantity As New DataColumn("yearly_quantity", System.Type.GetType("System.Double"))
        Dim op_description As New DataColumn("op_description", System.Type.GetType("System.String"))
        ' The Add order fixes the column ordinals: the 35 fixed columns take 0 to 34, part_info1
        ' to part_info10 take 35 to 44, op_description takes 45, yearly_quantity takes 46, and
        ' part_info11 to part_info100 take 47 to 136, making 137 columns in all. Code that reads
        ' columns by position rather than by name depends on this exact order.
        clstableData.Columns.Add(clscols)
        clstableData.Columns.Add(clscol2)
        clstableData.Columns.Add(clscol3)
        clstableData.Columns.Add(clscol4)
        clstableData.Columns.Add(clscol5)
        clstableData.Columns.Add(clscol6)
        clstableData.Columns.Add(clscol7)
        clstableData.Columns.Add(clscol8)
        clstableData.Columns.Add(clscol9)
        clstableData.Columns.Add(clscol10)
        clstableData.Columns.Add(clscol11)
        clstableData.Columns.Add(clscol12)
        clstableData.Columns.Add(clscol13)
        clstableData.Columns.Add(clscol14)
        clstableData.Columns.Add(clscol15)
        clstableData.Columns.Add(clscol16)
        clstableData.Columns.Add(clscol17)
        clstableData.Columns.Add(clscol18)
        clstableData.Columns.Add(clscol19)
        clstableData.Columns.Add(clscol20)
        clstableData.Columns.Add(clscol21)
        clstableData.Columns.Add(clscol22)
        clstableData.Columns.Add(clscol23)
        clstableData.Columns.Add(clscol24)
        clstableData.Columns.Add(clscol25)
        clstableData.Columns.Add(clscol26)
        clstableData.Columns.Add(clscol27)
        clstableData.Columns.Add(clscol28)
        clstableData.Columns.Add(clscol29)
        clstableData.Columns.Add(clscol30)
        clstableData.Columns.Add(clscol31)
        clstableData.Columns.Add(clscol32)
        clstableData.Columns.Add(clscol33)
        clstableData.Columns.Add(clscol34)
        clstableData.Columns.Add(clscol35)
        clstableData.Columns.Add(part_info1)
        clstableData.Columns.Add(part_info2)
        clstableData.Columns.Add(part_info3)
        clstableData.Columns.Add(part_info4)
        clstableData.Columns.Add(part_info5)
        clstableData.Columns.Add(part_info6)
        clstableData.Columns.Add(part_info7)
        clstableData.Columns.Add(part_info8)
        clstableData.Columns.Add(part_info9)
        clstableData.Columns.Add(part_info10)
        ' op_description is added before yearly_quantity, the reverse of their declaration order;
        ' moving either of these two lines shifts the ordinal of every later column.
        clstableData.Columns.Add(op_description)
        clstableData.Columns.Add(yearly_quantity)
        ' part_info11 lands at ordinal 47 because the two columns just above sit between it and
        ' part_info10.
        clstableData.Columns.Add(part_info11)
        clstableData.Columns.Add(part_info12)
        clstableData.Columns.Add(part_info13)
        clstableData.Columns.Add(part_info14)
        clstableData.Columns.Add(part_info15)
        clstableData.Columns.Add(part_info16)
        clstableData.Columns.Add(part_info17)
        clstableData.Columns.Add(part_info18)
        clstableData.Columns.Add(part_info19)
        clstableData.Columns.Add(part_info20)
        clstableData.Columns.Add(part_info21)
        clstableData.Columns.Add(part_info22)
        clstableData.Columns.Add(part_info23)
        clstableData.Columns.Add(part_info24)
        clstableData.Columns.Add(part_info25)
        clstableData.Columns.Add(part_info26)
        clstableData.Columns.Add(part_info27)
        clstableData.Columns.Add(part_info28)
        clstableData.Columns.Add(part_info29)
        clstableData.Columns.Add(part_info30)
        clstableData.Columns.Add(part_info31)
        clstableData.Columns.Add(part_info32)
        clstableData.Columns.Add(part_info33)
        clstableData.Columns.Add(part_info34)
        clstableData.Columns.Add(part_info35)
        clstableData.Columns.Add(part_info36)
        clstableData.Columns.Add(part_info37)
        clstableData.Columns.Add(part_info38)
        clstableData.Columns.Add(part_info39)
        clstableData.Columns.Add(part_info40)
        clstableData.Columns.Add(part_info41)
        clstableData.Columns.Add(part_info42)
        clstableData.Columns.Add(part_info43)
        clstableData.Columns.Add(part_info44)
        clstableData.Columns.Add(part_info45)
        clstableData.Columns.Add(part_info46)
        clstableData.Columns.Add(part_info47)
        clstableData.Columns.Add(part_info48)
        clstableData.Columns.Add(part_info49)
        clstableData.Columns.Add(part_info50)
        clstableData.Columns.Add(part_info51)
        clstableData.Columns.Add(part_info52)
        clstableData.Columns.Add(part_info53)
        clstableData.Columns.Add(part_info54)
        clstableData.Columns.Add(part_info55)
        clstableData.Columns.Add(part_info56)
        clstableData.Columns.Add(part_info57)
        clstableData.Columns.Add(part_info58)
        clstableData.Columns.Add(part_info59)
        clstableData.Columns.Add(part_info60)
        clstableData.Columns.Add(part_info61)
        clstableData.Columns.Add(part_info62)
        clstableData.Columns.Add(part_info63)
        clstableData.Columns.Add(part_info64)
        clstableData.Columns.Add(part_info65)
        clstableData.Columns.Add(part_info66)
        clstableData.Columns.Add(part_info67)
        clstableData.Columns.Add(part_info68)
        clstableData.Columns.Add(part_info69)
        clstableData.Columns.Add(part_info70)
        clstableData.Columns.Add(part_info71)
        clstableData.Columns.Add(part_info72)
        clstableData.Columns.Add(part_info73)
        clstableData.Columns.Add(part_info74)
        clstableData.Columns.Add(part_info75)
        clstableData.Columns.Add(part_info76)
        clstableData.Columns.Add(part_info77)
        clstableData.Columns.Add(part_info78)
        clstableData.Columns.Add(part_info79)
        clstableData.Columns.Add(part_info80)
        clstableData.Columns.Add(part_info81)
        clstableData.Columns.Add(part_info82)
        clstableData.Columns.Add(part_info83)
        clstableData.Columns.Add(part_info84)
        clstableData.Columns.Add(part_info85)
        clstableData.Columns.Add(part_info86)
        clstableData.Columns.Add(part_info87)
        clstableData.Columns.Add(part_info88)
        clstableData.Columns.Add(part_info89)
        clstableData.Columns.Add(part_info90)
        clstableData.Columns.Add(part_info91)
        clstableData.Columns.Add(part_info92)
        clstableData.Columns.Add(part_info93)
        clstableData.Columns.Add(part_info94)
        clstableData.Columns.Add(part_info95)
        clstableData.Columns.Add(part_info96)
        clstableData.Columns.Add(part_info97)
        clstableData.Columns.Add(part_info98)
        clstableData.Columns.Add(part_info99)
        ' Last column added, at ordinal 136; a new column added after this line would take ordinal
        ' 137.
        clstableData.Columns.Add(part_info100)

        ' Zero-based index into AlPlanned_order.
        Dim curPart As Integer
        ' The upper bound Count - 1 is evaluated once when the loop starts; when Count is 0 it is
        ' -1 and the body is skipped. The list is not changed inside the loop, so each entry is
        ' visited once and rows are added in list order.
        For curPart = 0 To AlPlanned_order.Count - 1
            ' NewRow gives a detached row shaped by the table's schema with every column at
            ' DBNull; any column the chosen branch does not assign is still DBNull when the row is
            ' added.
            clsRowsData = clstableData.NewRow

            ' bolCreate is read on every pass but not changed in the loop, so all rows from one
            ' call take the same branch. This branch fills every column except work_order_no and
            ' card_no, which stay DBNull.
            If bolCreate Then
                clsRowsData("company_id") = StrCompany_id
                clsRowsData("tool_id") = AlPlanned_order.Item(curPart).tool_id
                ' Holds the service's answer for this entry's machine; an empty string stands for
                ' both "no mapping returned" and "call failed".
                Dim tmpMachine As String
                ' One remote call per row: with three entries the service is called three times,
                ' so a slow service slows the whole build. The company id and key from the form go
                ' along with the entry's Machine_id.
                Try
                    tmpMachine = objwsAdmin.fensavo_get_erp_resource_from_machine_id(StrCompany_id, StrCompany_key, AlPlanned_order.Item(curPart).Machine_id)
                Catch exp As Exception
                    ' Any exception from the call is caught and treated like an empty answer, so a
                    ' failed lookup does not abort the build; the row falls back to the entry's
                    ' own machine id on the next line.
                    tmpMachine = ""
                End Try
                ' Stores the looked-up value when it is non-empty, otherwise the entry's
                ' Machine_id. Example: with Machine_id "M1" and an answer of "R7" the row gets
                ' "R7"; with an answer of "" or a thrown call it gets "M1". A Nothing answer also
                ' compares equal to "" in Visual Basic, so it falls back too. IIf evaluates both
                ' arguments, which here are plain reads.
                clsRowsData("machine_id") = IIf(tmpMachine <> "", tmpMachine, AlPlanned_order.Item(curPart).Machine_id)
                ' The same parameter value for every row, not a value taken from the entry.
                clsRowsData("part_no") = part_no
                clsRowsData("part_description") = AlPlanned_order.Item(curPart).Part_description
                ' Only the create branch reads InsatsDecimal.
                clsRowsData("insatser") = AlPlanned_order.Item(curPart).InsatsDecimal
                clsRowsData("planned_op_qty") = AlPlanned_order.Item(curPart).Plan_qty
                ' remaining_op_qty starts equal to planned_op_qty in both branches, consistent
                ' with produced_op_qty and scrap_op_qty being set to 0 in this branch.
                clsRowsData("remaining_op_qty") = AlPlanned_order.Item(curPart).Plan_qty
                clsRowsData("planned_start_time") = date_to_string(AlPlanned_order.Item(curPart).Starttime)
                clsRowsData("planned_end_time") = date_to_string(AlPlanned_order.Item(curPart).planned_end_time)
                ' The tracking quantities start at 0 for rows built here; the other branch does
                ' not assign them, so there they remain DBNull instead of 0.
                clsRowsData("watch_qty") = 0
                clsRowsData("quality_qty") = 0
                clsRowsData("op_pack_qty") = 0
                clsRowsData("produced_op_qty") = 0
                ' A fixed priority of 99 for every row from this branch; nothing from the entry is
                ' read for priority.
                clsRowsData("priority") = 99
                clsRowsData("plan_cycle_time") = AlPlanned_order.Item(curPart).Plan_unit_time
                clsRowsData("planned_setup_time") = AlPlanned_order.Item(curPart).Plan_setup_time
                ' capacity_factor is copied only in this branch.
                clsRowsData("capacity_factor") = AlPlanned_order.Item(curPart).Capacity_factor
                clsRowsData("op_number") = AlPlanned_order.Item(curPart).Op_number
                ' The two man factors are copied in both branches, unlike most of the other factor
                ' columns.
                clsRowsData("man_factor_setup") = AlPlanned_order.Item(curPart).man_factor_setup
                clsRowsData("man_factor_run") = AlPlanned_order.Item(curPart).man_factor_run
                ' The second time pair comes from the order's planned_start_time and
                ' planned_end_time; the pair above starts at Starttime instead. Both pairs go
                ' through date_to_string into string columns.
                clsRowsData("planned_start_time2") = date_to_string(AlPlanned_order.Item(curPart).planned_start_time)
                ' planned_end_time feeds both end columns in both branches, so planned_end_time
                ' and planned_end_time2 get the same input within a row.
                clsRowsData("planned_end_time2") = date_to_string(AlPlanned_order.Item(curPart).planned_end_time)
                ' scrap_op_qty, prev_op_qty and max_op_qty start at 0 like the tracking quantities
                ' above.
                clsRowsData("scrap_op_qty") = 0
                ' revision and goods_location get the placeholder "-", while the two palett
                ' columns get an empty string, so a check for empty text treats these two groups
                ' differently.
                clsRowsData("revision") = "-"
                clsRowsData("goods_location") = "-"
                clsRowsData("prev_op_qty") = 0
                clsRowsData("max_op_qty") = 0
                clsRowsData("palett_type_raw") = ""
                clsRowsData("palett_type_finished") = ""
                ' part_type_id is one of the few columns set in both branches.
                clsRowsData("part_type_id") = AlPlanned_order.Item(curPart).part_type_id
                ' Both recalc factors are copied as they are into Double columns; only the create
                ' branch sets them.
                clsRowsData("alternative_unit_recalc_factor") = AlPlanned_order.Item(curPart).alternative_unit_recalc_factor
                clsRowsData("alternative_unit2_recalc_factor") = AlPlanned_order.Item(curPart).alternative_unit2_recalc_factor
                ' Each part_info column is filled from the entry member with the same number.
                ' Adding a part_info column means adding its DataColumn, its Columns.Add call and
                ' its assignment here, since setting a row value by a name not in the table
                ' throws.
                clsRowsData("part_info1") = AlPlanned_order.Item(curPart).part_info1
                clsRowsData("part_info2") = AlPlanned_order.Item(curPart).part_info2
                clsRowsData("part_info3") = AlPlanned_order.Item(curPart).part_info3
                clsRowsData("part_info4") = AlPlanned_order.Item(curPart).part_info4
                clsRowsData("part_info5") = AlPlanned_order.Item(curPart).part_info5
                clsRowsData("part_info6") = AlPlanned_order.Item(curPart).part_info6
                clsRowsData("part_info7") = AlPlanned_order.Item(curPart).part_info7
                clsRowsData("part_info8") = AlPlanned_order.Item(curPart).part_info8
                clsRowsData("part_info9") = AlPlanned_order.Item(curPart).part_info9
                clsRowsData("part_info10") = AlPlanned_order.Item(curPart).part_info10
                clsRowsData("part_info11") = AlPlanned_order.Item(curPart).part_info11
                clsRowsData("part_info12") = AlPlanned_order.Item(curPart).part_info12
                clsRowsData("part_info13") = AlPlanned_order.Item(curPart).part_info13
                clsRowsData("part_info14") = AlPlanned_order.Item(curPart).part_info14
                clsRowsData("part_info15") = AlPlanned_order.Item(curPart).part_info15
                clsRowsData("part_info16") = AlPlanned_order.Item(curPart).part_info16
                clsRowsData("part_info17") = AlPlanned_order.Item(curPart).part_info17
                clsRowsData("part_info18") = AlPlanned_order.Item(curPart).part_info18
                clsRowsData("part_info19") = AlPlanned_order.Item(curPart).part_info19
                clsRowsData("part_info20") = AlPlanned_order.Item(curPart).part_info20
                clsRowsData("part_info21") = AlPlanned_order.Item(curPart).part_info21
                clsRowsData("part_info22") = AlPlanned_order.Item(curPart).part_info22
                clsRowsData("part_info23") = AlPlanned_order.Item(curPart).part_info23
                clsRowsData("part_info24") = AlPlanned_order.Item(curPart).part_info24
                clsRowsData("part_info25") = AlPlanned_order.Item(curPart).part_info25
                clsRowsData("part_info26") = AlPlanned_order.Item(curPart).part_info26
                clsRowsData("part_info27") = AlPlanned_order.Item(curPart).part_info27
                clsRowsData("part_info28") = AlPlanned_order.Item(curPart).part_info28
                clsRowsData("part_info29") = AlPlanned_order.Item(curPart).part_info29
                clsRowsData("part_info30") = AlPlanned_order.Item(curPart).part_info30
                clsRowsData("part_info31") = AlPlanned_order.Item(curPart).part_info31
                clsRowsData("part_info32") = AlPlanned_order.Item(curPart).part_info32
                clsRowsData("part_info33") = AlPlanned_order.Item(curPart).part_info33
                clsRowsData("part_info34") = AlPlanned_order.Item(curPart).part_info34
                clsRowsData("part_info35") = AlPlanned_order.Item(curPart).part_info35
                clsRowsData("part_info36") = AlPlanned_order.Item(curPart).part_info36
                clsRowsData("part_info37") = AlPlanned_order.Item(curPart).part_info37
                clsRowsData("part_info38") = AlPlanned_order.Item(curPart).part_info38
                clsRowsData("part_info39") = AlPlanned_order.Item(curPart).part_info39
                clsRowsData("part_info40") = AlPlanned_order.Item(curPart).part_info40
                clsRowsData("part_info41") = AlPlanned_order.Item(curPart).part_info41
                clsRowsData("part_info42") = AlPlanned_order.Item(curPart).part_info42
                clsRowsData("part_info43") = AlPlanned_order.Item(curPart).part_info43
                clsRowsData("part_info44") = AlPlanned_order.Item(curPart).part_info44
                clsRowsData("part_info45") = AlPlanned_order.Item(curPart).part_info45
                clsRowsData("part_info46") = AlPlanned_order.Item(curPart).part_info46
                clsRowsData("part_info47") = AlPlanned_order.Item(curPart).part_info47
                clsRowsData("part_info48") = AlPlanned_order.Item(curPart).part_info48
                clsRowsData("part_info49") = AlPlanned_order.Item(curPart).part_info49
                clsRowsData("part_info50") = AlPlanned_order.Item(curPart).part_info50
                clsRowsData("part_info51") = AlPlanned_order.Item(curPart).part_info51
                clsRowsData("part_info52") = AlPlanned_order.Item(curPart).part_info52
                clsRowsData("part_info53") = AlPlanned_order.Item(curPart).part_info53
                clsRowsData("part_info54") = AlPlanned_order.Item(curPart).part_info54
                clsRowsData("part_info55") = AlPlanned_order.Item(curPart).part_info55
                clsRowsData("part_info56") = AlPlanned_order.Item(curPart).part_info56
                clsRowsData("part_info57") = AlPlanned_order.Item(curPart).part_info57
                clsRowsData("part_info58") = AlPlanned_order.Item(curPart).part_info58
                clsRowsData("part_info59") = AlPlanned_order.Item(curPart).part_info59
                clsRowsData("part_info60") = AlPlanned_order.Item(curPart).part_info60
                clsRowsData("part_info61") = AlPlanned_order.Item(curPart).part_info61
                clsRowsData("part_info62") = AlPlanned_order.Item(curPart).part_info62
                clsRowsData("part_info63") = AlPlanned_order.Item(curPart).part_info63
                clsRowsData("part_info64") = AlPlanned_order.Item(curPart).part_info64
                clsRowsData("part_info65") = AlPlanned_order.Item(curPart).part_info65
                clsRowsData("part_info66") = AlPlanned_order.Item(curPart).part_info66
                clsRowsData("part_info67") = AlPlanned_order.Item(curPart).part_info67
                clsRowsData("part_info68") = AlPlanned_order.Item(curPart).part_info68
                clsRowsData("part_info69") = AlPlanned_order.Item(curPart).part_info69
                clsRowsData("part_info70") = AlPlanned_order.Item(curPart).part_info70
                clsRowsData("part_info71") = AlPlanned_order.Item(curPart).part_info71
                clsRowsData("part_info72") = AlPlanned_order.Item(curPart).part_info72
                clsRowsData("part_info73") = AlPlanned_order.Item(curPart).part_info73
                clsRowsData("part_info74") = AlPlanned_order.Item(curPart).part_info74
                clsRowsData("part_info75") = AlPlanned_order.Item(curPart).part_info75
                clsRowsData("part_info76") = AlPlanned_order.Item(curPart).part_info76
                clsRowsData("part_info77") = AlPlanned_order.Item(curPart).part_info77
                clsRowsData("part_info78") = AlPlanned_order.Item(curPart).part_info78
                clsRowsData("part_info79") = AlPlanned_order.Item(curPart).part_info79
                clsRowsData("part_info80") = AlPlanned_order.Item(curPart).part_info80
                clsRowsData("part_info81") = AlPlanned_order.Item(curPart).part_info81
                clsRowsData("part_info82") = AlPlanned_order.Item(curPart).part_info82
                clsRowsData("part_info83") = AlPlanned_order.Item(curPart).part_info83
                clsRowsData("part_info84") = AlPlanned_order.Item(curPart).part_info84
                clsRowsData("part_info85") = AlPlanned_order.Item(curPart).part_info85
                clsRowsData("part_info86") = AlPlanned_order.Item(curPart).part_info86
                clsRowsData("part_info87") = AlPlanned_order.Item(curPart).part_info87
                clsRowsData("part_info88") = AlPlanned_order.Item(curPart).part_info88
                clsRowsData("part_info89") = AlPlanned_order.Item(curPart).part_info89
                clsRowsData("part_info90") = AlPlanned_order.Item(curPart).part_info90
                clsRowsData("part_info91") = AlPlanned_order.Item(curPart).part_info91
                clsRowsData("part_info92") = AlPlanned_order.Item(curPart).part_info92
                clsRowsData("part_info93") = AlPlanned_order.Item(curPart).part_info93
                clsRowsData("part_info94") = AlPlanned_order.Item(curPart).part_info94
                clsRowsData("part_info95") = AlPlanned_order.Item(curPart).part_info95
                clsRowsData("part_info96") = AlPlanned_order.Item(curPart).part_info96
                clsRowsData("part_info97") = AlPlanned_order.Item(curPart).part_info97
                clsRowsData("part_info98") = AlPlanned_order.Item(curPart).part_info98
                clsRowsData("part_info99") = AlPlanned_order.Item(curPart).part_info99
                clsRowsData("part_info100") = AlPlanned_order.Item(curPart).part_info100
                ' These two are assigned last although their columns sit at ordinals 46 and 45;
                ' assignment by name does not depend on ordinal.
                clsRowsData("yearly_quantity") = AlPlanned_order.Item(curPart).yearly_quantity
                clsRowsData("op_description") = AlPlanned_order.Item(curPart).op_description
            Else
                ' Non-create branch: copies identifiers, quantities and planning times, plus
                ' work_order_no and card_no, which the create branch leaves empty. tool_id,
                ' insatser, the tracking quantities, priority, capacity_factor, the placeholder
                ' columns, both recalc factors, yearly_quantity, op_description and all part_info
                ' columns stay DBNull.
                clsRowsData("company_id") = StrCompany_id
                clsRowsData("work_order_no") = AlPlanned_order.Item(curPart).Work_order_no
                clsRowsData("card_no") = AlPlanned_order.Item(curPart).Card_no
                ' Machine_id is stored directly with no service lookup, so this branch makes no
                ' remote calls and has no fallback path.
                clsRowsData("machine_id") = AlPlanned_order.Item(curPart).Machine_id
                clsRowsData("part_no") = part_no
                clsRowsData("part_description") = AlPlanned_order.Item(curPart).Part_description
                clsRowsData("planned_op_qty") = AlPlanned_order.Item(curPart).Plan_qty
                ' As in the create branch, remaining starts equal to the planned quantity.
                clsRowsData("remaining_op_qty") = AlPlanned_order.Item(curPart).Plan_qty
                clsRowsData("planned_start_time") = date_to_string(AlPlanned_order.Item(curPart).Starttime)
                clsRowsData("planned_end_time") = date_to_string(AlPlanned_order.Item(curPart).planned_end_time)
                clsRowsData("plan_cycle_time") = AlPlanned_order.Item(curPart).Plan_unit_time
                clsRowsData("planned_setup_time") = AlPlanned_order.Item(curPart).Plan_setup_time
                clsRowsData("op_number") = AlPlanned_order.Item(curPart).Op_number
                ' Same second time pair as in the create branch, so both branches fill the four
                ' time columns from the same entry members.
                clsRowsData("planned_start_time2") = date_to_string(AlPlanned_order.Item(curPart).planned_start_time)
                clsRowsData("planned_end_time2") = date_to_string(AlPlanned_order.Item(curPart).planned_end_time)
                clsRowsData("man_factor_setup") = AlPlanned_order.Item(curPart).man_factor_setup
                clsRowsData("man_factor_run") = AlPlanned_order.Item(curPart).man_factor_run
                ' Last column this branch sets; every column not named in this branch keeps the
                ' DBNull from NewRow.
                clsRowsData("part_type_id") = AlPlanned_order.Item(curPart).part_type_id
            End If

            ' The row joins the table only here, after all its columns are set. An exception while
            ' filling, other than from the caught service call, leaves the row detached and leaves
            ' the method, so no partly built DataSet is returned.
            clstableData.Rows.Add(clsRowsData)
        Next

        ' The table is attached after all rows are in; a DataTable can belong to only one DataSet,
        ' which holds here because the table was created in this call.
        clsData.Tables.Add(clstableData)

        ' Returns a DataSet with exactly one table, reachable by the name planned_order or by
        ' index 0, with rows in the same order as AlPlanned_order.
        Return clsData
    End Function
End Class
