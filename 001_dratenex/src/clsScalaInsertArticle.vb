''' <summary>
''' Plain data holder for one article row: order and article numbers, quantities, descriptions,
''' production code, operation, position fields and run time, with no behaviour.
''' </summary>
Public Class clsScalaInsertArticle
    Public orderNr As String
    Public articleNr As String
    Public quantity As Integer
    Public quantityLeftInTO As Integer
    Public totalQuantity As Integer
    Public scrappedQuantity As Integer
    Public artBeskrivning1 As String
    Public artBeskrivning2 As String
    Public productionCode As String
    Public operation As Integer
    Public position As String
    Public subPos As String
    Public runTime As String
    Public noReceiptLine As String
End Class
