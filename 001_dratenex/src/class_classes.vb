' Creates and configures clsData objects, each of which loads one kind of lookup data and names
' the table, code column and description column used to fill a combo box. clsDataFactory holds a
' company id and key. It passes them, with the caller's data type, timestamp duration, ID and
' input parameters, to the subclass chosen by data type. Each subclass overrides loadDataset to
' fetch its rows and setComboBoxTableProperties to name the columns. clsStaticData instead
' receives its rows directly from the caller.
Imports System.Collections.Generic

''' <summary>
''' Company id and key are fixed at construction, so one factory serves one company and every object
''' it creates receives the same pair.
''' </summary>
Public Class clsDataFactory
    Private company_id As String
    Private company_key As String
    Public Sub New(company_id As String, company_key As String)
        Me.company_id = company_id
        Me.company_key = company_key
    End Sub

    ''' <summary>
    ''' Picks the subclass by enmDataType, and any type without its own case falls through to the
    ''' base clsData. If a constructor throws, the message is logged and the function returns
    ''' Nothing, so callers must check the result for Nothing.
    ''' </summary>
    Public Function getDataClass(enmDataType As clsData.enmDataType, intTimeStampDurationMinutes As Integer, ID As Integer, dictInputParameters As Dictionary(Of String, String)) As clsData
        Dim data As clsData
        Try
            Select Case enmDataType
                Case clsData.enmDataType.ChecklistNumericalValueDrawings
                    data = New clsDataChecklistNumericalValuesDrawing(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.Employee
                    data = New clsDataEmployee(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.EventData
                    data = New clsDataEvent(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.InternalActivityStatus
                    data = New clsDataInternalActivityStatus(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.InternalActivityType
                    data = New clsDataInternalActivityType(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.InternalActivityWithChecklist
                    data = New clsDataInternalActivityWithChecklist(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.MachineSpecificScrapReason
                    data = New clsMachineSpecificScrapReasonData(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.MachineSpecificSpecialFunctions
                    data = New clsDataMachineSpecificSpecialFunctions(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.MachineSpecificStopReason
                    data = New clsMachineSpecificStopReasonData(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.MachineSpecificTouchParameters
                    data = New clsDataMachineSpecificETouchParameters(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.TargetSchedule
                    data = New clsDataTargetType(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.Units
                    data = New clsDataUnits(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case clsData.enmDataType.WorkOrdersSimple
                    data = New clsDataWorkOrders(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
                Case Else
                    data = New clsData(company_id, company_key, enmDataType, intTimeStampDurationMinutes, ID, dictInputParameters)
            End Select
        Catch ex As Exception
            logg("EXception occured in clsDataFactory - getDataClass, Message: " & ex.Message)
        End Try
        Return data
    End Function

End Class
Public Class clsMachineSpecificStopReasonData
    Inherits clsData
    ''' <summary>
    ''' Stays empty when the input dictionary is Nothing or has no machine_id key.
    ''' </summary>
    Private MachineID As String = ""
    Public Sub New(company_id As String, company_key As String, dataType As enmDataType, intTimeStampDurationMinutes As Integer, dataID As Integer, dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
        If Not IsNothing(dictInpurParameters) AndAlso dictInpurParameters.ContainsKey("machine_id") Then
            MachineID = dictInpurParameters.Item("machine_id")
        End If
    End Sub
    ''' <summary>
    ''' Without a machine ID no request is sent and Nothing is returned. Otherwise the stop reason
    ''' list for that machine is requested. A call_code of 0 passes the returned DataSet on, and any
    ''' other code is logged with its message and yields Nothing.
    ''' </summary>
    Protected Overrides Function loadDataset() As DataSet
        If String.IsNullOrEmpty(MachineID) Then
            Return Nothing
        End If

        Dim send_data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_stop_reason_list_for_machine)
        send_data.AddValue("machine_id", MachineID)
        Dim ret = send_data.Execute
        If ret.call_code = 0 Then
            Return ret.GetReturnValue
        Else
            logg("clsMachineSpecificStopReasonData - loadDataSet, call_code: " & ret.call_code & ", call_message: " & ret.call_message)
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' Sets the base class fields naming the table, code column and description column to read from
    ''' the returned DataSet.
    ''' </summary>
    Protected Overrides Sub setComboBoxTableProperties()
        Me.strDataTableName = "object_availability_level_description"
        Me.strCodeName = "code"
        Me.strDescriptionName = "description"
    End Sub
End Class
''' <summary>
''' Holds data handed in by the caller rather than fetched; the base is always given -1 as timestamp
''' duration and Nothing as input parameters.
''' </summary>
Public Class clsStaticData
    Inherits clsData
    Private lstData As List(Of TextToValue)
    ''' <summary>
    ''' These defaults match the names the list path builds, so setComboBoxTableProperties gives
    ''' correct names after updateData(List) as well as after updateData(DataSet).
    ''' </summary>
    Private localTableName As String = "dataTable"
    Private localCodeName As String = "value"
    Private localDescriptionName As String = "text"
    Public Sub New(company_id As String, company_key As String, dataType As enmDataType, intTimeStampDurationMinutes As Integer, ID As Integer)
        MyBase.New(company_id, company_key, dataType, -1, ID, Nothing)
    End Sub
    ''' <summary>
    ''' Takes a ready DataSet and remembers its table and column names, which reach the
    ''' strDataTableName fields only when setComboBoxTableProperties runs; unlike the list path, no
    ''' loaded event is raised here.
    ''' </summary>
    Public Sub updateData(data As DataSet, tableName As String, codeName As String, descriptionName As String)
        Me.dsDataset = data
        localTableName = tableName
        localCodeName = codeName
        localDescriptionName = descriptionName
    End Sub
    Public Sub updateData(data As List(Of TextToValue))
        lstData = data
        createDataTableFromListOfTextToValue()
    End Sub
    ''' <summary>
    ''' Builds a one-table DataSet with value and text columns and one row per item, so a list of
    ''' two items gives two rows. A Nothing list still yields the empty table. The loaded event is
    ''' raised only after dsDataset is replaced, so handlers see the new rows.
    ''' </summary>
    Public Sub createDataTableFromListOfTextToValue()
        Try
            Dim ds As New DataSet
            ds.Tables.Add("dataTable")
            ds.Tables("dataTable").Columns.Add("value")
            ds.Tables("dataTable").Columns.Add("text")
            If Not IsNothing(lstData) Then
                For Each data As TextToValue In lstData
                    Dim dr As DataRow = ds.Tables("dataTable").NewRow
                    dr.Item("value") = data.value
                    dr.Item("text") = data.text
                    ds.Tables("dataTable").Rows.Add(dr)
                Next
            End If
            Me.strDataTableName = "dataTable"
            Me.strCodeName = "value"
            Me.strDescriptionName = "text"
            dsDataset = ds
            raiseLoadedEvent(Me)
        Catch ex As Exception
            ' If anything throws before dsDataset is assigned, the previous DataSet stays in place
            ' and no loaded event is raised.
            logg("exception occured in clsStaticData - createDataTableFromListOfTextToValue, message: " & ex.Message)
        End Try

    End Sub
    Protected Overrides Sub setComboBoxTableProperties()
        Me.strDataTableName = localTableName
        Me.strCodeName = localCodeName
        Me.strDescriptionName = localDescriptionName
    End Sub
End Class
Public Class clsDataEmployee
    Inherits clsData
    Public Sub New(company_id As String, company_key As String, dataType As enmDataType, intTimeStampDurationMinutes As Integer, dataID As Integer, dictInpurParameters As Dictionary(Of String, String))
        MyBase.New(company_id, company_key, dataType, intTimeStampDurationMinutes, dataID, dictInpurParameters)
    End Sub

    ''' <summary>
    ''' Loads the active employees for the stored company through objws; setComboBoxTableProperties
    ''' then uses employee as code and first_name as description.
    ''' </summary>
    Protected Overrides Function loadDataset() As DataSet
        Return objws.fensavo_get_active_employees(strCompany_id, strCompany_key)
    End Function

    Protected Overrides Sub setComboBoxTableProperties()
        Me.strDataTableName = "object_user"
        Me.strCodeName = "employee"
        Me.strDescriptionName = "first_name"
    End Sub
End Class
