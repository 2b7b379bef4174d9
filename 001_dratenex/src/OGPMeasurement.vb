Imports System.Text

''' <summary>
''' Built from a measuring-machine report. Header rows set Name and MeasurementTime, each Artikel
''' row starts a point, and the rows after it are that point's values.
''' </summary>
Public Class OGPMeasurement
    Public Name As String
    Public MeasurementTime As Date
    Public CompletedMeasurement As Boolean = False
    Public RecordLink As Integer
    Public MeasurementPoints As New List(Of OGPMeasurementPoint)

    Sub New(RecordLink As Integer)
        Me.RecordLink = RecordLink
    End Sub

    ''' <summary>
    ''' Rows are split on CRLF only, so a report with bare LF endings arrives as one row. Any
    ''' exception stops parsing at that row and is only logged, keeping what was parsed so far.
    ''' CompletedMeasurement stays False unless an End! row was reached.
    ''' </summary>
    Public Sub ParseMeasurement(measurement As String)
        Dim rows = Split(measurement, vbCrLf)
        Dim currentRow As String = ""
        Try
            For Each row In rows
                currentRow = row
                ' Prefixes are tested in this order, so a value row whose label starts with NAME,
                ' DATE, TIME, Artikel or End! is treated as that row type.
                If row.StartsWith("NAME") Then
                    logg("NAME row: " & row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ParseNameRow(row)
                ElseIf row.StartsWith("DATE") Then
                    logg("DATE row: " & row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ParseDateRow(row)
                ElseIf row.StartsWith("TIME") Then
                    logg("TIME row: " & row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ParseTimeRow(row)
                ElseIf row.StartsWith("Artikel") Then
                    logg("Artikel row: " & row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Dim measurementPoint As New OGPMeasurementPoint
                    measurementPoint.ParseMeasurement(row)
                    MeasurementPoints.Add(measurementPoint)
                ElseIf row.StartsWith("End!") Then
                    logg("End! row: " & row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    CompletedMeasurement = True
                Else
                    logg("Value row: " & row, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    ' Empty rows, such as the one after a trailing CRLF, are skipped.
                    If Not String.IsNullOrEmpty(row) Then
                        If MeasurementPoints.Count = 0 Then
                            Throw New FormatException("Invalid format. Measurement value provided before measurement point.")
                        End If
                        ' A value always belongs to the most recent Artikel row.
                        MeasurementPoints(MeasurementPoints.Count - 1).ParseMeasurementValue(row)
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception while parseing row: " & currentRow & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub ParseNameRow(row As String)
        ' The name is the second field.
        Dim param() = row.Split(OGPMeasurementValue.FieldSeparator) 'NAME|237991845_PP143-14|20240926_124137|
        Me.Name = param(1)
    End Sub

    ''' <summary>
    ''' Expects dd.MM.yy at fixed positions, e.g. "26.09.24" gives 2024-09-26. The century is always
    ''' 2000. The time already set is kept, so DATE and TIME rows may come in either order.
    ''' </summary>
    Private Sub ParseDateRow(row As String)
        Dim param() = row.Split(OGPMeasurementValue.FieldSeparator) 'DATE|26.09.24||
        Dim val = param(1)
        Me.MeasurementTime = New DateTime(2000 + Integer.Parse(val.Substring(6, 2)), Integer.Parse(val.Substring(3, 2)), Integer.Parse(val.Substring(0, 2)), Me.MeasurementTime.Hour, Me.MeasurementTime.Minute, Me.MeasurementTime.Second)
    End Sub

    ''' <summary>
    ''' Expects HH:mm:ss at fixed positions, e.g. "16:25:44". The date already parsed is kept.
    ''' </summary>
    Private Sub ParseTimeRow(row As String)
        Dim param() = row.Split(OGPMeasurementValue.FieldSeparator) 'TIME|16:25:44||
        Dim val = param(1)
        Me.MeasurementTime = New DateTime(Me.MeasurementTime.Year, Me.MeasurementTime.Month, Me.MeasurementTime.Day, Integer.Parse(val.Substring(0, 2)), Integer.Parse(val.Substring(3, 2)), Integer.Parse(val.Substring(6, 2)))
    End Sub

    Public Overrides Function ToString() As String
        Dim sb As New StringBuilder
        sb.AppendLine("Name: " & Me.Name)
        sb.AppendLine("MeasurementTime: " & Me.MeasurementTime.ToString("yyyy-MM-dd HH:mm:ss"))
        sb.AppendLine("CompletedMeasurement: " & Me.CompletedMeasurement)
        For Each measurementPoint In Me.MeasurementPoints
            sb.AppendLine(measurementPoint.ToString)
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Writes one row per measurement value and repeats the header and point fields on each row. A
    ''' measurement with no values gives an empty table.
    ''' </summary>
    Public Function StoreInDatabase() As Boolean
        Dim ds As New DataSet()
        Dim dt As New DataTable()
        dt.Columns.Add("measurement_name", GetType(String))
        dt.Columns.Add("trans_time", GetType(Date))
        dt.Columns.Add("part_no", GetType(String))
        dt.Columns.Add("record_link", GetType(Integer))
        dt.Columns.Add("measurement_value_name", GetType(String))
        dt.Columns.Add("nominal_value", GetType(Double))
        dt.Columns.Add("upper_tolerance_value", GetType(Double))
        dt.Columns.Add("lower_tolerance_value", GetType(Double))
        dt.Columns.Add("actual_value", GetType(Double))
        dt.Columns.Add("measurement_point_number", GetType(Integer))
        dt.Columns.Add("measurement_value_number", GetType(Integer))
        ds.Tables.Add(dt)

        For measurementPointNo = 0 To Me.MeasurementPoints.Count - 1
            Dim measurementPoint As OGPMeasurementPoint = Me.MeasurementPoints(measurementPointNo)
            For measurementValueNo = 0 To measurementPoint.MeasurementValues.Count - 1
                Dim measurementValue As OGPMeasurementValue = measurementPoint.MeasurementValues(measurementValueNo)
                Dim dr As DataRow = dt.NewRow
                dr("measurement_name") = Me.Name
                dr("trans_time") = Me.MeasurementTime
                dr("part_no") = measurementPoint.PartNo
                dr("record_link") = Me.RecordLink
                dr("measurement_value_name") = measurementValue.UserLabel
                dr("nominal_value") = measurementValue.Nominal
                ' Limits are stored as absolute values. For example, nominal 10.0 with upper 0.05
                ' and lower -0.05 gives 10.05 and 9.95. LowerTolerance is added, so a limit below
                ' nominal needs a negative value.
                dr("upper_tolerance_value") = measurementValue.Nominal + measurementValue.UpperTolerance
                dr("lower_tolerance_value") = measurementValue.Nominal + measurementValue.LowerTolerance
                dr("actual_value") = measurementValue.Actual
                ' Zero-based positions in the order the rows were parsed.
                dr("measurement_point_number") = measurementPointNo
                dr("measurement_value_number") = measurementValueNo
                dt.Rows.Add(dr)
            Next
        Next

        ' Returns False without calling the web service when ds_is_valid does not accept the data
        ' set.
        If ds_is_valid(ds) Then
            Return objws.fensavo_create_ogp_measurements(StrCompany_id, StrCompany_key, ds)
        End If
        Return False
    End Function

End Class
