''' <summary>
''' Writes the Id, ProgDate and TestBit values into a data file on the device. It selects DataFile,
''' reads its blocks and overlays each value at the block, offset and length given by
''' FlasherSettings. It then sends each block of FlasherSettings.DataBlocks back as a patch of one
''' "#auto" command. Perform replaces the base command loop, so AddActions stays empty.
''' </summary>
Public Class WriteValuesAction
    Inherits SeggerAction
    Protected DataFile As String

    Public Id As String
    Public ProgDate As String
    Public TestBit As String

    Public Sub New(ByVal IpAddress As String, ByVal Port As Integer, DataFile As String)
        MyBase.New(IpAddress, Port)
        Me.DataFile = DataFile
    End Sub
    Protected Overrides Sub AddActions()

    End Sub

    Public Overrides Async Function Perform() As Task(Of Boolean)

        Try
            StartTime = Now
            LastPerformedCommand = New SeggerSelectCommand(IpAddress, Port, DataFile)
            LastResponse = Await LastPerformedCommand.Execute()
            If Not LastResponse.Ok Then
                StopTime = Now
                Return False
            End If

            LastPerformedCommand = New SeggerReadCommand(IpAddress, Port)
            LastResponse = Await LastPerformedCommand.Execute()
            If Not LastResponse.Ok Then
                StopTime = Now
                Return False
            End If

            ' This relies on an implicit narrowing conversion; a reply of another type would throw
            ' InvalidCastException, which is caught below.
            Dim response As SeggerReadResponse = LastResponse

            If response Is Nothing Then
                StopTime = Now
                Return False
            End If

            ' This is computed before blanks are filled from the device, so it is False only when
            ' the caller set none of the three. Any value left unset is rewritten with its current
            ' device value.
            Dim ValuesProvided As Boolean = Not (String.IsNullOrEmpty(Id) AndAlso String.IsNullOrEmpty(ProgDate) AndAlso String.IsNullOrEmpty(TestBit))

            If String.IsNullOrEmpty(Id) Then
                Id = response.GetData(FlasherSettings.Id.AddressBlock, FlasherSettings.Id.Offset, FlasherSettings.Id.NumberOfBytes)
            End If

            If String.IsNullOrEmpty(ProgDate) Then
                ProgDate = response.GetData(FlasherSettings.ProgDate.AddressBlock, FlasherSettings.ProgDate.Offset, FlasherSettings.ProgDate.NumberOfBytes)
            End If

            If String.IsNullOrEmpty(TestBit) Then
                TestBit = response.GetData(FlasherSettings.TestBit.AddressBlock, FlasherSettings.TestBit.Offset, FlasherSettings.TestBit.NumberOfBytes)
            End If

            If Not ValuesProvided Then
                Throw New Exception("Unable to write. No values provided.")
            End If

            ' err records the last step reached for the error message; the integers assigned below
            ' are converted to String.
            Dim err = "0"

            Try
                err = 1
                response.SetData(FlasherSettings.Id.AddressBlock, FlasherSettings.Id.Offset, Id)

                err = 2
                response.SetData(FlasherSettings.ProgDate.AddressBlock, FlasherSettings.ProgDate.Offset, ProgDate)

                err = 3
                response.SetData(FlasherSettings.TestBit.AddressBlock, FlasherSettings.TestBit.Offset, TestBit)

                err = 4
                Dim writeCommand As New SeggerAutoCommand(IpAddress, Port)

                err = 5
                For Each dataBlock In FlasherSettings.DataBlocks
                    err = 6 & " " & dataBlock
                    ' Each patch covers a whole block from offset 0, so the edited values are sent
                    ' together with the unchanged bytes around them.
                    writeCommand.AddPatch(dataBlock, FlasherSettings.AddressBlockSize, response.GetData(dataBlock, 0, FlasherSettings.AddressBlockSize))
                Next

                err = 7
                LastPerformedCommand = writeCommand
                LastResponse = Await LastPerformedCommand.Execute()
                err = 8
            Catch ex As Exception
                StopTime = Now
                ' The outer catch wraps this location message in a SeggerActionException.
                Throw New Exception("error in location " & err)
            End Try

            StopTime = Now
            ' True only when the "#auto" reply ends in #OK; select or read failures have already
            ' returned False without throwing.
            Return LastResponse.Ok

        Catch ex As Exception
            StopTime = Now
            Throw New SeggerAction.SeggerActionException("Unable to verify if program is empty.", LastPerformedCommand, LastResponse, ex)

        End Try

    End Function


End Class
