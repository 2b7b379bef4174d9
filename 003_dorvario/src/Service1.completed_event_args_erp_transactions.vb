' Carries the outcome of asynchronous web-service calls, with one event-args type per operation,
' each derived from AsyncCompletedEventArgs. Each constructor hands the error, the cancellation
' flag and the caller's token to the base class and keeps the raw reply array. The Result property
' first checks that base state and only then converts the first array slot to Double, DataSet or
' Boolean. A cancelled or failed call therefore shows up as an exception on Result rather than as
' a default value, while Error and Cancelled can still be read without throwing. CType from Object
' goes through the Visual Basic runtime conversion helpers, so value slots are converted rather
' than strictly unboxed.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_setup_timeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw reply values in reply order, and only index 0 is ever read. The field keeps
    ''' the same array reference the constructor received, so a later change to that array by its
    ''' creator shows through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Because the constructor is Friend, only code in this assembly can build these args. The
    ''' exception, cancelled and userState arguments are kept by the base class and come back as
    ''' Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A Visual Basic constructor must call the base constructor first. This call also sets the
        ' state that RaiseExceptionIfNecessary checks later.
        MyBase.New(exception, cancelled, userState)
        ' The array is not checked here, so a Nothing or empty array is accepted and only fails
        ' when Result is read on a successful call.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            ' Throws InvalidOperationException when Cancelled is True, or a
            ' TargetInvocationException wrapping Error when Error is set. Either way the array
            ' read below is never reached, even if results is Nothing.
            Me.RaiseExceptionIfNecessary
            ' For example, results = {2.5} gives 2.5. A Nothing slot gives 0, a numeric string
            ' such as "12" gives 12 under the current culture, and a non-numeric string throws
            ' InvalidCastException. An empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_pallet_flag_qtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the other Double-returning args. Any extra elements the array may
    ''' hold are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the error and cancellation state before the array, so Result can check them on
        ' every read.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            ' This check runs on every read of Result, not once. Reading Result twice on a failed
            ' call throws twice, and a handler that wants to avoid the throw should test Error or
            ' Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer such as 40 widens to 40.0, and a boxed Double passes through
            ' unchanged. Because Nothing also becomes 0, a zero result does not by itself show
            ' that a value was returned.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_transactions_erpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first DataSet-returning layout in the file. Slot 0 holds the reply table set for this
    ''' operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Receives the reply array together with the completion state. Cancelled = True with no error
    ''' still makes Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This guard makes a cancelled call throw before slot 0 is touched, so a handler never
            ' mistakes a missing reply for an empty DataSet.
            Me.RaiseExceptionIfNecessary
            ' The cast to DataSet is a reference conversion. A Nothing slot yields Nothing, so
            ' check the result before reading Tables, and a slot holding any other type throws
            ' InvalidCastException. The same instance is returned on every read, so changes a
            ' handler makes to it are seen by any later reader.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_unsent_mail_alarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this operation. Index 0 is expected to hold a DataSet or Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Every argument except results goes to the base class unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error is set, the original exception is reachable as InnerException of the
            ' TargetInvocationException thrown here.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored reference itself, not a copy. A DataSet with zero tables is a
            ' valid result here and is not treated as a failure.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_unsent_mail_alarms_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as fensavo_get_unsent_mail_alarmsCompletedEventArgs, kept as a separate type so
    ''' each operation has its own completed event.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the same state as the other DataSet args, but it is raised as its own event type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same rule as the other Result getters: a cancellation or a stored error throws
            ' before the reply is read.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a DataSet or Nothing. For example, a boxed string in that slot throws
            ' InvalidCastException here, not in the constructor.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_unsent_sms_alarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored as given, without a length check. Result needs at least one element on a successful
    ''' call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here lets a handler tell apart several outstanding calls that share one
    ''' completed event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Checks Cancelled before Error in effect, since either one blocks the read. A call
            ' with an error but Cancelled = False still throws.
            Me.RaiseExceptionIfNecessary
            ' Yields the DataSet in slot 0. If the reply carried Nothing, the handler receives
            ' Nothing without any exception.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_melt_batchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this operation. Only the first element matters to Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts a possibly Nothing array. That is harmless when Error or Cancelled is set, because
    ''' Result throws before indexing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Without this call a cancelled operation would index into whatever array it was given
            ' and could return stale or missing data.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a DataSet. Because the instance is shared, repeated reads by
            ' several handlers hand out one object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_transactions_erp22CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same DataSet layout as the other reply args. It is a separate type so this operation's event
    ''' has its own signature.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state and reply are fixed at construction, and nothing in the class changes them
    ''' afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This guard keeps the Error, Cancelled and Result contract in line with the base
            ' class.
            Me.RaiseExceptionIfNecessary
            ' For example, results = {ds} with no error returns ds, and results = {Nothing}
            ' returns Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values. Slot 0 carries the DataSet read by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class stores the exception, so Error returns exactly the object passed here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that only inspects Error never triggers this throw. Only touching Result
            ' does.
            Me.RaiseExceptionIfNecessary
            ' Reference cast from Object. A DataSet subclass in slot 0 is returned as DataSet, and
            ' an unrelated type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_quantity_transactions_order_erp24CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array kept by reference, so it is the same array the creator holds.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same four-argument shape as every other constructor here, which keeps construction of these
    ''' args uniform.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This read fails fast on a cancelled call, even if the array was filled before
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns whatever DataSet is in slot 0, or Nothing. Elements past index 0 are never
            ' read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_quantity_transactions_order_erp25CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-DataSet reply layout, identical to the neighbouring args types.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Does not inspect results, so a type mismatch in slot 0 only shows up when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error and Cancelled take priority over any value in the array.
            Me.RaiseExceptionIfNecessary
            ' An empty results array throws IndexOutOfRangeException here when the call itself
            ' succeeded.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_quantity_transactions_order_erp_3_0BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this operation, stored unchanged.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access keeps construction inside this assembly, while the type itself is Public for
    ''' handlers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This guard runs before the cast, so InvalidCastException is only possible on a call
            ' that completed without error.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet reference in slot 0. Nothing passes through as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_quantity_transactions_order_erp_3_0_SCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds this operation's DataSet reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state goes to the base class, and only the reply array is kept locally.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result on a cancelled call throws InvalidOperationException rather than
            ' returning Nothing.
            Me.RaiseExceptionIfNecessary
            ' For example, results = {ds, 5} still returns ds, because only index 0 is read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_quantity_transactions_order_erp_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored reply array. The class never writes to it after construction.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Any of exception, cancelled or userState may be Nothing or False on a normal successful
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Required before the read so that a failed call is reported through an exception, not
            ' a silent Nothing.
            Me.RaiseExceptionIfNecessary
            ' Cast from Object to DataSet. A wrong type in the slot raises InvalidCastException to
            ' the caller of Result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_quantity_transactions_order_erp26CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply layout matches the other DataSet args, but the type is kept per operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is assigned after the base call, as the language requires the base constructor to
    ''' come first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The same error and cancellation gate as the other getters in this file.
            Me.RaiseExceptionIfNecessary
            ' Returns the shared DataSet instance, so a handler that clears its tables affects
            ' later reads.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp24CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the operation's reply values. Index 0 is the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' State is fixed once built. There is no setter for results or for the base fields.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The throw carries the stored exception as InnerException, so the original stack
            ' trace can still be inspected.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, and any other slot must be a DataSet instance.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp25CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-element DataSet reply, stored as an Object array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the array as-is, so a Nothing array only matters on a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Blocks the read on error or cancellation, as in every Result getter here.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as DataSet. For example, {Nothing} gives Nothing with no exception.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp_3_0BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this operation, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the other args types in this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard is evaluated on each access, not cached.
            Me.RaiseExceptionIfNecessary
            ' Returns the shared DataSet reference from slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp_15_2_161CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds this operation's reply, which has the same shape as the other DataSet args.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class owns the exception, cancellation and userState values passed here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Prevents the cast from running when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 cast to DataSet. A wrong type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values, kept by reference and read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts any array, and validation happens lazily in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error or Cancelled makes this throw before indexing.
            Me.RaiseExceptionIfNecessary
            ' A DataSet in slot 0 is returned as-is, and Nothing yields Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_transactions_order_erp26CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet reply layout for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction sets all state at once, and the args are read-only afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The same gate as the sibling getters, so handling code can treat all these events
            ' alike.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet from slot 0, or Nothing if the reply held none.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this operation. Only the first element is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes completion state to the base class and keeps the reply locally.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler must expect an exception here whenever the call did not complete normally.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 cast to DataSet, as a shared reference rather than a copy.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp25CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same shape as the other constructors here, and only the stored values differ.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation throws InvalidOperationException, and a stored error throws
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' An empty array on a successful call throws IndexOutOfRangeException here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp_3_0BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values, stored unchanged.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, so the type is read by handlers but built only within the assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before any array access, so a Nothing array on a failed call is never
            ' dereferenced.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet in slot 0, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp_V15_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot DataSet reply for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' All state is supplied here, and no member changes it later.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The same error and cancellation guard as the other Result getters.
            Me.RaiseExceptionIfNecessary
            ' A non-DataSet value in slot 0 throws InvalidCastException, while Nothing passes
            ' through.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp_16_1_22CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array. Index 0 carries the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state goes to the base class, and results is kept here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call surfaces here as an exception, not as an empty result.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet reference from slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet reply layout for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the sibling types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Gates the read on Error and Cancelled.
            Me.RaiseExceptionIfNecessary
            ' For example, results = {ds} returns ds on every read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_stop_transactions_order_erp24CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is not copied, so the caller's array and this field are one object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The same gate as elsewhere, and it is evaluated on each access.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as DataSet, or Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_indir_transactions_erp23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet reply for this operation, kept in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the completion state in the base class and keeps the reply array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on cancellation or error before the slot is read.
            Me.RaiseExceptionIfNecessary
            ' A reference cast, so a wrong type throws InvalidCastException and Nothing stays
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_indir_transactions_erp25CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-element DataSet reply array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same four-argument constructor as every args type here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Keeps failed calls from yielding a misleading Nothing.
            Me.RaiseExceptionIfNecessary
            ' Returns the shared DataSet in slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_pager_alarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this operation, with a DataSet in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor performs no validation, and all checks happen in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The same error and cancellation gate as the other getters.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as DataSet. An empty array on success throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_sent_sms_alarmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The first Boolean-returning layout in the file. Slot 0 carries the reply flag.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the DataSet and Double args types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The flag is only returned after the error and cancellation checks pass, so False
            ' here always comes from a completed call.
            Me.RaiseExceptionIfNecessary
            ' Runtime conversion to Boolean: Nothing gives False, a nonzero number such as 1 gives
            ' True, and the strings "True" and "False" are parsed. Because a Nothing slot also
            ' reads as False, False alone does not show that a value was returned.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_sent_email_alarmCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean reply stored at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state goes to the base class, and results is kept by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here rather than reporting False.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean passes through unchanged, and a non-Boolean string such as "yes"
            ' throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_sent_email_alarm_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One Boolean in slot 0, separate from fensavo_update_sent_email_alarmCompletedEventArgs so
    ''' each operation keeps its own event type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the same state as the other Boolean args, but it is raised as its own event type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The same gate as the other Result getters.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 through the runtime helper. For example, 0 gives False and -1 gives
            ' True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_transactions_erpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean reply array for this operation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' All state is fixed at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before reading when the call was cancelled or failed.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as Boolean. Nothing in the slot reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_running_transactions_erp24CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Boolean reply in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same four-argument shape as the other constructors.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The Error and Cancelled guard runs on each access.
            Me.RaiseExceptionIfNecessary
            ' Numeric values convert by nonzero test, so 2 gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_running_transactions_erp_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean reply array, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is kept as given, without a copy or a length check.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Keeps a cancelled call from returning a default False.
            Me.RaiseExceptionIfNecessary
            ' An empty array on a successful call throws IndexOutOfRangeException here.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_running_transactions_erp25CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot Boolean reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state goes to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The same gate as the sibling Boolean getters.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as Boolean, and a boxed True stays True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_running_transactions_erp23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean reply stored at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the other args types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on error or cancellation before indexing.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 reads as False, and an unrecognised string throws
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_stop_transactions_erp23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array holding one Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' State is supplied once and never changed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The same guard as every Result getter in the file.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to Boolean through the runtime helper.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_stop_transactions_erp_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Boolean reply array for this operation, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor shape as every other args type here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws on cancellation or a stored error before the slot is touched.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as Boolean. For example, {1} gives True and {Nothing} gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class
