''' <summary>
''' Pairs a string value with display text, renders it through a format string and compares mainly
''' by value. ToString fills the {t} and {v} placeholders, and Equals accepts another TextToValue, a
''' String or an Integer. The IConvertible members return fixed results and never convert the value
''' itself.
''' </summary>
Public Class TextToValue
    Implements IConvertible

    ''' <summary>
    ''' The default shows only the text. With value "42", text "Steel" and format "{v} - {t}",
    ''' ToString gives "42 - Steel".
    ''' </summary>
    Private formatString As String = "{t}"
    Public value As String
    Public text As String

    Public Sub New(value As String, text As String)
        Me.value = value
        Me.text = text
    End Sub

    Public Sub New(value As String, text As String, formatString As String)
        Me.value = value
        Me.text = text
        Me.formatString = formatString
    End Sub

    Public Overrides Function ToString() As String
        Return formatString.Replace("{t}", text).Replace("{v}", value)
    End Function

    ''' <summary>
    ''' Another TextToValue must match on both value and text, while a String matches the value
    ''' alone. An Integer matches by its string form, so 42 equals value "42", and any other object
    ''' is unequal.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        If obj Is Nothing Then
            Return False
        End If

        If TypeOf obj Is TextToValue Then
            Return value = DirectCast(obj, TextToValue).value And text = DirectCast(obj, TextToValue).text
        End If

        If TypeOf obj Is String Then
            Return value = obj
        End If

        If TypeOf obj Is Integer Then
            Return value = obj.ToString
        End If

        Return False

    End Function

    ''' <summary>
    ''' Every conversion ignores value and text. The signed and floating-point members return -1,
    ''' while the Boolean, Byte, Char, DateTime and unsigned members return the type's default.
    ''' ToType hands -1 to Convert.ChangeType for the requested type.
    ''' </summary>
    Public Function GetTypeCode() As TypeCode Implements IConvertible.GetTypeCode
        Return TypeCode.Object
    End Function

    Public Function ToBoolean(provider As IFormatProvider) As Boolean Implements IConvertible.ToBoolean
        Return Nothing
    End Function

    Public Function ToByte(provider As IFormatProvider) As Byte Implements IConvertible.ToByte
        Return Nothing
    End Function

    Public Function ToChar(provider As IFormatProvider) As Char Implements IConvertible.ToChar
        Return Nothing
    End Function

    Public Function ToDateTime(provider As IFormatProvider) As Date Implements IConvertible.ToDateTime
        Return Nothing
    End Function

    Public Function ToDecimal(provider As IFormatProvider) As Decimal Implements IConvertible.ToDecimal
        Return -1
    End Function

    Public Function ToDouble(provider As IFormatProvider) As Double Implements IConvertible.ToDouble
        Return -1
    End Function

    Public Function ToInt16(provider As IFormatProvider) As Short Implements IConvertible.ToInt16
        Return -1
    End Function

    Public Function ToInt32(provider As IFormatProvider) As Integer Implements IConvertible.ToInt32
        Return -1
    End Function

    Public Function ToInt64(provider As IFormatProvider) As Long Implements IConvertible.ToInt64
        Return -1
    End Function

    Public Function ToSByte(provider As IFormatProvider) As SByte Implements IConvertible.ToSByte
        Return -1
    End Function

    Public Function ToSingle(provider As IFormatProvider) As Single Implements IConvertible.ToSingle
        Return -1
    End Function

    ''' <summary>
    ''' Ignores the provider and gives the same formatted text as ToString().
    ''' </summary>
    Public Overloads Function ToString(provider As IFormatProvider) As String Implements IConvertible.ToString
        Return ToString()
    End Function

    Public Function ToType(conversionType As Type, provider As IFormatProvider) As Object Implements IConvertible.ToType
        Return Convert.ChangeType(-1, conversionType)
    End Function

    Public Function ToUInt16(provider As IFormatProvider) As UShort Implements IConvertible.ToUInt16
        Return Nothing
    End Function

    Public Function ToUInt32(provider As IFormatProvider) As UInteger Implements IConvertible.ToUInt32
        Return Nothing
    End Function

    Public Function ToUInt64(provider As IFormatProvider) As ULong Implements IConvertible.ToUInt64
        Return Nothing
    End Function

End Class
