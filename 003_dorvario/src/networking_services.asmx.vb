Imports System.Web.Services


<System.Web.Services.WebService(Namespace:="http://203.0.113.10/")> _
<System.Web.Services.WebServiceBinding(ConformsTo:=WsiProfiles.BasicProfile1_1)> _
Partial Public Class dorvario
    Inherits System.Web.Services.WebService

End Class
