' Holds mapping settings that turn machine IDs, orders and item fields into quoted node identifier
' strings, and converts between machine IDs and numeric codes. PackingCellMachineMapping is the
' central type: it holds the ID/code pairs, the order areas and one PackingCellItemMap of item
' names. GetNodes walks every mapped code in ascending order and, for each order index, emits one
' identifier per item field through NodeId. NodeId joins the normalized prefix, the quoted order
' area, the code as an index in brackets, and the quoted item name. GetCode and GetId look up
' either side of a pair and throw when no pair matches.
Imports System.Text

''' <summary>
''' One machine ID paired with its code; GetCode, GetId and GetCodes narrow Code to Short, so codes
''' must fit the Short range.
''' </summary>
Public Class PackingCellIdCodeMap

    Public ID As String
    Public Code As Integer

    Public Sub New(iD As String, code As Integer)
        Me.ID = iD
        Me.Code = code
    End Sub

    Public Overrides Function ToString() As String
        Return "ID: " & ID & " - Code: " & Code.ToString()
    End Function
End Class

''' <summary>
''' Each field holds an item name that becomes the last, quoted segment of a node identifier;
''' GetNodes uses every field except TiltProgram.
''' </summary>
Public Class PackingCellItemMap
    Public MachineLine As String
    Public NrToolCavities As String
    Public WeightPerProd As String
    Public NrInInternContainer As String
    Public NrProdInBox As String
    Public NrProdInBag As String
    Public NrBoxOnPallet As String
    Public NrBagsArcaPallet As String
    Public PallPatternBag As String
    Public TypeOfCarrier As String
    Public TypeOfPackaging As String
    Public NrInOrder As String
    Public ArticleNrOnBox As String
    Public NameOnBox As String
    Public BatchNrOnBox As String
    Public DescriptionOnBox As String
    Public CustomerInfoOnBox As String
    Public SymbolOnBox As String
    Public PrinterLayoutOnBox As String
    Public ArticleNrOnPallet As String
    Public NameOnPallet As String
    Public BatchNrOnPallet As String
    Public PalletDataOnPallet As String
    Public CornerProtectionOnPallet As String
    Public WrapOnPallet As String
    Public StockStrategyOnPallet As String
    Public Prio As String
    Public TiltProgram As String

    ''' <summary>
    ''' Prio is added with Append rather than AppendLine, so the text ends without a trailing line
    ''' break.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim sb = New StringBuilder()
        sb.AppendLine("MachineLine: " & MachineLine)
        sb.AppendLine("NrToolCavities: " & NrToolCavities)
        sb.AppendLine("WeightPerProd: " & WeightPerProd)
        sb.AppendLine("NrInInternContainer: " & NrInInternContainer)
        sb.AppendLine("NrProdInBox: " & NrProdInBox)
        sb.AppendLine("NrProdInBag: " & NrProdInBag)
        sb.AppendLine("NrBoxOnPallet: " & NrBoxOnPallet)
        sb.AppendLine("NrBagsArcaPallet: " & NrBagsArcaPallet)
        sb.AppendLine("PallPatternBag: " & PallPatternBag)
        sb.AppendLine("TypeOfCarrier: " & TypeOfCarrier)
        sb.AppendLine("TypeOfPackaging: " & TypeOfPackaging)
        sb.AppendLine("NrInOrder: " & NrInOrder)
        sb.AppendLine("ArticleNrOnBox: " & ArticleNrOnBox)
        sb.AppendLine("NameOnBox: " & NameOnBox)
        sb.AppendLine("BatchNrOnBox: " & BatchNrOnBox)
        sb.AppendLine("DescriptionOnBox: " & DescriptionOnBox)
        sb.AppendLine("CustomerInfoOnBox: " & CustomerInfoOnBox)
        sb.AppendLine("SymbolOnBox: " & SymbolOnBox)
        sb.AppendLine("PrinterLayoutOnBox: " & PrinterLayoutOnBox)
        sb.AppendLine("ArticleNrOnPallet: " & ArticleNrOnPallet)
        sb.AppendLine("NameOnPallet: " & NameOnPallet)
        sb.AppendLine("BatchNrOnPallet: " & BatchNrOnPallet)
        sb.AppendLine("PalletDataOnPallet: " & PalletDataOnPallet)
        sb.AppendLine("CornerProtectionOnPallet: " & CornerProtectionOnPallet)
        sb.AppendLine("WrapOnPallet: " & WrapOnPallet)
        sb.AppendLine("StockStrategyOnPallet: " & StockStrategyOnPallet)
        sb.AppendLine("TiltProgram: " & TiltProgram)
        sb.Append("Prio: " & Prio)
        Return sb.ToString()
    End Function
End Class

''' <summary>
''' Orders and IdCodeMap together fix how many identifiers GetNodes yields, and NodePrefix starts
''' every identifier.
''' </summary>
Public Class PackingCellMachineMapping
    Public ServerURL As String
    Public NodePrefix As String
    Public Orders As PackingCellOrderMap()
    Public IdCodeMap As PackingCellIdCodeMap()
    Public ItemMap As PackingCellItemMap
    Public PlcWriteInBatchItem As String

    ''' <summary>
    ''' Only the server, the prefix and the orders are listed; Orders must be set, or the loop
    ''' throws.
    ''' </summary>
    Public Overrides Function ToString() As String
        Dim sb = New StringBuilder()
        sb.AppendLine("ServerURL: " & ServerURL)
        sb.AppendLine("NodePrefix:" & NodePrefix)
        For Each order In Orders
            sb.AppendLine(order.ToString())
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' With NodePrefix "PLC" and PlcWriteInBatchItem "Flag", this returns PLC."Flag", with the dot
    ''' supplied by GetNodePrefix.
    ''' </summary>
    Public Function GetPlcWriteInBatchNode()
        Return GetNodePrefix() & """" & PlcWriteInBatchItem & """"
    End Function


    ''' <summary>
    ''' Yields 27 lines for each pair of code and order, with the order index changing fastest; for
    ''' example, 2 codes and 3 orders give 162 lines.
    ''' </summary>
    Public Function GetNodes() As String
        Dim sb = New StringBuilder()
        Dim codes As Short() = GetCodes()
        For Each Code In codes
            For iOrder = 0 To Orders.Length - 1
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.MachineLine))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrToolCavities))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.WeightPerProd))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrInInternContainer))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrProdInBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrProdInBag))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrBoxOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrBagsArcaPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.PallPatternBag))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.TypeOfCarrier))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.TypeOfPackaging))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NrInOrder))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.ArticleNrOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NameOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.BatchNrOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.DescriptionOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.CustomerInfoOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.SymbolOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.PrinterLayoutOnBox))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.ArticleNrOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.NameOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.BatchNrOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.PalletDataOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.CornerProtectionOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.WrapOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.StockStrategyOnPallet))
                sb.AppendLine(NodeId(Code, iOrder, ItemMap.Prio))
            Next
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Example: prefix "PLC", OPCArea "Orders", Code 5 and Item "Prio" give PLC."Orders"[5]."Prio";
    ''' orderIndex must lie within Orders.
    ''' </summary>
    Public Function NodeId(ByVal [Code] As Short, ByVal orderIndex As Integer, ByVal Item As String)
        Return GetNodePrefix() & """" & Orders(orderIndex).OPCArea & """" & "[" & Code.ToString() & "]" & "." & """" & Item & """"
    End Function

    ''' <summary>
    ''' Matches the ID with exact string equality; when IDs repeat, the first pair in the array
    ''' wins.
    ''' </summary>
    Public Function GetCode(ByVal id As String) As Short
        Dim idCode = IdCodeMap.FirstOrDefault(Function(t) t.ID = id)
        If idCode Is Nothing Then Throw New Exception("Machine " & id & " is missing mapped code.")
        Return idCode.Code
    End Function

    ''' <summary>
    ''' The reverse lookup of GetCode; when codes repeat, the ID of the first matching pair is
    ''' returned.
    ''' </summary>
    Public Function GetId(ByVal code As Short) As String
        Dim idCode = IdCodeMap.FirstOrDefault(Function(t) t.Code = code)
        If idCode Is Nothing Then Throw New Exception("Code " & code & " is missing mapped id.")
        Return idCode.ID
    End Function

    ''' <summary>
    ''' Sorts ascending and keeps duplicates, so a repeated code would get its nodes listed twice by
    ''' GetNodes.
    ''' </summary>
    Private Function GetCodes() As Short()
        Return (From t In IdCodeMap
                        Order By t.Code
                        Select CShort(t.Code)).ToArray()
    End Function

    ''' <summary>
    ''' Adds exactly one dot when it is missing: "DB1" becomes "DB1." and "DB1." stays as it is;
    ''' NodePrefix must not be Nothing.
    ''' </summary>
    Private Function GetNodePrefix() As String
        Return IIf(NodePrefix.EndsWith("."), NodePrefix, NodePrefix + ".")
    End Function

End Class

''' <summary>
''' OPCArea names the array that NodeId indexes by code; Number is read only by ToString here.
''' </summary>
Public Class PackingCellOrderMap
    Public OPCArea As String
    Public Number As Integer
    Public Overrides Function ToString() As String
        Dim sb = New StringBuilder()
        sb.AppendLine("Number: " & Number)
        sb.AppendLine("OPCArea: " & OPCArea)
        Return sb.ToString()
    End Function
End Class
