' Wraps the outcome of asynchronous web-service calls in event-argument objects. Each class
' derives from AsyncCompletedEventArgs and is built from the raw reply array together with any
' error, a cancellation flag and the caller's state. Each class exposes element 0 of that array
' through a typed Result property. Every Result getter first calls RaiseExceptionIfNecessary, so a
' failed or cancelled call throws instead of returning data. Only on success is element 0
' converted to the declared type: DataSet, DataSet array, String, Boolean, Integer, Date or
' SYSTEMTIME. The classes share no state, and because Option Strict is Off, the CType calls on
' Object follow VB's lenient runtime conversion rules rather than plain unboxing.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The debugger-step-through attribute makes a debugger step over these members instead of into
''' them. The designer-category value "code" keeps a design surface from opening for the class.
''' Every class below carries the same three attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_order_cancellations_3_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values of the call, of which only element 0 is ever read. The array
    ''' reference is stored as given, not copied, so changes the creator later makes to that array
    ''' show through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in this assembly; other code only receives instances and
    ''' reads them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState behind the inherited Error,
        ' Cancelled and UserState properties, which RaiseExceptionIfNecessary checks.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            ' Must run before the array is touched. If Error is set, it throws a
            ' TargetInvocationException wrapping that error; if Cancelled is True, it throws
            ' InvalidOperationException. On those paths results may be Nothing without a
            ' NullReferenceException being raised here.
            Me.RaiseExceptionIfNecessary
            ' DataSet is a reference type, so a Nothing element comes back as Nothing, and an
            ' element of any other type throws InvalidCastException. An empty array throws
            ' IndexOutOfRangeException, and a Nothing array throws NullReferenceException.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_order_cancellations_3_0_SCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the class above; the field is never reassigned after
    ''' construction.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result twice returns the same DataSet object both times because no copy is
            ' made. Tables added or rows removed by one reader are seen by the next.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_order_cancellations_15_2_162CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' exception and cancelled are passed straight through, and nothing checks that results agrees
    ''' with them. A successful instance built with an empty array therefore fails only when Result
    ''' is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            ' Because the check lives in the getter, constructing an instance that carries an
            ' error never throws; the exception is deferred until someone asks for the value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_order_cancellations_22_7_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' A VB constructor must call the base constructor first, so Error, Cancelled and UserState
        ' are fixed before the results field is set.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Elements beyond index 0 are ignored: a reply array of length 3 still yields only its
            ' first item.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Fensavo_check_reported_qty_greater_than_0_21_6_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, this CType goes through VB's runtime conversion. A Nothing
            ' element becomes False rather than failing, and a boxed number converts by a nonzero
            ' test: 0 gives False and 5 gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_qty_reported_MonitorCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            ' Same order as every getter here: the error and cancel checks first, then the
            ' conversion, so a conversion failure can only occur on a call that succeeded.
            Me.RaiseExceptionIfNecessary
            ' Runtime conversion to Integer turns Nothing into 0 and parses a numeric string such
            ' as "42" into 42. It rounds a boxed Double half to even, so 2.5 becomes 2 and 3.5
            ' becomes 4. A value above Integer.MaxValue throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_set_cancellation_statusCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object the caller attached to the call. It comes back unchanged
    ''' through the inherited UserState, which lets one handler tell overlapping calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Since Nothing converts to False, a False result does not by itself show that the
            ' reply carried a value.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_set_cancellation_status_16_1_17CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Cancelled is checked by the same call, so a cancelled operation throws
            ' InvalidOperationException here even when results was filled in.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class attention_get_controls_placement_data_3_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as Object so one array can carry whatever the reply produced; the typed view exists
    ''' only in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read repeats both the check and the cast; nothing is cached between accesses.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_ERP_get_all_machine_statusCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds only if element 0 really is a DataSet array or Nothing. The array
            ' itself is returned, so callers share its slots with this instance. An empty array is
            ' a valid result with Length 0.
            Return CType(Me.results(0),DataSet())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_ERP_get_all_machine_status_as_stringCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Object to String with Option Strict Off uses VB's runtime conversion.
            ' Nothing stays Nothing, and a non-string element such as a boxed Integer 7 becomes
            ' "7" instead of throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_running_orders_direct_connected_dsCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' From here on the instance is read-only to outside code: the field is private and only
        ' Result reads it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Code that needs the failure details should read the inherited Error property, not
            ' Result, since Result throws whenever Error is set.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_monitor_warehouse_locationsCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A reply DataSet with no tables is returned as it is; emptiness is not checked here.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_monitor_batchCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' An InvalidCastException from this line means the first element was not a DataSet. By
            ' that point the error and cancel checks on the line above have already passed.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_monitor_scrap_codesCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Storing a Nothing array is accepted here. The failure surfaces at Result as a
        ' NullReferenceException, but only once the error and cancel checks pass.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_material_reporting_infoCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The value is handed back by reference, so filling or clearing its tables changes
            ' what later reads of Result return.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_statistics_stop_reason_start_and_stop_date_3_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            ' Error is tested before Cancelled, so a call that both failed and was cancelled
            ' reports the TargetInvocationException, with the original error as its
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_scrap_reason_categories_by_machineCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Result is the only public way to reach results; no accessor exposes the raw array or
            ' its other elements.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_noCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing DataSet is a legal outcome that raises nothing, so callers must test for
            ' Nothing before using its tables.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_material_reportingCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty string and Nothing stay distinct here, because the conversion passes either
            ' through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_material_reporting_16_1_118CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' With lenient conversion, a boxed Boolean True in element 0 would come back as the
            ' text "True" rather than failing the cast.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_material_reporting_15_2_159CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is used only through element 0, and its string conversion happens on every
        ' read rather than once at construction.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_work_order_materials_15_2_161CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Only the runtime type of element 0 matters. The array's static Object type gives no
            ' compile-time guarantee that it holds a DataSet.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_work_order_materials_16_1_23CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' When Error is set, the thrown TargetInvocationException carries that error as its
            ' InnerException, which is where the details of the reply failure end up.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_work_order_materials_16_1_80CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A handler that reads Result inside a Try block can meet TargetInvocationException or
            ' InvalidOperationException from the check, and InvalidCastException from this cast.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_FENBENIX_object_material_reportingCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A String result is converted rather than unboxed, so this line throws
            ' InvalidCastException only for elements VB cannot turn into text, such as a DataSet.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_new_material_reportingsCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Element 0 is read only after the checks, so a failed or cancelled call reports its
            ' own exception even when the array is empty, not IndexOutOfRangeException.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_material_reportingsCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A string element is returned as the same instance. Strings are immutable, so sharing
            ' it with the array cannot expose later changes.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_cancel_forced_stopCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Leading and trailing spaces in the reply text are kept, since the conversion does
            ' not trim.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_server_admin_get_attention_slide_symbolsCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' With Error unset and Cancelled False, the only remaining ways Result can fail are
            ' this cast or an empty or Nothing array.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_server_admin_get_db_versionCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The DataSet is returned exactly as stored, with no table or row validation between
            ' the reply and the caller.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_attention_get_setup_data_v2_3_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Repeated reads after a failure throw a new exception each time, because the check is
            ' re-run on every access.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_attention_get_first_running_order_at_machineCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A subclass of DataSet in element 0 also passes this cast and is returned typed as
            ' DataSet.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_attention_get_next_planned_order_at_machine_IFSCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' As in the other DataSet getters, extra reply elements are never examined; only index
            ' 0 decides the result.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_produced_qty_by_card_noCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A cancelled call never reaches this cast, so a DataSet returned here always comes
            ' from a call that was neither cancelled nor failed.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_attention_get_debug_settingsCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is the reply object itself, so any schema or rows it carries
            ' reach the caller untouched.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_erp_mappingCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing is returned as Nothing rather than as an empty DataSet.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_erp_mapping_3_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Identical flow to the getter above; the two classes differ only in name, so either
            ' can receive the same kind of reply.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_Monitor_direct_connected_machine_erp_mapping_3_0CompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' If element 0 holds a DataSet array rather than a single DataSet, this cast throws
            ' InvalidCastException.
            Return CType(Me.results(0),DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_last_cycle_intervalCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Runtime conversion to Date maps Nothing to the default Date value and parses a
            ' string element using the current culture. A boxed number throws
            ' InvalidCastException, because VB does not convert numbers to Date.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_ws_timeCompletedEventArgs
    Inherits AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SYSTEMTIME
        Get
            Me.RaiseExceptionIfNecessary
            ' Unlike the Date getter above, this result is cast to SYSTEMTIME rather than
            ' converted to Date, so callers receive that type directly, and element 0 must already
            ' hold it.
            Return CType(Me.results(0),SYSTEMTIME)
        End Get
    End Property
End Class
