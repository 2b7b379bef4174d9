''' <summary>
''' Holds one message field for the T command: font number, horizontal and vertical position, a
''' fixed attribute string and the text. GetCommandMessage joins these with no separators.
''' </summary>
Public Class VideoJetUpdateMessageTextCommandMessage

    Private FONT_NUM As String
    Private HORC As String
    Private VERC As String
    Private ATTRIB As String = "000000"
    Private MESSAGE_TEXT As String

    Public Sub New(FONT_NUM As Integer, HORC As Integer, VERC As Integer, MESSAGE_TEXT As String)
        ' Each number is range-checked before padding, so FONT_NUM, HORC and VERC fit widths of 2,
        ' 4 and 3, and out-of-range input throws FormatException.
        If FONT_NUM < 0 Or FONT_NUM > 99 Then
            Throw New FormatException("FONT_NUM " & FONT_NUM.ToString & " is invalid. Must be 0 - 99")
        End If

        Me.FONT_NUM = PaddWithLeadingZeros(FONT_NUM.ToString, 2)

        If HORC < 0 Or HORC > 9999 Then
            Throw New FormatException("HORC " & HORC.ToString & " is invalid. Must be 0 - 9999")
        End If
        Me.HORC = PaddWithLeadingZeros(HORC.ToString, 4)

        If VERC < 0 Or VERC > 999 Then
            Throw New FormatException("VERC " & VERC.ToString & " is invalid. Must be 0 - 999")
        End If
        Me.VERC = PaddWithLeadingZeros(VERC.ToString, 3)

        Me.MESSAGE_TEXT = MESSAGE_TEXT
        ' Nothing becomes empty text, and text longer than 200 characters is cut to its first 200.
        If Me.MESSAGE_TEXT Is Nothing Then Me.MESSAGE_TEXT = ""
        If Me.MESSAGE_TEXT.Length > 200 Then
            Me.MESSAGE_TEXT = Me.MESSAGE_TEXT.Substring(0, 200)
        End If

    End Sub

    Public Function GetCommandMessage() As String
        Return FONT_NUM & HORC & VERC & ATTRIB & MESSAGE_TEXT
    End Function

End Class
