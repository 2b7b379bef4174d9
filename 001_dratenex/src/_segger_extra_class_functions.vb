''' <summary>
''' Flasher actions, each a SeggerAction bound to an IP address and port that issues select, auto,
''' read, list and delete commands. Simple actions hand their commands in order to the base through
''' Add in AddActions. The others leave AddActions empty and override Perform to await commands one
''' by one. Those overrides keep the current command and response in LastPerformedCommand and
''' LastResponse, so failures can report them. ReadIDAction reads the ID back from the same address
''' that ProgramAndDataWithIdAction patches.
''' </summary>
Public Class DeleteOldFilesAction
    Inherits SeggerAction

    ''' <summary>
    ''' A file is deleted when its name contains any of these substrings, e.g. "a_prog.bin" or
    ''' "x_data_lock.dat". A name containing two of them is deleted and recorded once per match.
    ''' </summary>
    Private FilePattern() As String = {"_prog.", "_data.", "_data_lock."}
    ''' <summary>
    ''' Never cleared, so repeated Perform calls on one instance keep adding entries.
    ''' </summary>
    Public DeletedFiles As New List(Of DeleteFile)

    Public Sub New(IpAddress As String, Port As Integer)
        MyBase.New(IpAddress, Port)
    End Sub

    Public Class DeleteFile
        Public File As String
        Public Deleted As Boolean
        Public Sub New(file As String, deleted As Boolean)
            Me.Deleted = deleted
            Me.File = file
        End Sub

        Public Overrides Function ToString() As String
            Return File + " Deleted: " & Deleted
        End Function
    End Class

    Protected Overrides Sub AddActions()

    End Sub

    ''' <summary>
    ''' Returns False only when the file listing fails, and an empty listing returns True at once.
    ''' Failed deletes are only recorded with Deleted False, so they still end in True.
    ''' </summary>
    Public Overrides Async Function Perform() As Task(Of Boolean)

        Dim FilesToDelete As SeggerListFilesResponse = Await New SeggerListFilesCommand(IpAddress, Port).Execute()

        If Not FilesToDelete.Ok Then
            Return False
        End If

        If FilesToDelete.Files.Count <= 0 Then
            Return True
        End If

        For Each File As String In FilesToDelete.Files
            For Each Pattern As String In FilePattern
                If File.Contains(Pattern) Then
                    Dim dRes = Await New SeggerDeleteCommand(IpAddress, Port, File).Execute()
                    If (dRes.Ok) Then
                        DeletedFiles.Add(New DeleteFile(File, True))
                    Else
                        DeletedFiles.Add(New DeleteFile(File, False))
                    End If
                End If
            Next
        Next

        Return True

    End Function

End Class

Public Class DeleteProgramAction
    Inherits SeggerAction

    Protected DeleteProgramFile As String


    Public Sub New(IpAddress As String, Port As Integer, DeleteProgramFile As String)
        MyBase.New(IpAddress, Port)
        Me.DeleteProgramFile = DeleteProgramFile
    End Sub

    Protected Overrides Sub AddActions()
        ' Order matters: the auto command works on the file the select before it chose, as the
        ' steps in ProgramAndDataWithIdAction show.
        Add(New SeggerSelectCommand(Me.IpAddress, Me.Port, Me.DeleteProgramFile))
        Add(New SeggerAutoCommand(Me.IpAddress, Me.Port))
    End Sub


End Class

Public Class ProgramAndDataWithIdAction
    Inherits SeggerAction

    Protected DataFile As String
    Protected ProgramFile As String
    Protected Id As String

    Public Sub New(IpAddress As String, Port As Integer, DataFile As String, ProgramFile As String, Id As String)
        MyBase.New(IpAddress, Port)
        Me.DataFile = DataFile
        Me.ProgramFile = ProgramFile
        Me.Id = Id
    End Sub

    Protected Overrides Sub AddActions()

    End Sub

    ''' <summary>
    ''' Flashes the program file, then the data file with Id patched in, in four awaited steps:
    ''' select program, auto, select data, patched auto. Any response that is not Ok throws
    ''' SeggerActionException carrying that command and response, and the later steps are skipped. A
    ''' failure in the data steps therefore leaves the program already flashed. StartTime is set
    ''' once, and StopTime is refreshed as steps complete.
    ''' </summary>
    Public Overrides Async Function Perform() As Task(Of Boolean)

        Me.StartTime = Now
        Me.LastPerformedCommand = New SeggerSelectCommand(Me.IpAddress, Me.Port, Me.ProgramFile)
        Me.LastResponse = Await Me.LastPerformedCommand.Execute()
        Me.StopTime = Now

        If Not Me.LastResponse.Ok Then
            Throw New SeggerActionException("Unable to select program file " + Me.ProgramFile + ". Response: " + Me.LastResponse.ToString, Me.LastPerformedCommand, Me.LastResponse, Nothing)
        End If

        Me.LastPerformedCommand = New SeggerAutoCommand(Me.IpAddress, Me.Port)

        Me.LastResponse = Await Me.LastPerformedCommand.Execute()
        Me.StopTime = Now

        If Not Me.LastResponse.Ok Then
            Throw New SeggerActionException("Unable to flash program file. Response: " + Me.LastResponse.ToString(), Me.LastPerformedCommand, Me.LastResponse, Nothing)
        End If

        Me.LastPerformedCommand = New SeggerSelectCommand(Me.IpAddress, Me.Port, Me.DataFile)
        Me.LastResponse = Await Me.LastPerformedCommand.Execute()
        Me.StopTime = Now

        If Not Me.LastResponse.Ok Then
            Throw New SeggerActionException("Unable to select data file " + Me.DataFile + ". Response: " + Me.LastResponse.ToString, Me.LastPerformedCommand, Me.LastResponse, Nothing)
        End If

        Dim FlashAutoCommand As New SeggerAutoCommand(Me.IpAddress, Me.Port)

        ' Writes Id over 4 bytes at 405C, offset 28 of block 4040, the spot ReadIDAction.ID reads.
        FlashAutoCommand.AddPatch(FlasherSettings.Id.Address, FlasherSettings.Id.NumberOfBytes, Me.Id)

        Me.LastPerformedCommand = FlashAutoCommand

        Me.StopTime = Now

        Me.LastResponse = Await Me.LastPerformedCommand.Execute()
        If Not Me.LastResponse.Ok Then
            Throw New SeggerActionException("Unable to flash patched data file. Response: " + Me.LastResponse.ToString(), Me.LastPerformedCommand, Me.LastResponse, Nothing)
        End If

        Me.StopTime = Now

        Return True


    End Function

