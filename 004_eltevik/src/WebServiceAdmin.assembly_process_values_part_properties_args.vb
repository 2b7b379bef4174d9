' Each class here carries the outcome of one asynchronous web service call to the handler that
' runs when the call completes. Code in the same assembly builds an instance from the call's
' result array, any error, the cancel flag and the caller's user state. The handler then reads
' Result, which first rethrows a stored error or cancellation and only then casts element zero of
' the array to the call's return type. The classes differ only in that return type, which is
' DataSet, Boolean or String. No state is shared between instances or classes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' DesignerCategory("code") makes the IDE open the class in the code editor rather than a designer.
''' An instance is a read-only snapshot of one finished call, and its Result is meaningful only when
''' Error is Nothing and Cancelled is False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_assembly_opc_itemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values the call returned, in the order the call produced them. Only element zero
    ''' is ever read, so any further elements are carried but ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend restricts construction to code in this assembly, so handlers elsewhere can read an
    ''' outcome but cannot build one. Any of the four arguments may be Nothing or False. The
    ''' constructor checks none of them; problems only surface when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the error, cancel flag and user state and exposes them as Error,
        ' Cancelled and UserState. RaiseExceptionIfNecessary in the Result getter checks these
        ' same values, so they must be stored before any read of Result.
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is stored, not a copy, so a later change to the caller's array
        ' shows through Result.
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws a TargetInvocationException wrapping Error when Error is not Nothing.
            ' Otherwise it throws InvalidOperationException when Cancelled is True. So reading
            ' Result after a failed or cancelled call raises an exception instead of returning a
            ' partial value, and a handler that wants to avoid the throw must test Error and
            ' Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' Reached only after the error check passed. A Nothing element gives Nothing, and a
            ' value of another type throws InvalidCastException. A Nothing array throws
            ' NullReferenceException, and an empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_remove_assembly_instructor_opc_itemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the class above; only index zero of this array matters to Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor runs first, so the base state exists before the result array is
    ''' attached. Neither step validates its input.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error check runs before the array is touched. A failed call therefore reports
            ' its real error, not an indexing or cast fault from an array that may be empty.
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is the same object held in the array. A handler that changes
            ' its tables changes what every other reader of this instance sees.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_assembly_opc_itemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly creates this object. The error, cancel flag and user state go to
    ''' the base class unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If the call raised an error, reading Result throws a TargetInvocationException whose
            ' InnerException is the original failure. Unwrap that to see the cause.
            Me.RaiseExceptionIfNecessary
            ' A Nothing first element yields Nothing rather than an empty DataSet, so callers must
            ' test for Nothing before reading Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_assembly_assigned_parts_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The user state passed here comes back unchanged as UserState. That lets one handler tell
    ''' apart several calls of this kind that were started together.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation is checked only after the error. A call that both failed and was
            ' cancelled throws the wrapped error, not InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Casting Object to DataSet is a reference conversion. For example, a DataSet in slot
            ' zero is returned as is, while a String there throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_assembly_assigned_partsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stays private and is never replaced after construction, so Result returns the same value on
    ''' every read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend construction means the completion path inside this assembly is the only source of
    ''' these objects.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws instead of returning a value whenever Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' The value comes from slot zero only. Nothing there yields Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_assembly_assigned_partsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the three base values and the array in that order. The getter depends on the base
    ''' values alone to decide whether to throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler reading Result without first checking Error must be ready for
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet reference itself, with no copy or check beyond the type
            ' cast.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_assigned_part_per_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The caller's array is kept by reference. The completion code should not reuse that array for
    ''' another call while this object is still being read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancelled alone, with no error, leads to InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' A result of Nothing is passed through unchanged; no empty DataSet is put in its
            ' place.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_assembly_instructions_2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Mirrors the other constructors: the base takes the error, cancel flag and state, and this
    ''' class keeps only the result array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards every read, so even repeated reads of Result throw again for a failed call.
            Me.RaiseExceptionIfNecessary
            ' An array with no elements fails here with IndexOutOfRangeException, after the guard
            ' has let the call count as successful.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_assembly_articlesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments are stored as given. A Nothing exception together with cancelled False marks the
    ''' outcome as a success.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Turns a stored failure into an exception at read time, so the failure is not
            ' silently swallowed when Result is read.
            Me.RaiseExceptionIfNecessary
            ' A wrong runtime type in slot zero raises InvalidCastException at this point rather
            ' than at construction.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_assembly_articlesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Creatable only from inside the assembly. The fields are set once and never change
    ''' afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error takes precedence over Cancelled when both are set.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot zero produces a Nothing DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_assembly_articlesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The array reference is stored as is. A Nothing array is accepted here and only fails later,
    ''' when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Validates the outcome before any access to the array.
            Me.RaiseExceptionIfNecessary
            ' Returns slot zero as a DataSet reference.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_assembly_articlesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Like its siblings, passes the exception, cancel flag and state straight to the base
    ''' constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for a failed or cancelled call before the array is read.
            Me.RaiseExceptionIfNecessary
            ' Slot zero must hold a DataSet or Nothing. Any other type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_assembly_part_is_assignedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outcome of a call whose result is read as a Boolean.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The guard works as in the DataSet classes. A failed call throws here instead of
            ' reporting False.
            Me.RaiseExceptionIfNecessary
            ' Converts with Visual Basic rules rather than a plain unbox. A boxed Boolean comes
            ' back as is, but Nothing in slot zero becomes False. A missing result therefore reads
            ' the same as an explicit False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_process_values_sortedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The base receives the error, cancel flag and state, and this class keeps the result array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result is the point at which a failure stored by the constructor is raised.
            Me.RaiseExceptionIfNecessary
            ' Returns the slot-zero DataSet, or Nothing when the call returned none.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_opc_action_item_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; outside code receives finished instances only.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException for a stored error and InvalidOperationException
            ' for a cancellation.
            Me.RaiseExceptionIfNecessary
            ' A cast failure here means slot zero held something other than a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_machine_opc_action_itemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores an outcome whose Result is Boolean.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Only a call that succeeded and was not cancelled gets past this line.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot zero converts to False, so False alone does not show whether the
            ' call produced a value.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_machine_opc_action_itemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The constructor's order, base first and then the array, is the same as every other class
    ''' here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Prevents a DataSet from a failed call from ever reaching the handler.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet without copying it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_machine_opc_action_itemCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The array is kept by reference and read lazily through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for error or cancel before reading the array.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing; any other non-DataSet type throws.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_process_value_limits_16_1_1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Base state first, then the results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error is checked first, then Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Slot zero is cast to DataSet; other slots are never read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_process_value_limits_16_1_77CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Outcome holder whose Result is Boolean.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here rather than yielding False.
            Me.RaiseExceptionIfNecessary
            ' Visual Basic conversion applies: for example, a boxed True gives True, and Nothing
            ' gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_process_value_limits_22_5_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the base values and the array unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error takes precedence over Cancelled.
            Me.RaiseExceptionIfNecessary
            ' A missing result becomes False, the same value as a reported False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_process_value_limits_16_1_77CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Constructed only inside the assembly, and its state is fixed from then on.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guards the read of the Boolean result.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot zero converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_process_value_limits_22_5_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction order as the other Boolean-result classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws for a stored error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Converts slot zero with Visual Basic rules; Nothing becomes False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_process_value_limitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception, cancel flag and state go to the base class, and the array is kept here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Prevents a failed call's value from being read as a normal result.
            Me.RaiseExceptionIfNecessary
            ' A reported False and a missing value are indistinguishable after this conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_opc_action_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the array reference for the DataSet result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet in slot zero, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_process_value_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores an outcome whose Result is a String.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The guard matches the other classes. A failure throws instead of returning a string.
            Me.RaiseExceptionIfNecessary
            ' Converts with Visual Basic rules. A String comes back unchanged, and Nothing stays
            ' Nothing rather than becoming an empty string, so callers must handle a null result.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_process_value_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same base-then-array construction as the other String-result classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws TargetInvocationException or InvalidOperationException before the array is
            ' read.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot zero yields a Nothing String, which differs from an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_process_value_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; the values are stored as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the read of the String result.
            Me.RaiseExceptionIfNecessary
            ' Slot zero is converted to String; Nothing is passed through.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_machine_opc_actionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outcome of a call whose result is a DataSet.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call throws here before the cast is attempted.
            Me.RaiseExceptionIfNecessary
            ' Returns the slot-zero DataSet reference as is.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_machine_opc_actionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores an outcome whose Result is Boolean.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws if Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False under Visual Basic rules.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_machine_opc_actionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Base state first, then the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Only a successful, uncancelled call reaches the conversion.
            Me.RaiseExceptionIfNecessary
            ' A missing value reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_machine_id_changeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores an outcome whose Result is a String.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a stored error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns slot zero as a String, with Nothing left as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_part_property_16_1_107CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the other Boolean-result classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guards against reading the result of a failed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot zero becomes False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_part_property_16_1_107CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The array is stored by reference, and the base holds the error, cancel flag and state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before the conversion whenever the call did not succeed.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean is returned as is; Nothing gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_part_property_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the DataSet outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error check comes before any access to the array.
            Me.RaiseExceptionIfNecessary
            ' Slot zero is cast to DataSet; Nothing passes through.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_available_part_propertiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend construction and the same field order as its siblings.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet reference.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_selected_part_propertiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the result array for a later read of Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' A non-DataSet value in slot zero throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_part_setting_part_propertyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores an outcome whose Result is Boolean.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws rather than returning False for a failed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot zero converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_part_setting_part_propertyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Base values first, then the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guards the conversion that follows.
            Me.RaiseExceptionIfNecessary
            ' False here can mean either a reported False or a missing value.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_part_setting_part_property_16_1_121CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the other Boolean-result classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error is rethrown wrapped; a cancellation raises InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Visual Basic conversion turns Nothing into False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_part_propertyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outcome of the last Boolean-result call in this set.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws for error or cancellation before the array is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the slot-zero Boolean, with Nothing read as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
