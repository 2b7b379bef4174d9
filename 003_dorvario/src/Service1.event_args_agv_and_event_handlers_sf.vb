' Wraps the outcome of asynchronous web-method calls so that completion handlers can read it with
' the right type. Each args class takes the raw reply array, the error, the cancel flag and the
' caller state. It hands the last three to AsyncCompletedEventArgs and keeps the array for its
' Result property. Result first calls RaiseExceptionIfNecessary, so a failed or cancelled call
' throws instead of yielding a value, and only then casts element 0 to the declared type. The
' delegates declare handler signatures, each pairing an Object sender with one arguments type, so
' the compiler rejects a handler whose e parameter does not fit.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Completion data for fensavo_collector_get_machine_settings, with Result typed as DataSet.
''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code") opens
''' the file in code view rather than a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_collector_get_machine_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw reply values for the call. Result reads only index 0, so any further elements are kept
    ''' but never exposed. The field is set once in the constructor and not changed afterwards.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build this object. Code elsewhere only
    ''' receives it. userState comes back unchanged through the inherited UserState property, which
    ''' lets a handler match this completion to the call that began it when several run at once.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to be the first statement. It fills the inherited
        ' Error, Cancelled and UserState properties, which a handler can read without triggering
        ' the throw in Result.
        MyBase.New(exception, cancelled, userState)
        ' The array reference itself is kept, not a copy, so later writes to the caller's array
        ' would show through Result. A Nothing array is accepted here and only fails when Result
        ' indexes it.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Recomputed on every read with no caching. Each read repeats the error check and the cast,
    ''' and for a DataSet hands back the same object each time, so edits made by one handler are
    ''' seen by the next reader.
    ''' </summary>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the array is touched. With a non-Nothing exception it raises a
            ' TargetInvocationException whose InnerException is that exception. Otherwise, with
            ' cancelled True, it raises InvalidOperationException. Example: exception Nothing and
            ' cancelled True gives InvalidOperationException, not a DataSet.
            Me.RaiseExceptionIfNecessary
            ' Reference cast: a DataSet or Nothing in slot 0 passes through, and any other object
            ' type throws InvalidCastException. An empty array throws IndexOutOfRangeException,
            ' and a Nothing array throws NullReferenceException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_nice_label_pallet_flag_history_view. Result is a DataSet, or
''' Nothing if the reply slot was empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_nice_label_pallet_flag_history_viewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the other args classes: one reply array per completion, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No check on length or content happens here, so a bad reply surfaces on the first Result
        ' read, not at construction.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that must not throw should test e.Error and e.Cancelled first, since those
            ' inherited properties report the outcome without raising.
            Me.RaiseExceptionIfNecessary
            ' Callers have to test the returned value before touching its Tables, because the cast
            ' passes a Nothing slot through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_check_prepare_status_beyond_planned, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_check_prepare_status_beyond_plannedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The result is a value type, so through this property alone an empty reply cannot be told
    ''' apart from an answer of False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Boolean uses the VB runtime conversion, not a plain unbox.
            ' Nothing gives False, a boxed nonzero number gives True, and a string such as "True"
            ' is parsed. Text that is not a Boolean throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_number_of_reportings_on_pallet. The answer arrives as a
''' DataSet, not a number, so read the count from its tables.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_number_of_reportings_on_palletCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard runs even when slot 0 holds a DataSet, so a failed call never hands out
            ' data through Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_monitor_agv_reporting, with an Integer Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_monitor_agv_reportingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Value type, so a handler cannot tell an absent reply from a real answer of 0.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer goes through the VB runtime conversion. Nothing gives
            ' 0, a boxed 42 gives 42, and the string "42" also gives 42. A boxed Double 2.5 rounds
            ' to even and gives 2. A boxed Long 3000000000 exceeds 2147483647 and throws
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_monitor_agv_reporting_24_6_0. It has its own class and
''' handler apart from the unsuffixed call, though both return an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_monitor_agv_reporting_24_6_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor shape as its unsuffixed twin. The two classes are distinct types, so an
    ''' instance of one cannot be passed where the other is expected.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion rules as the unsuffixed class: Nothing gives 0, so a zero answer and
            ' an empty reply look alike.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_agv_monitor_reportings, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_agv_monitor_reportingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' When both an error and cancellation are set, the error is what gets thrown, because
            ' it is checked first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_retry_agv_monitor_reporting. The Result is a DataSet, not a success
''' flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_retry_agv_monitor_reportingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' An InvalidCastException here means slot 0 held some other reference type. Its
            ' message names that type, which helps when the reply shape changes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_detail_planning_bundle_with_two_orders, with a Boolean
''' Result. Nothing in the reply also reads as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_detail_planning_bundle_with_two_ordersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed Integer 1 or -1 converts to True and 0 converts to False, so a numeric reply
            ' still works with this Boolean property.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_detail_planning_bundle_with_one_order, with a Boolean