End Class

Public Class ReadDataAction
    Inherits SeggerAction

    Protected ReadFile As String

    Public Sub New(IpAddress As String, Port As Integer, ReadFile As String)
        MyBase.New(IpAddress, Port)
        Me.ReadFile = ReadFile
    End Sub

    Protected Overrides Sub AddActions()

        Add(New SeggerSelectCommand(Me.IpAddress, Me.Port, Me.ReadFile))
        Add(New SeggerReadCommand(Me.IpAddress, Me.Port))

    End Sub

End Class

Public Class ReadIDAction
    Inherits ReadDataAction

    Public Sub New(IpAddress As String, Port As Integer, ReadFile As String)
        MyBase.New(IpAddress, Port, ReadFile)
    End Sub

    Public ReadOnly Property ID() As String
        Get
            ' Meaningful only after a read: DirectCast throws if LastResponse is another response
            ' type, and a missing response fails on GetData.
            Return DirectCast(Me.LastResponse, SeggerReadResponse).GetData(FlasherSettings.Id.AddressBlock, FlasherSettings.Id.Offset, FlasherSettings.Id.NumberOfBytes)
        End Get
    End Property

End Class

Public Class VerifyEmptyProgramAction
    Inherits SeggerAction

    Protected VerifyFile As String

    Public Sub New(IpAddress As String, Port As Integer, VerifyFile As String)
        MyBase.New(IpAddress, Port)
        Me.VerifyFile = VerifyFile
    End Sub

    Protected Overrides Sub AddActions()

    End Sub

    ''' <summary>
    ''' Returns the read data's IsEmpty, so True means empty. Any failure, including a select or
    ''' read that is not Ok, is rethrown as SeggerActionException with the original exception
    ''' inside.
    ''' </summary>
    Public Overrides Async Function Perform() As Task(Of Boolean)

        Try

            Me.LastPerformedCommand = New SeggerSelectCommand(Me.IpAddress, Me.Port, Me.VerifyFile)
            Me.LastResponse = Await Me.LastPerformedCommand.Execute()
            If Not Me.LastResponse.Ok Then
                Throw New Exception("Unable to select file " + Me.VerifyFile)
            End If

            Me.LastPerformedCommand = New SeggerReadCommand(Me.IpAddress, Me.Port)
            Me.LastResponse = Await Me.LastPerformedCommand.Execute()
            If Not Me.LastResponse.Ok Then
                Throw New Exception("Unable to read data.")
            End If

            Dim readDataResponse As SeggerReadResponse = Me.LastResponse
            If readDataResponse Is Nothing Then
                Throw New Exception("Unable to convert response to a read response.")
            End If

            Return readDataResponse.IsEmpty()


        Catch ex As Exception
            Throw New SeggerActionException("Unable to verify if program is empty.", Me.LastPerformedCommand, Me.LastResponse, ex)
        End Try


    End Function

End Class


Public Class WriteSectionAction
    Inherits SeggerAction

    Protected VerifyFile As String

    Public Sub New(IpAddress As String, Port As Integer, VerifyFile As String)
        MyBase.New(IpAddress, Port)
        Me.VerifyFile = VerifyFile
    End Sub

    Protected Overrides Sub AddActions()
        ' Same select-then-auto sequence as DeleteProgramAction. VerifyFile is the file that gets
        ' selected and then run.
        Add(New SeggerSelectCommand(Me.IpAddress, Me.Port, Me.VerifyFile))
        Add(New SeggerAutoCommand(Me.IpAddress, Me.Port))
    End Sub

End Class
