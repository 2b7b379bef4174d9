''' <summary>
''' Polls the data manager for server events every ten seconds and turns each event row into a
''' reload of the matching data. StartListening arms the timer, and each tick asks the manager to
''' load EventData. The manager's dataLoaded event brings results back into DataDownloaded, which
''' reads each event row and requests the matching reload. When a reload returns an index other than
''' -1, that index is passed on through evtDataLoaded.
''' </summary>
Public Class clsEventListener
    WithEvents tmrListener As New Timer
    WithEvents bgwEventLoader As New System.ComponentModel.BackgroundWorker
    WithEvents dmDataManager As clsDataManager
    Public Event evtDataLoaded(dataManagerId As Integer)

    Public Sub New(dmDataManager As clsDataManager)
        Me.dmDataManager = dmDataManager

    End Sub

    Public Sub StartListening()
        If Not tmrListener.Enabled Then
            ' The poll is started only once: a second call while the timer runs leaves the
            ' interval and state unchanged.
            tmrListener.Interval = 10 * 1000
            tmrListener.Enabled = True
        End If
    End Sub

    Private Sub TimerTick(sender As Object, e As EventArgs) Handles tmrListener.Tick
        ' The returned index is ignored here; event rows are handled in DataDownloaded when the
        ' manager raises dataLoaded.
        dmDataManager.loadData(clsData.enmDataType.EventData, True)
    End Sub

    ''' <summary>
    ''' Runs for every dataLoaded the manager raises but acts only on EventData, so other data types
    ''' pass through untouched.
    ''' </summary>
    Private Sub DataDownloaded(data As clsData) Handles dmDataManager.dataLoaded
        If data.getDataType = clsData.enmDataType.EventData Then
            Dim ds = data.getData
            ' Rows are read only when ds_is_valid accepts the set, and only the first table is
            ' walked, one event per row.
            If ds_is_valid(ds) Then
                For Each r As DataRow In ds.Tables(0).Rows
                    Dim record_no As Integer = r("record_no")
                    Dim company_id As String = IIf(IsDBNull(r.Item("company_id")), "", r.Item("company_id"))
                    ' A null trans_time leaves the Date as Nothing, which is Date.MinValue. Text
                    ' columns fall back to empty strings and record_link to -1.
                    Dim trans_time As Date = IIf(IsDBNull(r.Item("trans_time")), Nothing, r.Item("trans_time"))
                    Dim event_type As String = IIf(IsDBNull(r.Item("event_type")), "", r.Item("event_type"))
                    Dim event_status As String = IIf(IsDBNull(r.Item("event_status")), "", r.Item("event_status"))
                    Dim event_result_message As String = IIf(IsDBNull(r.Item("event_result_message")), "", r.Item("event_result_message"))
                    Dim event_message As String = IIf(IsDBNull(r.Item("event_message")), "", r.Item("event_message"))
                    Dim record_link As Integer = IIf(IsDBNull(r.Item("record_link")), -1, r.Item("record_link"))
                    Dim machine_id As String = IIf(IsDBNull(r.Item("machine_id")), "", r.Item("machine_id"))
                    ' Stays -1 unless a case below stores the manager's index, so only those cases
                    ' raise evtDataLoaded.
                    Dim resultIndex As Integer = -1
                    If Not String.IsNullOrEmpty(event_type) Then
                        ' An event_type that is not listed here triggers no reload and no event.
                        Select Case event_type
                            Case "UpdateMachine"
                                resultIndex = dmDataManager.loadData(clsData.enmDataType.Machine, True)
                            Case "UpdateStopReasons"
                                resultIndex = dmDataManager.loadData(clsData.enmDataType.StopReason, True)
                            Case "UpdateMachineStopReasons"
                                ' Machine-specific reloads pass the row's machine_id through a
                                ' descriptor. A row with a null machine_id sends an empty string.
                                Dim params As New Dictionary(Of String, String)
                                params.Add("machine_id", machine_id)

                                Dim descriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificStopReason, True, params)
                                resultIndex = dmDataManager.loadData(descriptor)
                            Case "UpdateEtouchParameters"
                                Dim params As New Dictionary(Of String, String)
                                params.Add("machine_id", machine_id)

                                Dim descriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificTouchParameters, True, params)
                                resultIndex = dmDataManager.loadData(descriptor)
                            Case "UpdateSF"
                                'UpdateSF
                                Dim params As New Dictionary(Of String, String)
                                params.Add("machine_id", machine_id)

                                Dim descriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificSpecialFunctions, True, params)
                                resultIndex = dmDataManager.loadData(descriptor)
                            Case "UpdateParts"
                                ' Parts, department, category, zone and scrap reasons are reloaded
                                ' without setting resultIndex, so evtDataLoaded is not raised for
                                ' them.
                                dmDataManager.loadData(clsData.enmDataType.Part, True)
                            Case "UpdateDepartment"
                                dmDataManager.loadData(clsData.enmDataType.Department, True)
                            Case "UpdateCategory"
                                dmDataManager.loadData(clsData.enmDataType.Category, True)
                            Case "UpdateZone"
                                dmDataManager.loadData(clsData.enmDataType.Zone, True)
                            Case "UpdateMachineScrapReasons"
                                ' The machine's own scrap reasons, as the terminal keeps them.
                                Dim params As New Dictionary(Of String, String)
                                params.Add("machine_id", machine_id)
                                ' The Boolean is stored in the String dictionary as the text
                                ' "False".
                                params.Add("bolAll", False)

                                Dim descriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificScrapReason, True, params)
                                resultIndex = dmDataManager.loadData(descriptor)
                            Case "UpdateScrapReasons"
                                dmDataManager.loadData(clsData.enmDataType.ScrapReason, True)
                        End Select
                        ' One evtDataLoaded is raised per event row, so two rows for the same
                        ' machine raise it twice.
                        If resultIndex <> -1 Then
                            RaiseEvent evtDataLoaded(resultIndex)
                        End If
                    End If
                Next
            End If
        End If
    End Sub
End Class
