''' <summary>
''' Empty form class with no members or behaviour defined here.
''' </summary>
Public Class frmReport_qty

End Class
