' Wraps the reply values of asynchronous web service calls, with one completion-argument type per
' operation, so each completed-event handler gets typed access to what came back. Each constructor
' passes the error, cancel flag and caller token to AsyncCompletedEventArgs and keeps the raw
' array of reply values. Each read-only property first calls RaiseExceptionIfNecessary and then
' converts one fixed slot of that array to DataSet, Boolean or String. So a failed or cancelled
' call throws on read instead of yielding a default value. Three classes (fensavo_ds_status,
' ds_ct_status and call_status_ds) also expose slot 1 as a DataSet named ds, so their arrays need
' two elements.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members rather than into them, and
''' DesignerCategory("code") makes Visual Studio open the file as code instead of in a designer.
''' Every class below carries the same three attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_card_no_in_detail_planningCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Carries the outcome of a finished fensavo_get_card_no_in_detail_planning call. Result is
    ''' read from slot 0 of results, and only after the failure and cancel checks.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor is Friend, so only code in this assembly can build the object. A handler in
    ''' another assembly can read the object it receives but cannot create one, for example to fake
    ''' a completion in a test.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps these three values and exposes them as Error, Cancelled and
        ' UserState. Those three properties never throw, so a handler can inspect Error or
        ' Cancelled before touching Result.
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is stored, not a copy, and its length is not checked. A later
        ' write into the same array by its owner changes what Result returns.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error is not Nothing this throws a TargetInvocationException whose InnerException
            ' is that error. Failing that, if Cancelled is True it throws an
            ' InvalidOperationException. Error is checked first, so a call that both failed and
            ' was cancelled reports the failure.
            Me.RaiseExceptionIfNecessary
            ' DataSet is a reference type, so CType here is a plain cast. Nothing comes back as
            ' Nothing, and an object of any other type raises InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_detail_planningCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_create_detail_planning. Result is a Boolean, and a missing reply reads
    ''' as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built the same way as the class above, with an array, an optional error, a cancel flag and a
    ''' caller token. Only the type of Result differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Because of this check, reading Result on a failed call throws rather than returning
            ' False. A False that does come back therefore means the reply slot held False,
            ' Nothing or a value that converts to False, never a transport failure.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Boolean uses the Visual Basic conversion rules, not a strict
            ' cast. Nothing gives False, the string "True" gives True, an Integer 0 gives False
            ' and 5 gives True. A string such as "abc" raises InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_from_detail_planningCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_delete_from_detail_planning. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState passed here is returned unchanged by UserState. With several delete calls in
    ''' flight and one shared handler, that token is how a handler tells the replies apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check runs again on every read of Result, not once at construction, so each read
            ' of a failed call throws again.
            Me.RaiseExceptionIfNecessary
            ' An empty results array passes the check and then fails here with
            ' IndexOutOfRangeException. A results of Nothing fails with NullReferenceException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_detail_planning_bundleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_create_detail_planning_bundle. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This class has no base apart from AsyncCompletedEventArgs that it shares with the other
    ''' bundle classes. Code that must handle several of these completions together can take
    ''' AsyncCompletedEventArgs for Error and Cancelled, but it needs this exact type to read
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Result keeps no cache and converts slot 0 again on each read. The conversion is
            ' cheap for a Boolean, and repeated reads give the same value unless the array is
            ' changed.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_split_detail_planning_bundleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_split_detail_planning_bundle. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The stored array may hold more than one element. Only slot 0 is read by this class, and any
    ''' further elements are ignored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' A cancelled split throws InvalidOperationException here, so a handler that may see
            ' cancellation should test Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_split_detail_planning_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_split_detail_planning_order. It is a separate type from the bundle
    ''' split, so handlers for one cannot be attached to the other.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor has the same signature as the bundle-split class, so the two can be built
    ''' from the same reply array. They still remain unrelated types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Reply value True gives Result True. Reply Nothing gives False, which looks the same
            ' to a caller as an explicit False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_verify_SF192_qty_reportingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_verify_SF192_qty_reporting. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation happens in the constructor. A wrong type or a short array only shows up when
    ''' Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 holds a Boolean it is returned as is. A String "False" is parsed to False,
            ' and a Double 0.0 converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_verify_SF349_qty_reportingCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_verify_SF349_qty_reporting. It has the same shape as the SF192 class but
    ''' is a distinct type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores its inputs exactly as the SF192 class does. Changes to how one of them reads results
    ''' must be repeated in the other by hand.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' An error wins over cancellation, so a handler that catches only
            ' InvalidOperationException will miss a failed call, which throws
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_increase_detail_planning_bundle_run_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_increase_detail_planning_bundle_run_order. Result is a Boolean taken
    ''' from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passing Nothing for exception and False for cancelled marks a successful completion. Result
    ''' then reads slot 0 with no exception from the check.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' An Integer -1 in slot 0 converts to True, because any nonzero number becomes True
            ' under these rules.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_decrease_detail_planning_bundle_run_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_decrease_detail_planning_bundle_run_order. Result is a Boolean taken
    ''' from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Has the same layout as the increase class: a single reply value in slot 0 and nothing in
    ''' other slots.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' When Error is set this line is never reached, so no cast error can hide the original
            ' failure.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_set_dashboard_layer_settings_16_1_61CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_set_dashboard_layer_settings_16_1_61. Result is a String that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array can be shared with whoever built this object, since only its reference is
    ''' kept.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' For a failed call this throws before the cast, so Nothing from Result means the
            ' reply slot was Nothing, not that the call failed.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String uses the Visual Basic conversion rules. Nothing stays
            ' Nothing, an Integer 42 becomes "42" and a Boolean True becomes "True", so a
            ' non-string reply does not raise an error here.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_set_dashboard_layer_settings_20_0_2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_set_dashboard_layer_settings_20_0_2. It differs from the 16_1_61 class
    ''' only in name, and the two types cannot be swapped for each other.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructed and read exactly like the 16_1_61 class. A handler written for one will not
    ''' compile against the other without changing the parameter type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty string in slot 0 is returned as an empty string. It is not turned into
            ' Nothing, so callers that test for both need two checks.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_settings_all_parts_machine_viewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_machine_settings_all_parts_machine_view. Result is a DataSet that
    ''' may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The DataSet placed in slot 0 is kept by reference. The object this constructor receives is
    ''' the one every handler later reads.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read returns the same DataSet instance, so rows one handler adds or deletes are
            ' seen by any other code that reads Result on the same object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_production_reportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_production_report. Result is a DataSet that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancel flag is stored by the base class, and UserState, Error and Cancelled remain
    ''' readable even when Result would throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A DataSet subclass in slot 0 is accepted by this cast. It is returned typed as
            ' DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_print_pyramid_pallet_flag_via_wsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_print_pyramid_pallet_flag_via_ws. Result is a String that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing in this constructor depends on the call having succeeded. The same object carries
    ''' either a reply or an error.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Date in slot 0 would be converted to its Visual Basic string form rather than
            ' rejected, because this is a conversion and not a strict cast.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_dashboard_objects_16_1_102CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_update_dashboard_objects_16_1_102. Result is a Boolean taken from slot
    ''' 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Each versioned update class keeps its own results field. None of them share state, even when
    ''' they are raised by the same client.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' If the update was cancelled, InvalidOperationException is thrown here even when slot
            ' 0 already holds a value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_dashboard_objects_20_0_8CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_update_dashboard_objects_20_0_8. Each suffix of this call has its own
    ''' type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Uses the same three-value handoff to the base class as every other constructor in this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A String "1" in slot 0 is parsed as the number 1 and becomes True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_dashboard_objects_20_0_14CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_update_dashboard_objects_20_0_14. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same results array could be handed to several of these objects. Each of them would then
    ''' read the same values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Boolean that is boxed in slot 0 is unboxed directly. No parsing is needed in that
            ' case.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_dashboard_objects_20_0_24CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_update_dashboard_objects_20_0_24. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Has the same layout as the other update_dashboard_objects classes, and only the type name
    ''' tells them apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A reply array of length zero reaches this line and throws IndexOutOfRangeException,
            ' because the check above looks only at the error and cancel state.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_load_balancing_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_load_balancing_status. Result is a String that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The reply is kept untouched until read. Conversion happens in Result, not here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A String status reply is returned unchanged, and Nothing stays Nothing. Callers must
            ' handle Nothing before calling methods on the result.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_on_latest_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_report_on_latest_order. Result is a Boolean, and a missing reply reads
    ''' as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The error passed here is what the check in Result later wraps. That error stays reachable
    ''' directly through Error.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Decimal 0 in slot 0 gives False, and any other Decimal gives True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_pyramid_materials_wsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_pyramid_materials_ws. Result is a DataSet that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction accepts a results of Nothing. The failure only occurs if Result is read while
    ''' no error or cancel is recorded.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A String in slot 0 raises InvalidCastException here. DataSet results do not get the
            ' loose conversion that Boolean and String results get.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_Pyramid_planned_orders_to_materials_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_Pyramid_planned_orders_to_materials_ds. Despite the name, it has only a
    ''' Result property and no ds property; the DataSet comes from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Even though the name ends in ds, the array needs only one element here, unlike the two-slot
    ''' status classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet found in slot 0. Anything past slot 0 is ignored.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_next_order_waiting_for_machineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_next_order_waiting_for_machine. Result is a DataSet that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The caller token is passed through to the base class unchanged and is not interpreted by
    ''' this class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' When no order is returned and slot 0 is Nothing, Result is Nothing, so callers must
            ' check it before reading Tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_internal_activity_checklist_action_id_16_1_66CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_internal_activity_checklist_action_id_16_1_66. Result is a DataSet
    ''' that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Has the same constructor pattern as every other class here. The version suffix in the name
    ''' only selects a distinct type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' After a failure Result throws, so a handler that only checks for Nothing will not
            ' catch the error case.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_internal_activity_checklist_action_id_23_1_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_internal_activity_checklist_action_id_23_1_0. It has the same shape
    ''' as the 16_1_66 class but is a distinct type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Kept as its own type beside the 16_1_66 class, so each has a separate completed-event
    ''' signature.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Both checklist classes read slot 0 the same way. A change to either read must be
            ' made in both.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_machine_setting_add_empty_part_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_machine_setting_add_empty_part_settings. Result is a Boolean taken from
    ''' slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The stored results can be inspected only through Result, because the field is Private and no
    ''' other accessor exists.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The string "true" in lower case also converts to True, because parsing a Boolean
            ' ignores case.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_machine_setting_copy_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_machine_setting_copy_settings. Result is a Boolean taken from slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here records which settings were copied. The only outcome carried is the value in
    ''' slot 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A read after cancellation throws before this conversion, so a False here never
            ' stands for a cancelled copy.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_card_no_was_started_earlierCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_card_no_was_started_earlier. Result is a Boolean, and a missing reply
    ''' reads as False.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Like every class in this file, it holds no state of its own apart from the array and the
    ''' base-class values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' An Object holding Short 0 converts to False, and any other numeric value converts to
            ' True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_with_erp_resourceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_machine_with_erp_resource. Result is a DataSet that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The DataSet reference passed in is the one returned later. No copy is made on the way in or
    ''' out.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 is Nothing, Result is Nothing and not an empty DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_stopreason_analys_16_1_67CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_report_stopreason_analys_16_1_67. Result is a DataSet that may be
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' An error reported for this call is stored by the base class and rethrown wrapped on each
    ''' read of Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A wrong object type in slot 0 raises InvalidCastException, but only when Result is
            ' read, not when the object is created.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_stopreason_analys_20_0_23CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_report_stopreason_analys_20_0_23. It has the same shape as the 16_1_67
    ''' class but is a distinct type.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Has the same shape as the 16_1_67 report class. The two cannot be used in place of each
    ''' other.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when the report reply slot holds Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_ds_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_ds_status. It carries two values, a Boolean in slot 0 and a DataSet in
    ''' slot 1, so results needs at least two elements.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The caller must put the Boolean return value at index 0 and the ds value at index 1.
    ''' Swapping them makes Result convert a DataSet, which raises InvalidCastException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Result and ds each run this check on their own. Reading either one on a failed call
            ' throws, whichever is read first.
            Me.RaiseExceptionIfNecessary
            ' For results = {True, someDataSet}, Result gives True and ds gives someDataSet. For
            ' results = {"False", Nothing}, Result gives False and ds gives Nothing.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As System.Data.DataSet
        Get
            ' ds applies the same error and cancel check as Result, so a failed call cannot return
            ' a partial DataSet through this property.
            Me.RaiseExceptionIfNecessary
            ' An array of length one makes Result work but this read fail with
            ' IndexOutOfRangeException. A two-slot reply is needed even when ds itself is Nothing.
            Return CType(Me.results(1),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ds_ct_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of ds_ct_status. It uses the same two-slot layout as fensavo_ds_status.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built with the same two-slot array as fensavo_ds_status. The constructor does not enforce
    ''' that length.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 goes through the Boolean conversion rules, so a numeric reply of 0 gives
            ' False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As System.Data.DataSet
        Get
            ' The check comes before the slot 1 read, so cancellation throws
            ' InvalidOperationException rather than returning whatever slot 1 holds.
            Me.RaiseExceptionIfNecessary
            ' Same layout as fensavo_ds_statusCompletedEventArgs: slot 0 is the Boolean return
            ' value and slot 1 is ds. The two indexes must stay in this order.
            Return CType(Me.results(1),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class call_status_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values in the same order as the other two-slot classes. Slot 0 is the
    ''' Boolean returned by Result, and slot 1 is the DataSet returned by ds.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' As in every class here, the array is stored and not checked. A one-element array is accepted
    ''' and then breaks only the ds property.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Result reads only slot 0 and never touches slot 1. It works even when the DataSet
            ' slot is missing.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property ds() As System.Data.DataSet
        Get
            ' Called again here, not shared with Result, because a handler may read ds without
            ' reading Result first.
            Me.RaiseExceptionIfNecessary
            ' The DataSet in slot 1 is returned by reference, so edits to it are seen by anyone
            ' else holding the same reply.
            Return CType(Me.results(1),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_erp_documents_to_printCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_erp_documents_to_print. Result is a DataSet that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Follows the same pattern as the other single-DataSet classes, with the reply in slot 0 and
    ''' nothing else used.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' A reply of Nothing in slot 0 passes through this cast as Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_internal_activity_lock_checklist_rowCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_internal_activity_lock_checklist_row. Result is a Boolean taken from
    ''' slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The error, cancel flag and token are forwarded to the base class before the array is stored.
    ''' Neither step depends on the other.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A String " True " with surrounding spaces still parses to True, because Boolean
            ' parsing trims white space.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_machine_setting_part_propertyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_delete_machine_setting_part_property. Result is a Boolean taken from
    ''' slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Shares no members with the machine-setting copy and add classes apart from what
    ''' AsyncCompletedEventArgs provides.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' On a cancelled delete this line is never reached, so no Boolean is produced for that
            ' case.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_sf88_infoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_get_sf88_info. Result is a DataSet that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the reply array for a later read, and Result reads slot 0 of it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns whatever DataSet is in slot 0, or Nothing. A non-DataSet value raises
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_report_TAK_data_insert_16_1_44CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Outcome of fensavo_report_TAK_data_insert_16_1_44. Result is a String that may be Nothing.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The last single-value class here. Construction follows the same three-value handoff as the
    ''' others.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Long 7 in slot 0 is returned as "7", and Nothing is returned as Nothing. An empty
            ' array still fails with IndexOutOfRangeException after the check passes.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
