Imports System.Reflection
Imports System.Threading

' Under Mono, every WindowsFormsSynchronizationContext posts to one hidden control, made on the
' thread that first used the class in the process; xunit may run a later test on another thread,
' and the client's start workers then never hand their completions back to the test's thread. A
' client test calls UseThisThread first: the contexts then post to the thread the test runs on, as
' WinForms' context posts to the thread that installed it on .NET.
Public Module UiThread

    Public Sub UseThisThread()
        Dim invoke_control As FieldInfo = GetType(WindowsFormsSynchronizationContext).GetField("invoke_control", BindingFlags.NonPublic Or BindingFlags.Static)
        If invoke_control IsNot Nothing Then
            Dim target As New Control()
            target.CreateControl()
            invoke_control.SetValue(Nothing, target)
        End If
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
    End Sub

End Module
