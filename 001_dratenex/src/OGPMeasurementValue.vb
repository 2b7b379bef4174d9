Public Class OGPMeasurementValue
    Public UserLabel As String
    Public Nominal As Double
    Public UpperTolerance As Double
    Public LowerTolerance As Double
    Public Actual As Double

    ''' <summary>
    ''' Shared and writable: changing it affects parsing and ToString in every instance, and the
    ''' NAME, DATE and TIME rows.
    ''' </summary>
    Public Shared FieldSeparator As String = "|"

    ''' <summary>
    ''' Needs at least five fields: label, nominal, upper tolerance, lower tolerance, actual. Fewer
    ''' fields throw IndexOutOfRangeException.
    ''' </summary>
    Public Sub ParseMeasurement(text As String)
        Dim param() = Split(text, FieldSeparator)
        UserLabel = param(0)
        Nominal = StringToDouble(param(1))
        UpperTolerance = StringToDouble(param(2))
        LowerTolerance = StringToDouble(param(3))
        Actual = StringToDouble(param(4))
    End Sub

    Public Overrides Function ToString() As String
        Return UserLabel & FieldSeparator & DoubleToString(Nominal) & FieldSeparator & DoubleToString(UpperTolerance) & FieldSeparator & DoubleToString(LowerTolerance) & FieldSeparator & DoubleToString(Actual) & FieldSeparator
    End Function

End Class
