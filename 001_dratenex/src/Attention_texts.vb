''' <summary>
''' Up to five text lines under one name, valid from Start_date to Stop_date. Unset dates are
''' Date.MinValue. Nothing here checks that Start_date comes before Stop_date or that any text is
''' filled.
''' </summary>
Public Class Attention_texts

    ''' <summary>
    ''' Each text slot is a separate String field that stays Nothing until set, so readers get
    ''' Nothing rather than an empty string for unused lines.
    ''' </summary>
    Private strText1 As String
    Private strText2 As String
    Private strText3 As String
    Private strText4 As String
    Private strText5 As String
    ''' <summary>
    ''' The validity window is stored exactly as given and is never compared with the current date
    ''' in this class.
    ''' </summary>
    Private dteStart_date As Date
    Private dteStop_date As Date
    ''' <summary>
    ''' The name for the text set is exposed as Text_name and is not checked for uniqueness or
    ''' emptiness.
    ''' </summary>
    Private strText_Name As String

    Public Property Text1() As String
        Get
            Return strText1
        End Get
        Set(ByVal value As String)
            strText1 = value
        End Set
    End Property

    Public Property Text2() As String
        Get
            Return strText2
        End Get
        Set(ByVal value As String)
            strText2 = value
        End Set
    End Property

    Public Property Text3() As String
        Get
            Return strText3
        End Get
        Set(ByVal value As String)
            strText3 = value
        End Set
    End Property

    Public Property Text4() As String
        Get
            Return strText4
        End Get
        Set(ByVal value As String)
            strText4 = value
        End Set
    End Property

    Public Property Text5() As String
        Get
            Return strText5
        End Get
        Set(ByVal value As String)
            strText5 = value
        End Set
    End Property

    ''' <summary>
    ''' Returns Date.MinValue until assigned, which is the value the class summary names as unset.
    ''' </summary>
    Public Property Start_date() As Date
        Get
            Return dteStart_date
        End Get
        Set(ByVal value As Date)
            dteStart_date = value
        End Set
    End Property

    ''' <summary>
    ''' Also Date.MinValue until assigned, so a Stop_date left unset sorts before every real date.
    ''' </summary>
    Public Property Stop_date() As Date
        Get
            Return dteStop_date
        End Get
        Set(ByVal value As Date)
            dteStop_date = value
        End Set
    End Property

    Public Property Text_name() As String
        Get
            Return strText_Name
        End Get
        Set(ByVal value As String)
            strText_Name = value
        End Set
    End Property
End Class
