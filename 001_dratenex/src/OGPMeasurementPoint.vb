Imports System.Text

Public Class OGPMeasurementPoint
    Public PartNo As String
    Public MeasurementValues As New List(Of OGPMeasurementValue)

    Public Sub ParseMeasurement(text As String)
        If Not text.StartsWith("Artikel") Then
            Throw New FormatException("Row must begin with Artikel. " & text)
        End If

        Dim param() = Split(text, "|")
        ' The part number is the fifth field (index 4), so at least five fields are needed. For
        ' example, "Artikel|a|b|c|PN1" gives PN1.
        If param.Length < 5 Then
            Throw New FormatException("Row is invalid. It must contain part number on position 5. " & text)
        End If
        PartNo = param(4)
    End Sub

    ''' <summary>
    ''' Each call adds one value, in the order the rows arrive.
    ''' </summary>
    Public Sub ParseMeasurementValue(text As String)
        Dim measurementValue As New OGPMeasurementValue
        measurementValue.ParseMeasurement(text)
        MeasurementValues.Add(measurementValue)
    End Sub

    Public Overrides Function ToString() As String
        Dim sb As New StringBuilder
        sb.AppendLine("PartNo: " & Me.PartNo)
        For Each measurementValue In Me.MeasurementValues
            sb.AppendLine(measurementValue.ToString)
        Next
        Return sb.ToString
    End Function

End Class
