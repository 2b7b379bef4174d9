''' <summary>
''' Parses the "#read" reply into status lines and a map from block address to hex data, and lets
''' callers query and edit that map in place. GetData and SetData take offsets in bytes at two hex
''' characters per byte. WriteValuesAction reads fields with GetData, overwrites them with SetData
''' and sends the edited blocks back as patches.
''' </summary>
Public Class SeggerReadResponse
    Inherits SeggerResponse

    Public Status As List(Of String)
    Public Data As Dictionary(Of String, String)

    Public ReadOnly Property LastStatus() As String
        Get
            If Status.Count > 0 Then
                Return Status(Status.Count - 1)
            Else
                Return "NOSTATUS"
            End If
        End Get
    End Property

    Sub New(ByVal responseMessage As String)
        MyBase.New(responseMessage)
    End Sub

    Protected Overrides Sub Parse()

        Status = New List(Of String)
        Data = New Dictionary(Of String, String)

        If ResponseArray.Length <= 2 Then
            Exit Sub
        End If

        For i As Integer = 1 To ResponseArray.Length - 2

            If ResponseArray(i).StartsWith("#STATUS") Then
                Status.Add(ResponseArray(i).Substring(ResponseArray(i).IndexOf(":") + 1))
            End If

            If ResponseArray(i).StartsWith("#DATA") Then
                Dim tmp As String = ResponseArray(i).Substring(ResponseArray(i).IndexOf(":") + 1)
                ' After the first colon, characters 8 to 11 form the key and the rest is the
                ' value. For example, "12345678ABCD00FF" gives key "ABCD" and value "00FF". A
                ' repeated key makes Dictionary.Add throw.
                Dim key As String = tmp.Substring(8, 4)
                Dim value As String = tmp.Substring(12)
                Data.Add(key, value)
            End If

        Next

    End Sub

    Dim EmptyBlock As String = "0000000000000000000000000000000000000000000000000000000000000000"

    ''' <summary>
    ''' True only when every value starts with EmptyBlock. A missing or empty map throws instead of
    ''' answering.
    ''' </summary>
    Public Function IsEmpty() As Boolean
        If Data Is Nothing Then
            Throw New Exception("Data is not initialized. Unable to verify if it is empty.")
        End If
        If Data.Count = 0 Then
            Throw New Exception("No data is read. Unable to verify if it is empty.")
        End If
        For Each entry In Data
            If entry.Value.StartsWith(EmptyBlock) Then
                Continue For
            Else
                Return False
            End If
        Next
        Return True
    End Function

    Public Function GetData(blockAddress As String, offset As Integer, numberOfBytes As Integer) As String
        If Not Data.ContainsKey(blockAddress) Then
            Return Nothing
        End If

        Dim hexString As String = Data(blockAddress)

        ' For example, offset 2 and 3 bytes need at least 10 characters and return Substring(4,
        ' 6). A missing block or a shorter value returns Nothing.
        If hexString.Length < offset * 2 + numberOfBytes * 2 Then
            Return Nothing
        End If

        Return hexString.Substring(offset * 2, numberOfBytes * 2)
    End Function

    Public Sub SetData(blockAddress As String, offset As Integer, newData As String)

        If Not Data.ContainsKey(blockAddress) Then
            Throw New Exception("Blockaddress " & blockAddress & " does not exist in the data.")
        End If

        ' newData counts in characters and replaces the same number of characters, so the block
        ' length is kept. For example, block "AABBCCDD" with offset 1 and "1122" becomes
        ' "AA1122DD".
        If offset * 2 + newData.Length > Data(blockAddress).Length Then
            Throw New Exception("Provided data does not fit in the block.")
        End If

        Dim tmp As String = Data(blockAddress).Remove(offset * 2, newData.Length).Insert(offset * 2, newData)
        Data(blockAddress) = tmp
    End Sub

End Class
