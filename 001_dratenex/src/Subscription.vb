''' <summary>
''' Base for a value source that raises ValueChanged with itself and leaves the change details to
''' subclasses.
''' </summary>
Public MustInherit Class Subscription
    Public Event ValueChanged(ByVal Subscription As Subscription)
    Public Record_No As Integer
    Public MustOverride Function GetProcessValueChangeEvent() As ProcessValueChangeEventArgs

    Protected Sub OnValueChanged()
        RaiseEvent ValueChanged(Me)
    End Sub

End Class
