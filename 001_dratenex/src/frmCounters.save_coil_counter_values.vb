' Writes the form's counter state for five coils to the database: per-coil values from one
' collection, plus last-known counters, work-order counters, boolean states and work orders from
' the coil objects in another. Each group becomes its own UPDATE statement and is sent through the
' shared execute helper, which must return "ok" before the next group is built. The company id is
' placed in the text as a quoted literal, while the machine id is sent as a SQL parameter, so all
' five statements match the same rows. Any exception is logged and turned into a False result.
Partial Public Class frmCounters
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes coils 1 to 5 to this machine's object_coils row in five separate updates, so index 0
    ''' of both collections is never read and each needs at least six entries.
    ''' </summary>
    Private Function save_coil_counter_values() As Boolean
        ' The same string is rebuilt from scratch for each of the five statements.
        Dim mySql As String = ""

        Try
            ' Str always uses a period for decimals and puts a leading space before non-negative
            ' numbers. For example, a value of 12 gives "counter_1 =  12, ", and SQL ignores the
            ' extra space.
            mySql = "update object_coils set counter_1 = " & Replace(Str(iWorkorder_counter_values(1)), ",", ".") & ", "
            mySql = mySql & " counter_2 = " & Replace(Str(iWorkorder_counter_values(2)), ",", ".") & ", "
            mySql = mySql & " counter_3 = " & Replace(Str(iWorkorder_counter_values(3)), ",", ".") & ", "
            mySql = mySql & " counter_4 = " & Replace(Str(iWorkorder_counter_values(4)), ",", ".") & ", "
            mySql = mySql & " counter_5 = " & Replace(Str(iWorkorder_counter_values(5)), ",", ".") & " "
            ' Doubling single quotes keeps the company id inside its string literal; only this
            ' machine's row of the company gets the values.
            mySql = mySql & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"
            ' A result other than "ok" returns False before the remaining groups are sent. A False
            ' result therefore does not show which earlier groups already ran. A Nothing machine
            ' id is sent as an empty string.
            If Fensavo_ExecSql_NoReturn(mySql, connection_string, "save_coil_counter_values", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))}) <> "ok" Then Return False

            mySql = "update object_coils set last_known_counter_1 = " & Replace(Str(arlCoils(1).LastKnownCoilCounter), ",", ".") & ", "
            mySql = mySql & " last_known_counter_2 = " & Replace(Str(arlCoils(2).LastKnownCoilCounter), ",", ".") & ", "
            mySql = mySql & " last_known_counter_3 = " & Replace(Str(arlCoils(3).LastKnownCoilCounter), ",", ".") & ", "
            mySql = mySql & " last_known_counter_4 = " & Replace(Str(arlCoils(4).LastKnownCoilCounter), ",", ".") & ", "
            mySql = mySql & " last_known_counter_5 = " & Replace(Str(arlCoils(5).LastKnownCoilCounter), ",", ".") & " "
            mySql = mySql & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"
            If Fensavo_ExecSql_NoReturn(mySql, connection_string, "save_coil_counter_values", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))}) <> "ok" Then Return False

            mySql = "update object_coils set wo_counter_value_1 = " & Replace(Str(arlCoils(1).CoilWorkOrderCounter), ",", ".") & ", "
            mySql = mySql & " wo_counter_value_2 = " & Replace(Str(arlCoils(2).CoilWorkOrderCounter), ",", ".") & ", "
            mySql = mySql & " wo_counter_value_3 = " & Replace(Str(arlCoils(3).CoilWorkOrderCounter), ",", ".") & ", "
            mySql = mySql & " wo_counter_value_4 = " & Replace(Str(arlCoils(4).CoilWorkOrderCounter), ",", ".") & ", "
            mySql = mySql & " wo_counter_value_5 = " & Replace(Str(arlCoils(5).CoilWorkOrderCounter), ",", ".") & " "
            mySql = mySql & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"
            If Fensavo_ExecSql_NoReturn(mySql, connection_string, "save_coil_counter_values", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))}) <> "ok" Then Return False

            ' Each boolean becomes 1 or 0. For example, CoilState True for coil 3 writes
            ' "coil_state_3 = 1".
            mySql = "update object_coils set coil_state_1 = " & IIf(arlCoils(1).CoilState = True, 1, 0) & ", "
            mySql = mySql & " coil_state_2 = " & IIf(arlCoils(2).CoilState = True, 1, 0) & ", "
            mySql = mySql & " coil_state_3 = " & IIf(arlCoils(3).CoilState = True, 1, 0) & ", "
            mySql = mySql & " coil_state_4 = " & IIf(arlCoils(4).CoilState = True, 1, 0) & ", "
            mySql = mySql & " coil_state_5 = " & IIf(arlCoils(5).CoilState = True, 1, 0) & " "
            mySql = mySql & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"
            If Fensavo_ExecSql_NoReturn(mySql, connection_string, "save_coil_counter_values", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))}) <> "ok" Then Return False

            ' Unlike the numeric groups, these values are joined as they stand, without Str,
            ' Replace or quotes.
            mySql = "update object_coils set coil_wo_1 = " & arlCoils(1).coilworkorder & ", "
            mySql = mySql & " coil_wo_2 = " & arlCoils(2).coilworkorder & ", "
            mySql = mySql & " coil_wo_3 = " & arlCoils(3).coilworkorder & ", "
            mySql = mySql & " coil_wo_4 = " & arlCoils(4).coilworkorder & ", "
            mySql = mySql & " coil_wo_5 = " & arlCoils(5).coilworkorder & " "
            mySql = mySql & " where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"
            If Fensavo_ExecSql_NoReturn(mySql, connection_string, "save_coil_counter_values", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))}) <> "ok" Then Return False

        Catch ex As Exception
            ' Errors raised while building the statements also land here, such as a collection
            ' with fewer than six entries or a Nothing coil. They are logged with the method name
            ' and return False.
            logg("Errors occurred in save_coil_counter_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try

        ' Returns True only when all five updates succeeded.
        Return True
    End Function

End Class
