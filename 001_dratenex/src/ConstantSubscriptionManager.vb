''' <summary>
''' Publishes fixed start values as process value changes. Each SubscribeValue call converts the
''' given string to the requested data type and raises ProcessValueChange at once, stamped with the
''' current time and quality 192. Nothing is stored, so every call produces exactly one event.
''' </summary>
Public Class ConstantSubscriptionManager
    Public Event ProcessValueChange(updatedItem As ProcessValueChangeEventArgs)
    Public Event LoggValue(loggText As String)

    Public Sub SubscribeValue(Record_no As Integer, start_value As String, requested_data_type As String)
        ' Record numbers of zero or below throw before any event is raised.
        If Record_no <= 0 Then
            Throw New Exception("Invalid subscribevalue. Record_no: " & Record_no & ".")
        End If

        RaiseEvent ProcessValueChange(New ProcessValueChangeEventArgs(Record_no, New ValueTimestampQuality(GetData(start_value, requested_data_type), Now, 192)))
    End Sub
    Private Function GetData(start_value As String, requested_data_type As String) As Object
        Try
            ' A null or empty type takes the string path; ToLower makes type names
            ' case-insensitive.
            If String.IsNullOrEmpty(requested_data_type) Then requested_data_type = "default"
            Select Case requested_data_type.ToLower()
                Case "default"
                    Return start_value
                Case "blob"
                    Return start_value
                Case "bstr"
                    Return start_value
                Case "bool"
                    Return CType(start_value, Boolean)
                Case "decimal"
                    Return StringToDouble(start_value)
                Case "int"
                    ' Every integer type name yields a 32-bit Integer. VB rounds a Double half to
                    ' even, so 2.5 gives 2 and 3.5 gives 4, and values outside the Integer range
                    ' throw and are caught below.
                    Return CType(StringToDouble(start_value), Integer)
                Case "i1"
                    Return CType(StringToDouble(start_value), Integer)
                Case "i2"
                    Return CType(StringToDouble(start_value), Integer)
                Case "i4"
                    Return CType(StringToDouble(start_value), Integer)
                Case "i8"
                    Return CType(StringToDouble(start_value), Integer)
                Case "uint"
                    Return CType(StringToDouble(start_value), Integer)
                Case "ui1"
                    Return CType(StringToDouble(start_value), Integer)
                Case "ui2"
                    Return CType(StringToDouble(start_value), Integer)
                Case "ui4"
                    Return CType(StringToDouble(start_value), Integer)
                Case "ui8"
                    Return CType(StringToDouble(start_value), Integer)
            End Select
        Catch ex As Exception
            RaiseEvent LoggValue("Exception in CSVSubscriptionManager - GetData, message: " & ex.Message)
        End Try
        ' Reached for unknown type names and after a logged conversion failure, so both give back
        ' the original string.
        Return start_value
    End Function
End Class
