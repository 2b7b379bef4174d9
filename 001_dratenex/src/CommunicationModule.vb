' Serves as the base for modules that exchange process values with OPC servers and run SQL
' queries. It supports both OPC Classic DA and OPC UA. The overloads that take a ProcessParameter
' route on Process_parameter_type: "opc-ua" goes to the UA client, and every other value goes to
' the DA client. One DA client and one UA client are created per instance and reused by every
' call. On success ExecuteSqlQuery appends a one-row "status" table holding 0, which
' IsDatasetValid checks; on failure it logs and returns Nothing.
Imports System.Data.SqlClient
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.DataAccess

Public MustInherit Class CommunicationModule
    Inherits ProcessValueModule

    ''' <summary>
    ''' When True, WriteOpcDaValue reads the item back after writing and compares it with the
    ''' written value. Setting it False skips that extra read. It has no effect on UA writes.
    ''' </summary>
    Protected VerifyOpcWrite As Boolean = True
    Dim easyDaClient As New OpcLabs.EasyOpc.DataAccess.EasyDAClient
    Dim easyUaClient As New OpcLabs.EasyOpc.UA.EasyUAClient

    Protected Sub New(timerInterval As Integer)
        MyBase.New(timerInterval)
    End Sub


    ''' <summary>
    ''' Wraps the single item in a one-element argument array for ReadMultipleItems and returns the
    ''' value of the first result's Vtq.
    ''' </summary>
    Protected Function ReadOpcValue(machineName As String, serverClass As String, itemId As String) As Object

        Dim readArguments As OpcLabs.EasyOpc.DataAccess.OperationModel.DAReadItemArguments()

        ReDim readArguments(0)
        readArguments(0) = New OpcLabs.EasyOpc.DataAccess.OperationModel.DAReadItemArguments(machineName, serverClass, itemId)
        Dim readResult As OpcLabs.EasyOpc.DataAccess.OperationModel.DAVtqResult() = _
                    easyDaClient.ReadMultipleItems(readArguments)

        ' A null or empty result array yields Nothing instead of an index error.
        If readResult IsNot Nothing AndAlso readResult.Length > 0 Then
            Return readResult(0).Vtq.Value
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' A null parameter yields Nothing. Any type other than exactly "opc-ua", including an empty
    ''' string, is read over DA using the server class.
    ''' </summary>
    Protected Function ReadOpcValue(processParameter As ProcessParameter) As Object
        If processParameter Is Nothing Then
            Return Nothing
        Else
            If processParameter.Process_parameter_type = "opc-ua" Then
                Return ReadOpcUaValue(processParameter.Opc_machine_name, processParameter.Opc_item,
                                      processParameter.Process_value_username, processParameter.Process_value_password)
            Else
                Return ReadOpcValue(processParameter.Opc_machine_name, processParameter.Opc_server_class, processParameter.Opc_item)
            End If
        End If

    End Function

    ''' <summary>
    ''' The user identity is attached only when a username is given. With an empty or omitted
    ''' username, the endpoint is used without a user-name identity.
    ''' </summary>
    Protected Function ReadOpcUaValue(machineName As String, nodeId As String, Optional username As String = "", Optional password As String = "") As Object

        Dim readArguments As OpcLabs.EasyOpc.UA.OperationModel.UAReadArguments()
        ReDim readArguments(0)
        readArguments(0) = New OpcLabs.EasyOpc.UA.OperationModel.UAReadArguments(machineName, nodeId)

        If Not String.IsNullOrEmpty(username) Then
            readArguments(0).EndpointDescriptor.UserIdentity = OpcLabs.BaseLib.IdentityModel.User.UserIdentity.CreateUserNameIdentity(username, password)
        End If

        Dim readResult As OpcLabs.EasyOpc.UA.OperationModel.UAAttributeDataResult() =
                    easyUaClient.ReadMultiple(readArguments)

        ' One argument produces one result, so index 0 holds this node's attribute data.
        Return CType(readResult(0).AttributeData, UADataValue).Value

    End Function
    ''' <summary>
    ''' Returns True when the write is not verified or when the read-back matches. An exception from
    ''' the write itself propagates to the caller.
    ''' </summary>
    Protected Function WriteOpcDaValue(machineName As String, serverClass As String, itemId As String, value As Object) As Boolean

        Dim arguments As OpcLabs.EasyOpc.DataAccess.OperationModel.DAItemValueArguments() = _
                        {New OpcLabs.EasyOpc.DataAccess.OperationModel.DAItemValueArguments(machineName, serverClass, itemId, value)}
        easyDaClient.WriteMultipleItemValues(arguments)
        If VerifyOpcWrite Then
            Dim receiveValue As Object = ReadOpcValue(machineName, serverClass, itemId)

            ' Array (INT32[])
            If TypeOf receiveValue Is Int32() AndAlso TypeOf value Is Int32() Then
                ' Int32 arrays are compared element by element, because comparing the array
                ' objects would not compare their contents. For example, writing {1,2,3} and
                ' reading {1,2,4} fails at i = 2.
                Dim actual As Int32() = receiveValue
                Dim expected As Int32() = value
                If actual.Length <> expected.Length Then
                    Return False
                Else
                    For i = 0 To actual.Length - 1
                        If actual(i) <> expected(i) Then
                            Return False
                        End If
                    Next
                    Return True
                End If
            Else
                ' Other values are compared with the late-bound "=" operator, so writing 5 and
                ' reading back 5 gives True.
                Return receiveValue = value
            End If

        Else
            Return True
        End If


    End Function
    ''' <summary>
    ''' Reports success through the result's Succeeded flag rather than by reading the value back.
    ''' VerifyOpcWrite is not consulted here.
    ''' </summary>
    Protected Function WriteOPCUaValue(machineName As String, itemId As String, value As Object, Optional username As String = "", Optional password As String = "") As Boolean

        Dim writeArguments As OpcLabs.EasyOpc.UA.OperationModel.UAWriteArguments()
        ReDim writeArguments(0)
        writeArguments(0) = New OpcLabs.EasyOpc.UA.OperationModel.UAWriteArguments(machineName, itemId, New UAAttributeData(value))

        If Not String.IsNullOrEmpty(username) Then
            writeArguments(0).EndpointDescriptor.UserIdentity = OpcLabs.BaseLib.IdentityModel.User.UserIdentity.CreateUserNameIdentity(username, password)
        End If

        Dim writeResult As OpcLabs.EasyOpc.UA.OperationModel.UAWriteResult() = _
            easyUaClient.WriteMultiple(writeArguments)

        ' Evaluate the operation results.
        For Each result As OpcLabs.EasyOpc.UA.OperationModel.UAWriteResult In writeResult
            ' The first failed result is logged with its item and value, and the method returns
            ' False.
            If Not result.Succeeded() Then
                logg("Item: " & itemId & ", value: " & value)
                logg("WriteOPCUaValue - Unable to write. Result: " & result.ToString)
                Return False
            End If
        Next

        Return True

    End Function
    ''' <summary>
    ''' processParameter must not be Nothing, because its type is read directly. The routing matches
    ''' the ReadOpcValue overload.
    ''' </summary>
    Protected Function WriteOpcValue(processParameter As ProcessParameter, value As Object) As Boolean
        If processParameter.Process_parameter_type = "opc-ua" Then
            Return WriteOPCUaValue(processParameter.Opc_machine_name, processParameter.Opc_item, value,
                                   processParameter.Process_value_username, processParameter.Process_value_password)
        Else
            Return WriteOpcDaValue(processParameter.Opc_machine_name, processParameter.Opc_server_class, processParameter.Opc_item, value)
        End If

    End Function

    ''' <summary>
    ''' Retries the write until it returns True or until timeout seconds have passed since the first
    ''' attempt. Attempts run back to back with no delay. With a timeout of 0 or less the loop never
    ''' runs and the result is False. latestException holds only the last exception caught and is
    ''' left unchanged if no attempt throws.
    ''' </summary>
    Protected Function WriteOpcValue(processParameter As ProcessParameter, value As Object, timeout As Integer, ByRef latestException As Exception) As Boolean

        Dim startTime As Date
        Dim ok As Boolean = False
        startTime = Now

        While Not ok And startTime.AddSeconds(timeout) > Now

            Try
                ok = WriteOpcValue(processParameter, value)

            Catch ex As Exception
                ok = False
                latestException = ex
            End Try
        End While

        Return ok

    End Function

    ''' <summary>
    ''' Subroutine for executing an SQL-query .
    ''' </summary>
    ''' <param name="sql_text">The SQL-text.</param>
    ''' <param name="connection_string">The connection-string.</param>
    ''' <returns>The data-set containing the resulting data</returns>
    Protected Function ExecuteSqlQuery(sql_text As String, connection_string As String, Optional caller_name As String = "",
                                       Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As System.Data.DataSet

        Dim dbDataSet As New DataSet
        Dim SqlCommand As New SqlCommand
        Dim SqlConnection As New SqlConnection
        Dim SqlAdapt As SqlDataAdapter

        Try

            ' The command timeout never drops below 15 seconds. For example, intTimeout 5 gives 15
            ' and intTimeout 30 gives 30.
            If intTimeout > 15 Then
                SqlCommand.CommandTimeout = intTimeout
            Else
                SqlCommand.CommandTimeout = 15
            End If

            SqlConnection.ConnectionString = connection_string
            SqlCommand.Connection = SqlConnection
            SqlCommand.CommandText = sql_text

            SqlConnection.Open()
            SqlAdapt = New SqlDataAdapter(SqlCommand)
            SqlAdapt.Fill(dbDataSet, strTableName)

            If SqlConnection.State = ConnectionState.Open Then
                SqlConnection.Close()
            End If
            ' The extra "status" table with value 0 is what IsDatasetValid checks for. If
            ' strTableName is "status", this Add throws a duplicate-name error, so the call ends
            ' in the catch block and returns Nothing.
            dbDataSet.Tables.Add(GetStatusTable(0))
            Return dbDataSet

        Catch ex As Exception
            ' The connection string is passed through MaskConnectionString before logging, so a
            ' password never reaches the log.
            If Not String.IsNullOrEmpty(connection_string) Then
                OnLoggValue("Exception in CommuncationModule - ExecuteSqlQuery, connection_string: " & MaskConnectionString(connection_string))
            End If
            If caller_name <> "" Then
                OnLoggValue("Exception in CommuncationModule - ExecuteSqlQuery, Calling routine : [" & caller_name & "] *** error executing query in fensavo_execsql_no_return, SQL : " &
                    sql_text & " error : " & ex.Message & vbNewLine & "CommandTimeout = " & intTimeout)
            Else
                OnLoggValue("Exception in CommuncationModule - ExecuteSqlQuery, *** error executing query in fensavo_execsql_no_return, SQL : " & _
                    sql_text & " error : " & ex.Message & vbNewLine & "CommandTimeout = " & intTimeout)
            End If
        Finally
            ' Runs on both the success and the exception path. On a failure the catch block
            ' returns nothing, so the function returns Nothing.
            SqlConnection.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Parses the string, replaces any password with asterisks and rebuilds the string. If parsing
    ''' fails, fixed text is returned so the raw string is never logged.
    ''' </summary>
    Private Shared Function MaskConnectionString(connection_string As String) As String
        Try
            Dim builder As New SqlConnectionStringBuilder(connection_string)
            If Not String.IsNullOrEmpty(builder.Password) Then
                builder.Password = "*****"
            End If
            Return builder.ConnectionString
        Catch ex As Exception
            Return "(unreadable connection string)"
        End Try
    End Function

    ''' <summary>
    ''' Builds a table named "status" with one Integer column of the same name and a single row
    ''' holding the given status.
    ''' </summary>
    Private Function GetStatusTable(status As Integer) As DataTable
        Dim dtStatus As New DataTable("status")
        dtStatus.Columns.Add("status", GetType(Integer))

        Dim drNew As DataRow = dtStatus.NewRow
        drNew("status") = status
        dtStatus.Rows.Add(drNew)

        Return dtStatus
    End Function

    ''' <summary>
    ''' Returns True only when the "status" table exists, has a "status" column and at least one
    ''' row, and the first row's value equals 0. A DataSet returned by a successful ExecuteSqlQuery
    ''' passes, while Nothing or a DataSet without that table fails.
    ''' </summary>
    Protected Function IsDatasetValid(ByRef ds As DataSet) As Boolean
        If ds Is Nothing Then
            Return False
        Else
            If ds.Tables.Contains("status") Then
                If ds.Tables("status").Columns.Contains("status") Then
                    If ds.Tables("status").Rows.Count > 0 Then
                        Try
                            ' A value that cannot be compared with 0, such as DBNull, raises an
                            ' exception here, and that case is treated as invalid.
                            Return ds.Tables("status").Rows(0).Item("status") = 0
                        Catch exx As Exception
                            Return False
                        End Try
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        End If

    End Function

End Class
