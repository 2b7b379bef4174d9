' Wraps the outcome of asynchronous web service calls for their completion handlers, with one
' class per call, all built on AsyncCompletedEventArgs. Each constructor passes the exception,
' cancelled flag and user state to the base class and keeps the reply array by reference, and that
' array is the only state a class holds. Result first runs the base outcome check and only then
' casts element 0 to DataSet, Boolean or String. A handler must therefore test Error and Cancelled
' before reading Result, or be ready to catch. The classes differ in code only by name and by the
' type Result returns, and that type decides how a Nothing or mistyped reply is treated.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_current_process_info_values_3_0_RCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This holds the reply values of one call. Result reads only element 0, so any further entries
    ''' are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor is Friend, so only code in this assembly can build these arguments. The
    ''' exception, cancelled flag and user state go to the base class, and Error, Cancelled and
    ''' UserState read them from there.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Visual Basic requires MyBase.New to be the first statement of the constructor. The base
        ' class then holds the outcome before the results are stored.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept by reference, not copied. A later change to it by whoever built these
        ' arguments shows through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This throws before the array is touched. It raises a TargetInvocationException
            ' wrapping Error when the call failed, and an InvalidOperationException when it was
            ' cancelled. A handler that only needs to know the outcome should test Error and
            ' Cancelled rather than read Result. The check runs on every read, so each read of a
            ' failed result throws again.
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry comes back as Nothing, so callers must check the DataSet before
            ' reaching for its tables. A value of another type raises InvalidCastException. An
            ' empty array raises IndexOutOfRangeException here, and a Nothing array raises a
            ' NullReferenceException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_scrap_by_p_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply array given to the constructor. Nothing in this class writes to it
    ''' afterwards, and Result reads only index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in the same assembly can create these arguments, so a handler always gets them
    ''' already filled and cannot supply its own results through this constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The outcome goes to the base class first, so Error, Cancelled and UserState answer
        ' correctly even when results is Nothing. Only Result ever touches the array.
        MyBase.New(exception, cancelled, userState)
        ' Stored as given. Element 0 is read when Result is called, not when the arguments are
        ' built.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error is checked before Cancelled. A call that both failed and was cancelled
            ' therefore raises TargetInvocationException, and the original exception is its
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' CType turns a Nothing entry into False without throwing. A missing reply and a real
            ' False therefore look the same to the caller.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_scrap_by_p_order_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the class above. A second entry, if one is present, is never
    ''' read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The parameters arrive in the order results, exception, cancelled, userState. The base class
    ''' receives the last three unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference, not its contents, is kept. If entry 0 is replaced before a handler
        ' reads Result, the handler sees the new value.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' For a successful call this returns without effect, and the cast below decides the
            ' value.
            Me.RaiseExceptionIfNecessary
            ' Reading this before testing Error and Cancelled throws for a failed or cancelled
            ' call. A Nothing reply also reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_operation_texts_by_machine_idCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw reply values until Result casts entry 0. The array is never checked for
    ''' length, so its shape is taken on trust from whoever builds the arguments.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds an immutable view over the outcome. No property here lets a handler change the stored
    ''' results or the base fields.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so this costs nothing however large the DataSet in entry 0 is.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A handler that only logs failures can read Error directly. Reading Result is what
            ' raises the exception, wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' CType to DataSet is a reference cast, not a conversion. The same instance comes
            ' back, and an entry of another type, such as a String, raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_stop_reason_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Entry 0 is expected to hold a DataSet or Nothing. Any other type only fails later, when
    ''' Result is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor runs no checks. A Nothing or empty results array is accepted here and only
    ''' causes an error when Result reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field and the parameter share a name, so Me is needed to reach the field. Without it
        ' the parameter would be assigned to itself.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check runs on every read. Two reads of a cancelled result throw twice, each time
            ' with a new InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry is returned as Nothing, so a caller walking Result.Tables must test
            ' for Nothing first or get a NullReferenceException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_stop_reason_list_selected_itemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-entry array as the other classes. Only index 0 carries meaning here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here comes back unchanged from UserState. A handler can tell
    ''' overlapping calls apart only if a distinct object was passed for each one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled is stored by the base class as given. Passing True makes every later read of
        ' Result throw, whatever results holds.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error is set, reading Result throws even when entry 0 holds a usable DataSet,
            ' because the outcome check comes first.
            Me.RaiseExceptionIfNecessary
            ' The selected-items list arrives the same way as the full list in the class above.
            ' Both can be Nothing, so each needs its own null check.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_machine_stop_reasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply of this call is text. The String cast in Result is applied to whatever object sits
    ''' in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits creation to this assembly, while handlers in any assembly can still read the
    ''' public Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array keeps whatever sits in entry 0 until Result is read. No conversion happens at
        ' construction.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The outcome check comes before the conversion. A failed save therefore never yields
            ' a String here, not even Nothing.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String uses Visual Basic's string conversion. Nothing stays
            ' Nothing, and a numeric value is turned into its text instead of raising
            ' InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_bound_stop_reason_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply of one call. Each instance has its own array, but two instances built from
    ''' the same array would share it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor has no return value to check. All validation of the reply is deferred to
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigned after the base call, so the base class already holds the outcome when the array
        ' is stored.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call raises InvalidOperationException here, so the cast below is
            ' skipped.
            Me.RaiseExceptionIfNecessary
            ' The machine-bound list and the category variant below share this cast. Neither
            ' guards against a Nothing entry.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_bound_stop_reason_list_from_categoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Entry 0 holds the reply for this call. It is read only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception passed here is kept unwrapped in Error. Only Result wraps it in
    ''' TargetInvocationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The same reference-keeping rule as the other classes applies. Changes to the array after
        ' construction are visible to Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Error and Cancelled never throws. Only Result goes through this check.
            Me.RaiseExceptionIfNecessary
            ' A DataSet with no tables is returned as is. An empty reply and a missing one are
            ' told apart only by testing for Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_ongoing_stop_note_3_0_NCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot reply store. Result reads index 0 and converts it to Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The four parameters line up one to one with what the base class and Result later expose.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept without validation, so an array of the wrong length goes unnoticed until Result is
        ' read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' When this throws, the handler never sees a Boolean at all. Catching
            ' TargetInvocationException and reading its InnerException gives the same detail as
            ' Error.
            Me.RaiseExceptionIfNecessary
            ' A False from this call gives no reason for the outcome. Error is the only place a
            ' failure detail appears.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_a_colorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Entry 0 is expected to hold the reply text or Nothing. Result converts it to String on each
    ''' read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing is done beyond storing the values. Construction cannot fail on the content of
    ''' results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the reference is stored. The cost of Result does not depend on when the arguments
        ' were built.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs before the conversion, so a cancelled call raises InvalidOperationException
            ' rather than returning Nothing.
            Me.RaiseExceptionIfNecessary
            ' Result is typed as String, so the value is handed back as text with no parsing. Any
            ' check on its format is left to the caller.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_version_infoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Boolean reply boxed as Object. Result unboxes or converts it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the outcome, so this class needs no fields for error or cancellation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept and read later. The outcome passed to the base class is fixed at this
        ' point.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A successful outcome passes straight through to the cast below.
            Me.RaiseExceptionIfNecessary
            ' CType from Object uses Visual Basic's Boolean conversion. An entry of 0 reads False
            ' and 2 reads True, the string "True" reads True, and a string such as "yes" raises
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_check_eTouch_updateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds one Boolean-typed reply in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access keeps construction inside this assembly, so every instance a handler sees
    ''' comes from that code.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference, like every other class here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here, so no value reaches the conversion below and a failure
            ' cannot be mistaken for False.
            Me.RaiseExceptionIfNecessary
            ' This flag is read through the same Nothing-to-False conversion. A reply that carried
            ' no value reads the same as a reply of False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_reset_version_updateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-entry reply store, read through Result as a Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome and the reply are given together. No property lets them be changed afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored without a check, so a Nothing array fails only at the index in Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Every read repeats this check. Caching Result in a local avoids repeated exceptions
            ' for a failed call.
            Me.RaiseExceptionIfNecessary
            ' Uses the same conversion as the other Boolean results. A Nothing entry reads False,
            ' and a numeric 1 reads True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_version_infoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Entry 0 holds the DataSet reply. Result hands back that same object.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag passed here is what Cancelled reports. Result throws whenever it is True.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference stored here is what makes the no-copy behaviour of Result possible.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error is tested before Cancelled, so a failed and cancelled call reports the
            ' failure, not the cancellation.
            Me.RaiseExceptionIfNecessary
            ' The DataSet is returned as the object held in the array, with no copy made. Changes
            ' a handler makes to its tables are seen by anything else holding the same array.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_version_management_update_allCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds one Boolean reply. Only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction only stores values. All cost and all exceptions are deferred to Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept as given. A later change to entry 0 changes what Result returns.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws TargetInvocationException here instead of reading as False.
            Me.RaiseExceptionIfNecessary
            ' A Boolean entry is returned as is. An Integer entry is converted, so 0 reads False
            ' and -1 reads True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_version_management_update_all_16_1_16CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same one-slot reply layout as the class above.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class receives the outcome unchanged. This class adds only the reply array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so the array stays shared with whoever built it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before the cast, so the Boolean below only ever comes from a call that
            ' completed without error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry reads False, and a String entry is parsed, so "False" reads False
            ' and "1" reads True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_version_management_updatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply array, and Result reads entry 0 as Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can build these arguments, so results always comes from that
    ''' code.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The field takes the caller's array reference directly.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' When this throws, the exception carries the outcome, and the return line below is
            ' never reached.
            Me.RaiseExceptionIfNecessary
            ' The conversion applies to whatever object entry 0 holds. A Boolean comes back
            ' unchanged, and Nothing reads False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_version_management_updates_16_1_16CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-element reply store, read only through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception parameter may be Nothing for a call that succeeded. Then Error is Nothing and
    ''' the check in Result does not throw unless Cancelled is True.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored unchanged. Nothing here checks that entry 0 exists.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Cancelled alone is enough to throw, even when results holds a valid value.
            Me.RaiseExceptionIfNecessary
            ' Same Boolean conversion as the classes above, so a missing value and False cannot be
            ' told apart after this line.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_version_management_updates_21_4_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for one call. Result reads only its first entry.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction stores the outcome and the reply and does nothing else.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is shared with the creator. Replacing entry 0 later changes the
        ' result a handler sees.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Guards the read. No Boolean is produced for a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' An entry holding a Double such as 0.0 reads False, and any other number reads True,
            ' by Visual Basic's conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_internal_activity_typeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same four-argument constructor as every class here. Only the type of Result differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept, so the DataSet is never serialized or copied again at this point.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call throws here, so the DataSet below is only reached after a successful
            ' call.
            Me.RaiseExceptionIfNecessary
            ' The returned DataSet is the one in the array. Changes a handler makes to its rows
            ' are seen by any other holder of the same object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_check_existing_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the Boolean reply of one call in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here is available from UserState whether the call succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is kept as given and read only when Result is called.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The flag is only valid when Error is Nothing and Cancelled is False. Otherwise the
            ' line above throws before this cast runs.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_check_existing_order_3_0_RCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-entry layout, read as Boolean.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The values are stored and never changed, so reading the arguments from several handlers
    ''' gives the same answers.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy of the array is taken.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Raises TargetInvocationException for a failure and InvalidOperationException for a
            ' cancellation. A handler can catch these two types separately.
            Me.RaiseExceptionIfNecessary
            ' A Nothing entry reads False, and a String that is neither a Boolean word nor a
            ' number raises InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_coil_wo_qtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply text of the save in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor runs no checks, so any shape of results is accepted here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference and read when Result is called.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A failed save throws here, so the text below never stands in for an error.
            Me.RaiseExceptionIfNecessary
            ' This save reports back with text rather than a flag. Nothing is a possible value,
            ' and it is passed on unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_coil_wo_qtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply for one call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome goes to the base class and the reply stays here, and the two are combined only
    ''' in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is kept.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Must succeed before the DataSet is reached. A cancelled call never yields even a
            ' Nothing DataSet.
            Me.RaiseExceptionIfNecessary
            ' An entry of the wrong type raises InvalidCastException rather than returning
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_process_master_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-slot DataSet reply store.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can construct the arguments, and handlers can only read them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept without checks. An empty array fails only when Result indexes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read and throws again each time for a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet object itself. Nothing is returned as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_sf71_textCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply text in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same four parameters as every other constructor here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Array reference kept, not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The outcome check runs first, so a failed call never reaches the text conversion
            ' below.
            Me.RaiseExceptionIfNecessary
            ' A non-string reply is converted to text rather than rejected, so a numeric value
            ' arrives here as its digits.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_admin_get_process_valuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply of one call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction only stores values, so it costs the same whatever the reply holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is shared with the creator of the arguments.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for a failed or cancelled call before the reply is touched.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: the DataSet in entry 0 is returned as is, and another type raises
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_admin_get_process_values_choosen_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-entry reply store read as DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the outcome, so Error, Cancelled and UserState never depend on results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept as given. Entry 0 is read later by Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error is tested first, then Cancelled. Either one stops the read.
            Me.RaiseExceptionIfNecessary
            ' Nothing comes back as Nothing, so a caller reading rows must check first.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_process_valuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access confines creation to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference, with no validation of length or type.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every read of Result pays for this check, and it throws the same way each time for a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the same DataSet instance on every read, so repeated reads share one object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_operation_numbers_by_work_order_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-slot reply holder for a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes the outcome to the base class and keeps the reply array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference is kept. Later changes to entry 0 show through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call raises InvalidOperationException here instead of returning Nothing.
            Me.RaiseExceptionIfNecessary
            ' An entry holding a String or Boolean raises InvalidCastException, because a DataSet
            ' cast does not convert.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_operation_numbers_by_part_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply of one call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation happens here. Errors in the reply surface only in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws for a failed call before the reply is read, with the original exception as
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' The DataSet is returned uncopied, and a Nothing entry yields Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_card_no_from_work_order_no_and_operation_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply in its first entry.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor only stores values, so it never throws because of what results holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Shared with the creator, not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reaching the line below means Error was Nothing and Cancelled was False.
            Me.RaiseExceptionIfNecessary
            ' Same reference cast as the other DataSet results. Only a DataSet or Nothing passes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_process_values_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-entry array for the DataSet reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same constructor shape as the other classes. Only the type of Result differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The reference is stored, and nothing is read until Result is called.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call throws TargetInvocationException here rather than returning partial
            ' data.
            Me.RaiseExceptionIfNecessary
            ' The DataSet in entry 0 comes back as the same object, or Nothing if the entry is
            ' empty.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_historical_process_values_3_0_TCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend constructor, reached only from this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No copy is made, so the creator and Result share the array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws again on each read of a failed result, so the value is best read once after
            ' testing Error.
            Me.RaiseExceptionIfNecessary
            ' A value of another type raises InvalidCastException instead of being converted.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_employee_info_by_verification_codeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply of the lookup in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here is returned by UserState, even when Result would throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference without checks.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' The employee data comes back only after the outcome check above passes. A cancelled
            ' lookup throws InvalidOperationException instead of returning an empty DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_saved_grid_choicesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply in its first entry.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes the outcome to the base class and keeps the reply.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept as given, so the array stays shared with whoever built it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed or cancelled call throws here before the DataSet is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet itself. Nothing comes back as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_grid_choicesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the text reply of the save in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only this assembly can create these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference. Entry 0 is converted only when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs before the conversion, so a cancelled save never yields text.
            Me.RaiseExceptionIfNecessary
            ' The text returned for saved grid choices is passed on as it stands. Nothing reaches
            ' the caller as Nothing, not as an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_multitable_saved_choicesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply for one call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor stores values and runs no checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is shared, not copied.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read repeats the outcome check and throws for a failed call.
            Me.RaiseExceptionIfNecessary
            ' The DataSet may hold several tables. All of them come back together in the one
            ' object returned here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_push_over_list_machinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-slot DataSet reply store.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome goes to the base class, and only the reply is kept here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference and read only by Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before the reply is read if the call failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' A reference cast: a DataSet or Nothing passes, and any other type raises
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_push_over_itemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the DataSet reply of the save in entry 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same constructor as the other classes. Only the Result type sets this one apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference without a length check.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' This save returns a DataSet, not a flag or text like the other saves. Callers must
            ' handle a Nothing DataSet as well as a failed call.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
