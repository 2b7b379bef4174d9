' Carries the outcome of one asynchronous web-service call to its completion event handler, with
' one class per call. Each constructor hands the error, the cancellation flag and the caller's
' state token to AsyncCompletedEventArgs. It keeps the raw reply array in a private field. Result
' first asks the base class to throw if the call failed or was cancelled, and only then casts
' element 0 of that array to the call's type: Boolean, String, DataSet or FensavoReturnData.
' Handlers should check Error and Cancelled, or be ready to catch, before reading Result. The
' classes share no state with each other.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class sf292_should_skip_FBCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values of the call, held by reference. Result reads only element 0, and no other
    ''' member of the class touches the array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these arguments. A failed call can pass
    ''' Nothing for results along with a non-Nothing exception, because Result throws before it ever
    ''' indexes the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps exception, cancelled and userState and exposes them as Error, Cancelled
        ' and UserState. RaiseExceptionIfNecessary inspects exactly these values later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws a TargetInvocationException whose InnerException is the stored error, or an
            ' InvalidOperationException when the call was cancelled. A handler that skips the
            ' Error check therefore fails here instead of reading a meaningless reply.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Boolean converts rather than only unboxing. A boxed True gives
            ' True and Nothing gives False, so a missing reply cannot be told apart from a real
            ' False. A Nothing array throws NullReferenceException and an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class pelrobex_test_process_valuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for pelrobex_test_process_values. Result is a DataSet, or Nothing when
    ''' element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array is stored, not copied, so any change the caller makes to it after
    ''' construction shows up in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard comes first because the array of a failed or cancelled call holds no
            ' usable reply. Returning it would hide the failure from the handler.
            Me.RaiseExceptionIfNecessary
            ' CType to DataSet is a reference cast with no conversion. A DataSet element comes
            ' back as the same object, Nothing passes through, and any other element type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class test_fensavo_relog_employeeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for test_fensavo_relog_employee. Result is a String that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object the caller gave when it started the call. It returns unchanged
    ''' through UserState, so a handler can match this completion to its request when several calls
    ''' are in flight.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Result returns a value only when Error is Nothing and Cancelled is False. Otherwise
            ' this line throws and the cast below never runs.
            Me.RaiseExceptionIfNecessary
            ' Converts from Object to String: a String element is returned as the same reference
            ' and Nothing stays Nothing. Callers should test for Nothing before using string
            ' members on the value.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class pelrobex_test_wsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for pelrobex_test_ws. Result is Boolean, and a Nothing reply reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passing cancelled as True makes Result throw InvalidOperationException even when results
    ''' holds a value. For example, an array containing True is never returned.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Reading Result on a failed call does not return False. It throws, so False here
            ' always means the reply itself was False or Nothing.
            Me.RaiseExceptionIfNecessary
            ' Only index 0 is read. Extra elements in the array, if any, are ignored.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_user_domain_codeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_user_domain_code. Result is a String that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A Nothing exception together with cancelled False is the only combination under which Result
    ''' hands back the reply.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Result can be read many times. The base check repeats on each read and gives the
            ' same outcome, since none of the stored values change after construction.
            Me.RaiseExceptionIfNecessary
            ' Example: results holding the string "A" yields "A"; results holding Nothing yields
            ' Nothing, which the caller must handle separately from an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_server_admin_refresh_all_viewsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_server_admin_refresh_all_views. Result is a DataSet, or
    ''' Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Two instances built from the same array share it, because only the reference is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base class does the whole failure check; this class adds no validation of its
            ' own before the cast.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields Nothing rather than an empty DataSet, so handlers must
            ' check for Nothing before reading Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class IFS_user_is_allowed_to_sign_inCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; Result reads element 0 of this array as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same signature as every other completion-argument constructor in this document, so each
    ''' call's completion is built the same way.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' If the call raised an error, reading Result throws here. It does not return False,
            ' so a failed call cannot look like a refusal.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 reads as False, so a reply without a value counts as False. A
            ' String element such as "True" is parsed by the conversion rather than rejected.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class test_zallevio_M3_callCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for test_zallevio_M3_call. Result is a DataSet, or Nothing when element
    ''' 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores only references; the DataSet inside the array is not cloned, so edits made through
    ''' Result change the object held here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast when Error or Cancelled is set, so the array contents are
            ' never inspected for a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the exact DataSet object found at index 0. An element of another type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class update_or_create_OPWO_rowCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; only element 0 is ever read, as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' results can be Nothing when exception is set, because Result checks the base state before
    ''' indexing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Failure and cancellation surface as exceptions here, never as a False result.
            Me.RaiseExceptionIfNecessary
            ' Numeric elements convert as well: 0 gives False and any other number gives True.
            ' Nothing gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class generate_SF90_Bartender_fileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for the call; element 0 holds the Boolean reply that Result returns.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor keeps userState, so a handler can use UserState to find which request
    ''' this completion belongs to.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A cancelled call throws InvalidOperationException here, so callers that cancel must
            ' check Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' The value is converted, not checked: a boxed True yields True, Nothing yields False,
            ' and an element that cannot convert throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dummyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; element 0 is read by Result as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only the reference to results is kept; the constructor does no validation or copying.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check must run before the cast, because a failed call's array may be Nothing and
            ' indexing it would raise a misleading NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' Reference cast: a DataSet comes back unchanged and Nothing passes through as
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_Rennenor_delete_planned_order_and_materialsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_Rennenor_delete_planned_order_and_materials. Result is
    ''' Boolean, and a Nothing reply reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is read later, on each Result access, not during construction, so its contents at
    ''' read time are what count.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Result cannot report a False for a call that never completed; an error or a
            ' cancellation throws here instead.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 and an explicit False both give False, so a handler cannot tell
            ' them apart through Result.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_tableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_table. Result is a DataSet, or Nothing when element 0
    ''' is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction stores the four values and performs no other work, so it cannot throw for bad
    ''' reply contents.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' On failure, the original exception is available as InnerException of the
            ' TargetInvocationException thrown here, and also through Error.
            Me.RaiseExceptionIfNecessary
            ' Example: element 0 holding a DataSet with two tables yields that same DataSet with
            ' both tables; a wrongly typed element throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_OPWO_and_OPWOM_by_woCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_delete_OPWO_and_OPWOM_by_wo. Result is Boolean, and a
    ''' Nothing reply reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Cancellation is recorded by the base class, and Result enforces it on every read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A handler that wants to avoid exceptions should test Error and Cancelled first;
            ' otherwise it should catch here.
            Me.RaiseExceptionIfNecessary
            ' Conversion follows the Boolean rules used by every Boolean Result in this document:
            ' Nothing gives False and numbers give False only for 0.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_unique_erp_resourcesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_unique_erp_resources. Result is a DataSet, or Nothing
    ''' when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The stored array is the only source for Result; no other member reads or replaces it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for a failed or cancelled call, so the cast below runs only for a completed
            ' one.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element returns Nothing; callers iterating over Tables must check for it
            ' first.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class sp_whoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; element 0 is returned by Result as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access keeps construction inside this assembly; handlers only receive and read the
    ''' object.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base class throws for an error or a cancellation, so Result never exposes a
            ' partial reply.
            Me.RaiseExceptionIfNecessary
            ' Reference cast without conversion: any element that is not a DataSet, and not
            ' Nothing, throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_system_surveillance_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_save_system_surveillance_data. Result is a
    ''' FensavoReturnData, or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply by reference; the FensavoReturnData in slot 0 is the same object Result
    ''' later returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FensavoReturnData
        Get
            ' Guards the cast, so a failed call surfaces as an exception rather than as an empty
            ' return object.
            Me.RaiseExceptionIfNecessary
            ' Element 0 must be a FensavoReturnData. An element of an unrelated type throws
            ' InvalidCastException instead of being converted.
            Return CType(Me.results(0),FensavoReturnData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_system_surveillance_data_by_dictionaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_save_system_surveillance_data_by_dictionary. Result is a
    ''' FensavoReturnData and follows the same casting rules as the plain save call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same storage rule as the other constructors: the results reference is kept and the array is
    ''' not copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As FensavoReturnData
        Get
            ' Error and Cancelled are checked on every read, not once, so reading Result twice on
            ' a failed call throws twice.
            Me.RaiseExceptionIfNecessary
            ' Returns the element at index 0. An empty array throws IndexOutOfRangeException after
            ' the base check passes.
            Return CType(Me.results(0),FensavoReturnData)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class pelrobex_test_surveillance_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for pelrobex_test_surveillance_data. Result is Boolean, and a Nothing reply
    ''' reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only the reference is stored, so the array must not be reused by the caller for another
    ''' reply.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A cancelled call throws here, so False from Result always means a completed call
            ' whose reply was False or Nothing.
            Me.RaiseExceptionIfNecessary
            ' Example: a boxed True yields True, 0 yields False, and Nothing yields False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class asynch_SQL_testCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values; element 0 is converted to Boolean by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Both exception and results can be set; the exception wins, because Result throws before
    ''' reading the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws TargetInvocationException wrapping the stored error when one is present.
            Me.RaiseExceptionIfNecessary
            ' A String element such as "False" is parsed by the conversion, and text that does not
            ' parse as a Boolean throws InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_synch_box_data_5119CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_synch_box_data_5119. Result is Boolean, and a Nothing reply
    ''' reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here inspects results; validation happens only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Handlers that cancel calls should test Cancelled before reading, since this line
            ' throws for them.
            Me.RaiseExceptionIfNecessary
            ' A missing value (Nothing) becomes False through the conversion, which hides the
            ' difference from a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_jb_ws_templateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_jb_ws_template. Result is a DataSet, or Nothing when
    ''' element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply as given; the DataSet object is shared with whatever code built the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base class throws for a failure or a cancellation before any array access.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through the cast unchanged, so Result can be Nothing for a call that
            ' completed successfully.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_execute_jsonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_execute_json. Result is a DataSet, or Nothing when element
    ''' 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here is returned unchanged through UserState, which lets one handler
    ''' tell concurrent calls apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This check is the only protection against reading a failed reply; the cast below
            ' does not check it.
            Me.RaiseExceptionIfNecessary
            ' Reference cast; a non-DataSet element throws InvalidCastException at the moment
            ' Result is read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_opc_local_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_update_opc_local_settings. Result is Boolean, and a Nothing
    ''' reply reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores four values; the later Boolean conversion uses only the first array element.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws for a failed call, so callers never mistake a transport error for a False
            ' reply.
            Me.RaiseExceptionIfNecessary
            ' Conversion example: a boxed 1 yields True, 0 yields False, Nothing yields False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_bound_stop_reason_list_stop_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_machine_bound_stop_reason_list_stop_group. Result is a
    ''' DataSet, or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array reference is kept as is; Result reads element 0 each time it is accessed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read repeats this check, so the outcome depends only on values fixed at
            ' construction.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0 or Nothing. An empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_report_settings_data_16_1_122CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_update_report_settings_data_16_1_122. Result is a DataSet,
    ''' or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No copying or validation happens here; an empty results array is accepted and only fails
    ''' when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler reading Result on a cancelled call gets InvalidOperationException from
            ' here.
            Me.RaiseExceptionIfNecessary
            ' The same DataSet instance is returned on every read, so changes a handler makes to
            ' it are visible to later readers.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_report_settings_data_16_1_122CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_save_report_settings_data_16_1_122. Result is a DataSet, or
    ''' Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply array and passes the rest to the base class; the constructor itself cannot
    ''' fail on reply contents.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' For a failed call, the thrown TargetInvocationException carries the original error
            ' as its InnerException.
            Me.RaiseExceptionIfNecessary
            ' Reference cast: a DataSet element is returned as is and Nothing stays Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_current_performance_monitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_current_performance_monitor. Result is a String that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The stored array is read lazily by Result, not during construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Failed and cancelled calls throw here, so a Nothing result always comes from a
            ' completed call.
            Me.RaiseExceptionIfNecessary
            ' A String element is returned unchanged and Nothing stays Nothing. An empty string
            ' and Nothing remain distinct values.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_performance_monitorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_performance_monitor. Result is a DataSet, or Nothing
    ''' when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the reply by reference, with no defensive copy.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base check runs first, so a Nothing array on a failed call never reaches the
            ' indexer.
            Me.RaiseExceptionIfNecessary
            ' A DataSet element comes back as the same object; any other element type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_notesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_machine_notes. Result is a DataSet, or Nothing when
    ''' element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor only records its arguments; all checking happens later, in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for a failed or cancelled call before the array is read.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element returns Nothing, so callers must check before walking Tables or
            ' Rows.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_machine_note_updated_16_1_105CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_update_machine_note_updated_16_1_105. Result is a DataSet,
    ''' or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class receives exception, cancelled and userState; only results stays in this
    ''' class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Result returns a value only when Error is Nothing and Cancelled is False.
            Me.RaiseExceptionIfNecessary
            ' Returns the exact DataSet object from index 0, not a copy.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_time_per_stopreason_list_16_1_106CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_time_per_stopreason_list_16_1_106. Result is a
    ''' DataSet, or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is shared with its creator, because assigning an array copies only the reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here rather than returning
            ' Nothing.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through the cast, so a completed call can still yield Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_time_per_stopreason_list_24_7_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_time_per_stopreason_list_24_7_0. It is a separate
    ''' type from the 16_1_106 one, so handlers for one cannot take the other.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction stores the reply and passes the rest to the base class; nothing is validated at
    ''' this point.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Failure surfaces here as TargetInvocationException with the original error inside.
            Me.RaiseExceptionIfNecessary
            ' Reference cast; an element of another type throws InvalidCastException when Result
            ' is read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_production_time_follow_up_excelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_production_time_follow_up_excel. Result is a
    ''' DataSet, or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only the array reference is kept; its contents are read on each Result access.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The base class decides whether Result may proceed, based on Error and Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0, or Nothing when that element is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_file_hash_for_synched_filesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_file_hash_for_synched_files. Result is a DataSet, or
    ''' Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' results may be Nothing when exception is set, because Result throws before indexing it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read repeats this check, with the same outcome each time.
            Me.RaiseExceptionIfNecessary
            ' A DataSet element is returned as the same instance; a non-DataSet element throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_file_hash_for_imagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_get_file_hash_for_images. Result is a DataSet, or Nothing
    ''' when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply unchanged; the DataSet object is not cloned.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed or cancelled call throws here, so callers see an exception instead of an
            ' empty DataSet.
            Me.RaiseExceptionIfNecessary
            ' Nothing yields Nothing, which handlers must check before using the result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_clone_dashboardCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_clone_dashboard. Result is Boolean, and a Nothing reply
    ''' reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply array whose element 0 Result converts to Boolean.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' An error or a cancellation throws here, so a False result never stands for a failed
            ' call.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives False, just as an explicit False does; a boxed True gives
            ' True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_production_report_detailedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_production_report_detailed. Result is a DataSet, or
    ''' Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only references are stored, so the DataSet returned later is the same object the array
    ''' holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the cast when the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Reference cast without conversion; an element of another type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_production_report_detailed_21_12_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_production_report_detailed_21_12_0. It is a distinct
    ''' type from the other detailed-report arguments even though the shape is the same.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the other detailed-report arguments: the reply array is kept and the
    ''' other three values go to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard runs on every read, so a handler cannot reach the array of a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0 or Nothing; an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_production_report_detailed_22_7_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_production_report_detailed_22_7_0. Result is a
    ''' DataSet, or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is not copied, so the caller must not refill it after handing it over.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' A DataSet element is returned as is, and Nothing passes through unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_production_report_detailed_23_1_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Completion arguments for fensavo_report_production_report_detailed_23_1_0. Result is a
    ''' DataSet, or Nothing when element 0 is Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Records the reply by reference and hands the error, the cancellation flag and the caller's
    ''' state to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws a TargetInvocationException wrapping the stored error, or an
            ' InvalidOperationException when cancelled, before the array is read.
            Me.RaiseExceptionIfNecessary
            ' Reference cast: an element that is neither a DataSet nor Nothing throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
