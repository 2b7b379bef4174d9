''' <summary>
''' Plain data holder for one label request: reporting and test-mode flags, load carrier, batch, an
''' array of clsScalaInsertArticle rows, order, dates, printer and product-group fields; no
''' behaviour of its own.
''' </summary>
Public Class clsScalaLabel
    Public reportingSystemName As String
    Public testMode As Boolean
    Public reportOperation As Integer

    Public loadCarrier As String
    Public noFileGeneration As Boolean
    Public batchID As String
    Public quantityLeftInTO As Integer
    Public articles() As clsScalaInsertArticle
    Public customerOrderNr As String
    Public productionDate As Date
    Public printerName As String
    Public plannedDelivery As Date
    Public prodGroup, prodGroupPick As String
    Public ral As String
    Public signum As String
    Public abcdz As String
    Public extraInfo As String
    Public sC01013 As String

End Class
