''' <summary>
''' Completion data for fensavo_get_host_alive_status. Result is a String and can only be read
''' after a call that neither failed nor was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_host_alive_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the array of return values passed to the constructor. This class reads element 0 of it
    ''' and nothing else, and no member writes to the field after the constructor.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend scope limits construction to code in the same assembly. The exception, the cancelled
    ''' flag and userState go to the base class, which exposes them as Error, Cancelled and
    ''' UserState, so a handler can check them before it touches Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Arrays are reference types, so this stores a reference to the caller's array rather than
        ' a copy. If the array's owner later changes it, Result shows the change.
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary checks Error first and throws a TargetInvocationException
            ' that wraps it. It then throws InvalidOperationException if Cancelled is set. A
            ' handler that wants no exception should test Error and Cancelled itself before it
            ' reads Result.
            Me.RaiseExceptionIfNecessary()
            ' CType from Object to String goes through the Visual Basic conversion helpers. A
            ' non-string element such as the Integer 42 comes back as "42", and a Nothing element
            ' gives Nothing. A Nothing or empty array throws here, after the checks above have
            ' passed.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_generic_stop_reasons. Result is a String, unlike the
''' DataSet-returning stop-reason types below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_generic_stop_reasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same single-slot layout as the type above: element 0 carries the reply, and any further
    ''' elements are ignored.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The constructor does no validation. A failed call may still hand in an array, and a
    ''' successful one may hand in Nothing; nothing is checked until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' No value is cached, so every access repeats the error and cancellation check and the
    ''' conversion. Reading Result twice in a failed callback throws twice.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' The String cast lets a reply of another simple type through as text, which the
            ' DataSet types below do not allow.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_generic_stop_reasons_ds. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_generic_stop_reasons_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array keeps the raw reply object. Result narrows it to a DataSet only when it is read,
    ''' not when it is stored.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception given here is what Result rethrows, wrapped, on a later read. Passing
        ' Nothing with cancelled False is what lets Result reach the array.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Declaring the type as DataSet decides the cast below. Changing it to String would swap a
    ''' strict reference cast for the looser Visual Basic string conversion.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' CType from Object to DataSet is a reference cast, not a conversion. If element 0
            ' holds a String, for example, an InvalidCastException is thrown, while a Nothing
            ' element passes through as Nothing.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_generic_stop_reasons_2_3. Result is a DataSet, and reading it
