''' <summary>
''' The keys pressed in this program's windows: a message filter on the message loop of the thread
''' that creates it, raising KeyDown for every WM_KEYDOWN whichever control has the focus. The
''' message still goes on to that control. Create it on the UI thread; Dispose removes the filter.
''' </summary>
Public Class KeyboardHook
    Implements IMessageFilter
    Implements IDisposable

    Private Const WM_KEYDOWN As Integer = &H100

    Public Event KeyDown(Key As Keys)

    Public Sub New()
        Application.AddMessageFilter(Me)
    End Sub

    Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
        If m.Msg = WM_KEYDOWN Then
            ' WParam holds the virtual key code, which is the Keys value without modifiers.
            RaiseEvent KeyDown(CType(m.WParam.ToInt32() And Keys.KeyCode, Keys))
        End If
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Application.RemoveMessageFilter(Me)
    End Sub
End Class