''' Result. Nothing in the reply also reads as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_detail_planning_bundle_with_one_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Shared code can accept either this object or the two-order one as
            ' AsyncCompletedEventArgs to inspect Error and Cancelled. Result is declared
            ' separately on each class, though, so it has to be read through the concrete type.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_all_table_sizes, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_all_table_sizesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The DataSet is returned as received. Its tables and rows are whatever slot 0 held,
            ' with no schema check here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_apply_default_part_settings_to_all_parts. The call answers with a
''' DataSet rather than a flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_apply_default_part_settings_to_all_partsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Because the reply is a DataSet, success has to be judged from its contents or from
            ' e.Error. A non-Nothing Result proves only that slot 0 was filled.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_part_setting_part_property, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_part_setting_part_propertyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing and a boxed False both give False here. Only e.Error separates a failed call
            ' from a False answer, and reading Result on a failed call throws rather than
            ' returning False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_remove_order_from_planning, with a Boolean Result. An empty reply
''' and a False reply look the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_remove_order_from_planningCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' This throw is what separates a failed removal from a False answer. Catching it
            ' around Result is the alternative to checking e.Error first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_next_imported_json, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_next_imported_jsonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Both Nothing and a DataSet with no tables can come out of this cast, and each needs
            ' its own test before rows are read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_imported_json_status, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_imported_json_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_add_single_work_order_operations_to_planning, with a Boolean
''' Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_add_single_work_order_operations_to_planningCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A string reply of "True" or "False" is parsed by the conversion. Any other text,
            ' such as "OK", throws InvalidCastException on read.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_work_resources, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_work_resourcesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' All four arguments are stored as given with no validation. An inconsistent mix, such as an
    ''' exception alongside a filled reply, is kept, and Result still throws because the error check
    ''' comes first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_user_settings_string. The Result is a String, so the answer to
''' the save is text rather than a flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_user_settings_stringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String uses the VB runtime conversion. Nothing gives Nothing, a
            ' String passes through, and a boxed number becomes its text, so 5 becomes "5" and a
            ' non-string reply does not throw here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_receive_data_dataset, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_receive_data_datasetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as Object so one field shape serves replies of any type. The typed view exists only in
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_new_order_available_from_external_source, with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_new_order_available_from_external_sourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing and an empty string are different results here, since the cast keeps Nothing
            ' as Nothing. String.IsNullOrEmpty covers both when they should be treated alike.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_orders_from_external_source, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_orders_from_external_sourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_orders_from_external_source_status. Unlike the other status
''' updates here, it answers with a DataSet, not a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_orders_from_external_source_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' As with every Result here, a cancelled completion throws InvalidOperationException
            ' on read, so handlers that allow cancellation should test e.Cancelled first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for the completion event of Fensavo_check_reported_qty_greater_than_0_21_6_0.
''' sender is the raising object and e carries the outcome. Each delegate below pairs one completion
''' event with its own arguments type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub Fensavo_check_reported_qty_greater_than_0_21_6_0CompletedEventHandler(ByVal sender As Object, ByVal e As Fensavo_check_reported_qty_greater_than_0_21_6_0CompletedEventArgs)

