' Runs subclass work on a BackgroundWorker, started by each timer tick or by StartWorker.
' Subclasses fill in DoWork, RunWorkerCompleted, Tick, ReloadSettings and ProcessValueChanged by
' overriding. Assigning Settings stores the dictionary and then calls ReloadSettings right away.
' Log text and SQL writes leave the module only as the LoggValue and ExecuteSQL events, so their
' handlers decide where they go.
Imports System.ComponentModel
Public MustInherit Class ProcessValueModule
    Public Event LoggValue(ByVal loggText As String, moduleName As String)
    Public Event ExecuteSQL(sqlWrite As SQL_Write)

    Protected moduleName As String = "ProcessValueModule"
    Protected loggFile As String = "ProcessValueModule"
    Protected bgwWorker As New BackgroundWorker
    Protected tmrTimer As New Timer
    Protected ReadOnly Property StorageFolder As String
        Get
            ' For moduleName "ActionListModule" this yields <current
            ' directory>/opc_connector/storage/ActionListModule, giving each module name its own
            ' folder. The path depends on the working directory at the time of the call.
            Return IO.Directory.GetCurrentDirectory & IO.Path.DirectorySeparatorChar & "opc_connector" & IO.Path.DirectorySeparatorChar & "storage" & IO.Path.DirectorySeparatorChar & moduleName
        End Get
    End Property
    Protected ModuleSettings As Dictionary(Of String, String)
    ''' <summary>
    ''' Stays MinValue until the first run; after that it holds the start time of the latest run,
    ''' not its end.
    ''' </summary>
    Protected _latestTick As DateTime = DateTime.MinValue
    Public ReadOnly Property LatestTick() As DateTime
        Get
            Return _latestTick
        End Get
    End Property
    Public ReadOnly Property Busy() As Boolean
        Get
            Return If(bgwWorker Is Nothing, False, bgwWorker.IsBusy)
        End Get
    End Property
    Private classStorage As IClassStorage = New ClassToFileManager

    Protected Sub SaveToDisk(obj As Object)
        classStorage.Save(StorageFolder, obj)
    End Sub

    Protected Function LoadFromDisk(Of t As New)() As t
        Return classStorage.Load(Of t)(StorageFolder)
    End Function

    Protected Sub New(ByVal timerInterval As Integer)
        bgwWorker.WorkerSupportsCancellation = True
        tmrTimer.Interval = timerInterval
        AddHandler bgwWorker.DoWork, AddressOf bgwWorker_DoWork
        AddHandler bgwWorker.RunWorkerCompleted, AddressOf bgwWorker_RunWorkerCompleted
        AddHandler tmrTimer.Tick, AddressOf tmrTimer_Tick
        ' Ticking is enabled in the constructor, so runs can begin before Settings has been
        ' assigned.
        tmrTimer.Enabled = True
    End Sub

    Protected Overridable Sub DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
    End Sub

    Protected Overridable Sub RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
    End Sub

    Private Sub bgwWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' Stamped on the worker thread just before the subclass work.
        _latestTick = Now
        DoWork(sender, e)
    End Sub

    Private Sub bgwWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        RunWorkerCompleted(sender, e)
    End Sub

    Protected Overridable Sub Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        StartWorker()
    End Sub

    Private Sub tmrTimer_Tick(ByVal myObject As Object, ByVal myEventArgs As EventArgs)
        Tick(myObject, myEventArgs)
    End Sub


    Protected Sub StartWorker()
        Try
            ' RunWorkerAsync throws while the worker is running, so a request made during a run is
            ' dropped, not queued.
            If Not bgwWorker.IsBusy Then
                bgwWorker.RunWorkerAsync()
            End If
        Catch ex As Exception
            ' Raised with moduleName, whereas OnLoggValue passes loggFile.
            RaiseEvent LoggValue("Exception in ProcessValueModule - StartWorker, message: " & ex.Message, moduleName)
        End Try
    End Sub

    Public ReadOnly Property Name As String
        Get
            Return moduleName
        End Get
    End Property

    Public Property Settings As Dictionary(Of String, String)
        Get
            Return ModuleSettings
        End Get
        Set(value As Dictionary(Of String, String))
            ' The dictionary is stored first, so the ReloadSettings override reads the new one.
            ModuleSettings = value
            ReloadSettings()
        End Set
    End Property

    Protected Overridable Sub ReloadSettings()
    End Sub

    Protected Sub OnExecuteSQL(sqlWrite As SQL_Write)
        RaiseEvent ExecuteSQL(sqlWrite)
    End Sub

    Protected Sub OnLoggValue(loggText As String)
        RaiseEvent LoggValue(loggText, loggFile)
    End Sub

    Public Overridable Function ProcessValueChanged(processValue As ProcessParameter) As Boolean
        Return True
    End Function

    Public Overrides Function ToString() As String
        Return loggFile
    End Function
End Class
