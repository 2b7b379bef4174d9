''' <summary>
''' Holds the data of one pallet and what is on it: type, RFID tag, part, quantity, order, material,
''' next operation and messages. Each field sits behind a Property that stores and returns the value
''' with no checks or side effects. Until empty_palette is called, the string fields are Nothing,
''' the integers are 0 and New_RFID is False. empty_palette brings most fields back to "" or 0 and
''' sets New_RFID to True, so a reused instance carries over only Status, Quality and
''' Material_description.
''' </summary>
Public Class Palette
    'Part or Batch type
    Private strType_id As String
    'Description or batch name
    Private strType_description As String
    'RFID tag connected to the palette
    Private strRFID As String
    'Status
    Private strStatus As String
    'Part_no
    Private strPart_no As String
    'Quantity
    Private intQty As Integer
    'Melt batch, only if batch
    Private strMelt_batch As String
    'Last machine order were placed in
    Private strProd_machine As String
    'next op or machine
    Private strNext_op As String
    'next op description
    Private strNext_op_description As String
    'order on palette
    Private strOrder_no As String
    'Material connected to pallette
    Private strMaterial_no As String
    'Material description connected to pallette
    Private strMaterial_description As String
    'Operation no for the material
    Private intOp_no As Integer
    'Card_no for next oper
    Private strCard_no As String
    'Is it an active RFID for this customer
    Private bolNew_RFID As Boolean
    'Any messages
    Private strMessage As String
    ' Custom quality
    Private strQuality As String
    ''' <summary>
    ''' Tempering status text. It is cleared by empty_palette and has no comment of its own among
    ''' the fields above.
    ''' </summary>
    Private strTempering_status As String
    ''' <summary>
    ''' Resets a pallet for reuse. Strings become "" (not Nothing) and counts become 0. New_RFID
    ''' becomes True, the opposite of its False default. Status, Quality and Material_description
    ''' are not touched and keep their previous values.
    ''' </summary>
    Public Sub empty_palette()
        strType_id = ""
        strType_description = ""
        strPart_no = ""
        intQty = 0
        strMelt_batch = ""
        strProd_machine = ""
        strNext_op = ""
        strNext_op_description = ""
        strOrder_no = ""
        strMaterial_no = ""
        intOp_no = 0
        strCard_no = ""
        ' After a reset, the pallet is treated as carrying an active RFID tag for this customer,
        ' unlike a freshly constructed instance where the flag is False.
        bolNew_RFID = True
        strMessage = ""
        strTempering_status = ""
        strRFID = ""
    End Sub
    Public Property Tempering_status() As String
        Get
            Return strTempering_status
        End Get
        Set(value As String)
            strTempering_status = value
        End Set
    End Property
    Public Property Type_id() As String
        Get
            Return strType_id
        End Get
        Set(value As String)
            strType_id = value
        End Set
    End Property
    Public Property Type_description() As String
        Get
            Return strType_description
        End Get
        Set(value As String)
            strType_description = value
        End Set
    End Property
    Public Property RFID() As String
        Get
            Return strRFID
        End Get
        Set(value As String)
            strRFID = value
        End Set
    End Property
    ''' <summary>
    ''' Not reset by empty_palette, so it can still show the state of the pallet's previous
    ''' contents.
    ''' </summary>
    Public Property Status() As String
        Get
            Return strStatus
        End Get
        Set(value As String)
            strStatus = value
        End Set
    End Property
    Public Property Part_no() As String
        Get
            Return strPart_no
        End Get
        Set(value As String)
            strPart_no = value
        End Set
    End Property
    ''' <summary>
    ''' Any integer is accepted, including negative values. It is 0 after empty_palette.
    ''' </summary>
    Public Property Qty() As Integer
        Get
            Return intQty
        End Get
        Set(value As Integer)
            intQty = value
        End Set
    End Property
    Public Property Melt_batch() As String
        Get
            Return strMelt_batch
        End Get
        Set(value As String)
            strMelt_batch = value
        End Set
    End Property
    Public Property Prod_machine() As String
        Get
            Return strProd_machine
        End Get
        Set(value As String)
            strProd_machine = value
        End Set
    End Property
    Public Property Next_op() As String
        Get
            Return strNext_op
        End Get
        Set(value As String)
            strNext_op = value
        End Set
    End Property
    Public Property Next_op_description() As String
        Get
            Return strNext_op_description
        End Get
        Set(value As String)
            strNext_op_description = value
        End Set
    End Property
    Public Property Order_no() As String
        Get
            Return strOrder_no
        End Get
        Set(value As String)
            strOrder_no = value
        End Set
    End Property
    Public Property Material_no() As String
        Get
            Return strMaterial_no
        End Get
        Set(value As String)
            strMaterial_no = value
        End Set
    End Property
    ''' <summary>
    ''' The operation number is an Integer, while Next_op is free text.
    ''' </summary>
    Public Property Op_no() As Integer
        Get
            Return intOp_no
        End Get
        Set(value As Integer)
            intOp_no = value
        End Set
    End Property
    Public Property Card_no() As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property
    ''' <summary>
    ''' False on a new instance and True after empty_palette, so callers see different values
    ''' depending on whether a reset happened.
    ''' </summary>
    Public Property New_RFID() As Boolean
        Get
            Return bolNew_RFID
        End Get
        Set(value As Boolean)
            bolNew_RFID = value
        End Set
    End Property
    Public Property Message() As String
        Get
            Return strMessage
        End Get
        Set(value As String)
            strMessage = value
        End Set
    End Property
    ''' <summary>
    ''' Not reset by empty_palette, so it keeps its value across reuse.
    ''' </summary>
    Public Property Quality() As String
        Get
            Return strQuality
        End Get
        Set(value As String)
            strQuality = value
        End Set
    End Property
    ''' <summary>
    ''' Not reset by empty_palette, even though Material_no is.
    ''' </summary>
    Public Property Material_description() As String
        Get
            Return strMaterial_description
        End Get
        Set(value As String)
            strMaterial_description = value
        End Set
    End Property
End Class
