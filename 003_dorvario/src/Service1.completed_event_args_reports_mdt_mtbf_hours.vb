' Event-argument types that carry the outcome of asynchronous web-service calls to completion
' handlers. Each one keeps the raw reply as an Object array and exposes its first element as a
' typed Result. Whoever builds one passes the reply array, any exception, a cancel flag and a
' user-state token; the base AsyncCompletedEventArgs keeps the last three. Reading Result first
' calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of yielding a
' value, and only then converts element zero to Boolean, DataSet or String. Every class here has
' this same shape and differs only in the reply type it exposes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Boolean reply wrapper: Result yields the first reply element converted to Boolean, and only
''' after the base class has confirmed the call neither failed nor was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_update_quantity_transactions_erp24CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply array exactly as handed to the constructor. Only index 0 is ever read, so
    ''' extra elements are ignored, and an empty array makes Result throw IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create one. The exception, cancel flag and
    ''' userState go to the base class, which exposes them as Error, Cancelled and UserState for the
    ''' handler to inspect.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference itself, not a copy, so a later change to that array by its
        ' creator is seen by Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Must come before the conversion. If Error is set it throws TargetInvocationException
            ' wrapping that error; otherwise, if Cancelled is true, it throws
            ' InvalidOperationException. The error check runs first, so a call that both failed
            ' and was cancelled reports the failure.
            Me.RaiseExceptionIfNecessary
            ' CType from Object uses the runtime Boolean conversion, not a plain unbox: True stays
            ' True, Nothing becomes False, Integer 0 becomes False and 1 becomes True, and the
            ' string "False" becomes False. A value that cannot convert throws
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Same contract as fensavo_update_quantity_transactions_erp24CompletedEventArgs: a Boolean reply
''' guarded by the error and cancel check. Only the service operation differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_update_quantity_transactions_erp_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array kept by reference. A Nothing array makes Result throw NullReferenceException
    ''' once the error and cancel checks have passed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the arguments in one step. Nothing on the instance can change afterwards, because the
    ''' field is private and Result is read-only.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' A handler that does not want an exception should test Error and Cancelled itself
            ' before reading Result, because this call throws on either condition.
            Me.RaiseExceptionIfNecessary
            ' Converts again on every read rather than caching, so repeated reads of Result repeat
            ' both the state check and the conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Another Boolean reply wrapper. Its Result follows the same check-then-convert order, so Result
''' is only usable when the call completed without error or cancellation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_update_quantity_transactions_erp25CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values in the order they were supplied; position 0 is the only one this class uses.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' MyBase.New must be the first statement in a derived constructor, so the base state is set
    ''' before the reply array is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws instead of returning a default, so a handler can never mistake a failed call
            ' for a False reply.
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero becomes False here, so a missing value cannot be told apart
            ' from a genuine False reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Boolean reply wrapper. The base class holds the completion state and this class adds only the
''' typed access to element zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_update_indir_stop_transactions_erp23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private and assigned once in the constructor, so the reply cannot be replaced after
    ''' creation.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag passed here is what makes Result throw InvalidOperationException later,
    ''' even if a reply array was also supplied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' The exception raised here keeps the original failure as its InnerException, which is
            ' where the handler finds the real cause.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean converts directly. A boxed String such as "True" is parsed, and a
            ' string that cannot be parsed throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper: Result returns the DataSet held in element zero, guarded by the base
''' class error and cancel check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_hour_dep_2_6_HCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array. Element zero is expected to hold a DataSet or a subclass of it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes completion state to the base class and keeps the reply for later typed access.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read returns the same DataSet object held in the array, so edits a handler makes to its
    ''' tables are seen by every later reader of Result.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops the read when Error or Cancelled is set, so the array is never touched for a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: Nothing passes through as Nothing, and an element that is not a
            ' DataSet throws InvalidCastException instead of being converted.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same throw-on-failure and shared-instance rules as
''' fensavo_report_machine_hour_dep_2_6_HCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_hourCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array is not copied; the wrapper shares it with whoever created it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here comes back as UserState, which lets a handler match this reply to
    ''' the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On failure this throws TargetInvocationException with the service error as its inner
            ' exception.
            Me.RaiseExceptionIfNecessary
            ' Result can be Nothing without any exception when the first element is Nothing, so
            ' callers should test it before using its tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper with the same construction and guarded Result as the other DataSet types
