' Holds a notification as a set of public fields and serializes it with
' JsonConvert.SerializeObject. The private enum is changed through SetState and reaches the JSON
' only through the read-only state property, which maps it to lowercase text. GetEventType returns
' a fixed label.
Imports Newtonsoft.Json

Public Class ServerNotification

    Public Enum NotificationState
        Pending
        Success
        Done
        Fail
        Warning
    End Enum




    ''' <summary>
    ''' A new notification therefore serializes with state "success".
    ''' </summary>
    Private _state As NotificationState = NotificationState.Success
    Public header As String = ""
    Public message As String = ""
    Public selfClosing As Boolean = True
    Public closeAfter As Integer = 3000
    Public playSound As Boolean = False
    Public machine_id As String = Nothing
    Public user As String = Nothing
    Public channelId As String = Nothing
    Public relevantTime As Integer = 900000  'ms = 15 min

    Public ReadOnly Property state As String
        Get
            Select Case _state
                Case NotificationState.Pending
                    Return "pending"
                Case NotificationState.Done
                    Return "done"
                Case NotificationState.Success
                    Return "success"
                Case NotificationState.Fail
                    Return "fail"
                Case NotificationState.Warning
                    Return "warning"
                ' Reached only by a value outside the five members, such as an integer cast to
                ' NotificationState.
                Case Else
                    Return "NotSupported"
            End Select
        End Get
    End Property

    Public Sub SetState(state As NotificationState)
        _state = state
    End Sub

    Public Overrides Function ToString() As String
        Return JsonConvert.SerializeObject(Me)
    End Function
    Public Function GetEventType() As String
        Return "ServerNotification"
    End Function
End Class