''' <summary>
''' A handler normally takes an Object sender and this args type. VB relaxed delegate conversion
''' also accepts a method whose e parameter is a base type such as AsyncCompletedEventArgs, or one
''' that omits both parameters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub GetRemainingTimePercentageCompletedEventHandler(ByVal sender As Object, ByVal e As GetRemainingTimePercentageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub Get_Planned_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Planned_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub Get_barcode_Info_MonitorCompletedEventHandler(ByVal sender As Object, ByVal e As Get_barcode_Info_MonitorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub IFS_user_is_allowed_to_sign_inCompletedEventHandler(ByVal sender As Object, ByVal e As IFS_user_is_allowed_to_sign_inCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub JB_test_functionCompletedEventHandler(ByVal sender As Object, ByVal e As JB_test_functionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub MonitorConnectionAuthenticatedCompletedEventHandler(ByVal sender As Object, ByVal e As MonitorConnectionAuthenticatedCompletedEventArgs)

''' <summary>
''' Unlike the other handlers here, e is the base AsyncCompletedEventArgs, which has no Result. A
''' handler learns only Error, Cancelled and UserState, because there is no reply value to read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub Update_internal_pallet_qty_SF90CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub add_monitor_specific_data_to_started_orderCompletedEventHandler(ByVal sender As Object, ByVal e As add_monitor_specific_data_to_started_orderCompletedEventArgs)

''' <summary>
''' A separate delegate from adjusted_now_str below. Each binds only to methods whose e parameter
''' fits its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub adjusted_now_dtCompletedEventHandler(ByVal sender As Object, ByVal e As adjusted_now_dtCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub adjusted_now_strCompletedEventHandler(ByVal sender As Object, ByVal e As adjusted_now_strCompletedEventArgs)

''' <summary>
''' Delegates carry no state of their own. Besides sender, the args object passed in is the only
''' data a handler receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub after_stop_woCompletedEventHandler(ByVal sender As Object, ByVal e As after_stop_woCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub asynch_SQL_testCompletedEventHandler(ByVal sender As Object, ByVal e As asynch_SQL_testCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_DataListViewCompletedEventHandler(ByVal sender As Object, ByVal e As attention_DataListViewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_Overview1_DataCompletedEventHandler(ByVal sender As Object, ByVal e As attention_Overview1_DataCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_get_GT_tabular_info_3_by_4CompletedEventHandler(ByVal sender As Object, ByVal e As attention_get_GT_tabular_info_3_by_4CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_get_control_backcolor_stopreason_red_yellow_greenCompletedEventHandler(ByVal sender As Object, ByVal e As attention_get_control_backcolor_stopreason_red_yellow_greenCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_get_controls_placement_data_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As attention_get_controls_placement_data_3_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_get_current_stop_reason_colorCompletedEventHandler(ByVal sender As Object, ByVal e As attention_get_current_stop_reason_colorCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_get_tool_tipCompletedEventHandler(ByVal sender As Object, ByVal e As attention_get_tool_tipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_get_tool_tip_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As attention_get_tool_tip_3_0CompletedEventArgs)

''' <summary>
''' sender is typed as Object, so a handler that needs the raising instance has to cast it. A wrong
''' cast fails at run time, not at compile time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub attention_overview1_data_erp_connectedCompletedEventHandler(ByVal sender As Object, ByVal e As attention_overview1_data_erp_connectedCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_100_100_analysisCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_100_100_analysisCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_AGDA_to_object_user_importCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_AGDA_to_object_user_importCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Delete_Planning_Monitor2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Delete_Planning_Monitor2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_ERP_get_all_machine_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ERP_get_all_machine_statusCompletedEventArgs)

''' <summary>
''' Sibling of the delegate above with a different args type. A handler declared with either
''' specific e type cannot serve both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_ERP_get_all_machine_status_as_stringCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_ERP_get_all_machine_status_as_stringCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Elretra_update_pallet_currentCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Elretra_update_pallet_currentCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Monitor_generate_passwordCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Monitor_generate_passwordCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Pyramid_planned_orders_to_materials_dsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Pyramid_planned_orders_to_materials_dsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_Pyramid_start_and_stop_single_woCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_Pyramid_start_and_stop_single_woCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF119_machine_stopped_warningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF119_machine_stopped_warningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF132_is_barcode_uniqueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF132_is_barcode_uniqueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF132_save_scrap_by_base_rollCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF132_save_scrap_by_base_rollCompletedEventArgs)

''' <summary>
''' Each suffixed save_scrap_by_base_roll delegate names a different args type from the unsuffixed
''' one, so a handler written for one does not bind to another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF132_save_scrap_by_base_roll_21_10_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF132_save_scrap_by_base_roll_21_10_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF132_save_scrap_by_base_roll_21_11_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF132_save_scrap_by_base_roll_21_11_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF143_report_diffCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF143_report_diffCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF158CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF158CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF170_end_all_running_orders_by_machine_idCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF170_end_all_running_orders_by_machine_idCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF176_create_machinespecific_calendar_exceptionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF176_create_machinespecific_calendar_exceptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF214_report_qtyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF214_report_qtyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF246_search_partCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF246_search_partCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF262_adjust_scrap_wo_endCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF262_adjust_scrap_wo_endCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF265_automatic_wo_startCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF265_automatic_wo_startCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF274_check_tools_in_planningCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF274_check_tools_in_planningCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF278_get_wo_materials_by_p_orderCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF278_get_wo_materials_by_p_orderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF280_get_number_of_copiesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF280_get_number_of_copiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF286_end_WO_at_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF286_end_WO_at_lineCompletedEventArgs)

''' <summary>
''' Distinct from the end_WO_at_line delegate above, although the names differ in one word. Bind
''' each to a method that matches its own args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF286_start_WO_at_lineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF286_start_WO_at_lineCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF338_get_scrapreasons_by_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF338_get_scrapreasons_by_categoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF90_get_last_record_no_by_card_noCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF90_get_last_record_no_by_card_noCompletedEventArgs)

''' <summary>
''' Separate handler from fensavo_SF90_get_last_record_no_by_card_no, each with its own arguments
''' type, so a handler for one cannot be attached to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF90_get_last_record_no_by_card_no_20_0_4CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF90_get_last_record_no_by_card_no_20_0_4CompletedEventArgs)

''' <summary>
''' A single Sub declared with e As AsyncCompletedEventArgs can bind to all four print-out delegates
''' through relaxed conversion. Such a Sub can read Error and Cancelled but not Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF90_order_print_outCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF90_order_print_outCompletedEventArgs)

''' <summary>
''' Each fensavo_SF90_order_print_out variant has its own handler and arguments type, so subscribe
''' to the one that matches the call being made.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF90_order_print_out_21_2_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF90_order_print_out_21_2_0CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF90_order_print_out_21_7_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF90_order_print_out_21_7_0CompletedEventArgs)

''' <summary>
''' A lambda with two parameters, or with none, converts to this delegate type, so inline handlers
''' can be written without declaring a separate Sub.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_SF90_order_print_out_23_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_SF90_order_print_out_23_4_0CompletedEventArgs)
