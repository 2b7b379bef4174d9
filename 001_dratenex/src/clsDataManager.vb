''' <summary>
''' Keeps one cached data object per request that its Equals matches, and forwards each object's
''' Loaded notification to callers through the dataLoaded event. All loadData overloads build a
''' clsDataDescriptor and end in the descriptor overload; the two synchronous variants use the same
''' lookup. GetDataClass is the shared path: it searches lstData, creates and registers a new object
''' through clsDataFactory when none matches, and may turn on forceUpdate in the descriptor when the
''' cached data is too old. Static data lives separately in dictStaticData, keyed by name. Both
''' kinds of object draw sequential numbers from dataManagerCounter.
''' </summary>
Public Class clsDataManager
    ''' <summary>
    ''' Passed to the factory for every newly created data object.
    ''' </summary>
    Private Const intTimeStampDurationMinutes As Integer = 60
    Public Event dataLoaded(data As clsData)
    Private dictStaticData As New Dictionary(Of String, clsStaticData)
    Private lstData As New List(Of clsData)
    ''' <summary>
    ''' Shared by GetDataClass and loadStaticData and read before it is incremented, so the first
    ''' object created by either path gets 0, the next 1, and so on.
    ''' </summary>
    Private dataManagerCounter As Integer
    Public Sub New(company_id As String, company_key As String)
    End Sub
    Public Function loadData(dataType As clsData.enmDataType) As Integer
        Return loadData(dataType, False)
    End Function
    Public Function loadData(dataType As clsData.enmDataType, forceUpdate As Boolean) As Integer
        ' -1 is the value GetDataClass treats as "no age limit".
        Return loadData(dataType, forceUpdate, -1)
    End Function
    Public Function loadData(dataType As clsData.enmDataType, forceUpdate As Boolean, oldestAllowedDataInSeconds As Integer) As Integer
        Return loadData(dataType, forceUpdate, oldestAllowedDataInSeconds, Nothing)
    End Function
    Public Function loadData(dataType As clsData.enmDataType, forceUpdate As Boolean, oldestAllowedDataInSeconds As Integer, dictInputParameters As Dictionary(Of String, String)) As Integer
        Dim descriptor As New clsDataDescriptor(dataType)
        descriptor.forceUpdate = forceUpdate
        descriptor.oldestAllowedDataInSeconds = oldestAllowedDataInSeconds
        descriptor.dictInputParameters = dictInputParameters
        Return loadData(descriptor)
    End Function
    ''' <summary>
    ''' Returns the data object's ID, or -1 if anything throws.
    ''' </summary>
    Public Function loadData(dataDescriptor As clsDataDescriptor) As Integer
        Try
            ' GetDataClass can set dataDescriptor.forceUpdate to True, so it must run before
            ' forceUpdate is read on the next line.
            Dim ddoID As clsData = GetDataClass(dataDescriptor)
            ddoID.loadData(dataDescriptor.forceUpdate)
            Return ddoID.ID
        Catch ex As Exception
            logg("Exception in clsDataManager - loadData, message: " & ex.Message)
        End Try
        Return -1
    End Function
    Public Function loadSynchronusData(dataDescriptor As clsDataDescriptor) As DataSet
        Try
            Dim ddoID As clsData = GetDataClass(dataDescriptor)
            If Not ddoID Is Nothing Then
                Dim ds = ddoID.loadSynchronusData(dataDescriptor.forceUpdate)
                Return ds
            End If
        Catch ex As Exception
            logg("Exception in clsDataManager - loadData, message: " & ex.Message)
            Return Nothing
        End Try
        Return Nothing
    End Function
    Public Function loadSynchronusDataClass(dataDescriptor As clsDataDescriptor) As clsData
        Try
            Dim ddoID As clsData = GetDataClass(dataDescriptor)
            If Not ddoID Is Nothing Then
                Dim ds = ddoID.loadSynchronusData(dataDescriptor.forceUpdate)
            End If
            ' The data object is returned after the synchronous load so the caller reads the
            ' results from it; this is Nothing only when an exception was caught.
            Return ddoID
        Catch ex As Exception
            logg("Exception in clsDataManager - loadData, message: " & ex.Message)
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Which cached object counts as a match is decided entirely by clsData.Equals against the
    ''' descriptor.
    ''' </summary>
    Private Function GetDataClass(ByRef dataDescriptor As clsDataDescriptor) As clsData
        Dim ddo As clsData = Nothing
        For Each data As clsData In lstData
            If data.Equals(dataDescriptor) Then
                ddo = data
                Exit For
            End If
        Next
        If ddo Is Nothing Then
            Dim ddf As New clsDataFactory(StrCompany_id, StrCompany_key)
            Dim newDDO As clsData = ddf.getDataClass(dataDescriptor.dataType, intTimeStampDurationMinutes, dataManagerCounter, dataDescriptor.dictInputParameters)
            dataManagerCounter += 1
            ' The handler is attached only when the object is created, so each cached object
            ' raises dataLoaded through this manager once per Loaded event.
            AddHandler newDDO.Loaded, AddressOf dataIsLoaded
            lstData.Add(newDDO)
            ddo = newDDO
        End If
        ' Example: with oldestAllowedDataInSeconds = 300 and tmsLastUpdate 10 minutes ago, the
        ' timestamp is earlier than Now minus 300 s, so forceUpdate becomes True in the caller's
        ' descriptor.
        If dataDescriptor.oldestAllowedDataInSeconds <> -1 Then
            If ddo.tmsLastUpdate < Now.AddSeconds(-dataDescriptor.oldestAllowedDataInSeconds) Then
                dataDescriptor.forceUpdate = True
            End If
        End If
        Return ddo
    End Function
    Public Sub loadStaticData(name As String, lstData As List(Of TextToValue))
        Try
            If Not dictStaticData.ContainsKey(name) Then
                Dim tmpData As New clsStaticData(StrCompany_id, StrCompany_key, clsData.enmDataType.StaticData, -1, dataManagerCounter)
                dataManagerCounter += 1
                AddHandler tmpData.Loaded, AddressOf dataIsLoaded
                dictStaticData.Add(name, tmpData)
            End If
            ' Runs on every call, so an existing name gets its values replaced rather than getting
            ' a second object.
            dictStaticData(name).updateData(lstData)
        Catch ex As Exception
            logg("Exception in clsDataManager - loadStaticData, message: " & ex.Message)
        End Try
    End Sub
    Public Sub dataIsLoaded(ByRef data As clsData)
        Try
            RaiseEvent dataLoaded(data)
        Catch ex As Exception
            logg("Exception in clsDataManager - dataIsLoaded, message: " & ex.Message)
        End Try
    End Sub
    Public Function getLastUpdate(dataType As clsData.enmDataType) As Date
        ' This default is returned when no cached object matches or an exception occurs.
        Dim tmsLastUpdate As New Date(1, 1, 1)
        Try
            Dim tmpClass As clsData = Nothing
            For Each data As clsData In lstData
                If data.Equals(dataType) Then
                    tmpClass = data
                    Exit For
                End If
            Next
            If Not tmpClass Is Nothing Then
                tmsLastUpdate = tmpClass.tmsLastUpdate
            End If
        Catch ex As Exception
            logg("Exception in clsDataManager - getLastUpdate, message: " & ex.Message)
        End Try
        Return tmsLastUpdate
    End Function
    Public Sub InvalidateAllBuffers()
        Try
            ' An exception from one object stops the loop, so later objects keep their data.
            For Each ddo In lstData
                ddo.InvalidateData()
            Next
        Catch ex As Exception
            logg("Exception in clsDataManager - InvalidateAllBuffers, message: " & ex.Message)
        End Try
    End Sub
End Class
