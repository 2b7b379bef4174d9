''' <summary>
''' Builds the Z command that sets the printer clock as two-digit year, month, day, hour, minute and
''' second after the type character. The parameterless and DateTime constructors both pass through
''' to the six-part constructor. That constructor checks each part and stores it as padded text for
''' GenerateCommandText to join.
''' </summary>
Public Class VideoJetSetDateAndTimeCommand
    Inherits VideoJetPrinterCommand

    Private Year As String
    Private Month As String
    Private Day As String
    Private Hour As String
    Private Minute As String
    Private Second As String

    Public Sub New()
        Me.New(Now())
    End Sub

    Public Sub New(datetime As DateTime)
        ' Year Mod 100 keeps only the last two digits, so a year ending in 07 becomes 7 before
        ' padding.
        Me.New(datetime.Year Mod 100, datetime.Month, datetime.Day, datetime.Hour, datetime.Minute, datetime.Second)
    End Sub

    Public Sub New(Year As Short, Month As Short, Day As Short, Hour As Short, Minute As Short, Second As Short)
        TYPE = "Z"
        ' Each part is checked in turn, and the first one out of range throws FormatException, so
        ' later parts are not examined.
        If Year < 0 Or Year > 99 Then
            Throw New FormatException("Year must be between 0 and 99. Year: " & Year)
        End If
        Me.Year = PaddWithLeadingZeros(Year.ToString, 2)

        If Month < 1 Or Month > 12 Then
            Throw New FormatException("Month must be between 1 and 12. Month: " & Month)
        End If
        Me.Month = PaddWithLeadingZeros(Month.ToString, 2)

        If Day < 1 Or Day > 31 Then
            Throw New FormatException("Day must be between 1 and 31. Day: " & Day)
        End If
        Me.Day = PaddWithLeadingZeros(Day.ToString, 2)

        If Hour < 0 Or Hour > 23 Then
            Throw New FormatException("Hour must be between 0 and 23. Hour: " & Hour)
        End If
        Me.Hour = PaddWithLeadingZeros(Hour.ToString, 2)

        If Minute < 0 Or Minute > 59 Then
            Throw New FormatException("Minute must be between 0 and 59. Minute: " & Minute)
        End If
        Me.Minute = PaddWithLeadingZeros(Minute.ToString, 2)

        If Second < 0 Or Second > 59 Then
            Throw New FormatException("Second must be between 0 and 59. Second: " & Second)
        End If
        Me.Second = PaddWithLeadingZeros(Second.ToString, 2)
    End Sub

    Protected Overrides Function GenerateCommandText() As String
        'Command Text// Example :[STX]ZYYMMDDHHMMSS[ETX]

        Return TYPE & Year & Month & Day & Hour & Minute & Second
    End Function
End Class
