''' <summary>
''' Json.NET fills these public fields from the array of operations by name, ignoring case. Under
''' the caller's settings, properties not listed here are ignored and JSON nulls leave a field at
''' its default. So 0 or Nothing can mean the value was absent. Id is the value passed as
''' OperationId when printing.
''' </summary>
<Serializable()>
Public Class G5OrderOperation
    ''' <summary>
    ''' long The Unique Id.
    ''' </summary>
    Public Id As Long

    ''' <summary>
    ''' long
    ''' </summary>
    Public Priority As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public WorkCenterId As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public PartId As Long
    ''' <summary>
    ''' double
    ''' </summary>
    Public PlannedQuantity As Double
    ''' <summary>
    ''' double
    ''' </summary>
    Public ReportedQuantity As Double
    ''' <summary>
    ''' double
    ''' </summary>
    Public RestQuantity As Double
    ''' <summary>
    ''' double
    ''' </summary>
    Public RejectedQuantity As Double
    ''' <summary>
    ''' string
    ''' </summary>
    Public WipLocation As String
    ''' <summary>
    ''' long
    ''' </summary>
    Public ReportNumber As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public InstructionCommentId As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public ManufacturingOrderId As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public ManufacturingOrderNodeId As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public OperationNumber As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public OperationRowId As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public Status As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public WorkshopOperationStatus As Long
    ''' <summary>
    ''' long
    ''' </summary>
    Public BundleId As Long
    ''' <summary>
    ''' string
    ''' </summary>
    Public Description As String
    ''' <summary>
    ''' string
    ''' </summary>
    Public MotherPart As String
    ''' <summary>
    ''' string
    ''' </summary>
    Public PackagePartNo As String
    ''' <summary>
    ''' string
    ''' </summary>
    Public PackagePartDescription As String
    ''' <summary>
    ''' double
    ''' </summary>
    Public PackagePartWeight As Double
    ''' <summary>
    ''' int
    ''' </summary>
    Public NodeLevel As Integer
    ''' <summary>
    ''' string
    ''' </summary>
    Public Alloy As String
    ''' <summary>
    ''' double
    ''' </summary>
    Public QuantityPerPackage As Double
    ''' <summary>
    ''' double
    ''' </summary>
    Public CustomerBoxQty As Double
    ''' <summary>
    ''' double
    ''' </summary>
    Public CustomerPalletQty As Double
End Class
