' Carries the outcome of asynchronous web-service calls to event handlers. Each class here derives
' from AsyncCompletedEventArgs and keeps the raw object array given to its constructor. It exposes
' element 0 of that array as a typed Result of Boolean, String or DataSet. Reading Result first
' calls RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of returning data,
' and the array is indexed only after that check passes. The delegate declarations fix each
' handler's signature as a sender plus one of the matching argument types.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_odbc_data_sourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw values of the completed call, and only element 0 is ever read, through Result.
    ''' The array reference is stored as given, not copied, so if the code that built it changes it
    ''' later, Result sees the change.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can create these args. The exception, cancelled
    ''' and userState values go straight to the base class, which exposes them as Error, Cancelled
    ''' and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception passed here is what later makes RaiseExceptionIfNecessary throw. A Nothing
        ' exception together with cancelled False marks a call that succeeded.
        MyBase.New(exception, cancelled, userState)
        ' Plain reference assignment with no validation, so a Nothing or empty array is accepted
        ' here and only fails when Result indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws a TargetInvocationException wrapping Error when Error is set, or an
            ' InvalidOperationException when Cancelled is True. Either way results is never
            ' indexed for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 with VB rules: True gives True, and a stored Nothing gives False
            ' rather than an error. An empty array throws IndexOutOfRangeException, and a Nothing
            ' array throws NullReferenceException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_odbc_data_sourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot contract as the class above: element 0 holds the Boolean outcome, and any
    ''' further elements are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array without inspecting it, so whether slot 0 holds a usable value is decided
    ''' only when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check comes before the cast, so a handler sees the original failure rather than
            ' a cast error on a missing or empty array.
            Me.RaiseExceptionIfNecessary
            ' Example: {False} yields False, and {1} yields True, because VB treats any nonzero
            ' number as True. A string such as "True" is parsed, but other text throws
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_users_3_0_NCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to hold a DataSet, and this array is the only path to it, since the
    ''' field is Private and Result is its sole reader.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps userState unchanged, so a caller can use UserState to tell concurrent
    ''' calls apart when several finish through the same handler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers that must not throw can test Error and Cancelled first, because reading
            ' those base properties never raises.
            Me.RaiseExceptionIfNecessary
            ' A reference cast. A DataSet in slot 0 is returned as the same instance, not a copy,
            ' so edits made by one handler are visible to every later reader. Nothing yields
            ' Nothing, and an object of another type throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_alarm_user_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-element payload. Only index 0 matters to Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The arguments are kept exactly as passed. No defaulting is done for a Nothing results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read, not just the first, so reading Result repeatedly after a failure
            ' throws each time.
            Me.RaiseExceptionIfNecessary
            ' Nothing is cached. Each read repeats the cast, yet returns the same DataSet instance
            ' as long as the array is unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_alarm_user_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to carry a String result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor does no work beyond storing values, so constructing the args cannot fail,
    ''' whatever the array holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' On failure, the original exception is available as the InnerException of the
            ' TargetInvocationException thrown here, and also directly through Error.
            Me.RaiseExceptionIfNecessary
            ' String conversion under VB rules: a String comes back unchanged, Nothing stays
            ' Nothing, and a number such as 42 becomes "42". A Boolean True becomes "True".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_alarm_codesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is expected to hold a DataSet. Result returns Nothing if the slot is empty but the
    ''' array exists.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The three status values go to the base class before the array is kept, so Error and
    ''' Cancelled are already set when the instance is handed out.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation is checked as well as errors: Cancelled True throws
            ' InvalidOperationException even when Error is Nothing.
            Me.RaiseExceptionIfNecessary
            ' ReadOnly only stops Result from being reassigned. The tables and rows inside the
            ' returned DataSet stay fully changeable.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_remove_larm_codeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a Boolean outcome at index 0, read only after the status check.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in the same assembly can call this constructor, so handlers receive these args but
    ''' never build them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Because this guard runs first, a cancelled call never reaches the conversion below,
            ' even if results holds a value.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 reads as False, exactly like a genuine False. Only Error and
            ' Cancelled can tell a failure apart from a False result.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_file_storage_files_by_categoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Payload array with the DataSet result in its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState passes through untouched and is never inspected here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard before access: the array is trusted only when the call neither failed nor was
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' A stored value that is neither a DataSet nor Nothing makes this cast throw
            ' InvalidCastException. That exception is not wrapped like the ones from the guard
            ' above.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_generic_file_to_db_16_1_108CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The String result sits at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the array reference as passed, so the args and whatever built the array share one
    ''' array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' An exception thrown here stops the getter before any conversion happens.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 to String. An object type with no VB string conversion throws
            ' InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_recipesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the DataSet returned by the call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing is validated. Every fault in the payload shows up later, when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that reads Result without first checking Error must be ready for
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet instance held in the array, or Nothing if the slot is empty.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_part_list_3_0_KCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The result is read from index 0 as a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Status values go to the base class. Only the payload array is held in this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same guard as every Result here: failure or cancellation throws before the array is
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' Each call returns the same instance, so a handler that clears its tables affects any
            ' later reader of Result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_recipes_16_1_36CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The String outcome is stored at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Status and user state are handled entirely by the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' When Error is set, this throws even if results also holds a String.
            Me.RaiseExceptionIfNecessary
            ' Example: {"x"} yields "x", and {Nothing} yields Nothing, so a Nothing result is not
            ' by itself a sign of failure.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_recipesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot String payload.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is accepted as is, including Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Readers should expect this to throw whenever Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Converted with VB rules: a numeric 0 in the slot becomes "0", not Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_performance_deviation_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 is expected to hold a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor only stores values and fires no events.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Error or Cancelled directly avoids the exceptions raised here.
            Me.RaiseExceptionIfNecessary
            ' Extra elements beyond index 0 never affect the value returned.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_performance_deviation_groupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' DataSet payload at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access keeps construction inside this assembly.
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
            ' Returns the DataSet by reference, or Nothing for an empty slot. A wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_performance_deviation_codesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Index 0 holds the DataSet result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' UserState later returns whatever object was passed here, including Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check is repeated on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' The cast creates no new DataSet. Callers share the one held in the array.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_update_performance_deviation_codeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' String result in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array reference without copying it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The original failure is kept as the inner exception of the thrown
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' A Boolean False in the slot would become "False" under VB conversion rules.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_performance_deviation_codeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's String result at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class records whether the call was cancelled. This class only reads that flag,
    ''' indirectly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' No result is returned for a cancelled call. InvalidOperationException is thrown
            ' instead.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing. An empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_deviation_settings_machinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet result sits in the first array element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Values are kept exactly as given, so later reads depend on the caller not reusing the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Errors surface here, not in the constructor.
            Me.RaiseExceptionIfNecessary
            ' A reference cast with no conversion or copy. A non-DataSet object throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_machine_by_deviation_codeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' String payload at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same storage pattern as the other args classes: status to the base class, values kept
    ''' here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Guards the read against failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' A String is returned as stored, and other types are converted with VB rules.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_calendarsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet result is at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No defensive copy is made of the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every read re-checks Error and Cancelled before touching the array.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet, so changes made through one reference are seen through
            ' all of them.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_translated_SF_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 carries a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructing the args never throws on a bad payload.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Failure or cancellation is reported here by an exception rather than by a Nothing
            ' result.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives Nothing, while a non-DataSet value throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_SF_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The DataSet result is read from element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The last args class in this group follows the same contract as the rest.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Check Error and Cancelled first to read safely without exceptions.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet held at index 0 by reference. Handlers share one instance, not
            ' copies.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_default_part_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_default_part_settingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_default_tool_settingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_default_tool_settingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_machine_couplingCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_machine_couplingCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_machine_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_machine_scrap_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_machine_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_machine_stop_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_machines_having_scrap_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_machines_having_scrap_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_machines_having_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_machines_having_stop_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_add_user_stop_reasonCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_add_user_stop_reasonCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_admin_get_available_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_admin_get_available_stopreasonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_admin_get_available_user_stopreasonsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_admin_get_available_user_stopreasonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_assembly_part_is_assignedCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_assembly_part_is_assignedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_attention_get_three_step_indicator_recordsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_attention_get_three_step_indicator_recordsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_check_template_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_check_template_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_internal_activity_selection_16_1_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clear_internal_activity_selection_16_1_9CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_internal_activity_selection_20_0_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clear_internal_activity_selection_20_0_9CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_clear_special_function_bufferCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_clear_special_function_bufferCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub dratenex_get_all_stop_reason_list_3_0_NCompletedEventHandler(ByVal sender As Object, ByVal e As dratenex_get_all_stop_reason_list_3_0_NCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_compiled_ws_versionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_compiled_ws_versionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_own_sql_overview_22_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_own_sql_overview_22_4_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_pivot_graph_overview_22_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_pivot_graph_overview_22_4_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_pivot_pivot_graph_overviewCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_pivot_pivot_graph_overviewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_copy_settings_machineCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_copy_settings_machineCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_assembly_articlesCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_assembly_articlesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_assembly_assigned_partsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_assembly_assigned_partsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_auto_stopreasons_16_1_97CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_auto_stopreasons_16_1_97CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_16_1_123CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_16_1_123CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_20_0_14CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_20_0_14CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_20_0_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_20_0_9CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_20_0_9_2CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_20_0_9_2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_21_12_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_21_12_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_21_9_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_21_9_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_22_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_22_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_22_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_22_5_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_23_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_23_4_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_24_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_24_5_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_checklist_line_25_4_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_checklist_line_25_4_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_code_layoutCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_code_layoutCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_conditionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_conditionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_event_21_5_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_event_21_5_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_internal_activity_events_16_1_68CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_events_16_1_68CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_internal_activity_schema_15_2_85CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_schema_15_2_85CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_internal_activity_selection_16_1_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_selection_16_1_9CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_internal_activity_selection_20_0_9CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_internal_activity_selection_20_0_9CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_list_headerCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_list_headerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_list_rowCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_list_rowCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_list_row_20_0_10CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_list_row_20_0_10CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_list_row_21_11_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_list_row_21_11_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_locked_tool_setting_tool_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_locked_tool_setting_tool_propertyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_machine_machine_property_16_1_107CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_machine_machine_property_16_1_107CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_machine_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_machine_machine_setting_machine_propertyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_machine_opc_actionCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_machine_opc_actionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_machine_opc_action_itemCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_machine_opc_action_itemCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_machine_setting_machine_propertyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_machine_setting_machine_propertyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_measurement_valueCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_measurement_valueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_create_odbc_data_sourceCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_create_odbc_data_sourceCompletedEventArgs)
