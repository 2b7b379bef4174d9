''' <summary>
''' Holds one page name with an integer security level and free-text notes. Each value sits in its
''' own private field and is exposed unchanged through a read/write property, with no validation or
''' range check.
''' </summary>
Public Class Security_per_site

    Private strPage_name As String
    Private intSecurity_level As Integer
    Private strNotes As String


    Public Property Page_name() As String
        Get
            Return Me.strPage_name
        End Get
        Set(ByVal value As String)
            Me.strPage_name = value
        End Set
    End Property

    Public Property Security_level() As Integer
        Get
            Return Me.intSecurity_level
        End Get
        Set(ByVal value As Integer)
            Me.intSecurity_level = value
        End Set
    End Property
    Public Property Notes() As String
        Get
            Return Me.strNotes
        End Get
        Set(ByVal value As String)
            Me.strNotes = value
        End Set
    End Property

End Class
