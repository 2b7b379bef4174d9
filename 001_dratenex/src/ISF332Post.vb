''' <summary>
''' Parses one post, exposing machine, part, pallet, timestamp, reporting decision and message.
''' </summary>
Public Interface ISF332Post
    Function MachineId() As String
    Function PartNo() As String
    Function PalletNo() As String
    Function TimeStamp() As DateTime
    Function ShouldBeReported() As Boolean
    Function Message() As String
    Sub Parse()
End Interface
