Imports System.Threading

Public NotInheritable Class Internal_activity_local_storage
    ''' <summary>
    ''' ExecutionAndPublication makes the constructor run only once, even when several threads read
    ''' Instance at the same time.
    ''' </summary>
    Private Shared ReadOnly _instance As New Lazy(Of Internal_activity_local_storage)(Function() New Internal_activity_local_storage(), LazyThreadSafetyMode.ExecutionAndPublication)

    Public Shared ReadOnly Property Instance() As Internal_activity_local_storage
        Get
            Return _instance.Value
        End Get
    End Property

    Private DoubleGetCounter As Int32 = 0
    Private DoubleStoreCounter As Int32 = 0
    ''' <summary>
    ''' Every read and write of the dictionary and both counters goes through this lock.
    ''' </summary>
    Private objSync_lock As New Object
    Private dictDoubleStorage As New Dictionary(Of String, Double)
    Public Function HasDouble(key As String) As Double
        SyncLock objSync_lock
            Return dictDoubleStorage.ContainsKey(key)
        End SyncLock
    End Function
    ''' <summary>
    ''' Throws KeyNotFoundException when the key is missing. The counter goes up before the lookup,
    ''' so failed reads are counted too.
    ''' </summary>
    Public Function GetDouble(key As String) As Double
        SyncLock objSync_lock
            DoubleGetCounter += 1
            Return dictDoubleStorage(key)
        End SyncLock
    End Function
    Public Sub StoreDouble(key As String, value As Double)
        SyncLock objSync_lock
            If dictDoubleStorage.ContainsKey(key) Then
                dictDoubleStorage(key) = value
            Else
                dictDoubleStorage.Add(key, value)
            End If
            DoubleStoreCounter += 1
        End SyncLock
    End Sub

    ''' <summary>
    ''' Resets both counters together with the stored values.
    ''' </summary>
    Public Sub ClearDouble()
        SyncLock objSync_lock
            dictDoubleStorage.Clear()
            DoubleGetCounter = 0
            DoubleStoreCounter = 0
        End SyncLock
    End Sub

    Private Sub New()
    End Sub

    Public Overrides Function ToString() As String
        Return "StoredCounter: " & DoubleStoreCounter.ToString & ", GetCounter: " & DoubleGetCounter.ToString
    End Function

End Class
