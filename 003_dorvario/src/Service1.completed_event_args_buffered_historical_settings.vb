' Carries the outcome of asynchronous service calls to their completion handlers. Each class takes
' the values returned by one call, plus any exception, a cancel flag and the caller's state. It
' passes the last three to AsyncCompletedEventArgs and keeps the value array itself. Reading
' Result first calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of
' giving a value. Otherwise Result converts element 0 to that call's type: DataSet for most calls,
' and Boolean, String or Integer for the rest. The classes share no state, and with Option Strict
' Off the casts from Object to value types and String go through the Visual Basic runtime
' conversions rather than a plain unboxing.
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
''' Completion data for one fensavo_get_parts_buffered call. Every class below has this same shape:
''' an Object array from the call, with the typed return value at index 0. The GeneratedCode
''' attribute marks the type as tool output, so hand edits are lost if the file is produced again.
''' DebuggerStepThrough makes stepping pass over these members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_parts_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's returned values as the constructor received them; only element 0 is ever
    ''' read, so any later elements are kept but ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope means only code in this assembly can build an instance; handlers elsewhere
    ''' receive one and can only read it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception, the cancel flag and userState, which later drive
        ' RaiseExceptionIfNecessary and the public Error, Cancelled and UserState properties.
        MyBase.New(exception, cancelled, userState)
        ' Arrays are reference types, so this stores the caller's array itself; a later write to
        ' it by its owner changes what Result returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the array is touched: a TargetInvocationException wrapping Error when
            ' the call failed, otherwise an InvalidOperationException when it was cancelled.
            Me.RaiseExceptionIfNecessary
            ' A Nothing at index 0 comes back as Nothing rather than an empty DataSet; an object
            ' of another type there raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_work_order_buffered. Result is the returned DataSet, or a throw
''' on failure or cancel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_work_order_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once by the constructor and never reassigned, so every read of Result sees the same
    ''' array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing cancelled as True makes each later read of Result throw, even when the array
        ' does hold a DataSet.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check runs on every read, not once, so catching the exception and reading again
            ' throws again.
            Me.RaiseExceptionIfNecessary
            ' Nothing is cached: each read re-indexes and re-casts, and while the array is
            ' unchanged it returns the same DataSet reference each time.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_status_view_client_on_machine_buffered, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_status_view_client_on_machine_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Arguments arrive as results, exception, cancelled, userState; only the first stays in this
    ''' class, the other three go straight to the base constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' A Nothing array is accepted here without complaint and fails only later, as a
        ' NullReferenceException, when Result is read after a successful call.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error wins over Cancelled: when both are set, the wrapped failure is what gets
            ' thrown.
            Me.RaiseExceptionIfNecessary
            ' An empty array passes the check above and then fails here with
            ' IndexOutOfRangeException, because index 0 does not exist.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_status_view_client_buffered. Reading Result throws if that call
''' failed or was cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_status_view_client_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' userState is kept only by the base class; a handler reads it back through UserState to
        ' tell overlapping calls of this operation apart.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler can test Error and Cancelled first to avoid this throw, since those
            ' properties read the same state without raising.
            Me.RaiseExceptionIfNecessary
            ' For a reference type the cast does not convert: a DataSet or subclass passes through
            ' unchanged, and anything else fails.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_on_machine_buffered, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_orders_on_machine_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' No argument is checked here; every kind of bad input surfaces only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holding the array rather than a typed value lets the cast wait until Result, so a wrong
        ' type is reported to the reader, not the creator.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On a failed call this is the point where the service's error reaches the handler,
            ' wrapped so its original exception is the InnerException.
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is the same object held in the array; changes made to it by the
            ' handler are seen by anyone else holding that array.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_running_orders_on_card_no_buffered, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_orders_on_card_no_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The same exception and cancel values give the same throw behaviour in every class, since all
    ''' of it lives in the shared base.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeping the results reference is the only work done; the constructor cannot fail on its
        ' own.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation without an error yields InvalidOperationException rather than a Nothing
            ' result, so a cancelled call never looks like an empty answer.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the call's return value; with a Nothing there the handler gets Nothing
            ' and must check before reading tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Outcome of fensavo_clear_running_order_buffer, read as a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_clear_running_order_bufferCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' For this Boolean call the array still holds Object, so the flag sits boxed until Result
    ''' converts it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is shared, not copied, so the conversion below reflects whatever index 0 holds
        ' at the time of the read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Must precede the conversion: without it a failed call with a Nothing array would
            ' show up as a NullReferenceException instead of the real error.
            Me.RaiseExceptionIfNecessary
            ' The runtime conversion turns Nothing into False, a boxed Integer 0 into False and 7
            ' into True, the String "True" into True, and "yes" into InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_machine_status_buffered, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_status_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' After this the instance holds no other state of its own; everything else is in the base
        ' class.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result is the only way to reach element 0, so this check cannot be skipped
            ' by a consumer.
            Me.RaiseExceptionIfNecessary
            ' Hands back the DataSet as it is; an empty DataSet with no tables is returned like
            ' any other.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_internal_activity_selection_buffered, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_internal_activity_selection_bufferedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored exactly as passed, including a Nothing array, which is only noticed on a
        ' successful read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' An exception here comes from the stored state, not from the array, so it is thrown
            ' even if index 0 holds a valid DataSet.
            Me.RaiseExceptionIfNecessary
            ' The conversion never creates a DataSet; it only checks the reference at index 0 and
            ' returns it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_pallet_flag_erp_reportings_status_16_1_102. Result is a
''' Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_pallet_flag_erp_reportings_status_16_1_102CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The Boolean result is not extracted here, so a wrong type at index 0 does not fail until
        ' Result is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed or cancelled call throws here, so a False from Result means the failure
            ' checks passed, not that the call failed.
            Me.RaiseExceptionIfNecessary
            ' Example: a boxed Boolean True unboxes to True; a boxed Integer -1 also gives True,
            ' since any non-zero number converts to True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_detail_planning_16_1_103. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_detail_planning_16_1_103CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array as Object so this class has the same shape as the DataSet ones; only the
        ' cast in Result differs.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error is checked before Cancelled, so a call that both failed and was cancelled
            ' reports the failure.
            Me.RaiseExceptionIfNecessary
            ' A numeric String such as "0" converts to False and "1" to True; a non-numeric String
            ' other than True or False throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_company_status, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_company_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' As in every class here, the field is written only in the constructor.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read rechecks; a handler that reads Result twice pays the check twice but sees
            ' the same outcome.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when index 0 is Nothing, so code walking Tables must guard against
            ' it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_company_running_work_orders, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_company_running_work_ordersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array ownership stays with whoever built it; this class never writes into it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The thrown TargetInvocationException keeps the service's exception as
            ' InnerException, which is where its message is found.
            Me.RaiseExceptionIfNecessary
            ' Only a DataSet or a subclass passes; for example a DataTable at index 0 raises
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_company_printers, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_company_printersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor takes no copy and does no checks, so constructing is cheap and cannot
        ' throw on its own.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call raises InvalidOperationException here whatever the array holds.
            Me.RaiseExceptionIfNecessary
            ' The same DataSet instance comes back on each read while index 0 is unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_property_settings_with_sql, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_property_settings_with_sqlCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Until Result is read, a missing or mistyped value goes unnoticed.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guarding with Error and Cancelled before reading avoids relying on exceptions for
            ' normal flow.
            Me.RaiseExceptionIfNecessary
            ' The cast is the only place a type mismatch is detected for this call.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_synchronize_property_setting. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_synchronize_property_settingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the array unchanged; what the service put at index 0 is only interpreted when
        ' Result is read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A missing value reads as False here too, so a False from
    ''' fensavo_synchronize_property_setting is not proof that the service reported one.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failure or cancel never reaches the conversion, so the false-on-missing case below
            ' applies only to successful calls.
            Me.RaiseExceptionIfNecessary
            ' A boxed String "False" converts to False, and an Integer 2 converts to True through
            ' the runtime conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_all_lists, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_all_listsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array kept here is the only source of the result; nothing is cached elsewhere in the
        ' instance.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result inside the completion handler is where a failed call first becomes an
            ' exception for the caller.
            Me.RaiseExceptionIfNecessary
            ' A Nothing at index 0 is returned as Nothing, not replaced with an empty DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_internal_activity_files_for_admin_16_1_111, with a DataSet
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_internal_activity_files_for_admin_16_1_111CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the caller's array by reference, like every class here.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check depends only on state passed to the base constructor, so it gives the same
            ' answer on every read.
            Me.RaiseExceptionIfNecessary
            ' Any value that is not a DataSet at index 0 raises InvalidCastException instead of
            ' being converted.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_internal_activity_files_status. This update call still
