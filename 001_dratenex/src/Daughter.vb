' Holds one selectable item: an id, a key and a description as text, plus a Choosen flag, each
' kept in a private field behind a plain get/set property with no checks or conversion.
Imports DevExpress.XtraEditors.DXErrorProvider.ControlHelpers

Public Class Daughter

    Private strDaughter_id As String
    Private strDaughter_key As String
    Private strDaughter_description As String
    Private bolChoosen As Boolean

    Public Property Daughter_id As String
        Get
            Return strDaughter_id
        End Get
        Set(value As String)
            strDaughter_id = value
        End Set
    End Property

    Public Property Daughter_key As String
        Get
            Return strDaughter_key
        End Get
        Set(value As String)
            strDaughter_key = value
        End Set
    End Property

    Public Property Daughter_description As String
        Get
            Return strDaughter_description
        End Get
        Set(value As String)
            strDaughter_description = value
        End Set
    End Property

    ''' <summary>
    ''' Only stored here; nothing in this class sets or reads the flag apart from the property
    ''' itself.
    ''' </summary>
    Public Property Choosen As Boolean
        Get
            Return bolChoosen
        End Get
        Set(value As Boolean)
            bolChoosen = value
        End Set
    End Property
End Class
