''' <summary>
''' Turns a queued print-job row into a call to a stored print procedure on a remote server. Prepare
''' splits the job's print text into type, machine, card number and printer name. It then loads the
''' Jeeves company ID, server name and a connection string, and swaps the printer name for a printer
''' number from the company's printer list. print reads all of those fields, so it depends on
''' Prepare having run; it runs a batch that calls the procedure and treats error number 0 as
''' success. Failures are logged and recorded in strPrint_note rather than thrown.
''' </summary>
Public Class Print_job_sf304
    Inherits Pallet_Flag_Print_Job

    Dim strJeeves_company_id As String = ""
    ''' <summary>
    ''' Also read from Jeeves_parameters; print puts it directly into the SQL text as the prefix of
    ''' the procedure name, not as a parameter.
    ''' </summary>
    Dim strJeeves_server_name As String = ""
    Dim strConnection_string As String = ""
    ''' <summary>
    ''' Joined with the server name in print, for example server "SRV" gives "exec
    ''' SRV.q_MES_PrintJobCard".
    ''' </summary>
    Dim strPrint_procedure As String = "q_MES_PrintJobCard"

    Public Sub New(ByVal row As DataRow)
        MyBase.New(row)
    End Sub

    Public Overrides Function Prepare() As Boolean
        Try
            Try
                ' Runs first because the printer lookup below compares against strPrinter_name,
                ' which parsing sets. A parse failure is only logged here, and the returned False
                ' is not checked, so Prepare carries on with whatever fields were set.
                ParsePrintText()
            Catch ex As Exception
                logg("Exception in Print_job_sf304 - Prepare, when parseing PrintText, message: " & ex.Message)
            End Try

            Try
                strJeeves_company_id = get_multitable_value("Jeeves_parameters", "company_ID")
            Catch ex As Exception
                logg("Exception in Print_job_sf304 - Prepare, when getting Jeeves Company ID. Message: " & ex.Message)
                ' Each failed lookup appends its own text, so several missing values build up into
                ' one note.
                strPrint_note &= "Jeeves Company ID missing. "
            End Try

            Try
                strJeeves_server_name = get_multitable_value("Jeeves_parameters", "servername")
            Catch ex As Exception
                logg("Exception in Print_job_sf304 - Prepare, when getting Jeeves Company ID. Message: " & ex.Message)
                strPrint_note &= "Jeeves Server Name missing. "
            End Try

            Try
                ' Connection string for the database that runs the print batch; strCompany_id and
                ' strCompany_key come from the base job.
                strConnection_string = objws.fensavo_get_connection_string(strCompany_id, strCompany_key)
            Catch ex As Exception
                logg("Exception in Print_job_sf304 - Prepare, when getting Fensavo connection string. Message: " & ex.Message)
                strPrint_note &= "ConnectionString missing. "
            End Try

            Try
                Dim ds = objws.fensavo_get_company_printers(strCompany_id, strCompany_key)
                If ds_is_valid(ds) Then
                    For Each row As DataRow In ds.Tables(0).Rows
                        ' Replaces the printer name from the print text with the matching
                        ' printer_no, and the first match wins. For example, text printer "P1" and
                        ' a row with printer_name "P1" and printer_no "17" gives "17". With no
                        ' match or a failed lookup, the name is sent unchanged.
                        If strPrinter_name = IIf(IsDBNull(row("printer_name")), "", row("printer_name")) Then
                            strPrinter_name = IIf(IsDBNull(row("printer_no")), "", row("printer_no"))
                            Exit For
                        End If
                    Next
                End If
            Catch ex As Exception
                logg("Exception in Print_job_sf304 - Prepare, unable to get new printer number.")
            End Try

            ' Only these three values decide the result; an empty card number or printer does not
            ' stop Prepare from returning True.
            If Not String.IsNullOrEmpty(strJeeves_company_id) AndAlso Not String.IsNullOrEmpty(strJeeves_server_name) AndAlso Not String.IsNullOrEmpty(strConnection_string) Then
                Return True
            End If

        Catch ex As Exception
            logg("Exception in Print_job_sf304 - Prepare, message: " & ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function print() As Boolean
        Try
            Dim sql As New Text.StringBuilder
            sql.AppendLine("declare @ErrorMessage nvarchar(4000)")
            sql.AppendLine("declare @ErrorNumber int")
            sql.AppendLine("exec " & strJeeves_server_name & "." & strPrint_procedure)
            sql.AppendLine("@Company_Id = @pCompany_Id,")
            sql.AppendLine("@Card_No = @pCard_No,")
            sql.AppendLine("@Signature = 'INT_BZ',")
            sql.AppendLine("@ErrorMessage = @ErrorMessage OUTPUT,")
            sql.AppendLine("@ErrorNumber = @ErrorNumber OUTPUT,")
            sql.AppendLine("@PrinterId = @pPrinterId,")
            ' The copy count is an Integer from the base job and is written inline as the last
            ' argument.
            sql.AppendLine("@PrintCopies = " & intNumber_of_copies)
            ' Turns the procedure's output values into a one-row result set, so the DataSet from
            ' ExecuteSqlQuery can carry them back.
            sql.AppendLine("select @ErrorMessage as Message, @ErrorNumber as Number")

            Dim parameters As SqlClient.SqlParameter() = {
                New SqlClient.SqlParameter("@pCompany_Id", strJeeves_company_id),
                New SqlClient.SqlParameter("@pCard_No", strCard_no),
                New SqlClient.SqlParameter("@pPrinterId", strPrinter_name)
            }

            logg("Print Print_job_sf304 record_no:" & intRecord_no & " using SQL: " & sql.ToString)
            Dim ds = ExecuteSqlQuery(sql.ToString, strConnection_string, , , , parameters)
            If ds_is_valid(ds) Then
                Dim message As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("Message")), "", ds.Tables(0).Rows(0).Item("Message"))
                ' A null number becomes -1, so only an explicit 0 counts as success; the message
                ' is stored in either case.
                Dim number As Integer = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("Number")), -1, ds.Tables(0).Rows(0).Item("Number"))
                strPrint_note = message
                Return number = 0
            End If
            ' Reached when ExecuteSqlQuery returned Nothing after an error, or when ds_is_valid
            ' rejects the result.
            strPrint_note = "No valid DS return when executing " & sql.ToString
            Return False
        Catch ex As Exception
            logg("Exception in Print_job_sf304 - print, message: " & ex.Message)
            strPrint_note = "Exception while printing. Message: " & ex.Message
        End Try
        Return False
    End Function

    Public Overrides Function ParsePrintText() As Boolean
        Try
            ' Expects the form type;machine;card;printer, for example "A;M1;C42;P1". Extra fields
            ' are ignored. With fewer than four fields the index throws, earlier fields keep their
            ' new values, and False is returned.
            Dim arr = strPrint_text.Split(";")
            strPrint_type = arr(0)
            strMachine_id = arr(1)
            strCard_no = arr(2)
            strPrinter_name = arr(3)

            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_Pallet_Flag - parsePrintText, message: " & ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function CleanUp() As Boolean
        ' The job holds no resources between calls, so there is nothing to release.
        Return True
    End Function

    Private Function ExecuteSqlQuery(ByVal sql_text As String, ByVal connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional ByVal intTimeout As Integer = 15, Optional ByVal parameters As SqlClient.SqlParameter() = Nothing) As DataSet
        Dim objDS As New DataSet()
        Dim objCommand As SqlClient.SqlCommand = New SqlClient.SqlCommand()
        Dim objConnection As New System.Data.SqlClient.SqlConnection()

        Try
            ' Timeouts under 15 seconds are raised to 15; larger values are used as given.
            If intTimeout > 15 Then
                objCommand.CommandTimeout = intTimeout
            Else
                objCommand.CommandTimeout = 15
            End If
            objConnection.ConnectionString = connection_string
            objCommand.Connection = objConnection
            objCommand.CommandText = sql_text
            If parameters IsNot Nothing Then
                objCommand.Parameters.AddRange(parameters)
            End If
            objConnection.Open()

            Dim objAdapter As New SqlClient.SqlDataAdapter(objCommand)
            ' Fill runs the whole batch, and the final select becomes the table named
            ' strTableName.
            objAdapter.Fill(objDS, strTableName)

            If objConnection.State = ConnectionState.Open Then
                objConnection.Close()
            End If

            Return objDS
        Catch ex As Exception
            If Not String.IsNullOrEmpty(connection_string) Then
                logg("Exception in CommuncationModule - ExecuteSqlQuery, using the supplied connection_string.")
            End If
            If caller_name <> "" Then
                logg("Exception in CommuncationModule - ExecuteSqlQuery, Calling routine : [" & caller_name & "] *** error executing query in fensavo_execsql_no_return, SQL : " & sql_text & " error : " & ex.Message & vbCrLf & "CommandTimeout = " & intTimeout)
            Else
                logg("Exception in CommuncationModule - ExecuteSqlQuery, *** error executing query in fensavo_execsql_no_return, SQL : " & sql_text & " error : " & ex.Message & vbCrLf & "CommandTimeout = " & intTimeout)
            End If
        Finally
            ' Disposal happens in Finally, so the connection is released on both success and
            ' error.
            objCommand.Dispose()
            objConnection.Dispose()
        End Try
        ' Returned after any exception, so callers must check the result, as print does with
        ' ds_is_valid.
        Return Nothing
    End Function

End Class
