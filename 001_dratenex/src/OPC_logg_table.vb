''' <summary>
''' Moves up to a given number of source rows with fensavo_status 'D' into per-machine, per-day
''' tables in fensavo_logger and marks each one 'T'.
''' </summary>
Public Class OPC_logg_table
    ''' <summary>
    ''' Source database, table and column names come from the constructor and are joined straight
    ''' into the SQL text. GetData, PushData and SetStatus all address the source table as
    ''' database.table.
    ''' </summary>
    Private strSource_database_name As String
    Private strSource_table_name As String
    Private strSource_table_field_name As String
    Private strSource_table_numericid_name As String
    Private strSource_table_value_name As String
    Private strSource_table_timestamp_name As String
    Private strSource_table_quality_name As String

    Private strSource_table_fensavo_pid_name As String = "fensavo_pid"
    Private strSource_table_fensavo_p_order_name As String = "fensavo_p_order"
    Private strSource_table_fensavo_status_name As String = "fensavo_status"
    Private strSource_table_fensavo_trans_time_name As String = "fensavo_trans_time"

    ''' <summary>
    ''' When True, PushData looks up process_name in object_machines_process_parameters by machine,
    ''' company and the row's record_no. When False, it inserts record_no as the process_name
    ''' directly.
    ''' </summary>
    Private bolStored_using_name As Boolean

    Private strDestination_table_name As String
    Private strDestination_table_field_name As String = "process_name"
    Private strDestination_table_numericid_name As String = "numeric_id"
    Private strDestination_table_value_name As String = "process_value"
    Private strDestination_table_timestamp_name As String = "time_stamp"
    Private strDestination_table_quality_name As String = "quality"

    ''' <summary>
    ''' Becomes part of the destination table name and is the machine_id filter in the name lookup,
    ''' so it must match the stored parameter rows.
    ''' </summary>
    Private strMachine_id As String
    ''' <summary>
    ''' Holds the current batch from GetData. CopyData clears it and sets it to Nothing after each
    ''' run, and the next GetData call replaces it.
    ''' </summary>
    Private dsData As New DataSet
    ''' <summary>
    ''' Reassigned for each source row in CopyData and handed to PushData. It is only meaningful
    ''' during the current loop pass.
    ''' </summary>
    Private loggRow As Logg_Row
    Private strConnection_string As String

    ''' <summary>
    ''' Both counters are reset to zero at the start of every CopyData call, so they describe only
    ''' the latest batch.
    ''' </summary>
    Public Completed_Transactions As Integer
    Public Failed_Transactions As Integer
    
    ''' <summary>
    ''' Typed copy of one source row. id is the source key that the status UPDATE filters on, and
    ''' record_no is the raw process field value.
    ''' </summary>
    Private Class Logg_Row
        Public id As Integer
        Public record_no As String
        Public numeric_id As Integer
        Public time_stamp As DateTime
        Public process_value As String
        Public quality As Integer
        Public fensavo_trans_time As DateTime
        Public fensavo_porder As Integer
        Public fensavo_pid As Integer

        ''' <summary>
        ''' DateTime fields are compared against Nothing, which for a DateTime means
        ''' DateTime.MinValue. A defaulted or DBNull date therefore prints as Nothing.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim strTmp As String = "record_no: " & Me.id.ToString
            strTmp &= " process_name: " & Me.record_no.ToString
            strTmp &= " numeric_id: " & Me.numeric_id.ToString
            If Me.time_stamp <> Nothing Then
                strTmp &= " time_stamp: " & Me.time_stamp.ToString
            Else
                strTmp &= " time_stamp: Nothing"
            End If
            strTmp &= " process_value: " & Me.process_value
            strTmp &= " quality: " & Me.quality.ToString
            If Me.fensavo_trans_time <> Nothing Then
                strTmp &= "fensavo_trans_time: " & Me.fensavo_trans_time.ToString
            Else
                strTmp &= "fensavo_trans_time: Nothing"
            End If
            strTmp &= "fensavo_porder: " & Me.fensavo_porder.ToString
            strTmp &= "fensavo_pid: " & Me.fensavo_pid.ToString
            Return strTmp
        End Function
    End Class

    ''' <summary>
    ''' Stores the arguments without checking them. Empty values are only caught by is_valid when
    ''' CopyData runs.
    ''' </summary>
    Public Sub New(ByVal strSource_database_name As String, ByVal strSource_table_name As String, ByVal strSource_table_field_name As String, ByVal strSource_table_numericid_name As String, ByVal strSource_table_value_name As String, ByVal strSource_table_timestamp_name As String, ByVal strSource_table_quality_name As String, ByVal strMachine_id As String, ByVal strConnection_string As String, ByVal bolStored_using_name As Boolean)
        Me.strSource_table_name = strSource_table_name
        Me.strSource_table_field_name = strSource_table_field_name
        Me.strSource_table_numericid_name = strSource_table_numericid_name
        Me.strSource_table_value_name = strSource_table_value_name
        Me.strSource_table_timestamp_name = strSource_table_timestamp_name
        Me.strSource_table_quality_name = strSource_table_quality_name
        Me.strSource_database_name = strSource_database_name
        Me.strMachine_id = strMachine_id
        Me.strConnection_string = strConnection_string
        Me.bolStored_using_name = bolStored_using_name
    End Sub

    ''' <summary>
    ''' Builds the per-day destination table name as object_, strCompany_id, _, the machine id, _
    ''' and the timestamp formatted yyyyMMdd. A row whose timestamp was DBNull arrives as
    ''' DateTime.MinValue and so gets the suffix 00010101. The name is kept in a field rather than
    ''' returned: PushData reads it right after this call, and CopyData and ToString report the last
    ''' name computed. If building the name throws, the field is set to an empty string.
    ''' </summary>
    Private Sub Calculate_Destination_Table_Name(ByVal timestamp As DateTime)
        Try
            Me.strDestination_table_name = "object_" & strCompany_id & "_" & strMachine_id & "_" & timestamp.ToString("yyyyMMdd")

        Catch ex As Exception
            logg("Exception in OPC_logg_table - Calculate_Destination_Table_Name, message: " & ex.Message, LOGG_EXCEPTION)
            strDestination_table_name = ""
        End Try
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns Boolean values typed as Object. Checks run in a
    ''' fixed order and only the first empty setting is logged. An exception also yields False.
    ''' </summary>
    Private Function is_valid()
        Try
            If String.IsNullOrEmpty(Me.strSource_table_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_table_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strSource_table_field_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_table_field_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strSource_table_numericid_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_table_numericid_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strSource_table_value_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_table_value_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strSource_table_timestamp_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_table_timestamp_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strSource_table_quality_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_table_quality_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strSource_database_name) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Source_database_name is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strMachine_id) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Machine_id is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            If String.IsNullOrEmpty(Me.strConnection_string) Then
                logg("OPC_logg_table - is_valid, logg table is invalid. Connection_string is empty.", LOGG_COPY_TO_FENSAVO)
                Return False
            End If
            Return True
        Catch ex As Exception
            logg("Exception in OPC_logg_table - is_valid, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Runs one batch: validate settings, fetch up to top rows with status 'D', then push each row
    ''' separately. A failed row is counted and logged but does not stop the rest. Each successful
    ''' push also marks its source row 'T', so a row that failed stays 'D' and is picked up again by
    ''' a later call.
    ''' </summary>
    Public Sub CopyData(Optional top As Integer = 1000)
        Try
            Completed_Transactions = 0
            Failed_Transactions = 0
            If is_valid() Then
                If GetData(top) Then
                    logg("OPC_logg_table - CopyData, Found: " & dsData.Tables(0).Rows.Count.ToString & " rows of data in table " & strSource_database_name & "." & strSource_table_name & ".", LOGG_COPY_TO_FENSAVO)
                    For Each CurrentRow As DataRow In dsData.Tables(0).Rows
                        loggRow = New Logg_Row
                        ' The fensavo_* column names are fixed fields, not constructor arguments.
                        ' GetRowValue falls back to the default given here both for DBNull and for
                        ' a missing column: -1 for ids, "" for text, 0 for quality, and Nothing
                        ' for dates, which becomes DateTime.MinValue.
                        loggRow.fensavo_pid = GetRowValue(CurrentRow, strSource_table_fensavo_pid_name, -1)
                        loggRow.fensavo_porder = GetRowValue(CurrentRow, strSource_table_fensavo_p_order_name, -1)
                        loggRow.fensavo_trans_time = GetRowValue(CurrentRow, strSource_table_fensavo_trans_time_name, Nothing)
                        loggRow.numeric_id = GetRowValue(CurrentRow, strSource_table_numericid_name, -1)
                        loggRow.record_no = GetRowValue(CurrentRow, strSource_table_field_name, "")
                        loggRow.process_value = GetRowValue(CurrentRow, strSource_table_value_name, "")
                        loggRow.quality = GetRowValue(CurrentRow, strSource_table_quality_name, 0)
                        loggRow.id = GetRowValue(CurrentRow, "id", -1)
                        loggRow.time_stamp = GetRowValue(CurrentRow, strSource_table_timestamp_name, Nothing)
                        logg("OPC_logg_table - CopyDate, Transferring row: " & loggRow.ToString, LOGG_COPY_TO_FENSAVO)


                        ' Both branches call the same PushData, which checks bolStored_using_name
                        ' itself to choose the SQL.
                        If bolStored_using_name = True Then
                            If Me.PushData(loggRow) Then
                                Completed_Transactions += 1
                            Else
                                Failed_Transactions += 1
                                logg("OPC_logg_table - CopyData: Unable to copy data to " & Me.strDestination_table_name & " with values " & loggRow.ToString, LOGG_COPY_TO_FENSAVO)
                            End If
                        Else
                            If Me.PushData(loggRow) Then
                                Completed_Transactions += 1
                            Else
                                Failed_Transactions += 1
                                logg("OPC_logg_table - CopyData: Unable to copy data to " & Me.strDestination_table_name & " with values " & loggRow.ToString, LOGG_COPY_TO_FENSAVO)
                            End If
                        End If
                    Next
                    ' The DataSet is dropped after the loop. It is only dropped when GetData
                    ' succeeded, and GetData replaces it on the next call anyway.
                    dsData.Clear()
                    dsData = Nothing
                Else
                    logg("No data with status 'D' found in " & strSource_database_name & "." & strSource_table_name, LOGG_COPY_TO_FENSAVO)
                End If
            End If
        Catch ex As Exception
            logg("Exception in OPC_logg_table - CopyData, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
    End Sub

    Private Function SetStatus(loggRow As Logg_Row, status As String) As Boolean
        Try
            Dim strSQLTmp As String = "BEGIN TRAN SetStatus" & vbCrLf
            strSQLTmp &= "UPDATE " & Me.strSource_database_name & "." & Me.strSource_table_name & " SET fensavo_status = 'T' WHERE id = " & loggRow.id.ToString & vbCrLf
            strSQLTmp &= "SELECT @@ROWCOUNT as count" & vbCrLf
            strSQLTmp &= "COMMIT TRAN SetStatus"
            logg("OPC_logg_table - SetStatus: " & strSQLTmp, LOGG_COPY_TO_FENSAVO)

            Dim dsCheck As New DataSet
            dsCheck = Fensavo_ExecSql_ds(strSQLTmp, Me.strConnection_string,, "NewDataTable", 15)
            If ds_is_valid(dsCheck) Then
                Return dsCheck.Tables(0).Rows(0).Item("count") = 1
            End If
        Catch ex As Exception
            logg("Exception in OPC_logg_table - SetStatus, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Copies one row and marks its source row 'T' in a single batch and transaction. True means
    ''' the INSERT reported exactly one row. False covers a missing destination table, a query
    ''' error, or an insert that added no row or more than one.
    ''' </summary>
    Private Function PushData(loggRow As Logg_Row) As Boolean
        Try
            ' Must run first: the INSERT target depends on this row's own timestamp. Rows from
            ' different days in one batch therefore go to different daily tables.
            Me.Calculate_Destination_Table_Name(loggRow.time_stamp)
            ' Only the text values travel as SQL parameters. Numbers and dates are formatted into
            ' the SQL text further down. A null machine or company id is sent as an empty string.
            Dim sqlParameters As SqlClient.SqlParameter() = {
                New SqlClient.SqlParameter("@record_no", loggRow.record_no.ToString),
                New SqlClient.SqlParameter("@process_value", If(loggRow.process_value, "")),
                New SqlClient.SqlParameter("@machine_id", If(strMachine_id, "")),
                New SqlClient.SqlParameter("@company_id", If(strCompany_id, ""))}
            ' With XACT_ABORT ON, a runtime error such as a missing daily table aborts and rolls
            ' back the whole transaction. The source row then keeps status 'D' instead of being
            ' marked 'T' without its copy.
            Dim strSQLTmp As String = "SET XACT_ABORT ON" & vbCrLf & "BEGIN TRAN PushData" & vbCrLf
            ' The table name is bracketed because it is built at runtime. The daily table must
            ' already exist in fensavo_logger.dbo, since nothing here creates it.
            strSQLTmp &= "INSERT INTO fensavo_logger.dbo.[" & Me.strDestination_table_name & "](process_name, numeric_id, time_stamp, process_value, quality, fensavo_trans_time, fensavo_porder, fensavo_pid) " & vbCrLf
            If bolStored_using_name = True Then
                ' Because max() is an aggregate without GROUP BY, this SELECT yields exactly one
                ' row even when no parameter row matches; record_no is then NULL. A trans time of
                ' DateTime.MinValue becomes SQL NULL, and other dates are written with millisecond
                ' precision.
                strSQLTmp += "select max(record_no), " & loggRow.numeric_id.ToString & ", '" & loggRow.time_stamp.ToString("yyyy-MM-dd HH:mm:ss.fff") & "', @process_value, " & loggRow.quality.ToString & ", " _
                            & IIf(loggRow.fensavo_trans_time = Nothing, "NULL", "'" & loggRow.fensavo_trans_time.ToString("yyyy-MM-dd HH:mm:ss.fff") & "'") & ", " & loggRow.fensavo_porder.ToString & ", " & loggRow.fensavo_pid.ToString & " from object_machines_process_parameters where machine_id = @machine_id and company_id = @company_id and process_field_name = @record_no" & vbCrLf
            Else
                strSQLTmp &= "VALUES(@record_no, " & loggRow.numeric_id.ToString & ", '" & loggRow.time_stamp.ToString("yyyy-MM-dd HH:mm:ss.fff") & "', @process_value, " & vbCrLf
                strSQLTmp += " " & loggRow.quality.ToString & ", " & IIf(loggRow.fensavo_trans_time = Nothing, "NULL", "'" & loggRow.fensavo_trans_time.ToString("yyyy-MM-dd HH:mm:ss.fff") & "'") & ", " & loggRow.fensavo_porder.ToString & ", " & loggRow.fensavo_pid.ToString & ")" & vbCrLf
            End If
            ' Read immediately after the INSERT, so count is the number of rows inserted. This is
            ' the result set PushData checks below.
            strSQLTmp += "SELECT @@ROWCOUNT as count" & vbCrLf
            ' Runs inside the same transaction after the INSERT and is committed together with it.
            ' Its row count is not returned.
            strSQLTmp += "UPDATE " & Me.strSource_database_name & "." & Me.strSource_table_name & " SET fensavo_status = 'T' WHERE id = " & loggRow.id.ToString & vbCrLf
            strSQLTmp += "COMMIT TRAN PushData"
            logg("OPC_logg_table - PushData: " & strSQLTmp, LOGG_COPY_TO_FENSAVO)

            Dim dsCheck As New DataSet
            dsCheck = Fensavo_ExecSql_ds(strSQLTmp, Me.strConnection_string,, "NewDataTable", 15, sqlParameters)
            If ds_is_valid(dsCheck) Then
                ' Success requires a count of exactly 1. For example, an INSERT that affected 0
                ' rows returns False, even though the status UPDATE before COMMIT may still have
                ' run.
                Return dsCheck.Tables(0).Rows(0).Item("count") = 1
            End If
        Catch ex As Exception
            logg("Exception in OPC_logg_table - PushData, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Loads the pending rows into dsData and reports whether the returned DataSet passes
    ''' ds_is_valid.
    ''' </summary>
    Private Function GetData(top As Integer) As Boolean
        Try
            Dim intTmp As Integer
            ' Clamps the row limit to at least 1. For example, top 0 or -5 becomes SELECT TOP 1,
            ' while the default 1000 stays 1000.
            If top < 1 Then
                intTmp = 1
            Else
                intTmp = top
            End If
            Dim strSQLTmp As String = "SELECT TOP " & intTmp.ToString & " * FROM " & Me.strSource_database_name & "." & Me.strSource_table_name & " WHERE fensavo_status = 'D'"
            ' Cleared first so that an exception before the assignment cannot leave the previous
            ' batch in place.
            Me.dsData = Nothing
            logg("OPC_logg_table - GetData: " & strSQLTmp, LOGG_COPY_TO_FENSAVO)
            dsData = Fensavo_ExecSql_ds(strSQLTmp, Me.strConnection_string,, "NewDataTable", 15)
            Return ds_is_valid(Me.dsData)
        Catch ex As Exception
            logg("Exception in OPC_logg_table - GetData, message: " & ex.Message, LOGG_EXCEPTION)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the column's value, or standard_value when the value is DBNull. A missing column
    ''' throws inside the Try and also yields standard_value. The result is Object, and the caller's
    ''' field assignment performs the conversion.
    ''' </summary>
    Private Function GetRowValue(ByVal row As DataRow, ByVal column As String, ByVal standard_value As Object)
        Try
            If IsDBNull(row.Item(column)) = False Then
                Return row(column)
            Else
                Return standard_value
            End If
        Catch ex As Exception
            Return standard_value
        End Try
    End Function

    ''' <summary>
    ''' The destination name is whatever Calculate_Destination_Table_Name last produced. It is empty
    ''' before any row has been pushed.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim strTmp As String = "Source database name: " & Me.strSource_database_name & ", "
        strTmp &= "Source table name: " & Me.strSource_table_name & ", "
        strTmp &= "Destination table name: " & Me.strDestination_table_name & "."
        Return strTmp
    End Function

    ''' <summary>
    ''' Runs one query or batch and returns every result set it produces, filled into a DataSet. On
    ''' any exception it logs the SQL, closes the connection and returns Nothing, so callers must
    ''' handle Nothing.
    ''' </summary>
    Private Function Fensavo_ExecSql_ds(ByVal sql_text As String, ByVal connection_string As String, Optional ByVal caller_name As String = "", Optional ByVal strTableName As String = "NewDataTable", Optional ByVal intTimeout As Integer = 15, Optional ByVal parameters As SqlClient.SqlParameter() = Nothing) As DataSet
        Dim dsTmp As New DataSet
        Dim cmdTmp As New SqlClient.SqlCommand
        Dim cnTmp As New SqlClient.SqlConnection
        Try
            ' The timeout never drops below 15 seconds. For example, 10 becomes 15 and 30 stays
            ' 30.
            If intTimeout > 15 Then
                cmdTmp.CommandTimeout = intTimeout
            Else
                cmdTmp.CommandTimeout = 15
            End If
            cnTmp.ConnectionString = connection_string
            cmdTmp.Connection = cnTmp
            cmdTmp.CommandText = sql_text
            If parameters IsNot Nothing Then
                cmdTmp.Parameters.AddRange(parameters)
            End If
            cnTmp.Open()
            Dim SqlDataAdapterTmp As New SqlClient.SqlDataAdapter(cmdTmp)
            SqlDataAdapterTmp.Fill(dsTmp, strTableName)

        Catch ex As Exception
            ' Every call in this class leaves caller_name empty, so the message without a caller
            ' is the one logged.
            If Not caller_name = "" Then
                logg("Calling routine : [" & caller_name & "] *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & vbCrLf & "CommandTimeout = " & intTimeout, LOGG_EXCEPTION)
            Else
                logg("*** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & vbCrLf & "CommandTimeout = " & intTimeout, LOGG_EXCEPTION)
            End If
            cnTmp.Close()
            Return Nothing
        End Try

        ' Fill leaves a connection open if it was already open before the call. Since the
        ' connection is opened explicitly above, it has to be closed here on the success path.
        If cnTmp.State = ConnectionState.Open Then
            cnTmp.Close()
        End If
        Return dsTmp
    End Function

End Class