''' rethrows a failed call's error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_generic_stop_reasons_2_3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Result indexes this array directly. A completion built with an empty array would throw
    ''' IndexOutOfRangeException on the first successful read, after the error and cancellation
    ''' checks have passed.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' userState passes through untouched. When several calls are outstanding at once, it is what
    ''' lets a handler tell which request this completion answers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This check runs before the index, so a failed call shows up as a
            ' TargetInvocationException whose InnerException is the original error. It does not
            ' show up as an index or cast error caused by a missing reply.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_generic_stop_reasons_2_5. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_generic_stop_reasons_2_5CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Private with no setter: once constructed, the reply array cannot be replaced. It can only be
    ''' read through Result.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Result returns the stored DataSet itself, not a copy. A handler that edits its tables
    ''' changes what any later read of Result on this instance returns.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error takes precedence over Cancelled in this check. A call that both failed and was
            ' cancelled reports the failure, not the cancellation.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_generic_stop_reasons_2_6. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_generic_stop_reasons_2_6CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Element 0 is the only slot read. A reply array with extra entries is accepted, and the extra
    ''' entries are ignored.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Each read goes through the error and cancellation check, so a handler should read Result
    ''' once into a local variable rather than repeatedly.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' A Nothing in element 0 gives Nothing here, not an empty DataSet. Code that goes
            ' straight to .Tables on the result throws NullReferenceException in that case.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_stop_reasons_by_group. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_stop_reasons_by_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Stores the reply array as given. The base class holds the error, cancellation and user state
    ''' separately, so those stay readable even when this array is Nothing.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor must run first in Visual Basic. It sets the Error, Cancelled and
        ' UserState fields that RaiseExceptionIfNecessary later inspects.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When the call was cancelled, this throws InvalidOperationException, and no DataSet
            ' is returned even if the array holds one.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_divide_stop_get_stop_reasons_by_group. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_divide_stop_get_stop_reasons_by_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Kept separate from the group lookup above, even though the layout is identical. A handler
    ''' for one call cannot be attached where the other event args type is expected.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Like its neighbours, Result is the only public member added. Error, Cancelled and UserState
    ''' come from the base class.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Example: if element 0 is a DataSet with two tables, the same instance is returned
            ' with both tables. If element 0 is the String "x", the cast throws
            ' InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_stop_reasons_by_group_and_line. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_stop_reasons_by_group_and_lineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array reference is shared with whoever built this object, so it must not be reused for
    ''' another completion while a handler may still read Result.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Reading Result on a failed call throws instead of returning Nothing. The usual pattern is to
    ''' check e.Error first and read e.Result only when it is Nothing and e.Cancelled is False.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_planned_orders_with_priority. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_planned_orders_with_priorityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same reply layout as the running-order types: one DataSet expected in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error is set, this throws before the array is touched, so a Nothing array on a
            ' failed call never causes a NullReferenceException here.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine. Result is a String, while the
''' running-order types after it return a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The reply is kept as Object, so this type can carry a String while the _ds variants that
    ''' follow carry a DataSet in the same slot.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' This String Result and the DataSet Result of the _ds type both read element 0. Only the
    ''' declared type, and so the cast, differs.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' If element 0 is Nothing, Result is Nothing rather than an empty string. A Visual
            ' Basic comparison with "" treats both alike, but calling .Length on the result throws
            ' NullReferenceException.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_ds. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the reply for the _ds variant. Unlike the plain String type above, nothing here turns
    ''' a non-DataSet reply into text.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' A reply typed as a String by mistake would throw InvalidCastException here rather
            ' than being converted.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_ds_2. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_ds_2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Each numbered variant keeps its own event args type with the same one-slot array, so
    ''' handlers for different variants are not interchangeable.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check is repeated on every read, so reading Result inside a loop over rows
            ' re-runs it each time.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_ds_3_0_N. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_ds_3_0_NCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same layout: slot 0 holds the DataSet; other slots, if any, are never read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation is reported as InvalidOperationException. Code catching only
            ' TargetInvocationException will not catch a cancelled call.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_ds. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Stored untouched; any DataSet inside is not cloned at construction or on read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Nothing passes through the DataSet cast unchanged, so a successful call with an
            ' empty reply slot yields Nothing rather than an exception.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_on_machine. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_on_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The array is not checked for length. Validation happens only implicitly, through the index
    ''' in Result.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When Error is set, the wrapped exception is a new TargetInvocationException on each
            ' read, with the original error as InnerException.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_specified_order. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_specified_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One reply slot, read as a DataSet. Other slots in the array are not read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' The returned DataSet is shared. If two handlers both modify its rows, each sees the
            ' other's changes.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_specified_order_3_0_B. Result is a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_specified_order_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The reply array stays private, so callers cannot reach slot 0 without passing the check in
    ''' Result.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Strict cast: only a DataSet or a type derived from DataSet gets through. Anything
            ' else throws InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_specified_order_3_0_C. Result is a
''' DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_specified_order_3_0_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Layout identical to the _3_0_B type above. Only the event args type name distinguishes the
    ''' two completions.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed or cancelled call throws here before any cast is attempted.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_card_no. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_card_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The reply array is held for the lifetime of this object, so the DataSet stays reachable as
    ''' long as a handler keeps a reference to these args.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Calls the base-class check, so Error, Cancelled and the thrown exception types
            ' follow AsyncCompletedEventArgs.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_machine_card_no_2_5. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_running_orders_machine_card_no_2_5CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same one-slot storage as the card_no type above.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Example: Error set to a timeout exception means reading Result throws
            ' TargetInvocationException with that timeout as InnerException, and no DataSet is
            ' returned.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_finished_orders_machine. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_finished_orders_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The finished-order types that follow all share this field layout and DataSet Result.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Returns Nothing when slot 0 is Nothing. Callers should test for it before reading
            ' Tables.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_finished_orders_machine_2_6_A. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_finished_orders_machine_2_6_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 is the only element read; a longer array is accepted unchanged.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When Cancelled is True and Error is Nothing, this throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_finished_orders_machine_3_0_A. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_finished_orders_machine_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Kept as a plain Object array, so the DataSet type is checked only when Result is read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' InvalidCastException results if the reply in slot 0 is not a DataSet.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_finished_orders_machine_3_0_B. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_finished_orders_machine_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same as the _3_0_A type: one DataSet expected in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' The same DataSet reference comes back on every read, so repeated reads do not copy
            ' the reply.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_finished_orders_machine_24_1_0. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_finished_orders_machine_24_1_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the reply for the _24_1_0 variant. The layout is unchanged from the other
    ''' finished-order types.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Any read on a failed call rethrows, so logging code that touches Result inside an
            ' error branch throws again.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_version_information. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_version_informationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Reply storage for the version lookup: one DataSet in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 is returned as Nothing, and anything other than a DataSet throws
            ' InvalidCastException.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_version_information_3_0_B. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_version_information_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Identical layout to the version lookup above.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_planned_orders_machine. Result is a String, while the _ds type
''' that follows returns a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_planned_orders_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Carries a String reply, while the _ds type that follows reads the same slot as a DataSet.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' The Visual Basic string conversion accepts numbers, dates and booleans in slot 0 and
            ' returns their text form. Other object types throw InvalidCastException.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_planned_orders_machine_ds. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_planned_orders_machine_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Stores the _ds reply; slot 0 is expected to hold a DataSet.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_available_machines. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_available_machinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same one-slot array as the other machine lookups.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Strict reference cast: a String reply in slot 0 throws here, unlike the String-typed
            ' completions.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_available_machines_15_2_18. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_available_machines_15_2_18CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Layout unchanged from fensavo_get_available_machines.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_available_Machines_Monitor. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_available_Machines_MonitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Reply array for the Monitor lookup. Only slot 0 is read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Returns the stored DataSet, not a copy, so edits by one handler are visible to the
            ' next reader.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_Save_Planning_Monitor. Result is a String. A save that failed on
''' the way raises its error when Result is read and returns no string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_Save_Planning_MonitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds the save reply as an object, and Result converts it to String on read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' A numeric reply such as 1 in slot 0 comes back as "1" through the Visual Basic
            ' conversion.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_Save_Planning_by_Priority_Monitor. Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_Save_Planning_by_Priority_MonitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same one-slot String layout as the plain save type above.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Error is checked before Cancelled, so a save that failed and was cancelled reports
            ' the failure.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_Save_Planning_by_Priority_Monitor_2. Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_Save_Planning_by_Priority_Monitor_2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Reply array for the _2 priority save. Only slot 0 is read.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_Save_Planning_Monitor2. Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_Save_Planning_Monitor2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' String reply in slot 0, read the same way as the other save completions.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_Delete_Planning_Monitor2. Result is a String. As with the saves, a
''' cancelled call throws on reading Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_Delete_Planning_Monitor2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' String reply in slot 0. Storage is identical to the save types.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' A Nothing reply gives Nothing, not an empty string.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for MonitorConnectionAuthenticated, laid out like the other types here. Result
''' is a DataSet and throws on a failed or cancelled call. DebuggerStepThrough makes the debugger
''' step over these members, and DesignerCategory("code") keeps the class in code view.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class MonitorConnectionAuthenticatedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One reply slot holding the DataSet. Other slots are ignored.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' A non-DataSet reply throws InvalidCastException, and a Nothing reply is returned as
            ' Nothing.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_orders_at_Machine_Monitor. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_orders_at_Machine_MonitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same one-slot DataSet layout as the other Monitor lookups.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows a failed call's error wrapped in TargetInvocationException before slot 0 is
            ' read.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_planned_orders_machine_2_3_C_MONITOR. Result is a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_get_planned_orders_machine_2_3_C_MONITORCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Reply array for the _2_3_C_MONITOR planned-order lookup. Slot 0 is expected to be a DataSet.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Returns the shared DataSet from slot 0, or Nothing if the slot is empty, with no
            ' copy made.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class
