''' <summary>
''' Carries one record as public auto-implemented properties with no logic or validation. Unset
''' members keep their type defaults: Nothing for strings, 0 for Cavities, Location, Status and
''' Cost, False for the flags, and DateTime.MinValue for Purchase_date.
''' </summary>
Public Class Tools

    Public Property Tool_id As String
    Public Property Insert_id As String
    Public Property Description As String
    Public Property Type As String
    Public Property Owner As String
    Public Property Cavities As Integer
    Public Property Purchase_date As DateTime
    Public Property Supplier As String
    Public Property Cost As Double
    Public Property Serial_number As String
    Public Property Type_mode As String
    Public Property Free As Boolean
    Public Property Location As Integer
    Public Property Active As Boolean
    Public Property Status As Integer
    Public Property Old_insert_id As String
    Public Property Department As String


End Class
