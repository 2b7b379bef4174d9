' Queues changes of one trigger record and, for each queued change whose value equals 1, fetches
' the order running on the machine and its prepare status through objws, then posts them as XML to
' an HTTP endpoint. ProcessValueChanged is the producer and DoWork the consumer: DoWork pops until
' the queue yields Nothing, so several changes received between runs are all handled in one run.
' Results are only logged; nothing is written back to the process parameters.
Imports System.Net

Public Class SendOrderToBiztalkModule
    Inherits CommunicationModule

#Region "Route parameters"
    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private machine_id As String
    ''' <summary>
    ''' Record number of the trigger, taken from record_link.
    ''' </summary>
    Private order_trigger As Integer
    ''' <summary>
    ''' Compared as text against the changed value, so 1 matches but True does not.
    ''' </summary>
    Private order_trigger_value As Integer = 1
    ''' <summary>
    ''' Capped at 1000 entries in the constructor; filled by ProcessValueChanged and drained by
    ''' DoWork.
    ''' </summary>
    Private queueProcess_parameter_changes As New SingleQueue(Of ProcessParameter)
#End Region

#Region "Initializers"
    Public Sub New(machine_id As String, record_link As Integer, ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter))
        MyBase.New(100)
        Me.machine_id = machine_id
        Me.dictProcess_parameters = dictProcess_parameters

        moduleName = "SendOrderToBiztalkModule_" & record_link
        loggFile = moduleName & "_" & machine_id

        Me.order_trigger = record_link
        queueProcess_parameter_changes.MaxSize = 1000
    End Sub
#End Region

#Region "External subs"
    ''' <summary>
    ''' The changed value itself is queued, so DoWork acts on the value as it was at the time of the
    ''' change. Returns False on every path.
    ''' </summary>
    Public Overrides Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Try
            If processValue Is Nothing Then
                Return False
            End If

            If processValue.Record_no = order_trigger Then
                queueProcess_parameter_changes.addValue(processValue)
            Else : Return False
            End If
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - ProcessValueChanged, message: " & ex.Message)
        End Try
        Return False
    End Function
#End Region

#Region "Internal subs"
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        OnLoggValue("ReloadSettings - No settings needed for this module.")
        Dim sett = ModuleSettings
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Try
            If dictProcess_parameters Is Nothing Then
                Exit Sub
            End If
            ' Only the trigger record must exist; its current value is not read, because the
            ' values come from the queued items.
            If Not dictProcess_parameters.ContainsKey(order_trigger) Then
                Exit Sub
            End If

            Dim processParameter As ProcessParameter = queueProcess_parameter_changes.Pop
            ' The loop ends when Pop returns Nothing; an exception on any item ends the run, and
            ' items not yet popped stay queued for the next run.
            While Not processParameter Is Nothing
                OnLoggValue("DoWork - " & processParameter.Record_no & " - " & processParameter.Parameter_name & " changed to " & processParameter.vtqItem.Value)
                ' Example: a value of 1 gives "1" and proceeds; values of 0 or True give "0" or
                ' "True", and the item is skipped.
                If processParameter.vtqItem.Value.ToString = order_trigger_value.ToString Then
                    OnLoggValue("DoWork - " & processParameter.Record_no & " - " & processParameter.Parameter_name & " equals " & processParameter.Print_pallet_flag_on_change_value & ". Create a pallet flag.")
                    Dim ds_running_orders As DataSet = objws.fensavo_get_running_orders_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
                    Dim ds_fensavo_status As DataSet = objws.fensavo_get_status_view_client_on_machine_buffered(StrCompany_id, StrCompany_key, machine_id, False)
                    If ds_is_valid(ds_fensavo_status) Then
                        If ds_is_valid(ds_running_orders) Then
                            OnLoggValue("DoWork - " & ds_running_orders.Tables(0).Rows.Count & " orders running on machine " & machine_id)
                            ' Only the first row of each result is used, even when the line above
                            ' logs several running orders; DBNull becomes an empty string.
                            Dim order_nr As String = IIf(IsDBNull(ds_running_orders.Tables(0).Rows(0).Item("work_order_no")), "", ds_running_orders.Tables(0).Rows(0).Item("work_order_no"))
                            Dim prepare_status As String = IIf(IsDBNull(ds_fensavo_status.Tables(0).Rows(0).Item("prepare_status")), "", ds_fensavo_status.Tables(0).Rows(0).Item("prepare_status"))
                            ' A missing status defaults to off, and the value is lowercased, so
                            ' "ON" and "on" both count as on in GetXml.
                            If String.IsNullOrEmpty(prepare_status) Then
                                OnLoggValue("Prepare_status is NULL. Use Off")
                                prepare_status = "off"
                            End If
                            prepare_status = prepare_status.ToLower

                            If Not String.IsNullOrEmpty(order_nr) Then
                                OnLoggValue("DoWork - Send order " & order_nr & " to Biztalk")
                                Dim result As String
                                Try
                                    result = SendOrderToBiztalk(order_nr, prepare_status)
                                Catch ex As Exception
                                    result = ex.Message
                                End Try
                                OnLoggValue("DoWork - Response: " & result)
                            Else
                                OnLoggValue("DoWork - Ordernumber is null or empty.")
                            End If
                        Else
                            OnLoggValue("DoWork - No orders running on machine " & machine_id)
                        End If
                    Else
                        OnLoggValue("DoWork - Unable to get status for machine " & machine_id)
                    End If
                End If

                processParameter = queueProcess_parameter_changes.Pop
            End While
        Catch ex As Exception
            OnLoggValue("Exception in " & moduleName & " - DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stall is X only when prepare_status is "on" after DoWork lowercases it; e.g. order W1 with
    ''' status off gives
    ''' &lt;Order&gt;&lt;OrderNumber&gt;W1&lt;/OrderNumber&gt;&lt;Stall&gt;&lt;/Stall&gt;&lt;/Order&gt;.
    ''' </summary>
    Private Function GetXml(order As String, prepare_status As String) As String
        Return "<Order>" + _
            "<OrderNumber>" + order + "</OrderNumber>" + _
            "<Stall>" + IIf(prepare_status = "on", "X", "").ToString + "</Stall>" + _
            "</Order>"
    End Function

    ''' <summary>
    ''' Returns the response body on success or the exception message on failure; DoWork only logs
    ''' either one.
    ''' </summary>
    Private Function SendOrderToBiztalk(order As String, prepare_status As String) As String
        Try
            Dim encoding = New Text.UTF8Encoding()

            Dim url As String = "http://integration-server.example/PlantAPI/api/fensavo"
            Dim webRequest As HttpWebRequest = webRequest.Create(url)
            OnLoggValue("SendOrderToBiztalk - Url: " & url)

            Dim postContent = GetXml(order, prepare_status)
            OnLoggValue("SendOrderToBiztalk - Post content: " & postContent)
            Dim content As Byte() = encoding.GetBytes(postContent)

            webRequest.Method = "POST"
            webRequest.ContentType = "text/xml"
            webRequest.Accept = "text/xml"
            webRequest.ContentLength = content.Length

            Dim contentStream As IO.Stream = webRequest.GetRequestStream()
            contentStream.Write(content, 0, content.Length)
            contentStream.Close()

            ' The Using blocks dispose the response and the reader even though the body is
            ' returned from inside them.
            Using response As HttpWebResponse = CType(webRequest.GetResponse(), HttpWebResponse)
                Dim responseStream As IO.Stream = response.GetResponseStream()
                Using responseReader As IO.StreamReader = New IO.StreamReader(responseStream)
                    Return responseReader.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

#End Region

End Class
