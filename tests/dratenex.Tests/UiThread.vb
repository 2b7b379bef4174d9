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

    ''' <summary>
    ''' Under Mono, a form disposed inside its own ShowDialog (its window gone before the loop saw
    ''' it close) can leave that loop waiting for WM_QUIT, where .NET's ends: the quit message,
    ''' posted to a form of this thread, ends it.
    ''' </summary>
    Public Sub EndModalLoop(owner As Control)
        Dim forms As Assembly = GetType(Form).Assembly
        Dim msg As Type = forms.GetType("System.Windows.Forms.Msg", True)
        Dim post As MethodInfo = forms.GetType("System.Windows.Forms.XplatUI", True).GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        Const WM_QUIT As Integer = &H12
        post.Invoke(Nothing, New Object() {owner.Handle, [Enum].ToObject(msg, WM_QUIT), IntPtr.Zero, IntPtr.Zero})
    End Sub

End Module
