''' <summary>
''' Plain data holder for a support user. No validation is done, and every property is Nothing until
''' assigned.
''' </summary>
Public Class Support_user
    ''' <summary>
    ''' First_name and Last_name are held apart; the class builds no combined full name, so any
    ''' display of both must join them itself.
    ''' </summary>
    Private strFirst_name As String

    Public Property First_name() As String
        Get
            Return strFirst_name
        End Get
        Set(ByVal value As String)
            strFirst_name = value
        End Set
    End Property

    Private strLast_name As String

    Public Property Last_name() As String
        Get
            Return strLast_name
        End Get
        Set(ByVal value As String)
            strLast_name = value
        End Set
    End Property

    ''' <summary>
    ''' Email is stored unchecked, so a value without an at sign is kept as given.
    ''' </summary>
    Private strEmail As String

    Public Property Email() As String
        Get
            Return strEmail
        End Get
        Set(ByVal value As String)
            strEmail = value
        End Set
    End Property

    Private strDirect_phone As String

    Public Property Direct_phone() As String
        Get
            Return strDirect_phone
        End Get
        Set(ByVal value As String)
            strDirect_phone = value
        End Set
    End Property

    ''' <summary>
    ''' Mobile_phone and Direct_phone are independent and neither is required; either may stay
    ''' Nothing while the other is set.
    ''' </summary>
    Private strMobile_phone As String

    Public Property Mobile_phone() As String
        Get
            Return strMobile_phone
        End Get
        Set(ByVal value As String)
            strMobile_phone = value
        End Set
    End Property

    Private strLanguage As String
    ''' <summary>
    ''' Free text, not checked against any list.
    ''' </summary>
    Public Property Language() As String
        Get
            Return strLanguage
        End Get
        Set(ByVal value As String)
            ' The value is stored as passed, so differing spellings or case of the same language
            ' remain distinct strings.
            strLanguage = value
        End Set
    End Property
End Class
