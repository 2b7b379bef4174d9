''' <summary>
''' Holds one server entry made of a base address, a description, a selected flag and a company id.
''' The service and admin endpoints are formed by appending fixed paths to Address. ToFileRow writes
''' the four fields joined by Separator, and ToString shows only the description.
''' </summary>
Public Class Server_Item
    Public Shared Separator = "&"
    Public Shared Address_stub As String = "/localws/Service1.asmx"
    Public Shared Admin_address_stub As String = "/adminws/webserviceadmin.asmx"
    Public Address As String
    Public Description As String
    Public Selected As Boolean
    Public Company_id As String = ""
    Public ReadOnly Property FensavoAddress() As String
        Get
            ' Returns Nothing rather than just the path when no address is set.
            If Address Is Nothing Then Return Nothing
            Return Address & Address_stub
        End Get
    End Property

    Public ReadOnly Property FensavoAdminAddress() As String
        Get
            If Address Is Nothing Then Return Nothing
            Return Address & Admin_address_stub
        End Get
    End Property

    Public Sub New(ByVal Address As String, ByVal Description As String, ByVal Selected As Boolean)
        Me.Address = Address
        Me.Description = Description
        Me.Selected = Selected
    End Sub
    Public Sub New(ByVal Address As String, ByVal Description As String, ByVal Selected As Boolean, ByVal company_id As String)
        Me.Address = Address
        Me.Description = Description
        Me.Selected = Selected
        Me.Company_id = company_id
    End Sub


    Public Overrides Function ToString() As String
        Return Description
    End Function
    Public Function ToFileRow() As String
        ' A null or empty Address is written as an empty field, e.g. "srv1", "Main", True, "7"
        ' gives "srv1&Main&True&7".
        Return IIf(String.IsNullOrEmpty(Me.Address), "", Me.Address) & Server_Item.Separator & Me.Description & Server_Item.Separator & Me.Selected.ToString & Server_Item.Separator & Company_id
    End Function
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        ' Ignores Selected, so entries that differ only in selection are equal; other types fall
        ' back to reference equality.
        If obj Is Nothing Then
            Return False
        ElseIf TypeOf obj Is Server_Item Then
            Return (CType(obj, Server_Item).Address = Me.Address AndAlso CType(obj, Server_Item).Company_id = Me.Company_id AndAlso CType(obj, Server_Item).Description = Me.Description)
        End If
        Return MyBase.Equals(obj)
    End Function
End Class