''' returns a DataSet, not a flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_internal_activity_files_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The result shape is the same as the query calls: a DataSet at index 0.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed update throws here rather than returning an empty DataSet, so an empty one
            ' is not a sign of failure.
            Me.RaiseExceptionIfNecessary
            ' Returns whatever DataSet the array holds, possibly with no tables or rows.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_production_settings_saved_points, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_production_settings_saved_pointsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored unchecked; the reader finds out about a Nothing or short array.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancelled without error gives InvalidOperationException, not Nothing.
            Me.RaiseExceptionIfNecessary
            ' The DataSet is handed out by reference; the handler and any other holder of the
            ' array share it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_production_settings_part, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_partCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing here inspects the array's length; that only matters when index 0 is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Placing the check first means the error reported is the service's, not an index or
            ' cast error from an unused array.
            Me.RaiseExceptionIfNecessary
            ' Reference cast only: no DataSet is built or cloned on read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_production_settings_machine, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' All failure information lives in the base class; this field carries only the values.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that ignores Error can still see the failure here, since reading Result
            ' raises it.
            Me.RaiseExceptionIfNecessary
            ' For an empty array this line raises IndexOutOfRangeException after the check passes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_production_settings_tool, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_toolCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Shared by reference with the creator, as in every class here.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same order as its siblings: stored state first, array second.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing for a Nothing slot, the DataSet itself otherwise.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_production_settings_tool_machine, with a DataSet
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_tool_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The constructor only stores; cost and failure are deferred to Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rechecked on each read, so repeated reads of a cancelled call all throw.
            Me.RaiseExceptionIfNecessary
            ' Mismatched types fail here with InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_production_settings_machine_machine, with a DataSet
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_machine_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept for the lifetime of the instance.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Raises the wrapped service error when there is one, before any cast.
            Me.RaiseExceptionIfNecessary
            ' The DataSet comes back unchanged and uncopied.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for
''' fensavo_get_historical_production_settings_machine_machine_for_specific_setting. Unlike its
''' siblings, Result is a String, not a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_machine_machine_for_specific_settingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Index 0 is expected to hold the String for this call, but the array is stored untyped
        ' like the others.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' As in the DataSet classes, this throws before the String is read.
            Me.RaiseExceptionIfNecessary
            ' The runtime conversion returns Nothing for a Nothing slot and turns other values
            ' into text, such as a boxed Integer 42 into "42".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_production_settings_tool_for_specific_setting. Result
''' is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_production_settings_tool_for_specific_settingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The stored array is the same object the creator passed.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' A failed call never produces an empty String here; it throws instead.
            Me.RaiseExceptionIfNecessary
            ' A String passes through unchanged; a Boolean True becomes "True" through the runtime
            ' conversion.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_production_settings_for_saved_point, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_production_settings_for_saved_pointCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored without checks, like its siblings.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for failed or cancelled calls before the DataSet is read.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing; a wrong type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_planned_orders_monitor_machine_id, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_planned_orders_monitor_machine_idCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with the creator, not copied.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read repeats this check.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet held at index 0 as it is.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_material_for_planned_orders_monitor, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_material_for_planned_orders_monitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept only for Result; no other member touches it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' An empty DataSet is a valid result and returned like any other.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_historical_input_group_settings_with_value, with a DataSet
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_input_group_settings_with_valueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored unchanged until Result is read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The failure check comes before the index, so errors are reported as the service's
            ' own.
            Me.RaiseExceptionIfNecessary
            ' Reference cast: only a DataSet or subclass passes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_order_document_for_planned_orders_from_monitor, with a DataSet
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_order_document_for_planned_orders_from_monitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The caller's array is kept, not copied.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result after a failed call throws TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing for the handler to check.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_empty_order_documents, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_empty_order_documentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Holds the values by reference, like every class here.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rechecked on every read, with the same outcome each time.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet itself; an empty one is still a successful result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_add_order_documents. This add call returns a DataSet, not a count or
''' flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_add_order_documentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored unchecked; problems surface in Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed add throws here rather than returning a partial DataSet.
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is whatever the array holds at the moment of reading.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_set_max_last_update. This is the only class here whose Result is an
''' Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_set_max_last_updateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The integer stays boxed in the array until Result converts it.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            ' Without this check a failed call with a Nothing slot would read as 0, hiding the
            ' error.
            Me.RaiseExceptionIfNecessary
            ' The runtime conversion gives 0 for Nothing, rounds a Double 2.5 to 2 and 3.5 to 4,
            ' parses the String "12" as 12, and raises OverflowException for a Long 3000000000.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_import_dynamics_material_texts_ds. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_import_dynamics_material_texts_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The Boolean sits boxed in the array until read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failure or cancel throws here, so it never reads as False.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, so a successful call with an empty slot is
            ' indistinguishable from a False answer.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_prev_card_no_16_1_118. Result is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_prev_card_no_16_1_118CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array; the String is only pulled out in Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws before the String is read, as in the other String classes.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing; other types are turned into text, such as a Double 1.5 into
            ' "1.5".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_orders_for_saved_point, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_orders_for_saved_pointCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference, unchecked.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every read rechecks the stored error and cancel state.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet without copying it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_start_work_order_with_part_no. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_start_work_order_with_part_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The flag stays boxed until Result.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed start throws here and does not return False.
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer 1 converts to True, 0 to False; a non-numeric String other than True
            ' or False raises InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_is_activity_open_on_machine. Result is a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_is_activity_open_on_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored unchanged for Result to read.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Failure and cancellation are raised here before the flag is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False, the same as a real False answer.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_internal_activity_by_record_no, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_internal_activity_by_record_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference like the others.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rechecked on every read.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing; any other non-DataSet value raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
