''' <summary>
''' Holds the payload that Json.NET serializes for insert-lc, with each public field becoming a JSON
''' property of the same name. update_work_order_info leaves prodGroupPick, ral, abcdz, extraInfo
''' and sC01013 unset, so they are sent as null.
''' </summary>
Public Class clsScalaInsertLC
    Public Sub New()

    End Sub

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
    Public prodGroup As String
    Public prodGroupPick As String
    Public ral As String
    Public signum As String 'maskin id

    Public abcdz As String 'abcdz_code
    Public extraInfo As String
    Public sC01013 As String

End Class
