'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Friend access means only code in this assembly can build these event args. A results array
    ''' that is Nothing or empty is accepted here and only fails when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState and exposes them as Error,
        ' Cancelled and UserState, which RaiseExceptionIfNecessary checks.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference itself, not a copy, so later changes to the caller's array
        ' show through Result.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Must run before results is touched. If Error is set it throws a
            ' TargetInvocationException wrapping that error, and if Cancelled is True it throws
            ' InvalidOperationException, so a failed call never yields a value.
            Me.RaiseExceptionIfNecessary()
            ' CType returns Nothing when element 0 is Nothing and throws InvalidCastException when
            ' it holds something other than a DataSet. An empty array throws
            ' IndexOutOfRangeException here.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_list_2_6_HCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only Result reads this array, and it reads only element 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The four arguments describe one completion, so results belongs to the same call that
    ''' exception and cancelled report on.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept without any check, so a Nothing array fails later, as a
        ' NullReferenceException inside Result.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result after a cancelled call throws InvalidOperationException rather than
            ' returning Nothing. A handler that wants no exception should test Cancelled or Error
            ' first.
            Me.RaiseExceptionIfNecessary()
            ' Only slot 0 is converted, and any further elements in the array are ignored.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_list_3_0_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Typed as Object so the cast is deferred to Result and a type mismatch appears there.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Takes the result array first and passes the remaining three values straight to the base
    ''' constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error takes precedence: when both an error and cancellation are recorded, the
            ' TargetInvocationException is the one thrown.
            Me.RaiseExceptionIfNecessary()
            ' A reference cast does not clone the DataSet. Every read of Result returns the same
            ' instance, so changes one handler makes are seen by the next.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_list_3_0_GCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only the constructor assigns it, so Result gives the same answer on every read unless the
    ''' shared array is changed.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to be the first statement in New, before the field
        ' assignment.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The original exception reaches the handler as the InnerException of the thrown
            ' TargetInvocationException, not directly.
            Me.RaiseExceptionIfNecessary()
            ' A subclass of DataSet in slot 0 also passes this cast, because CType accepts derived
            ' types.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_list_3_0_HCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Private, so handlers reach the value only through Result and its error check.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend access stops other assemblies from creating this type with arbitrary results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The length is not checked here. An empty array is accepted and fails with
        ' IndexOutOfRangeException on the first read of Result.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This guard throws, so a handler that only logs failures should read Error instead of
            ' Result.
            Me.RaiseExceptionIfNecessary()
            ' Example: if slot 0 holds a DataSet with two tables, that same DataSet is returned
            ' with both tables.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_list_3_0_NCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Element 0 is expected to be a DataSet, and the array's length is not checked anywhere in the
    ''' class.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' userState is whatever token the caller supplied. The base keeps it so a handler can tell
    ''' overlapping calls apart through UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read, not once, so each access to Result after a failure throws again.
            Me.RaiseExceptionIfNecessary()
            ' When slot 0 is Nothing, the property returns Nothing without throwing, so callers
            ' must test for it before using any tables.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_graph_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Each instance has its own field, and instances share nothing with each other apart from an
    ''' array passed to more than one.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' exception is Nothing for a successful call, and in that case RaiseExceptionIfNecessary does
    ''' not throw for it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On the success path, with Error Nothing and Cancelled False, this returns normally
            ' and the cast below runs.
            Me.RaiseExceptionIfNecessary()
            ' Example: results = {someDataSet} returns someDataSet, while results = {"text"}
            ' throws InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_graph_3_0_HCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array form keeps the constructor signature identical to every other event-args class in
    ''' this file.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' If cancelled is True, Result throws whatever results contains.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The DebuggerStepThrough attribute on the class makes the debugger step over this
            ' check, but it still throws at run time.
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 yields Nothing, and no empty DataSet is created in its place.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_2_6_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The parentheses after the name make this an array of Object rather than a single Object.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Although the parameter is ByVal, an array is a reference, so the caller and this instance
    ''' point at one array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards the read so a value from a failed or cancelled call is never handed back.
            Me.RaiseExceptionIfNecessary()
            ' Index 0 is the first element, because VB arrays are zero-based.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreason_graphCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The class offers no way to replace or clear this field.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Apart from the class name, this is identical to the other DataSet-returning classes in this
    ''' file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If a handler reads Result for a failed call outside a Try block, the exception
            ' escapes the handler.
            Me.RaiseExceptionIfNecessary()
            ' The return type gives callers a typed DataSet even though the stored value is
            ' Object.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_cavity_reduction_in_toolCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the outcome only, while error and cancellation state live in the base class.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' exception, cancelled and userState reach the base unchanged, and this class adds only the
    ''' results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Cancelled is True, InvalidOperationException is thrown even when slot 0 holds a
            ' valid DataSet.
            Me.RaiseExceptionIfNecessary()
            ' Example: for a two-element array {ds, 5}, Result returns ds and the 5 is never read.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_cavity_reduction_in_tool_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The cast to DataSet happens when Result is read, where a mismatch becomes an
    ''' InvalidCastException.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' A results array of Nothing is accepted here without complaint.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This throws before indexing, so a failed call with results Nothing gives the
            ' TargetInvocationException, not a NullReferenceException.
            Me.RaiseExceptionIfNecessary()
            ' Returns a reference to the stored DataSet, so disposing it in one handler affects
            ' anyone else reading the same event args.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analysCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only New assigns it, so it does not change after construction.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Creation is limited to this assembly, and handlers only receive finished instances.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This is the base class's protected check, so its behaviour comes from
            ' AsyncCompletedEventArgs rather than from this class.
            Me.RaiseExceptionIfNecessary()
            ' The DataSet comes back as stored, so its tables and rows are whatever was placed in
            ' slot 0.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analys_2_6_GCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Like each sibling class here, it keeps the whole array although only the first element is
    ''' used.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' No copy of results is made, so changing that array afterwards changes what Result returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check uses the state the base captured at construction, so it reports the
            ' outcome of the call this instance describes.
            Me.RaiseExceptionIfNecessary()
            ' If slot 0 holds an Integer, this throws InvalidCastException, because CType does not
            ' turn a number into a DataSet.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analys_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The only source for Result.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' cancelled and exception are independent and both may be set. In that case Error wins when
    ''' Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that reads Cancelled first can avoid the InvalidOperationException this
            ' would throw.
            Me.RaiseExceptionIfNecessary()
            ' The value is cast again on each read rather than cached, but with an unchanged array
            ' it is the same DataSet each time.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analys_3_0_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Its contents come from whoever calls the constructor, and this class never fills it.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Takes the values in this order: result array, error, cancellation flag, user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Placed first in the property so no array access happens on a failed call.
            Me.RaiseExceptionIfNecessary()
            ' Example: results = {Nothing} returns Nothing, while results = {} throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analys_selectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Held as an array to match the constructor signature shared by every event-args class in this
    ''' file.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' After construction, the base exposes userState unchanged through UserState, so this
    ''' completion can be matched to its request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws the same exception types as the sibling classes: TargetInvocationException
            ' for errors and InvalidOperationException for cancellation.
            Me.RaiseExceptionIfNecessary()
            ' This is a reference conversion, so no data is copied out of the DataSet.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analys_totalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Unlike Error and Cancelled, this value can only be reached through Result.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Any object is accepted in the array, and type checking is deferred to Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Without this line, Result would return values from calls that failed or were
            ' cancelled.
            Me.RaiseExceptionIfNecessary()
            ' An object that is not a DataSet throws InvalidCastException here, after the error
            ' check has passed.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_stopreason_analys_total_selectionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Per-instance storage for this completion's output.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Declared Friend, so outside code can read these args but cannot create them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Because the check and the read sit together, Result either returns the value or
            ' throws, never both.
            Me.RaiseExceptionIfNecessary()
            ' A DataSet with zero tables is a normal result, because the amount of data is not
            ' checked.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_run_timeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds whatever the caller passed, including Nothing.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' After the array, the arguments follow the base constructor's order: exception, cancelled,
    ''' userState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Any exception raised here propagates to whoever reads Result.
            Me.RaiseExceptionIfNecessary()
            ' Result is the only way to get the cast value, as there is no separate typed field.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_run_time_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same storage pattern as the sibling classes.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The error and the flag must reach the base here, because the base exposes them as
        ' read-only afterwards.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When Error is set, the thrown TargetInvocationException carries Error as its
            ' InnerException.
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 returns Nothing, which a caller that binds to the tables must
            ' handle.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_run_time_2_6_HCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' userState may be Nothing, and the base stores it either way.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Shares the array with the caller rather than copying it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation is reported by an InvalidOperationException here, not by a Nothing
            ' result.
            Me.RaiseExceptionIfNecessary()
            ' Example: a DataTable in slot 0 instead of a DataSet throws InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_consumption_tool_analysis_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Index 0 is the only element used.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the array is indexed.
            Me.RaiseExceptionIfNecessary()
            ' Returns the stored DataSet by reference.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_consumption_tool_setup_instructionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Not exposed directly, so Result is its only reader.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Nothing is validated in the constructor, and all checks happen on read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When both an error and cancellation are recorded, the error is the one reported.
            Me.RaiseExceptionIfNecessary()
            ' An empty array fails here with IndexOutOfRangeException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_consumption_tool_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The caller decides what goes into results, and nothing is checked until Result casts it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check runs again on every read.
            Me.RaiseExceptionIfNecessary()
            ' A DataSet with no tables is returned as it is.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_consumption_tool_list_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' exception Nothing together with cancelled False marks a successful completion.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops data from a failed completion from being returned.
            Me.RaiseExceptionIfNecessary()
            ' Slot 0 must hold a DataSet or Nothing, or the cast throws.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_follow_up_setup_per_weekCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Stores the array reference once, at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers can read Error or Cancelled first to avoid this exception.
            Me.RaiseExceptionIfNecessary()
            ' Array elements after index 0 are ignored.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_search_part_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The four inputs come back out as Result, Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On failure this throws TargetInvocationException, and on cancellation
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary()
            ' Example: {ds} returns ds.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_search_tool_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Instances are built only inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' No data is returned after an error or cancellation.
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 returns Nothing without throwing.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_order_partsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' results is kept by reference, not copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check runs on each read of the property.
            Me.RaiseExceptionIfNecessary()
            ' Content other than a DataSet throws InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_infoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Same constructor contract as the other classes in this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws here even if data was stored.
            Me.RaiseExceptionIfNecessary()
            ' An empty array throws IndexOutOfRangeException instead of returning Nothing.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_newCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The results array is stored without a length or type check.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error is re-thrown wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary()
            ' A derived DataSet type is accepted by this cast.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_2_3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' userState goes to the base and is returned unchanged through UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards every read of Result.
            Me.RaiseExceptionIfNecessary()
            ' Returns the same instance on repeated reads while the array is unchanged.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_2_4_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Friend access limits creation to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error is checked before Cancelled.
            Me.RaiseExceptionIfNecessary()
            ' Slot 0 holding Nothing returns Nothing.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_2_6_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The array is shared with the caller, not copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws instead of returning data after a failure.
            Me.RaiseExceptionIfNecessary()
            ' A wrong type in slot 0 throws InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Arguments pass to the base unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Read Cancelled first to avoid InvalidOperationException in a handler.
            Me.RaiseExceptionIfNecessary()
            ' Extra elements in the array are ignored.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_3_0_ECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The constructor performs no validation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The failure exception is wrapped, and the original is available as InnerException.
            Me.RaiseExceptionIfNecessary()
            ' The returned DataSet is the stored object itself.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_availability_level_descriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Same contract as the sibling DataSet classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every access, not only the first.
            Me.RaiseExceptionIfNecessary()
            ' results = {} throws IndexOutOfRangeException here.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_3_0_FCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Stores the array reference and does nothing more.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on error or cancellation before any read.
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 yields Nothing.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_3_0_GCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Creation is limited to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error wins over cancellation when both are recorded.
            Me.RaiseExceptionIfNecessary()
            ' Only a DataSet or Nothing passes this cast.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_part_info_3_0_MCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the call's output, but here slot 0 is read as a number rather than a DataSet.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Same constructor contract as the DataSet classes; only the type of Result differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' A failed or cancelled call throws here instead of returning 0, so a 0 from Result
            ' comes from slot 0, not from a failure.
            Me.RaiseExceptionIfNecessary()
            ' CInt converts rather than only unboxing. Nothing gives 0, a boxed Double 2.5 gives 2
            ' and 3.5 gives 4 by banker's rounding, and the string "42" gives 42. A non-numeric
            ' string throws InvalidCastException, and a value outside the Integer range throws
            ' OverflowException.
            Return CInt(Me.results(0))
        End Get
    End Property
End Class
