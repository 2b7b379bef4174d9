' Carries the outcome of asynchronous web service calls back to the code that started them, with
' one argument class per service operation. Each class derives from AsyncCompletedEventArgs, keeps
' the object array of reply values handed to its Friend constructor, and exposes element 0 of that
' array through a typed Result property. Result first calls RaiseExceptionIfNecessary, so reading
' it after a failed or cancelled call throws instead of returning a value. Handlers should
' therefore check Error and Cancelled before reading Result. Most classes type Result as DataSet
' and a few as String, and the delegate types give the handler signature for completion events
' that carry these objects.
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
Public Class fensavo_get_gph_current_week_shiftCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request, kept as received; only index 0 is ever read, by Result below.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these arguments, and code outside it
    ''' only receives them through a completion event. The results array needs at least one element,
    ''' or Result fails with an index error.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class records the error, the cancelled flag and the caller's state object,
        ' which RaiseExceptionIfNecessary and the Error, Cancelled and UserState properties read
        ' later.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference, not a copy, so a later change to the caller's array shows
        ' through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws before any cast if the call failed or was cancelled. A non-null error comes
            ' back wrapped in a TargetInvocationException with the original error as
            ' InnerException. A cancelled call with no error raises InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' A Nothing element yields Nothing, while an element of any other type than DataSet
            ' raises InvalidCastException at this point.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_gph_current_week_shiftCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_gph_current_week_shiftCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_gph_current_week_summaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the class above: the reply travels in element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the reply array together with the outcome of the call, and exception and cancelled
    ''' decide whether Result can be read at all.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The outcome is checked first so that a failed call reports its own error rather than
            ' a misleading cast or index error.
            Me.RaiseExceptionIfNecessary
            ' Example: with results = {ds}, no error and cancelled False, Result returns ds
            ' itself.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_gph_current_week_summaryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_gph_current_week_summaryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_gph_current_week_shift_targetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply array for this request until a handler reads Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Does no validation of its own, so a Nothing results array is accepted here and only fails
    ''' when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers that want to avoid the exception can test Error and Cancelled before
            ' touching Result.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet in slot 0 as it is, so repeated reads give the same instance.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_gph_current_week_shift_targetCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_gph_current_week_shift_targetCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_current_shift_gpdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Unlike most classes in this file, this reply carries a String in slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is whatever object the caller supplied when starting the call, and it comes back
    ''' unchanged through UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading the text after a cancelled call throws InvalidOperationException, as with
            ' the DataSet replies.
            Me.RaiseExceptionIfNecessary
            ' CType to String follows Visual Basic conversion rules, so a non-String value is
            ' turned into text rather than rejected. For example, an Integer 42 in slot 0 comes
            ' back as "42", and Nothing comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_log_book_categoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the reply DataSet once the call succeeds.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array and the base-class outcome are both fixed at construction, and no member here
    ''' changes them afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every read of Result repeats this check, so the exception is raised again on each
            ' access after a failure.
            Me.RaiseExceptionIfNecessary
            ' Elements past index 0, if any, are ignored.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_categoryCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_categoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_log_book_locationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request, and only its first element is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Must receive the results array together with the outcome, since the base class needs the
    ''' outcome before Result can decide whether to return.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If both an error and the cancelled flag are set, the error takes precedence and a
            ' TargetInvocationException is thrown.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to DataSet, so the reply must already be deserialized into that type.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_locationCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_locationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_log_book_timeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept private, so Result is the only way to read the reply.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The arguments are created once per completed call and handed to the handler.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards Result against calls that ended in failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' The DataSet is returned by reference, so edits a handler makes to it are visible to
            ' any other reader of this same object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_timeCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_timeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_log_book_materialCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception parameter is Nothing on success, and anything else makes Result unusable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Ensures a caller never receives a reply from a call that did not complete normally.
            Me.RaiseExceptionIfNecessary
            ' An empty array here means IndexOutOfRangeException when Result is read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_materialCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_materialCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_log_book_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values delivered with the completion.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes the outcome up before the array is stored, since the base constructor must run before
    ''' any other statement in a Visual Basic constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows a stored failure as a TargetInvocationException, and the underlying cause
            ' sits in InnerException.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is cast directly, with no conversion of other types to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_statusCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_statusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_log_book_location_detailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single-slot reply store for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only assembly-internal code creates these arguments, so the array layout is a contract
    ''' between that code and Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Outcome check first, cast second, as in every Result property in this file.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing} with no error returns Nothing, so handlers may need a
            ' null check.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_log_book_location_detailCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_log_book_location_detailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_order_types_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request, with index 0 holding the data.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag passed here is what Cancelled reports and what makes Result throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' After cancellation this throws InvalidOperationException even if a reply array was
            ' supplied.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet in the first slot.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_order_types_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_order_types_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_color_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts the raw reply and the call outcome in one step, and nothing in this class changes
    ''' either of them later.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers reading Result without checking Error first must be ready to catch
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Any element other than a DataSet or Nothing causes InvalidCastException here.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_color_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_color_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_list_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The state object is stored only by the base class, and this class never reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same guard as the other DataSet replies.
            Me.RaiseExceptionIfNecessary
            ' Returns the first reply value as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_consumption_tool_template_infoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This reply also carries a String rather than a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply together with the call outcome, and both are fixed from this point on.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A failed call raises TargetInvocationException here instead of returning text.
            Me.RaiseExceptionIfNecessary
            ' Non-String values are converted to text, so a Boolean True in slot 0 comes back as
            ' "True".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_new_manual_consumption_tool_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the String reply for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array must contain the reply at index 0 for Result to work.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Prevents returning text from a call that was cancelled or failed.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 yields Nothing, not an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_save_new_manual_consumption_tool_3_0CompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_new_manual_consumption_tool_3_0CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_new_manual_consumption_tool_3_0_SCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' String reply store for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Constructed once per completed call, and it holds no further state beyond the array and the
    ''' base-class outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Repeats the outcome check on every read.
            Me.RaiseExceptionIfNecessary
            ' Converts slot 0 with Visual Basic string conversion, so a Double 1.5 becomes its
            ' text form under the current culture.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_save_new_manual_consumption_tool_3_0_SCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_save_new_manual_consumption_tool_3_0_SCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_free_machine_positionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Outcome and reply arrive together, and the reply is stored even when the call failed,
    ''' although Result will not expose it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' An error recorded at construction surfaces here, wrapped in
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_free_machine_positionsCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_free_machine_positionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_list_adminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor keeps the error, cancelled flag and user state for later checks.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards against reading a reply from an unsuccessful call.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet held in the first element.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_group_adminCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Callers must pass at least a one-element array for Result to succeed.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws InvalidOperationException if the call was cancelled and no error was
            ' recorded.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet unchanged.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_group_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Records the outcome first, then keeps the array reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Outcome check before the cast.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as a DataSet, or Nothing if it is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_group_list_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No copying or validation happens here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops the read when Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 directly to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_group_list_searchable_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array reference is kept as it is, and Result is its only reader.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same outcome check as the other classes.
            Me.RaiseExceptionIfNecessary
            ' A wrong element type shows up as InvalidCastException at this point.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_group_list_searchable_3_0_A_with_exceptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the reply and outcome from the assembly-internal caller.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call surfaces here rather than returning partial data.
            Me.RaiseExceptionIfNecessary
            ' Returns the first reply value as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_combinationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array after the base class records the outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Checks the outcome on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_combination_2_6_GCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome passed here governs every later read of Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Cancellation without an error leads to InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_eTouch_get_consumption_tool_combination_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for the eTouch request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by assembly-internal code when the call completes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows a stored error wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_eTouch_get_consumption_tool_combination_3_0_ACompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_eTouch_get_consumption_tool_combination_3_0_ACompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_machine_partCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the outcome in the base class and the reply here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard against failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_machine_part_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array is kept by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Outcome check runs before the array is touched.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet in the first slot.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_otherCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts the reply and the call outcome together.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws if Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_in_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No checks on the array happen at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Result is unusable after a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_10_2_6CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome goes to the base class, and the reply stays here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same guard as elsewhere in this file.
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_searchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this search request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the search reply array as received.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled search raises InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_historyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Holds the reply alongside the outcome recorded by the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Checks the outcome before reading the reply.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_history_2_5CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array reference is kept without copying.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A stored error is raised again on every access to Result.
            Me.RaiseExceptionIfNecessary
            ' Returns the first reply value as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_consumption_tool_history_2_5_2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the reply and the outcome from the internal caller.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard runs on each read.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_daughter_companiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The outcome is fixed at construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws rather than return data from a failed call.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_mother_companyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reply after the base class records the outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Same outcome check as the other classes.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_mother_companyCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_mother_companyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_cabin_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts the reply together with its error, cancelled flag and user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed call surfaces as TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the first element cast to DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_get_cabin_listCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_get_cabin_listCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_sys_text_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is stored by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Outcome check before the cast.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet in slot 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_server_admin_get_sys_text_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values for the server admin request.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built once per completed call by assembly-internal code.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops the read after failure or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
Public Delegate Sub fensavo_server_admin_get_sys_text_dataCompletedEventHandler(ByVal sender As Object, ByVal e As fensavo_server_admin_get_sys_text_dataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_sys_text_translation_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply array for this request, and only index 0 is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the reply and the outcome, and neither changes afterwards.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every read re-checks the outcome recorded at construction.
            Me.RaiseExceptionIfNecessary
            ' Returns the first reply value as a DataSet, or Nothing when that slot is Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

