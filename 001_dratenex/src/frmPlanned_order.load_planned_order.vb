' Fetches the rows for one part from the web service and turns each row into an Order in the
' form-level list AlPlanned_order, then refreshes the planned-order display. load_planned_order
' clears the list and calls objws, which is replaced by a fresh proxy client when BolProxy is set.
' It then copies the columns of the table object_parts into each Order, filling in fixed defaults
' for columns that are null or absent. Quantity and start and stop times come from the form's
' editors, so every order of one load shares them. After the loop empty_planned_order runs, and
' fill_planned_order follows only when at least one order was built.
Imports DevExpress.XtraEditors.Repository
Imports dratenex.frmPlanned_order
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler.Native
Imports Newtonsoft.Json.Bson
Imports System.Windows.Forms
Imports System

Imports dratenex.dorvario
Imports dratenex.eltevik

Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' part_no is passed unchanged to the service and copied into every Order, and nothing here
    ''' checks it for empty text. The method returns nothing and reports no failure to its caller.
    ''' Its outcome shows only in AlPlanned_order, in intShow_total and in what empty_planned_order
    ''' and fill_planned_order do to the form. It reads txtPlanned_order_part_quantity,
    ''' dtpStart_date, dtpStop_date, teStart_time and teStop_time, so those editors must hold usable
    ''' values before it is called.
    ''' </summary>
    Private Sub load_planned_order(ByVal part_no As String)
        ' Holds the DataSet the service returns, of which only the table named object_parts is
        ' read. When the service hands back Nothing, this stays Nothing and the whole loop is
        ' skipped.
        Dim part_ds As DataSet
        ' Row count of object_parts, copied into intShow_total. Exactly one Order is added per
        ' row, so on a run that finishes the loop this equals AlPlanned_order.Count. For example,
        ' 4 rows give 4 orders and a total of 4.
        Dim part_rows As Integer

        ' ii counts rows alongside the For Each, starting at 0 and rising by 1 at the bottom of
        ' each pass, so Rows(ii) is the same row the loop is on. Every read in the loop indexes by
        ' ii rather than going through _Row. The increment must therefore stay after all reads of
        ' a row, and no new Continue For may skip it, or later rows would be read from the wrong
        ' index.
        Dim ii As Integer = 0
        ' Parsed once from the quantity text box before the loop and given to every Order, so all
        ' rows of the part carry the same planned quantity. For example, the text 250 gives
        ' Plan_qty 250 on each of them.
        Dim planned_qty As Double
        Dim st_time As DateTime
        ' This is reset before the Try so that a failed service call or a Nothing result leaves it
        ' at 0. It is set to the row count before the quantity text is parsed. Any exception sets
        ' it back to 0 in the Catch.
        intShow_total = 0

        ' The list is cleared before the Try, so it never holds orders of two different parts. If
        ' an exception is thrown part-way through the loop, the Catch clears the list again and
        ' empties the planned orders, so no partial or stale orders remain.
        AlPlanned_order.Clear()
        ' Everything that can fail sits inside this Try: creating the proxy, the service call, the
        ' table lookup, the quantity parse and each cast. As a result, no exception escapes to
        ' whatever event handler called the method.
        Try
            ' When BolProxy is True, a client from webservicelocal_proxy replaces objws before
            ' every load. When it is False, the objws already on the form is used as it stands, so
            ' it must exist beforehand or the call below throws and control lands in the Catch.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' Asks the service for the rows of part_no, passing the company id and key and the
            ' machine id held on the form. Whatever comes back is used directly. There is no
            ' retry, and a timeout or service fault goes straight to the Catch.
            part_ds = objws.fensavo_get_parts_info_part_no_3_0_R(StrCompany_id, StrCompany_key, part_no, strMachine_id)

            ' A Nothing result is the only case skipped here: the list stays empty, intShow_total
            ' stays 0, and control falls through to empty_planned_order. A DataSet that lacks a
            ' table named object_parts passes this test and is dealt with on the next line.
            If Not (part_ds Is Nothing) Then

                ' Tables looked up by a name that is not present returns Nothing, so a DataSet
                ' without object_parts makes .Rows throw NullReferenceException, and the load ends
                ' in the Catch. A table with 0 rows gives a total of 0 and an empty list, so
                ' afterwards only empty_planned_order runs.
                part_rows = part_ds.Tables("object_parts").Rows.Count
                intShow_total = part_rows


                ' CDbl on text follows the current culture, so the text 12,5 may read as twelve
                ' and a half on one machine and fail or read differently on another. Empty or
                ' non-numeric text throws before any Order is created. The quantity is not checked
                ' here for zero or negative values; those pass straight into every Order.
                planned_qty = CDbl(txtPlanned_order_part_quantity.Text)

                ' Snapshot of dtpStart_date.Value, with its date and time of day together. It is
                ' taken once, so every Order of this load gets the identical Starttime. It is read
                ' after the quantity parse, so a bad quantity stops the load before the date is
                ' used.
                st_time = dtpStart_date.Value

                ' One Order is built per DataRow in table order and appended to AlPlanned_order in
                ' that same order, so the list follows the row order the service sent. _Row itself
                ' is not read; the row is reached through Rows(ii) instead.
                For Each _Row As DataRow In part_ds.Tables("object_parts").Rows

                    ' A new Order is created for each row, so no value carries over from the
                    ' previous row. A field the row leaves unset keeps whatever a freshly
                    ' constructed Order holds.
                    Dim add_planned_order As New Order
                    ' Every Order gets the requested part_no rather than a value read from the
                    ' row, so all entries of one load share the same part number.
                    add_planned_order.Part_no = part_no


                    ' part_description, op_no, machine_id and op_name are read without a
                    ' Columns.Contains test, so the table must have these columns. A missing one
                    ' makes Item throw ArgumentException, and the whole load ends in the Catch. A
                    ' DBNull value in them is allowed and simply leaves the Order field at its
                    ' initial value.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_description"))) Then
                        add_planned_order.Part_description = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_description"))
                    End If

                    ' CInt rounds a fractional value to the nearest whole number, with halves
                    ' going to the even neighbour, so 3.5 becomes 4 and 2.5 becomes 2. A value
                    ' beyond the Integer range throws OverflowException and ends the load in the
                    ' Catch.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("op_no"))) Then
                        add_planned_order.Op_number = CInt(part_ds.Tables("object_parts").Rows(ii).Item("op_no"))
                    End If

                    ' machine_id comes from each row, not from the strMachine_id sent in the
                    ' request, so different rows may name different machines. CStr turns a
                    ' non-text cell into its string form; for example, a numeric 7 becomes the
                    ' text 7.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("machine_id"))) Then
                        add_planned_order.Machine_id = CStr(part_ds.Tables("object_parts").Rows(ii).Item("machine_id"))
                    End If

                    ' op_name is read twice per row. Here it goes into Op_name, and DBNull leaves
                    ' Op_name at its initial value. Further down it goes into Op_description,
                    ' where DBNull gives an empty string instead.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("op_name"))) Then
                        add_planned_order.Op_name = CStr(part_ds.Tables("object_parts").Rows(ii).Item("op_name"))
                    End If

                    ' Starttime and Plan_qty come from the values fixed before the loop, not from
                    ' the row. Two rows of the same part therefore differ only in what the table
                    ' supplies.
                    add_planned_order.Starttime = st_time
                    add_planned_order.Plan_qty = planned_qty

                    ' planned_setup_time, planned_unit_time and capacity_factor are required
                    ' columns with no Contains test, like the fields above. CDbl accepts numeric
                    ' column types directly. A text cell is parsed by the current culture, and
                    ' text that is not a number throws InvalidCastException and stops the load.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("planned_setup_time"))) Then
                        add_planned_order.Plan_setup_time = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("planned_setup_time"))
                    End If

                    ' A DBNull unit time leaves Plan_unit_time at its initial value rather than
                    ' forcing zero, so the Order's own default decides what a missing time means.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("planned_unit_time"))) Then
                        add_planned_order.Plan_unit_time = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("planned_unit_time"))
                    End If

                    ' A DBNull capacity_factor likewise keeps the Order's initial value. No range
                    ' check is made, so a stored zero or negative factor passes through unchanged.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("capacity_factor"))) Then
                        add_planned_order.Capacity_factor = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("capacity_factor"))
                    End If

                    ' quantity_per_cycle is the one required column with an explicit fallback:
                    ' DBNull gives InsatsDecimal 1 instead of the Order's initial value. A stored
                    ' 0 is not replaced and passes through as 0.
                    If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("quantity_per_cycle"))) Then
                        add_planned_order.InsatsDecimal = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("quantity_per_cycle"))
                    Else
                        add_planned_order.InsatsDecimal = 1
                    End If

                    ' From here on, optional columns use a two-level test. Columns.Contains comes
                    ' first, so a result table without the column still loads; IsDBNull then
                    ' checks the value. Both misses end in the same default, so the Order cannot
                    ' tell an absent column from a null cell. For man_factor_run that default is
                    ' 0: a table lacking the column gives 0 on every order.
                    If part_ds.Tables("object_parts").Columns.Contains("man_factor_run") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("man_factor_run"))) Then
                            add_planned_order.man_factor_run = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("man_factor_run"))
                        Else
                            add_planned_order.man_factor_run = 0
                        End If
                    Else
                        add_planned_order.man_factor_run = 0
                    End If

                    ' man_factor_setup follows man_factor_run exactly. An absent column or DBNull
                    ' gives 0, and any other value goes through CDbl.
                    If part_ds.Tables("object_parts").Columns.Contains("man_factor_setup") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("man_factor_setup"))) Then
                            add_planned_order.man_factor_setup = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("man_factor_setup"))
                        Else
                            add_planned_order.man_factor_setup = 0
                        End If
                    Else
                        add_planned_order.man_factor_setup = 0
                    End If

                    ' planned_start_time joins the date part of dtpStart_date with the time of day
                    ' of teStart_time, dropping the picker's time and the editor's date. For
                    ' example, a start date D shown with time 08:00 and teStart_time at 14:30 give
                    ' D at 14:30. Starttime above, by contrast, keeps the picker's own time of
                    ' 08:00.
                    add_planned_order.planned_start_time = dtpStart_date.Value.Date + teStart_time.Time.TimeOfDay
                    ' planned_end_time is built the same way from dtpStop_date and teStop_time;
                    ' for example, date E and 17:45 give E at 17:45. Nothing here checks that the
                    ' end lies after the start. Both values are recomputed from the controls on
                    ' every pass, giving the same pair on every order.
                    add_planned_order.planned_end_time = dtpStop_date.Value.Date + teStop_time.Time.TimeOfDay

                    ' part_type_id defaults to an empty string, not Nothing, when the column is
                    ' absent or the cell is null. Code reading it later can therefore compare text
                    ' without a null test.
                    If part_ds.Tables("object_parts").Columns.Contains("part_type_id") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_type_id"))) Then
                            add_planned_order.part_type_id = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_type_id"))
                        Else
                            add_planned_order.part_type_id = ""
                        End If
                    Else
                        add_planned_order.part_type_id = ""
                    End If


                    ' alternative_unit_recalc_factor defaults to 1 rather than 0 when the column
                    ' is missing or null. A stored value, 0 included, is kept as read.
                    If part_ds.Tables("object_parts").Columns.Contains("alternative_unit_recalc_factor") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("alternative_unit_recalc_factor"))) Then
                            add_planned_order.alternative_unit_recalc_factor = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("alternative_unit_recalc_factor"))
                        Else
                            add_planned_order.alternative_unit_recalc_factor = 1
                        End If
                    Else
                        add_planned_order.alternative_unit_recalc_factor = 1
                    End If

                    ' The second factor has the same fallback of 1, independent of the first, so
                    ' one may come from the table while the other takes the default.
                    If part_ds.Tables("object_parts").Columns.Contains("alternative_unit2_recalc_factor") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("alternative_unit2_recalc_factor"))) Then
                            add_planned_order.alternative_unit2_recalc_factor = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("alternative_unit2_recalc_factor"))
                        Else
                            add_planned_order.alternative_unit2_recalc_factor = 1
                        End If
                    Else
                        add_planned_order.alternative_unit2_recalc_factor = 1
                    End If

                    ' part_info1 opens a long run of text fields copied by one pattern. If the
                    ' column is present and the cell is not null, the field gets CStr of the cell;
                    ' otherwise it gets an empty string. Each Part_infoN reads only the column
                    ' with the same number, so the fields are independent and any subset of them
                    ' may exist in the table.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info1") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info1"))) Then
                            add_planned_order.Part_info1 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info1"))
                        Else
                            add_planned_order.Part_info1 = ""
                        End If
                    Else
                        add_planned_order.Part_info1 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info2") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info2"))) Then
                            add_planned_order.Part_info2 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info2"))
                        Else
                            add_planned_order.Part_info2 = ""
                        End If
                    Else
                        add_planned_order.Part_info2 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info3") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info3"))) Then
                            add_planned_order.Part_info3 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info3"))
                        Else
                            add_planned_order.Part_info3 = ""
                        End If
                    Else
                        add_planned_order.Part_info3 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info4") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info4"))) Then
                            add_planned_order.Part_info4 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info4"))
                        Else
                            add_planned_order.Part_info4 = ""
                        End If
                    Else
                        add_planned_order.Part_info4 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info5") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info5"))) Then
                            add_planned_order.Part_info5 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info5"))
                        Else
                            add_planned_order.Part_info5 = ""
                        End If
                    Else
                        add_planned_order.Part_info5 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info6") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info6"))) Then
                            add_planned_order.Part_info6 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info6"))
                        Else
                            add_planned_order.Part_info6 = ""
                        End If
                    Else
                        add_planned_order.Part_info6 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info7") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info7"))) Then
                            add_planned_order.Part_info7 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info7"))
                        Else
                            add_planned_order.Part_info7 = ""
                        End If
                    Else
                        add_planned_order.Part_info7 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info8") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info8"))) Then
                            add_planned_order.Part_info8 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info8"))
                        Else
                            add_planned_order.Part_info8 = ""
                        End If
                    Else
                        add_planned_order.Part_info8 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info9") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info9"))) Then
                            add_planned_order.Part_info9 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info9"))
                        Else
                            add_planned_order.Part_info9 = ""
                        End If
                    Else
                        add_planned_order.Part_info9 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info10") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info10"))) Then
                            add_planned_order.Part_info10 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info10"))
                        Else
                            add_planned_order.Part_info10 = ""
                        End If
                    Else
                        add_planned_order.Part_info10 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info10") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info10"))) Then
                            add_planned_order.Part_info10 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info10"))
                        Else
                            add_planned_order.Part_info10 = ""
                        End If
                    Else
                        add_planned_order.Part_info10 = ""
                    End If


                    ' yearly_quantity is numeric, so its default is 0 instead of empty text. A
                    ' text cell that does not parse as a number throws and ends the load in the
                    ' Catch.
                    If part_ds.Tables("object_parts").Columns.Contains("yearly_quantity") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("yearly_quantity"))) Then
                            add_planned_order.Yearly_quantity = CDbl(part_ds.Tables("object_parts").Rows(ii).Item("yearly_quantity"))
                        Else
                            add_planned_order.Yearly_quantity = 0
                        End If
                    Else
                        add_planned_order.Yearly_quantity = 0
                    End If

                    ' By the time this runs, op_name is known to exist, because the unguarded read
                    ' above would have thrown otherwise. A null cell gives Op_description an empty
                    ' string, while Op_name kept its initial value.
                    If part_ds.Tables("object_parts").Columns.Contains("op_name") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("op_name"))) Then
                            add_planned_order.Op_description = CStr(part_ds.Tables("object_parts").Rows(ii).Item("op_name"))
                        Else
                            add_planned_order.Op_description = ""
                        End If
                    Else
                        add_planned_order.Op_description = ""
                    End If

                    ' tool_id is copied as text with an empty-string fallback. A numeric tool id
                    ' such as 42 becomes the text 42, and a missing one becomes empty text.
                    If part_ds.Tables("object_parts").Columns.Contains("tool_id") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("tool_id"))) Then
                            add_planned_order.Tool_id = CStr(part_ds.Tables("object_parts").Rows(ii).Item("tool_id"))
                        Else
                            add_planned_order.Tool_id = ""
                        End If
                    Else
                        add_planned_order.Tool_id = ""
                    End If

                    ' part_info11 onward continue the same text pattern. A cell holding a date or
                    ' a number is converted by CStr using the current culture, so the same stored
                    ' value can yield different text on machines with different regional settings.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info11") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info11"))) Then
                            add_planned_order.Part_info11 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info11"))
                        Else
                            add_planned_order.Part_info11 = ""
                        End If
                    Else
                        add_planned_order.Part_info11 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info12") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info12"))) Then
                            add_planned_order.Part_info12 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info12"))
                        Else
                            add_planned_order.Part_info12 = ""
                        End If
                    Else
                        add_planned_order.Part_info12 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info13") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info13"))) Then
                            add_planned_order.Part_info13 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info13"))
                        Else
                            add_planned_order.Part_info13 = ""
                        End If
                    Else
                        add_planned_order.Part_info13 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info14") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info14"))) Then
                            add_planned_order.Part_info14 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info14"))
                        Else
                            add_planned_order.Part_info14 = ""
                        End If
                    Else
                        add_planned_order.Part_info14 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info15") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info15"))) Then
                            add_planned_order.Part_info15 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info15"))
                        Else
                            add_planned_order.Part_info15 = ""
                        End If
                    Else
                        add_planned_order.Part_info15 = ""
                    End If

                    ' A cell that holds an empty string is kept as an empty string. After loading
                    ' there is no way to tell an empty cell, a null cell and a missing column
                    ' apart in any Part_infoN field.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info16") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info16"))) Then
                            add_planned_order.Part_info16 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info16"))
                        Else
                            add_planned_order.Part_info16 = ""
                        End If
                    Else
                        add_planned_order.Part_info16 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info17") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info17"))) Then
                            add_planned_order.Part_info17 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info17"))
                        Else
                            add_planned_order.Part_info17 = ""
                        End If
                    Else
                        add_planned_order.Part_info17 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info18") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info18"))) Then
                            add_planned_order.Part_info18 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info18"))
                        Else
                            add_planned_order.Part_info18 = ""
                        End If
                    Else
                        add_planned_order.Part_info18 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info19") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info19"))) Then
                            add_planned_order.Part_info19 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info19"))
                        Else
                            add_planned_order.Part_info19 = ""
                        End If
                    Else
                        add_planned_order.Part_info19 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info20") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info20"))) Then
                            add_planned_order.Part_info20 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info20"))
                        Else
                            add_planned_order.Part_info20 = ""
                        End If
                    Else
                        add_planned_order.Part_info20 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info21") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info21"))) Then
                            add_planned_order.Part_info21 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info21"))
                        Else
                            add_planned_order.Part_info21 = ""
                        End If
                    Else
                        add_planned_order.Part_info21 = ""
                    End If


                    ' Worked trace for one field: a row whose part_info22 cell holds the text A1
                    ' gives Part_info22 = A1. A DBNull cell gives an empty string. A table without
                    ' the part_info22 column gives an empty string on every order.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info22") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info22"))) Then
                            add_planned_order.Part_info22 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info22"))
                        Else
                            add_planned_order.Part_info22 = ""
                        End If
                    Else
                        add_planned_order.Part_info22 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info23") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info23"))) Then
                            add_planned_order.Part_info23 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info23"))
                        Else
                            add_planned_order.Part_info23 = ""
                        End If
                    Else
                        add_planned_order.Part_info23 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info24") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info24"))) Then
                            add_planned_order.Part_info24 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info24"))
                        Else
                            add_planned_order.Part_info24 = ""
                        End If
                    Else
                        add_planned_order.Part_info24 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info25") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info25"))) Then
                            add_planned_order.Part_info25 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info25"))
                        Else
                            add_planned_order.Part_info25 = ""
                        End If
                    Else
                        add_planned_order.Part_info25 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info26") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info26"))) Then
                            add_planned_order.Part_info26 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info26"))
                        Else
                            add_planned_order.Part_info26 = ""
                        End If
                    Else
                        add_planned_order.Part_info26 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info27") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info27"))) Then
                            add_planned_order.Part_info27 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info27"))
                        Else
                            add_planned_order.Part_info27 = ""
                        End If
                    Else
                        add_planned_order.Part_info27 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info28") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info28"))) Then
                            add_planned_order.Part_info28 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info28"))
                        Else
                            add_planned_order.Part_info28 = ""
                        End If
                    Else
                        add_planned_order.Part_info28 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info29") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info29"))) Then
                            add_planned_order.Part_info29 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info29"))
                        Else
                            add_planned_order.Part_info29 = ""
                        End If
                    Else
                        add_planned_order.Part_info29 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info30") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info30"))) Then
                            add_planned_order.Part_info30 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info30"))
                        Else
                            add_planned_order.Part_info30 = ""
                        End If
                    Else
                        add_planned_order.Part_info30 = ""
                    End If

                    ' Every test re-reads Tables("object_parts") and Rows(ii). The table and the
                    ' index do not change during a pass, so all values set on one Order come from
                    ' the same row ii.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info31") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info31"))) Then
                            add_planned_order.Part_info31 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info31"))
                        Else
                            add_planned_order.Part_info31 = ""
                        End If
                    Else
                        add_planned_order.Part_info31 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info32") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info32"))) Then
                            add_planned_order.Part_info32 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info32"))
                        Else
                            add_planned_order.Part_info32 = ""
                        End If
                    Else
                        add_planned_order.Part_info32 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info33") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info33"))) Then
                            add_planned_order.Part_info33 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info33"))
                        Else
                            add_planned_order.Part_info33 = ""
                        End If
                    Else
                        add_planned_order.Part_info33 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info34") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info34"))) Then
                            add_planned_order.Part_info34 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info34"))
                        Else
                            add_planned_order.Part_info34 = ""
                        End If
                    Else
                        add_planned_order.Part_info34 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info35") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info35"))) Then
                            add_planned_order.Part_info35 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info35"))
                        Else
                            add_planned_order.Part_info35 = ""
                        End If
                    Else
                        add_planned_order.Part_info35 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info36") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info36"))) Then
                            add_planned_order.Part_info36 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info36"))
                        Else
                            add_planned_order.Part_info36 = ""
                        End If
                    Else
                        add_planned_order.Part_info36 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info37") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info37"))) Then
                            add_planned_order.Part_info37 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info37"))
                        Else
                            add_planned_order.Part_info37 = ""
                        End If
                    Else
                        add_planned_order.Part_info37 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info38") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info38"))) Then
                            add_planned_order.Part_info38 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info38"))
                        Else
                            add_planned_order.Part_info38 = ""
                        End If
                    Else
                        add_planned_order.Part_info38 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info39") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info39"))) Then
                            add_planned_order.Part_info39 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info39"))
                        Else
                            add_planned_order.Part_info39 = ""
                        End If
                    Else
                        add_planned_order.Part_info39 = ""
                    End If


                    ' Whitespace is not trimmed: a cell of three spaces is stored as three spaces,
                    ' not treated as empty.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info40") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info40"))) Then
                            add_planned_order.Part_info40 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info40"))
                        Else
                            add_planned_order.Part_info40 = ""
                        End If
                    Else
                        add_planned_order.Part_info40 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info41") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info41"))) Then
                            add_planned_order.Part_info41 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info41"))
                        Else
                            add_planned_order.Part_info41 = ""
                        End If
                    Else
                        add_planned_order.Part_info41 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info42") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info42"))) Then
                            add_planned_order.Part_info42 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info42"))
                        Else
                            add_planned_order.Part_info42 = ""
                        End If
                    Else
                        add_planned_order.Part_info42 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info43") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info43"))) Then
                            add_planned_order.Part_info43 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info43"))
                        Else
                            add_planned_order.Part_info43 = ""
                        End If
                    Else
                        add_planned_order.Part_info43 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info44") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info44"))) Then
                            add_planned_order.Part_info44 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info44"))
                        Else
                            add_planned_order.Part_info44 = ""
                        End If
                    Else
                        add_planned_order.Part_info44 = ""
                    End If


                    ' The column set belongs to the table, so for any one load Contains gives the
                    ' same answer on every row. Either every order reads part_info45 from its own
                    ' cell, or every order gets empty text.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info45") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info45"))) Then
                            add_planned_order.Part_info45 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info45"))
                        Else
                            add_planned_order.Part_info45 = ""
                        End If
                    Else
                        add_planned_order.Part_info45 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info46") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info46"))) Then
                            add_planned_order.Part_info46 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info46"))
                        Else
                            add_planned_order.Part_info46 = ""
                        End If
                    Else
                        add_planned_order.Part_info46 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info47") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info47"))) Then
                            add_planned_order.Part_info47 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info47"))
                        Else
                            add_planned_order.Part_info47 = ""
                        End If
                    Else
                        add_planned_order.Part_info47 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info48") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info48"))) Then
                            add_planned_order.Part_info48 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info48"))
                        Else
                            add_planned_order.Part_info48 = ""
                        End If
                    Else
                        add_planned_order.Part_info48 = ""
                    End If
                    If part_ds.Tables("object_parts").Columns.Contains("part_info49") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info49"))) Then
                            add_planned_order.Part_info49 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info49"))
                        Else
                            add_planned_order.Part_info49 = ""
                        End If
                    Else
                        add_planned_order.Part_info49 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info50") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info50"))) Then
                            add_planned_order.Part_info50 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info50"))
                        Else
                            add_planned_order.Part_info50 = ""
                        End If
                    Else
                        add_planned_order.Part_info50 = ""
                    End If

                    ' Nothing here loops over column names. Carrying a new text column into the
                    ' Order needs both the column in the service result and a matching block here.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info51") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info51"))) Then
                            add_planned_order.Part_info51 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info51"))
                        Else
                            add_planned_order.Part_info51 = ""
                        End If
                    Else
                        add_planned_order.Part_info51 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info52") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info52"))) Then
                            add_planned_order.Part_info52 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info52"))
                        Else
                            add_planned_order.Part_info52 = ""
                        End If
                    Else
                        add_planned_order.Part_info52 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info53") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info53"))) Then
                            add_planned_order.Part_info53 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info53"))
                        Else
                            add_planned_order.Part_info53 = ""
                        End If
                    Else
                        add_planned_order.Part_info53 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info54") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info54"))) Then
                            add_planned_order.Part_info54 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info54"))
                        Else
                            add_planned_order.Part_info54 = ""
                        End If
                    Else
                        add_planned_order.Part_info54 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info55") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info55"))) Then
                            add_planned_order.Part_info55 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info55"))
                        Else
                            add_planned_order.Part_info55 = ""
                        End If
                    Else
                        add_planned_order.Part_info55 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info56") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info56"))) Then
                            add_planned_order.Part_info56 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info56"))
                        Else
                            add_planned_order.Part_info56 = ""
                        End If
                    Else
                        add_planned_order.Part_info56 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info57") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info57"))) Then
                            add_planned_order.Part_info57 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info57"))
                        Else
                            add_planned_order.Part_info57 = ""
                        End If
                    Else
                        add_planned_order.Part_info57 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info58") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info58"))) Then
                            add_planned_order.Part_info58 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info58"))
                        Else
                            add_planned_order.Part_info58 = ""
                        End If
                    Else
                        add_planned_order.Part_info58 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info59") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info59"))) Then
                            add_planned_order.Part_info59 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info59"))
                        Else
                            add_planned_order.Part_info59 = ""
                        End If
                    Else
                        add_planned_order.Part_info59 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info60") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info60"))) Then
                            add_planned_order.Part_info60 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info60"))
                        Else
                            add_planned_order.Part_info60 = ""
                        End If
                    Else
                        add_planned_order.Part_info60 = ""
                    End If


                    ' Text is copied as it is with no length limit, so a long cell is carried into
                    ' the Order in full.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info61") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info61"))) Then
                            add_planned_order.Part_info61 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info61"))
                        Else
                            add_planned_order.Part_info61 = ""
                        End If
                    Else
                        add_planned_order.Part_info61 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info62") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info62"))) Then
                            add_planned_order.Part_info62 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info62"))
                        Else
                            add_planned_order.Part_info62 = ""
                        End If
                    Else
                        add_planned_order.Part_info62 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info63") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info63"))) Then
                            add_planned_order.Part_info63 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info63"))
                        Else
                            add_planned_order.Part_info63 = ""
                        End If
                    Else
                        add_planned_order.Part_info63 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info64") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info64"))) Then
                            add_planned_order.Part_info64 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info64"))
                        Else
                            add_planned_order.Part_info64 = ""
                        End If
                    Else
                        add_planned_order.Part_info64 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info65") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info65"))) Then
                            add_planned_order.Part_info65 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info65"))
                        Else
                            add_planned_order.Part_info65 = ""
                        End If
                    Else
                        add_planned_order.Part_info65 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info66") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info66"))) Then
                            add_planned_order.Part_info66 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info66"))
                        Else
                            add_planned_order.Part_info66 = ""
                        End If
                    Else
                        add_planned_order.Part_info66 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info67") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info67"))) Then
                            add_planned_order.Part_info67 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info67"))
                        Else
                            add_planned_order.Part_info67 = ""
                        End If
                    Else
                        add_planned_order.Part_info67 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info68") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info68"))) Then
                            add_planned_order.Part_info68 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info68"))
                        Else
                            add_planned_order.Part_info68 = ""
                        End If
                    Else
                        add_planned_order.Part_info68 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info69") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info69"))) Then
                            add_planned_order.Part_info69 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info69"))
                        Else
                            add_planned_order.Part_info69 = ""
                        End If
                    Else
                        add_planned_order.Part_info69 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info70") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info70"))) Then
                            add_planned_order.Part_info70 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info70"))
                        Else
                            add_planned_order.Part_info70 = ""
                        End If
                    Else
                        add_planned_order.Part_info70 = ""
                    End If


                    ' No block depends on another, so the field blocks could run in any order.
                    ' Only the ii increment at the end of the pass must come after all of them.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info71") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info71"))) Then
                            add_planned_order.Part_info71 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info71"))
                        Else
                            add_planned_order.Part_info71 = ""
                        End If
                    Else
                        add_planned_order.Part_info71 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info72") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info72"))) Then
                            add_planned_order.Part_info72 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info72"))
                        Else
                            add_planned_order.Part_info72 = ""
                        End If
                    Else
                        add_planned_order.Part_info72 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info73") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info73"))) Then
                            add_planned_order.Part_info73 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info73"))
                        Else
                            add_planned_order.Part_info73 = ""
                        End If
                    Else
                        add_planned_order.Part_info73 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info74") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info74"))) Then
                            add_planned_order.Part_info74 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info74"))
                        Else
                            add_planned_order.Part_info74 = ""
                        End If
                    Else
                        add_planned_order.Part_info74 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info75") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info75"))) Then
                            add_planned_order.Part_info75 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info75"))
                        Else
                            add_planned_order.Part_info75 = ""
                        End If
                    Else
                        add_planned_order.Part_info75 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info76") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info76"))) Then
                            add_planned_order.Part_info76 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info76"))
                        Else
                            add_planned_order.Part_info76 = ""
                        End If
                    Else
                        add_planned_order.Part_info76 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info77") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info77"))) Then
                            add_planned_order.Part_info77 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info77"))
                        Else
                            add_planned_order.Part_info77 = ""
                        End If
                    Else
                        add_planned_order.Part_info77 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info78") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info78"))) Then
                            add_planned_order.Part_info78 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info78"))
                        Else
                            add_planned_order.Part_info78 = ""
                        End If
                    Else
                        add_planned_order.Part_info78 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info79") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info79"))) Then
                            add_planned_order.Part_info79 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info79"))
                        Else
                            add_planned_order.Part_info79 = ""
                        End If
                    Else
                        add_planned_order.Part_info79 = ""
                    End If

                    ' The IsDBNull test has to come before CStr, because CStr of DBNull.Value
                    ' throws InvalidCastException. Without the test, a single null cell would
                    ' abort the whole load.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info80") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info80"))) Then
                            add_planned_order.Part_info80 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info80"))
                        Else
                            add_planned_order.Part_info80 = ""
                        End If
                    Else
                        add_planned_order.Part_info80 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info81") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info81"))) Then
                            add_planned_order.Part_info81 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info81"))
                        Else
                            add_planned_order.Part_info81 = ""
                        End If
                    Else
                        add_planned_order.Part_info81 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info82") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info82"))) Then
                            add_planned_order.Part_info82 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info82"))
                        Else
                            add_planned_order.Part_info82 = ""
                        End If
                    Else
                        add_planned_order.Part_info82 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info83") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info83"))) Then
                            add_planned_order.Part_info83 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info83"))
                        Else
                            add_planned_order.Part_info83 = ""
                        End If
                    Else
                        add_planned_order.Part_info83 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info84") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info84"))) Then
                            add_planned_order.Part_info84 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info84"))
                        Else
                            add_planned_order.Part_info84 = ""
                        End If
                    Else
                        add_planned_order.Part_info84 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info85") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info85"))) Then
                            add_planned_order.Part_info85 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info85"))
                        Else
                            add_planned_order.Part_info85 = ""
                        End If
                    Else
                        add_planned_order.Part_info85 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info86") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info86"))) Then
                            add_planned_order.Part_info86 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info86"))
                        Else
                            add_planned_order.Part_info86 = ""
                        End If
                    Else
                        add_planned_order.Part_info86 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info87") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info87"))) Then
                            add_planned_order.Part_info87 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info87"))
                        Else
                            add_planned_order.Part_info87 = ""
                        End If
                    Else
                        add_planned_order.Part_info87 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info88") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info88"))) Then
                            add_planned_order.Part_info88 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info88"))
                        Else
                            add_planned_order.Part_info88 = ""
                        End If
                    Else
                        add_planned_order.Part_info88 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info89") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info89"))) Then
                            add_planned_order.Part_info89 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info89"))
                        Else
                            add_planned_order.Part_info89 = ""
                        End If
                    Else
                        add_planned_order.Part_info89 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info90") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info90"))) Then
                            add_planned_order.Part_info90 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info90"))
                        Else
                            add_planned_order.Part_info90 = ""
                        End If
                    Else
                        add_planned_order.Part_info90 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info91") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info91"))) Then
                            add_planned_order.Part_info91 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info91"))
                        Else
                            add_planned_order.Part_info91 = ""
                        End If
                    Else
                        add_planned_order.Part_info91 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info92") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info92"))) Then
                            add_planned_order.Part_info92 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info92"))
                        Else
                            add_planned_order.Part_info92 = ""
                        End If
                    Else
                        add_planned_order.Part_info92 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info93") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info93"))) Then
                            add_planned_order.Part_info93 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info93"))
                        Else
                            add_planned_order.Part_info93 = ""
                        End If
                    Else
                        add_planned_order.Part_info93 = ""
                    End If


                    ' Columns are matched by the exact name part_info94. A result table that names
                    ' the column differently gives empty text here rather than an error, while the
                    ' required columns near the top of the loop would throw instead.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info94") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info94"))) Then
                            add_planned_order.Part_info94 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info94"))
                        Else
                            add_planned_order.Part_info94 = ""
                        End If
                    Else
                        add_planned_order.Part_info94 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info95") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info95"))) Then
                            add_planned_order.Part_info95 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info95"))
                        Else
                            add_planned_order.Part_info95 = ""
                        End If
                    Else
                        add_planned_order.Part_info95 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info96") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info96"))) Then
                            add_planned_order.Part_info96 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info96"))
                        Else
                            add_planned_order.Part_info96 = ""
                        End If
                    Else
                        add_planned_order.Part_info96 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info97") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info97"))) Then
                            add_planned_order.Part_info97 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info97"))
                        Else
                            add_planned_order.Part_info97 = ""
                        End If
                    Else
                        add_planned_order.Part_info97 = ""
                    End If


                    If part_ds.Tables("object_parts").Columns.Contains("part_info98") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info98"))) Then
                            add_planned_order.Part_info98 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info98"))
                        Else
                            add_planned_order.Part_info98 = ""
                        End If
                    Else
                        add_planned_order.Part_info98 = ""
                    End If

                    If part_ds.Tables("object_parts").Columns.Contains("part_info99") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info99"))) Then
                            add_planned_order.Part_info99 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info99"))
                        Else
                            add_planned_order.Part_info99 = ""
                        End If
                    Else
                        add_planned_order.Part_info99 = ""
                    End If

                    ' part_info100 is the last text field. After it the Order is complete and is
                    ' added to the list.
                    If part_ds.Tables("object_parts").Columns.Contains("part_info100") Then
                        If Not (IsDBNull(part_ds.Tables("object_parts").Rows(ii).Item("part_info100"))) Then
                            add_planned_order.Part_info100 = CStr(part_ds.Tables("object_parts").Rows(ii).Item("part_info100"))
                        Else
                            add_planned_order.Part_info100 = ""
                        End If
                    Else
                        add_planned_order.Part_info100 = ""
                    End If


                    ' The Order is added only after every field is set, so an exception in any
                    ' field leaves that row out of the list. The orders added before it stay until
                    ' the Catch clears them.
                    AlPlanned_order.Add(add_planned_order)
                    ' Advances ii to the next row index in step with the For Each. After the last
                    ' pass, ii equals part_rows.
                    ii = ii + 1

                Next

            End If

            ' empty_planned_order runs on every path that reaches this line, including a Nothing
            ' result and a table with no rows. The form is therefore reset before any new orders
            ' are shown, and nothing from a previously loaded part remains.
            empty_planned_order()
            ' fill_planned_order is skipped when no Order was built, so it is only ever handed a
            ' list with at least one entry.
            If AlPlanned_order.Count <> 0 Then
                ' intShow_total holds the row count and is passed along; for example, 3 rows give
                ' 3 orders and a call with 3. The list itself is not passed, so fill_planned_order
                ' must read AlPlanned_order from the form.
                fill_planned_order(intShow_total)
            End If

        Catch ex As Exception
            ' Every exception in the load ends here, including a failed service call, a missing
            ' column, a bad cast, a missing table and a bad quantity text. It is logged and not
            ' rethrown. The list and the total are reset and empty_planned_order runs, so nothing
            ' from an earlier part or a partial load is left shown.
            logg("error load_planned order(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            AlPlanned_order.Clear()
            intShow_total = 0
            empty_planned_order()
        End Try

    End Sub


End Class
