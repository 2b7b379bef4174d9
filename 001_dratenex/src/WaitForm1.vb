''' <summary>
''' The wait window that the forms' SplashScreenManagers show while they load: a progress panel whose
''' caption and description the callers set.
''' </summary>
Public Class WaitForm1

    Public Overrides Sub SetCaption(ByVal caption As String)
        MyBase.SetCaption(caption)
        Me.progressPanel1.Caption = caption
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        MyBase.SetDescription(description)
        Me.progressPanel1.Description = description
    End Sub
End Class
