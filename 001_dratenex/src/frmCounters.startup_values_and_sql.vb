' Loads the saved state of five coil positions for the current company and machine from
' object_coils when the form starts, and provides the two SQL helpers the form uses.
' read_startup_values builds one SELECT, runs it through fensavo_execsql_ds and copies the first
' returned row into the shared per-position arrays arlCoils, iWorkorder_counter_values,
' strParts_running, work_order_no and card_no, and into the five coil text boxes. These arrays are
' indexed 1 to 5, so they must already hold entries at those indexes before the method runs. Both
' helpers open a connection per call, log failures through logg instead of throwing, and close the
' connection afterwards.
Imports System.Data.SqlClient
Imports dratenex.modShared

Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the per-position state from a single object_coils row. Any exception is logged and
    ''' swallowed, so positions assigned before the failure keep their new values and later ones
    ''' keep whatever they held.
    ''' </summary>
    Private Sub read_startup_values()
        Dim sqlCmd As String = ""
        Dim dsData As New DataSet

        Try

            ' The isnull wrappers turn NULL counters into 0 and NULL texts into '', which is why
            ' the wo_counter_value, counter and wo_Text reads below assign without a DBNull check.
            sqlCmd = "select isnull(wo_counter_value_1, 0) wo_counter_value_1, isnull(wo_Text_1, '')  wo_Text_1, isnull(coil_state_1, 0) coil_state_1, isnull(coil_wo_1, '') coil_wo_1, isnull(last_known_counter_1, 0) last_known_counter_1, isnull(counter_1, 0) counter_1, "
            sqlCmd += " isnull(wo_counter_value_2, 0) wo_counter_value_2, isnull(wo_Text_2, '') wo_Text_2, isnull(coil_state_2, 0) coil_state_2, isnull(coil_wo_2, '') coil_wo_2, isnull(last_known_counter_2, 0) last_known_counter_2, isnull(counter_2, 0) counter_2, "
            sqlCmd += " isnull(wo_counter_value_3, 0) wo_counter_value_3, isnull(wo_Text_3, '') wo_Text_3, isnull(coil_state_3, 0) coil_state_3, isnull(coil_wo_3, '') coil_wo_3, isnull(last_known_counter_3, 0) last_known_counter_3, isnull(counter_3, 0) counter_3, "
            sqlCmd += " isnull(wo_counter_value_4, 0) wo_counter_value_4, isnull(wo_Text_4, '') wo_Text_4, isnull(coil_state_4, 0) coil_state_4, isnull(coil_wo_4, '') coil_wo_4, isnull(last_known_counter_4, 0) last_known_counter_4, isnull(counter_4, 0) counter_4, "
            sqlCmd += " isnull(wo_counter_value_5, 0) wo_counter_value_5, isnull(wo_Text_5, '') wo_Text_5, isnull(coil_state_5, 0) coil_state_5, isnull(coil_wo_5, '') coil_wo_5, isnull(last_known_counter_5, 0) last_known_counter_5, isnull(counter_5, 0) counter_5, "
            ' These position columns are not wrapped in isnull, so the reads for them below must
            ' handle DBNull themselves. The card columns have no underscore before the digit, and
            ' the reads use exactly these names.
            sqlCmd += " work_order_no_pos_1, work_order_no_pos_2, work_order_no_pos_3, work_order_no_pos_4, work_order_no_pos_5, part_no_pos_1, part_no_pos_2, part_no_pos_3, part_no_pos_4, part_no_pos_5, card_no_pos1, card_no_pos2, card_no_pos3, card_no_pos4, card_no_pos5  "
            ' Single quotes in the ids are doubled before they are embedded, so an id ab'c becomes
            ' 'ab''c' in the WHERE clause.
            sqlCmd += " from object_coils where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = '" & Replace(strMachine_id, "'", "''") & "'"
            ' No table name or timeout is passed, so the result lands in a table named
            ' NewDataTable with the 15-second command timeout.
            dsData = fensavo_execsql_ds(sqlCmd, connection_string, "read_startup_values")

            ' The query is logged after it has already run, whether or not it returned anything.
            logg("read startup values " & sqlCmd, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            If ds_is_valid(dsData) = True Then

                ' Only Rows(0) is read. If several rows match the company and machine, the extra
                ' rows are ignored.
                arlCoils(1).CoilWorkOrderCounter = dsData.Tables(0).Rows(0)("wo_counter_value_1")
                iWorkorder_counter_values(1) = dsData.Tables(0).Rows(0)("counter_1")
                arlCoils(1).coiltext = dsData.Tables(0).Rows(0)("wo_text_1")
                ' The text box is filled from the coil object, so it shows the same text that was
                ' just loaded.
                Me.txtCoil_wo_text_1.Text = arlCoils(1).coiltext
                ' IIf evaluates both branches before choosing. That is harmless here because both
                ' are plain reads of the same row.
                arlCoils(1).coilstate = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_state_1")), 0, dsData.Tables(0).Rows(0)("coil_state_1"))
                ' A NULL coil_wo becomes the number 0 here. The query's isnull already supplies ''
                ' for this column, so this branch only matters if the query changes.
                arlCoils(1).CoilWorkOrder = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_wo_1")), 0, dsData.Tables(0).Rows(0)("coil_wo_1"))
                arlCoils(1).LastKnownCoilCounter = IIf(IsDBNull(dsData.Tables(0).Rows(0)("last_known_counter_1")), 0, dsData.Tables(0).Rows(0)("last_known_counter_1"))

                arlCoils(2).CoilWorkOrderCounter = dsData.Tables(0).Rows(0)("wo_counter_value_2")
                iWorkorder_counter_values(2) = dsData.Tables(0).Rows(0)("counter_2")
                arlCoils(2).coiltext = dsData.Tables(0).Rows(0)("wo_text_2")
                Me.txtCoil_wo_text_2.Text = arlCoils(2).coiltext
                arlCoils(2).coilstate = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_state_2")), 0, dsData.Tables(0).Rows(0)("coil_state_2"))
                arlCoils(2).CoilWorkOrder = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_wo_2")), 0, dsData.Tables(0).Rows(0)("coil_wo_2"))
                arlCoils(2).LastKnownCoilCounter = IIf(IsDBNull(dsData.Tables(0).Rows(0)("last_known_counter_2")), 0, dsData.Tables(0).Rows(0)("last_known_counter_2"))

                arlCoils(3).CoilWorkOrderCounter = dsData.Tables(0).Rows(0)("wo_counter_value_3")
                iWorkorder_counter_values(3) = dsData.Tables(0).Rows(0)("counter_3")
                arlCoils(3).coiltext = dsData.Tables(0).Rows(0)("wo_text_3")
                Me.txtCoil_wo_text_3.Text = arlCoils(3).coiltext
                arlCoils(3).coilstate = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_state_3")), 0, dsData.Tables(0).Rows(0)("coil_state_3"))
                arlCoils(3).CoilWorkOrder = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_wo_3")), 0, dsData.Tables(0).Rows(0)("coil_wo_3"))
                arlCoils(3).LastKnownCoilCounter = IIf(IsDBNull(dsData.Tables(0).Rows(0)("last_known_counter_3")), 0, dsData.Tables(0).Rows(0)("last_known_counter_3"))

                arlCoils(4).CoilWorkOrderCounter = dsData.Tables(0).Rows(0)("wo_counter_value_4")
                iWorkorder_counter_values(4) = dsData.Tables(0).Rows(0)("counter_4")
                arlCoils(4).coiltext = dsData.Tables(0).Rows(0)("wo_text_4")
                Me.txtCoil_wo_text_4.Text = arlCoils(4).coiltext
                arlCoils(4).coilstate = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_state_4")), 0, dsData.Tables(0).Rows(0)("coil_state_4"))
                arlCoils(4).CoilWorkOrder = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_wo_4")), 0, dsData.Tables(0).Rows(0)("coil_wo_4"))
                arlCoils(4).LastKnownCoilCounter = IIf(IsDBNull(dsData.Tables(0).Rows(0)("last_known_counter_4")), 0, dsData.Tables(0).Rows(0)("last_known_counter_4"))

                arlCoils(5).CoilWorkOrderCounter = dsData.Tables(0).Rows(0)("wo_counter_value_5")
                iWorkorder_counter_values(5) = dsData.Tables(0).Rows(0)("counter_5")
                arlCoils(5).coiltext = dsData.Tables(0).Rows(0)("wo_text_5")
                Me.txtCoil_wo_text_5.Text = arlCoils(5).coiltext
                arlCoils(5).coilstate = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_state_5")), 0, dsData.Tables(0).Rows(0)("coil_state_5"))
                arlCoils(5).CoilWorkOrder = IIf(IsDBNull(dsData.Tables(0).Rows(0)("coil_wo_5")), 0, dsData.Tables(0).Rows(0)("coil_wo_5"))
                arlCoils(5).LastKnownCoilCounter = IIf(IsDBNull(dsData.Tables(0).Rows(0)("last_known_counter_5")), 0, dsData.Tables(0).Rows(0)("last_known_counter_5"))

                ' Part, work order and card numbers come back as DBNull when empty, because the
                ' query leaves them unwrapped. This check maps them to "".
                strParts_running(1) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("part_no_pos_1")), "", dsData.Tables(0).Rows(0)("part_no_pos_1"))
                strParts_running(2) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("part_no_pos_2")), "", dsData.Tables(0).Rows(0)("part_no_pos_2"))
                strParts_running(3) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("part_no_pos_3")), "", dsData.Tables(0).Rows(0)("part_no_pos_3"))
                strParts_running(4) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("part_no_pos_4")), "", dsData.Tables(0).Rows(0)("part_no_pos_4"))
                strParts_running(5) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("part_no_pos_5")), "", dsData.Tables(0).Rows(0)("part_no_pos_5"))

                work_order_no(1) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("work_order_no_pos_1")), "", dsData.Tables(0).Rows(0)("work_order_no_pos_1"))
                work_order_no(2) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("work_order_no_pos_2")), "", dsData.Tables(0).Rows(0)("work_order_no_pos_2"))
                work_order_no(3) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("work_order_no_pos_3")), "", dsData.Tables(0).Rows(0)("work_order_no_pos_3"))
                work_order_no(4) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("work_order_no_pos_4")), "", dsData.Tables(0).Rows(0)("work_order_no_pos_4"))
                work_order_no(5) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("work_order_no_pos_5")), "", dsData.Tables(0).Rows(0)("work_order_no_pos_5"))

                card_no(1) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("card_no_pos1")), "", dsData.Tables(0).Rows(0)("card_no_pos1"))
                card_no(2) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("card_no_pos2")), "", dsData.Tables(0).Rows(0)("card_no_pos2"))
                card_no(3) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("card_no_pos3")), "", dsData.Tables(0).Rows(0)("card_no_pos3"))
                card_no(4) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("card_no_pos4")), "", dsData.Tables(0).Rows(0)("card_no_pos4"))
                card_no(5) = IIf(IsDBNull(dsData.Tables(0).Rows(0)("card_no_pos5")), "", dsData.Tables(0).Rows(0)("card_no_pos5"))

            Else
                ' When no usable result comes back, only the work order counters are reset. Texts,
                ' states, counters and the part, work order and card arrays keep their previous
                ' values.
                arlCoils(1).CoilWorkOrderCounter = 0
                arlCoils(2).CoilWorkOrderCounter = 0
                arlCoils(3).CoilWorkOrderCounter = 0
                arlCoils(4).CoilWorkOrderCounter = 0
                arlCoils(5).CoilWorkOrderCounter = 0
                logg("startup valus set to 0???", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If


        Catch ex As Exception
            logg("Errors occurred in read_startup_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try



    End Sub

    ''' <summary>
    ''' Runs a query and returns its rows in a table named strTableName. On error it logs and
    ''' returns the DataSet as filled so far, possibly with no tables, so callers must check it.
    ''' Values named in the SQL (@name) come in parameters, a fresh array for each call.
    ''' </summary>
    Private Function fensavo_execsql_ds(ByVal sql_text As String, ByVal connection_string As String, Optional ByVal caller_name As String = "", Optional ByVal strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15, Optional ByVal parameters As SqlParameter() = Nothing) As DataSet

        ' dsData is returned even when Fill fails, so a failed query yields a DataSet with no
        ' tables.
        Dim dsData As New DataSet
        Dim dataSqlCmd As New SqlCommand
        Dim dataSqlConn As New SqlConnection

        Try

            ' A timeout of 0 on SqlCommand means wait without limit, and this floor prevents that.
            ' A timeout of 30 is applied as 30, while 5 or 0 both become 15.
            If intTimeout > 15 Then
                dataSqlCmd.CommandTimeout = intTimeout
            Else
                dataSqlCmd.CommandTimeout = 15
            End If

            dataSqlConn.ConnectionString = connection_string
            dataSqlCmd.Connection = dataSqlConn
            dataSqlCmd.CommandText = sql_text
            ' Parameters are attached to this command's collection. A SqlParameter cannot sit in
            ' two commands at once, which is why each call needs its own array.
            If parameters IsNot Nothing Then dataSqlCmd.Parameters.AddRange(parameters)

            ' The connection is opened explicitly. Because of that, the adapter leaves it open
            ' after Fill, and the close after the Try is what releases it.
            dataSqlConn.Open()

            Dim da As New SqlDataAdapter(dataSqlCmd)
            da.Fill(dsData, strTableName)


        Catch ex As Exception

            If caller_name <> "" Then
                ' The logged CommandTimeout is the value as passed, not the 15-second floor that
                ' may have been applied.
                logg("Calling routine : [" & caller_name & "] " & "*** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & vbNewLine & "CommandTimeout = " & intTimeout, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                logg("*** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & vbNewLine & "CommandTimeout = " & intTimeout, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

        End Try

        ' This runs on both success and failure. If Open itself threw, the state is not Open and
        ' there is nothing to close.
        If dataSqlConn.State = ConnectionState.Open Then
            dataSqlConn.Close()
        End If

        Return dsData

    End Function

    ''' <summary>
    ''' Runs a command with no result set. Returns "ok" on success. On failure it returns a
    ''' multi-line text starting with "Not ok", so callers should compare the result to "ok"
    ''' exactly. Values named in the SQL (@name) come in parameters, a fresh array for each call.
    ''' </summary>
    Public Function Fensavo_ExecSql_NoReturn(ByVal strSql As String, ByVal strConnectionString As String, Optional ByVal CallerName As String = "", Optional intTimeout As Integer = 15, Optional ByVal parameters As SqlParameter() = Nothing) As String
        Dim sqlCmd As New SqlCommand
        ' The response stays "ok" unless the Catch block replaces it.
        Dim response As String = "ok"
        Dim cn As New SqlConnection

        ' The connection string is set outside the Try. A malformed string therefore throws to the
        ' caller instead of producing a "Not ok" result.
        cn.ConnectionString = strConnectionString

        Try

            ' Same 15-second floor as fensavo_execsql_ds. The logged TimeOut is the value as
            ' passed, not the one applied.
            If intTimeout > 15 Then
                sqlCmd.CommandTimeout = intTimeout
            Else
                sqlCmd.CommandTimeout = 15
            End If

            sqlCmd.Connection = cn
            sqlCmd.CommandText = strSql
            If parameters IsNot Nothing Then sqlCmd.Parameters.AddRange(parameters)

            cn.Open()
            ' The affected-row count is discarded. A statement that matches no rows still returns
            ' "ok".
            sqlCmd.ExecuteNonQuery()

        Catch ex As Exception

            If CallerName <> "" Then
                logg("Calling routine : [" & CallerName & "] " & "*** error executing query in Fensavo_ExecSql_NoReturn, SQL : " & strSql & " error : " & ex.Message & vbNewLine & "TimeOut = " & intTimeout.ToString & " seconds.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                logg("*** error executing query in Fensavo_ExecSql_NoReturn, SQL : " & strSql & " error : " & ex.Message & vbNewLine & "TimeOut = " & intTimeout.ToString & " seconds.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            ' The failure text is "Not ok", then the exception message, then the connection
            ' string, then two line breaks, so it never equals "ok".
            response = "Not ok" & vbNewLine & ex.Message & vbNewLine & strConnectionString & vbNewLine & vbNewLine
        End Try

        ' The connection is closed on both paths, but only if Open had succeeded.
        If cn.State = ConnectionState.Open Then
            cn.Close()
        End If

        Return response

    End Function

End Class