''' here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_hour_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array. Only its first slot matters; a zero-length array makes Result throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor performs no checks of its own, so an array of the wrong shape is only
    ''' discovered when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Ordering matters: the check must precede the index and cast, or a failed call could
            ' surface as an index or cast error instead of its real cause.
            Me.RaiseExceptionIfNecessary
            ' A typed DataSet subclass passes this cast unchanged and is returned as its base
            ' DataSet type.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper. Result either throws or returns element zero as a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_hour_20_0_23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Shared reply storage set once by the constructor.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument may be Nothing for a successful call, and in that case only the
    ''' cancel flag can make Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When the call was cancelled, this throws InvalidOperationException even though a
            ' DataSet may already be present in the array.
            Me.RaiseExceptionIfNecessary
            ' No copy is made; the caller receives the very DataSet stored in the reply.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper whose Result is guarded by the base completion check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_hour_3_0_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; index 0 carries the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state goes to the base class first, then the reply is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers that only log errors can read Error directly instead, because this line
            ' throws whenever Error is set.
            Me.RaiseExceptionIfNecessary
            ' A string or any other non-DataSet value in element zero throws InvalidCastException
            ' here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper following the same check-then-cast contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_man_hourCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array kept by reference for the life of this object.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts any array, including Nothing. A Nothing array fails only when Result is read after
    ''' the checks pass.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Gatekeeper for the reply: an error wins over cancellation, and either one stops the
            ' read.
            Me.RaiseExceptionIfNecessary
            ' Returns element zero unchanged when it is a DataSet and Nothing when it is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply. Its rules match fensavo_report_man_hourCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_man_hour_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The only reply field; its first element is read as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Hands exception, cancel flag and user state to AsyncCompletedEventArgs, whose read-only
    ''' properties expose them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that reads Result without first testing Error gets the service failure as
            ' an exception instead of a value.
            Me.RaiseExceptionIfNecessary
            ' An element of the wrong type throws InvalidCastException, because a reference cast
            ' performs no conversion.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper. Its Result gives direct access to the returned data after the completion
''' check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_production_departmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array shared with its creator, not copied.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction only stores state; the work of validating the outcome happens lazily in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException for a recorded error and InvalidOperationException
            ' for a cancellation, checked in that order.
            Me.RaiseExceptionIfNecessary
            ' The same DataSet instance comes back on every read, so changes made through one
            ' reference are visible through all of them.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper with the same guarded Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_production_department_2_6_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Expected to hold the DataSet at index 0; any other elements are never read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No defensive copy is made of results, so the array and its DataSet stay shared with the code
    ''' that built these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Prevents a cancelled call from handing back a half-filled or stale reply.
            Me.RaiseExceptionIfNecessary
            ' Nothing in element zero yields Nothing here, not an exception.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper; element zero of the reply is its value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_production_department_2_6_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single private reply field, set once.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access means only code in this assembly can create instances.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' An exception here replaces the return value entirely, so code after a read of Result
            ' never sees a failed call's data.
            Me.RaiseExceptionIfNecessary
            ' A reference cast, with no conversion of other types into a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper that follows the guarded-read pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_production_department_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array; a Nothing reference here makes Result throw NullReferenceException on a
    ''' successful call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores state only; nothing is validated until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base class decides whether a value may be read; this class adds no further
            ' checks.
            Me.RaiseExceptionIfNecessary
            ' Returns element zero as a DataSet, or Nothing when the slot is empty.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MDTCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array whose first element holds the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state is initialised before the reply field, as the language requires for MyBase.New.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Failure or cancellation ends the read here with an exception.
            Me.RaiseExceptionIfNecessary
            ' Shares the DataSet with the reply array rather than copying it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same rules as fensavo_report_MDTCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MDT_2_6_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply storage, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps exactly what it is given; a zero-length array surfaces later as
    ''' IndexOutOfRangeException from Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error check comes before the cancel check, so a failed and cancelled call throws
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Element zero must be a DataSet, a DataSet subclass or Nothing; anything else throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' String reply wrapper: Result converts element zero to String after the completion check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MDT_insertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array; index 0 carries the value that becomes the String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes completion state to the base class and keeps the reply array by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws on error or cancellation, so an empty or Nothing string from Result always
            ' means the call itself completed.
            Me.RaiseExceptionIfNecessary
            ' Unlike the DataSet casts, CType from Object to String runs the runtime string
            ' conversion: a String passes unchanged, Nothing stays Nothing, Integer 42 becomes
            ' "42" and Boolean True becomes "True".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MDT_insert_2_6_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; only the first is converted.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here is returned unchanged as UserState for matching the reply to its
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Error and cancellation are reported as exceptions here, not through the returned
            ' string.
            Me.RaiseExceptionIfNecessary
            ' Result can be Nothing, so callers that need text should test for it before calling
            ' string methods.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String reply, with the same rules as fensavo_report_MDT_insertCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MDT_insert_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array stored as given, with no copy.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction records the outcome; the conversion is deferred until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Any recorded error becomes the InnerException of the TargetInvocationException
            ' thrown here.
            Me.RaiseExceptionIfNecessary
            ' Non-string values are converted, not rejected, so a numeric reply such as 7 reads as
            ' "7".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MDT_insert_2_6_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element zero of this array is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, so handlers receive ready-made instances instead of building them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Prevents a cancelled call from producing a string result.
            Me.RaiseExceptionIfNecessary
            ' A String element is returned as is, with no trimming or other change.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MTBF_insertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array backing Result; an empty array makes Result throw IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply without checking it, so shape errors appear only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws before any access to the array, so a failed call cannot cause an index error
            ' here.
            Me.RaiseExceptionIfNecessary
            ' Converted on each read; a Boolean False in the slot reads as "False".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String reply, with the same rules as fensavo_report_MTBF_insertCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MTBF_insert_2_6_CCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' First slot holds the string reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state is initialised first, then the reply is kept.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Handlers can avoid this exception by checking Error and Cancelled before reading
            ' Result.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing rather than becoming an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MTBF_insert_2_6_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private reply field assigned once.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception argument may be Nothing on success; only then is the reply inspected.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Cancellation throws InvalidOperationException here even when a string is present in
            ' the array.
            Me.RaiseExceptionIfNecessary
            ' Runtime conversion from Object to String, returning "42" for Integer 42.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MTBF_insert_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array; index 0 is converted to String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Records the completion state for the base class and the reply for Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' The check must stay ahead of the conversion, or a failed call could return a value
            ' that looks valid.
            Me.RaiseExceptionIfNecessary
            ' Extra elements beyond index 0 are never read.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MTBFCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array holding the DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the array reference, so the DataSet is shared with the creator.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On error this throws TargetInvocationException whose InnerException holds the
            ' original failure.
            Me.RaiseExceptionIfNecessary
            ' Reference cast: a non-DataSet element throws InvalidCastException, and Nothing
            ' returns Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same rules as fensavo_report_MTBFCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_MTBF_2_6_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply storage read only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation happens here; a Nothing array fails later when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation is detected here and turned into InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet itself, not a copy.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper with the same guarded, reference-returning Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_earned_hour_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array; element zero is the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state goes to the base class; the reply array is kept as is.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Any error or cancellation stops the read before the array is touched.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing, and the wrong type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_machine_earned_hour_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single reply field, never reassigned after construction.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A Friend constructor, so only this assembly can build these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error check runs before the cancel check, so the service failure is what gets
            ' reported.
            Me.RaiseExceptionIfNecessary
            ' The same instance is returned on each read, so changes to it persist between reads.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_tool_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array whose first element carries the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply by reference, without a copy.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers should check Error first if they prefer to report a failure without
            ' catching an exception.
            Me.RaiseExceptionIfNecessary
            ' A typed DataSet subclass passes through this cast unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same rules as fensavo_report_tool_listCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_tool_list_3_0_DCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply storage; index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state is set first, then the reply is kept.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on error or cancellation before any read of the reply.
            Me.RaiseExceptionIfNecessary
            ' An empty array throws IndexOutOfRangeException here once the checks pass.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper following the same pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_tool_list_3_0_GCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private reply array, set once.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here is returned as UserState for correlating replies.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' Reference cast with no conversion; an element of the wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper whose Result is guarded by the base check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_tool_list_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array shared with its creator.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Performs no checks, so problems with the array surface only in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The original error is available as the InnerException of the exception thrown here.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing without error when element zero is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper with the same check-then-cast Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_availabilityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array holding the DataSet at position 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Completion state and reply are captured here and do not change afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Ensures a failed call never yields a DataSet.
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is the stored instance, shared with every other reader.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same rules as fensavo_report_availabilityCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_availability_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply storage, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the array itself, so it stays shared with its creator.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error takes priority over cancellation in the exception thrown here.
            Me.RaiseExceptionIfNecessary
            ' Wrong element types throw InvalidCastException rather than being converted.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper: guarded read of element zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_time_per_stopreasonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array; its first element is the DataSet result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base class receives the exception, cancel flag and user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException on error or InvalidOperationException on
            ' cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when the slot is empty, so callers should test it before using the
            ' tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper with the guarded Result pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_scrap_differenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply by reference, with no validation at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Must run before the cast so errors are reported as themselves and not as cast
            ' failures.
            Me.RaiseExceptionIfNecessary
            ' Same DataSet instance on every read; the cast performs no conversion.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same rules as fensavo_report_scrap_differenceCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_scrap_difference_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private reply array assigned once.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor; callers outside this assembly only ever receive instances.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler can avoid this exception by checking Error and Cancelled before reading
            ' Result.
            Me.RaiseExceptionIfNecessary
            ' A zero-length array throws IndexOutOfRangeException here, and a wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply wrapper following the same guarded, shared-instance pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_scrap_difference_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array; element zero is the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Records completion state and the reply for later typed access.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops the read when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing; otherwise the stored DataSet itself is returned.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_scrap_difference_per_weekCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply storage shared with the creator, not copied.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here comes back unchanged as UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The error check comes before the cancel check, so a call that both failed and was
            ' cancelled reports the failure.
            Me.RaiseExceptionIfNecessary
            ' Reference cast from Object, with no conversion of other types.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' DataSet reply, with the same rules as
''' fensavo_report_scrap_difference_per_weekCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class fensavo_report_scrap_difference_per_week_15_2_15CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state is set first, then the reply array is kept as given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws instead of returning data whenever Error or Cancelled is set.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet, or Nothing when element zero is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
