''' <summary>
''' Builds the "#auto" command line and parses its reply as a SeggerAutoResponse. The line can carry
''' up to four patches, each made of an address, a byte count and a data string.
''' </summary>
Public Class SeggerAutoCommand
    Inherits SeggerCommand

    Private Class Patch
        Public Address As String
        Public NumberOfBytes As Integer
        Public Data As String

        Public Sub New(ByVal address As String, ByVal numberOfBytes As Integer, ByVal data As String)
            Me.Address = address
            Me.NumberOfBytes = numberOfBytes
            Me.Data = data
        End Sub

        ''' <summary>
        ''' Renders address, the byte count in hexadecimal, then data. For example, address "1000",
        ''' 16 bytes and data "AB" give "1000,10:AB".
        ''' </summary>
        Public Overrides Function ToString() As String

            Dim output As New Text.StringBuilder
            output.Append(Address)
            output.Append(",")
            output.Append(NumberOfBytes.ToString("X"))
            output.Append(":")
            output.Append(Data)
            Return output.ToString()

        End Function

    End Class

    Private Patches As New List(Of Patch)

    Public Sub New(ByVal ipAddress As String, ByVal port As Integer)
        MyBase.New(ipAddress, port, "#auto")
    End Sub

    Public Sub AddPatch(ByVal address As String, ByVal numberofBytes As Integer, ByVal data As String)
        'only add patches when .count < 4
        If Patches.Count >= 4 Then
            Return
        End If
        Patches.Add(New Patch(address, numberofBytes, data))
    End Sub


    ''' <summary>
    ''' With no patches the bare command line is returned. Otherwise the decimal patch count and
    ''' each patch follow, so one such patch gives "#auto patch 1,1000,10:AB".
    ''' </summary>
    Public Overrides Function GetCommand() As String
        If Patches.Count = 0 Then
            Return commandLine
        End If
        Dim output As New Text.StringBuilder
        output.Append(commandLine)
        output.Append(" patch ")
        output.Append(Patches.Count)

        For Each _patch In Patches
            output.Append(",")
            output.Append(_patch.ToString())
        Next

        Return output.ToString()
    End Function

    Protected Overrides Function ParseResponse(response As String) As SeggerResponse
        Return New SeggerAutoResponse(response)
    End Function

End Class
