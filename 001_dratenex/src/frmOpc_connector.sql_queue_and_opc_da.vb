Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc.DataAccess.OperationModel

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The subscription_type of a process value, as frmAdmin offers it: 1 Bool_to_Bool, 2
    ''' Bool_to_Value, 3 ASCII-Value, 4 HEX-String, 5 Value_Bool_to_Bool, 6 Bool_to_Decimal, 7
    ''' HEX-Dec, 8 time between changes. 0 (None) has no handling of its own.
    ''' </summary>
    Private Enum opc_subscription_type
        COUNTER = 1
        SUC_SUBSCRIPTION = 2
        ONCHANGE = 3
        HEX_TEXT = 4
        CREEP_SUBSCRIPTION = 5
        UPDATE_TRIGGER = 6
        HEX_TO_INT = 7
        TIME_BETWEEN_CHANGES = 8
    End Enum

#Region "SQL queue"
    ''' <summary>
    ''' Queues a database write for bgwWrite_from_sql_queue: High priority writes go to the high
    ''' priority queue, all others to the low one. A full queue drops its oldest write first.
    ''' </summary>
    Private Sub add_to_sql_write_queue(sqlWrite As SQL_Write)
        Try
            Dim queue As SingleQueue(Of SQL_Write) = sqlLow_priority_write_queue
            If sqlWrite.Prio = SQL_Write.Priority.High Then queue = sqlHigh_priority_write_queue
            If queue.Count = queue.MaxSize Then
                queue.Pop()
            End If
            queue.addValue(sqlWrite)
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - add_to_sql_write_queue, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs a statement that returns no rows. True when it ran, False when connecting or running
    ''' it failed (the failure is logged).
    ''' </summary>
    Private Function fensavo_execsql_no_return(sql_text As String, connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As Boolean
        Try
            Using oSqlconn As New SqlConnection(connection_string)
                Using oSQLcomm As New SqlCommand(sql_text, oSqlconn)
                    oSQLcomm.CommandTimeout = Math.Max(intTimeout, 15)
                    oSqlconn.Open()
                    oSQLcomm.ExecuteNonQuery()
                End Using
            End Using
            Return True
        Catch ex As Exception
            add_to_logg_queue("frmOpc_connector, Calling routine : [" & caller_name & "] *** error executing query in fensavo_execsql_no_return, SQL : " & sql_text & " error : " & ex.Message, LOGG_EXCEPTION, Nothing, "")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Runs a statement and returns its result set, Nothing when connecting or running it failed
    ''' (the failure is logged).
    ''' </summary>
    Private Function fensavo_execsql_ds(sql_text As String, connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As DataSet
        Dim ds As New DataSet
        Try
            Using oSqlconn As New SqlConnection(connection_string)
                Using oSQLcomm As New SqlCommand(sql_text, oSqlconn)
                    oSQLcomm.CommandTimeout = Math.Max(intTimeout, 15)
                    oSqlconn.Open()
                    Using adapter As New SqlDataAdapter(oSQLcomm)
                        adapter.Fill(ds, strTableName)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            add_to_logg_queue("frmOpc_connector, Calling routine : [" & caller_name & "] *** error executing query in fensavo_execsql_ds, SQL : " & sql_text & " error : " & ex.Message, LOGG_EXCEPTION, Nothing, "")
            Return Nothing
        End Try
        Return ds
    End Function
#End Region

#Region "OPC DA"
    ''' <summary>
    ''' The descriptor of an OPC server, one per machine name and server class. The first request
    ''' also opens the server's list in dictItem_map, which the batch subscription goes through.
    ''' </summary>
    Private Function get_server_descriptor(strMachine_name As String, strServer_class As String) As ServerDescriptor
        Try
            Dim key As String = strMachine_name & strSplit_constant & strServer_class
            If Not dictServer_map.ContainsKey(key) Then
                dictServer_map.Add(key, New ServerDescriptor(strMachine_name, strServer_class))
                dictItem_map.Add(key, New List(Of DAItemGroupArguments))
            End If
            Return dictServer_map(key)
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - get_server_descriptor, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Adds an item to its server's list in dictItem_map, for the batch subscription.
    ''' </summary>
    Private Sub add_item_to_group_argument(server_descriptor As ServerDescriptor, item_descriptor As DAItemDescriptor, group_parameters As DAGroupParameters)
        Try
            dictItem_map(server_descriptor.MachineName & strSplit_constant & server_descriptor.ServerClass).Add(New DAItemGroupArguments(server_descriptor, item_descriptor, group_parameters, Nothing))
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - add_item_to_group_argument, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Asks the OPC server for the item in the data type chosen in frmAdmin (Blob, Bool, BStr,
    ''' Date, Decimal, Default, I1, I2, I4, Int, UI1, UI2, UI4, UInt). Default, an empty or an
    ''' unknown name leaves the server's own type.
    ''' </summary>
    Private Sub set_requested_data_type(item_descriptor As DAItemDescriptor, strRequested_data_type As String)
        Try
            Select Case If(strRequested_data_type, "").Trim.ToLower
                Case "blob" : item_descriptor.RequestedDataType = VarEnum.VT_BLOB
                Case "bool" : item_descriptor.RequestedDataType = VarEnum.VT_BOOL
                Case "bstr" : item_descriptor.RequestedDataType = VarEnum.VT_BSTR
                Case "date" : item_descriptor.RequestedDataType = VarEnum.VT_DATE
                Case "decimal" : item_descriptor.RequestedDataType = VarEnum.VT_DECIMAL
                Case "i1" : item_descriptor.RequestedDataType = VarEnum.VT_I1
                Case "i2" : item_descriptor.RequestedDataType = VarEnum.VT_I2
                Case "i4" : item_descriptor.RequestedDataType = VarEnum.VT_I4
                Case "int" : item_descriptor.RequestedDataType = VarEnum.VT_INT
                Case "ui1" : item_descriptor.RequestedDataType = VarEnum.VT_UI1
                Case "ui2" : item_descriptor.RequestedDataType = VarEnum.VT_UI2
                Case "ui4" : item_descriptor.RequestedDataType = VarEnum.VT_UI4
                Case "uint" : item_descriptor.RequestedDataType = VarEnum.VT_UINT
            End Select
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - set_requested_data_type, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' An OPC item change: the value goes on as the change of the process value whose item it is.
    ''' </summary>
    Private Sub subscription_handler(ByVal sender As Object, ByVal e As OpcLabs.EasyOpc.DataAccess.OperationModel.EasyDAItemChangedEventArgs)
        Try
            If e.Exception IsNot Nothing Then
                add_to_logg_queue("frmOpc_connector - subscription_handler, item " & e.Arguments.ItemDescriptor.ToString & ": " & e.Exception.Message, LOGG_SUBSCRIPTION, Nothing, "")
                Exit Sub
            End If
            Dim record_no As Integer
            If dictRecord_no_Item_descriptor_map.TryGetValue(e.Arguments.ItemDescriptor, record_no) Then
                ProcessValueChangeHandler(New ProcessValueChangeEventArgs(record_no, e.Vtq.Value, e.Vtq.Timestamp, CShort(e.Vtq.Quality.InternalValue)))
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - subscription_handler, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets a stop reason on a machine the way StopReasonModule does: an RSR message
    ''' (RSR;company;#OPC;machine;timestamp;code;note;) to the service, with an empty note.
    ''' </summary>
    Private Sub put_stop_message_to_machine_data(strStop_reason As String, strMachine_id As String, strCompany_id As String)
        Try
            Dim message As String = "RSR;" & strCompany_id & ";#OPC;" & strMachine_id & ";" & Now.ToString("yyyy-MM-dd HH:mm:ss") & ";" & strStop_reason & ";;"
            add_to_logg_queue("frmOpc_connector - put_stop_message_to_machine_data, message: " & message, LOGG_READ_OPC, strMachine_id, "")
            objws.fensavo_receive_data_3_0(company_id, company_key, message)
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - put_stop_message_to_machine_data, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Writes a breached limit's set values to the OPC items of the process values it links to
    ''' (a link of 0 or below, or an empty set value, writes nothing).
    ''' </summary>
    Private Sub write_opc_limit(opcLimit As OPC_Limit)
        Try
            Dim links() As Integer = {opcLimit.intLimit_opc_record_link, opcLimit.intLimit_opc_record_link1}
            Dim values() As String = {opcLimit.strLimit_opc_set_value, opcLimit.strLimit_opc_set_value1}
            For i As Integer = 0 To links.Length - 1
                If links(i) > 0 AndAlso Not String.IsNullOrEmpty(values(i)) AndAlso dictProcess_parameters.ContainsKey(links(i)) Then
                    Dim target As ProcessParameter = dictProcess_parameters(links(i))
                    If opcWrite_queue.Count = opcWrite_queue.MaxSize Then
                        opcWrite_queue.Pop()
                    End If
                    opcWrite_queue.addValue(New OPC_Write_Value(New OPC_Address(target.Opc_machine_name, target.Opc_item, target.Opc_server_class), values(i), 0, target.Process_parameter_type))
                    add_to_logg_queue("frmOpc_connector - write_opc_limit, writing " & values(i) & " to " & target.Opc_item & " on machine " & target.Machine_id, LOGG_WRITE_OPC, Nothing, "")
                End If
            Next
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - write_opc_limit, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Reads a number written with either a comma or a dot as the decimal sign. False for Nothing,
    ''' empty or non-numeric text.
    ''' </summary>
    Private Function Parse_Double(value As Object, ByRef result As Double) As Boolean
        If value Is Nothing Then Return False
        Return Double.TryParse(CStr(value).Replace(",", "."), Globalization.NumberStyles.Any, Globalization.CultureInfo.InvariantCulture, result)
    End Function
#End Region

#Region "Settings files"
    ''' <summary>
    ''' Asks for the subscription rate (milliseconds) and keeps it in the subscription time file,
    ''' which load_subscription_rate_settings reads. A cancelled or non-numeric answer changes
    ''' nothing.
    ''' </summary>
    Private Sub create_subscription_rate_settings()
        Try
            Dim intRate As Integer
            If Integer.TryParse(InputBox("Subscription rate (ms)", "Subscription rate", intSubscription_rate.ToString), intRate) AndAlso intRate > 0 Then
                If Not Directory.Exists(strOpc_connector_dir) Then
                    Directory.CreateDirectory(strOpc_connector_dir)
                End If
                File.WriteAllText(strSubscription_time_file, intRate.ToString & Environment.NewLine)
                intSubscription_rate = intRate
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - create_subscription_rate_settings, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the state of cbxCheck_signal_quality in its settings file.
    ''' </summary>
    Private Sub store_check_signal_quality_settings()
        Try
            File.WriteAllText(strCheck_signal_quality_file, cbxCheck_signal_quality.Checked.ToString & Environment.NewLine)
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - store_check_signal_quality_settings, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the state of cbxCopy_data in its settings file.
    ''' </summary>
    Private Sub store_copy_to_fensavo_settings()
        Try
            File.WriteAllText(strCopy_to_fensavo_file, cbxCopy_data.Checked.ToString & Environment.NewLine)
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - store_copy_to_fensavo_settings, message: " & ex.Message, LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
#End Region

End Class
