''' <summary>
''' Data holder that adds production-order demand details to a Palette: order number, demanded
''' quantity and date, batch number, batch quantity and picked quantity. Each property only stores
''' and returns its value without checks.
''' </summary>
Public Class Kuts
    Inherits Palette


#Region " Variables "

    Dim strProd_order As String
    Dim dblQty_demand As Double
    Dim dteDemand_date As String
    Dim strProd_batch As String
    Dim dblBatch_qty As Double
    Dim dblPicked_qty As Double

#End Region

#Region " Properties "

    Public Property Prod_order() As String
        Get
            Return strProd_order
        End Get
        Set(ByVal value As String)
            strProd_order = value
        End Set
    End Property

    Public Property Qty_demand() As Double
        Get
            Return dblQty_demand
        End Get
        Set(ByVal value As Double)
            dblQty_demand = value
        End Set
    End Property

    ''' <summary>
    ''' The Date value is kept in a String field, so setting and getting pass through Visual Basic's
    ''' implicit conversions between Date and String.
    ''' </summary>
    Public Property Demand_date() As Date
        Get
            Return dteDemand_date
        End Get
        Set(ByVal value As Date)
            dteDemand_date = value
        End Set
    End Property

    Public Property Prod_batch() As String
        Get
            Return strProd_batch
        End Get
        Set(ByVal value As String)
            strProd_batch = value
        End Set
    End Property

    Public Property Batch_qty() As Double
        Get
            Return dblBatch_qty
        End Get
        Set(ByVal value As Double)
            dblBatch_qty = value
        End Set
    End Property

    Public Property Picked_qty() As Double
        Get
            Return dblPicked_qty
        End Get
        Set(ByVal value As Double)
            dblPicked_qty = value
        End Set
    End Property


#End Region

End Class
