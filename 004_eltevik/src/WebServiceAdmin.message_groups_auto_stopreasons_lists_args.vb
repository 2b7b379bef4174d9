' Carries the outcome of asynchronous service calls to their completion handlers, each class
' serving one completion and inheriting AsyncCompletedEventArgs. Code in the same assembly builds
' an instance from the reply array, the exception, the cancel flag and the caller's state. The
' base class keeps the exception, the cancel flag and the state, while the class keeps the reply
' array. A handler then reads Result, and for one class also parameter_name; each read first runs
' the base class error check and only then casts a slot of the stored array. So a failed or
' cancelled call throws when read instead of yielding a default value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Completion data for fensavo_get_statistic_group. It keeps the raw reply array and exposes slot 0
''' as a DataSet. Every read goes through the error check inherited from AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_statistic_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values in reply order, and this class reads only index 0. The array
    ''' reference is kept as passed, not copied, so changes the caller later makes to the same array
    ''' show through here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create one. No argument is checked here: a Nothing
    ''' or empty array is accepted and only fails when Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class turns these three arguments into Error, Cancelled and UserState. Visual
        ' Basic requires this base call before any other statement, so the field is set after it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException wrapping Error when Error is set, otherwise
            ' InvalidOperationException when Cancelled is True. Because this runs before the
            ' index, a failed call whose array is Nothing reports its own error rather than a
            ' NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' This is a reference cast. Nothing stays Nothing, any non-DataSet object throws
            ' InvalidCastException, and every read returns the same instance, so row edits made by
            ' one reader are seen by the next.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_message_group. Result is the Boolean in slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_message_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the Result getter reads this array, and it reads only index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The caller's array is stored without a length check. An empty array gets through here and
    ''' later makes Result throw IndexOutOfRangeException, but only when the call did not fail.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A handler can test e.Error and e.Cancelled before reading this property to avoid the throw
    ''' from the base check.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Boolean uses Visual Basic conversion rules. A boxed True gives
            ' True and Nothing gives False, so a False result does not show whether slot 0 held
            ' False or nothing at all.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as fensavo_delete_message_groupCompletedEventArgs, but for
''' fensavo_delete_message_group_20_0_19. The two are distinct types, so a handler for one cannot
''' take the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_message_group_20_0_19CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The arguments pass straight through: the first three go to the base class and the array goes
    ''' to the field, with no validation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Every read repeats the check and the cast. Reading Result twice after a failed call throws
    ''' twice, and no value is cached.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' When Error is set the check throws even if Cancelled is also True, because the error
            ' branch is tested first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_message_group, with a Boolean Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_message_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private, so Result is the only way to reach the reply values.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState comes back to the handler as UserState, which lets it match this completion to the
    ''' call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' On success the check does nothing, and control falls through to the cast below.
            Me.RaiseExceptionIfNecessary
            ' Example: for results = {True} this returns True; for results = {Nothing} it returns
            ' False by the Boolean conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_message_group_v23_6_0. It is separate from the type for
''' fensavo_update_message_group although both return a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_message_group_v23_6_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply array for fensavo_update_message_group_v23_6_0, read at index 0 only.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same constructor shape as every other class here, but this type is not interchangeable
    ''' with the fensavo_update_message_group one.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' This must stay ahead of the index; reversed, a cancelled call with a Nothing array
            ' would surface as NullReferenceException instead of InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' CType to Boolean also converts non-Boolean values. A boxed String "True" yields
            ' True, while a non-numeric string that is neither "True" nor "False" throws
            ' InvalidCastException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_message_group_23_6_0, with a Boolean Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_message_group_23_6_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the reply values for the save call, and only slot 0 is used.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Supplies Error, Cancelled and UserState to the base class; this class itself never
        ' changes them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Each read of Result raises the stored error again, as a TargetInvocationException
            ' whose InnerException is the original exception.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is read only after the check passes, so a successful reply is expected to
            ' have at least one element.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_message_group. It is a distinct type from the one for
''' fensavo_save_message_group_23_6_0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_message_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_save_message_group; the reference comes from the constructor
    ''' unchanged.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend visibility keeps construction inside this assembly, while handlers elsewhere can
    ''' still read Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Cancellation alone produces InvalidOperationException here; an error produces
            ' TargetInvocationException even if the call was also cancelled.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {False} gives False; results = {} throws IndexOutOfRangeException
            ' at this index.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_message_group. Result is a DataSet, and Nothing in slot 0 stays
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_message_groupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the reply whose slot 0 should hold the returned DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing is read from the array here, so a malformed reply is only noticed when Result is
    ''' read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs before the cast so that, on failure, no half-filled reply array is ever
            ' examined.
            Me.RaiseExceptionIfNecessary
            ' Any object in slot 0 that is not a DataSet throws InvalidCastException instead of
            ' giving Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_message_group_users, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_message_group_usersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_get_message_group_users, read at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception passed here is what the base check later wraps and throws.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The check guards every read, not just the first, so a handler that stores e and
            ' reads Result later still gets the exception.
            Me.RaiseExceptionIfNecessary
            ' Returns the very object stored in slot 0 and not a copy. Clearing or editing its
            ' tables changes what every later read of Result sees.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_message_group_users_nogroup. It returns a DataSet the same way
''' as the type for fensavo_get_message_group_users.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_message_group_users_nogroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for the nogroup variant, with slot 0 expected to hold a DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built only by code in this assembly, and from the same four inputs as every other class
    ''' here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws InvalidOperationException here even when a DataSet sits in
            ' slot 0.
            Me.RaiseExceptionIfNecessary
            ' The cast is by reference, so Nothing yields Nothing and a DataSet yields that same
            ' instance.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_message_group_users, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_message_group_usersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 is the Boolean outcome of fensavo_save_message_group_users.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is kept by reference, and nothing here copies or validates it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' This is the only guard in the getter; there is no separate check for a Nothing or
            ' short array.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 converts to False, so an empty reply looks the same as a False
            ' reply.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_message_group_users_24_1_0. It is kept apart from the type for
''' fensavo_save_message_group_users.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_message_group_users_24_1_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for the 24_1_0 save call, with the Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same parameters as the constructor for fensavo_save_message_group_users, but
    ''' yields a separate type.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' When Error is set, the thrown TargetInvocationException carries it as
            ' InnerException.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {True} gives True, and a boxed numeric 0 would convert to False
            ' by the Visual Basic rules.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_message_group_users, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_message_group_usersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_delete_message_group_users.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancel flag passed here is what makes the base check throw InvalidOperationException
    ''' when Error is Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Reading Result never succeeds on a failed call: it either throws or, on success,
            ' goes on to the cast.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 converts to Boolean, so Nothing reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_message_group_users_all, with a Boolean Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_message_group_users_allCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_delete_message_group_users_all.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState given here is exposed unchanged as UserState on the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' The check is repeated per read, so nothing about the failure is cached in this
            ' class.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_message_group_users, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_message_group_usersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_update_message_group_users, read only at slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No guard on the array here; an empty array throws IndexOutOfRangeException on the first
    ''' successful read of Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before the array is touched whenever Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {True} returns True; results = {Nothing} returns False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_process_value_module_settings. Unlike the other types here it
''' exposes two reply values: the Boolean return value and parameter_name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_process_value_module_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the Boolean return value and slot 1 holds parameter_name, so a reply must have
    ''' two elements for both properties to be readable.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' One array carries both values; the constructor does not split them or check the length.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads only slot 0, so it works even when the array has a single element.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Each property runs the check on its own, so after a failed call the first of the two
            ' to be read throws.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 1, which is the second reply value, through the same error check.
    ''' </summary>
    Public ReadOnly Property parameter_name() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to String uses Visual Basic conversion: Nothing stays Nothing and a boxed
            ' number becomes its text. Example: results = {False, "x"} gives Result False and
            ' parameter_name "x"; results = {False} makes this line throw
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),String)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_module_settings, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_module_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply for fensavo_save_module_settings, with the Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array reference as is, and the base class keeps the other three arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' The same guard as the other getters: error first, then cancellation.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, so False alone does not prove that the service replied
            ' False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_module_settings, with a Boolean Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_module_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_delete_module_settings.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly creates these, handing over the raw reply values.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws TargetInvocationException or InvalidOperationException instead of returning
            ' False on failure, so False here always comes from a completed call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_process_value_module_settings. It returns a DataSet, while the
''' update call above returns a Boolean plus parameter_name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_process_value_module_settingsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply whose slot 0 should hold the settings DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array without looking at it; a wrong-typed slot is found only on read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Blocks the cast on failure, so the handler never sees a partial DataSet from a
            ' failed call.
            Me.RaiseExceptionIfNecessary
            ' A non-DataSet in slot 0 throws InvalidCastException, while Nothing passes through as
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_machine_lines_list, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_lines_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_get_machine_lines_list.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same four inputs as every other class; the exception and flag drive the check in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If a handler catches the exception thrown here, the actual cause is in its
            ' InnerException, which is the Error value.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored instance itself, so any changes a handler makes to it are seen by
            ' other readers of the same e.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_machine_line. Unlike the other delete calls here, its Result
''' is a DataSet, not a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_machine_lineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_delete_machine_line, with a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is not copied; the caller's reference is kept.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error takes precedence over Cancelled in the exception thrown.
            Me.RaiseExceptionIfNecessary
            ' A handler that tests this result for Nothing should note that the cast maps an empty
            ' slot 0 to Nothing and a non-DataSet value to InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_save_machine_line, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_save_machine_lineCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_save_machine_line, read at slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Accepts an array of any length; Result needs at least one element on success.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' This must stay before the cast so that a failed call reports its own exception.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {True} gives True; results = {Nothing} gives False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_machine_list_3_0_1, with a DataSet Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_machine_list_3_0_1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_get_machine_list_3_0_1.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the raw reply and the call's status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result on a cancelled call throws InvalidOperationException, so handlers
            ' that allow cancellation should test Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' The same object is returned on each read, as the cast does not clone it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_special_function_state. Result is a Boolean, and an empty slot 0
''' reads as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_special_function_stateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_get_special_function_state.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancel flag and exception passed here decide whether Result can be read at all.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Without this check a failed call could return False from a Nothing slot; with it,
            ' False always means the call completed.
            Me.RaiseExceptionIfNecessary
            ' A boxed String "False" or "True" in slot 0 also converts, by the Visual Basic
            ' Boolean rules.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_automatic_stopreasons_16_1_97, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_automatic_stopreasons_16_1_97CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_get_automatic_stopreasons_16_1_97, with a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the caller's array reference and passes the status values to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read checks again, so the exception is thrown every time Result is read after a
            ' failure.
            Me.RaiseExceptionIfNecessary
            ' A reference cast, so Nothing yields Nothing and the wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_condition, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_conditionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_get_condition.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is not validated here; a short reply shows up as IndexOutOfRangeException in
    ''' Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guards the index below, and throws even if slot 0 holds a valid DataSet when the
            ' call was cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_automatic_stopreasons, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_automatic_stopreasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply for fensavo_delete_automatic_stopreasons, with a Boolean at slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Passes the status values up to the base class and stores only the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Only once this passes is the Boolean read.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 converts to False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_auto_stopreasons_16_1_97, with a Boolean Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_auto_stopreasons_16_1_97CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_create_auto_stopreasons_16_1_97.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState from here is returned as UserState so a handler can tell concurrent calls
    ''' apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' A failed call throws here, so a True or False result always comes from a completed
            ' call.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {True} returns True, and an empty array throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_conditions. It is the only type here whose Result is an
''' Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_conditionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the Integer returned by fensavo_create_conditions.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array as given; the Integer is not extracted until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            ' The check runs before the conversion, so a failed call never yields the 0 that an
            ' empty slot would produce.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Integer uses Visual Basic conversion: a boxed 7 gives 7,
            ' Nothing gives 0, and a value outside the Integer range throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_auto_stopreasons_16_1_97, with a Boolean Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_auto_stopreasons_16_1_97CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_update_auto_stopreasons_16_1_97.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No validation is done here; the base class keeps the exception, the cancel flag and the
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws when Error is set or Cancelled is True; otherwise control moves on to the
            ' Boolean conversion.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to False, and a boxed True converts to True.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_conditions. Result is a Boolean, while the create call
''' returns an Integer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_conditionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_update_conditions, with a Boolean at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The same construction path as the other classes, into a type of its own.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Boolean
        Get
            ' Error wins over Cancelled when both are set.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {False} gives False, and results = {} throws
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for dratenex_get_all_stop_reason_list_3_0_N, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class dratenex_get_all_stop_reason_list_3_0_NCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for dratenex_get_all_stop_reason_list_3_0_N.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built only inside this assembly; the array is kept by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Raises the stored failure on every read, wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives Nothing, and any type other than DataSet throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_admin_auto_stopreasons_get_when_stopreasons, with a DataSet Result
''' from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_admin_auto_stopreasons_get_when_stopreasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_admin_auto_stopreasons_get_when_stopreasons.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The exception stored here by the base class is what a handler finds as the InnerException
    ''' when Result throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Prevents a cancelled call from handing back whatever slot 0 happens to hold.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_list_header, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_list_headerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_get_list_header, read at slot 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the array reference without copying, so the DataSet inside is shared with the caller.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Checks before indexing, so a Nothing array on failure does not cause a
            ' NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' Returns the shared instance, and changes to it are seen by every reader of this e.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_get_list_rows, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_get_list_rowsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_get_list_rows.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same four inputs as the other classes; the array is read only through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Every read runs the check again, and nothing is cached between reads.
            Me.RaiseExceptionIfNecessary
            ' A reference cast, so Nothing stays Nothing and the wrong type throws
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_list_header. Create, delete and update of list headers all
''' return a DataSet rather than a Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_list_headerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_create_list_header, with a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No check on the array here; problems appear only when Result is read after a successful
    ''' call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A failed create throws here rather than yielding Nothing, so Nothing from Result
            ' means the call completed with an empty slot 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_delete_list_header, with a DataSet Result. Nothing in slot 0 stays
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_delete_list_headerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_delete_list_header.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class takes the exception, the cancel flag and the state, and this class keeps only
    ''' the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws on failure before the slot is touched.
            Me.RaiseExceptionIfNecessary
            ' A non-DataSet value throws InvalidCastException instead of being turned into
            ' Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_update_list_header, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_update_list_headerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_update_list_header.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Created within this assembly only, with the array stored unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Error first, then cancellation; each read repeats the check.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet itself, not a copy.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_list_row, with a DataSet Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_list_rowCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_create_list_row.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Keeps the array by reference; an empty array fails later with IndexOutOfRangeException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Prevents a cancelled or failed row creation from returning any value.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing by the reference cast.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_list_row_20_0_10. It is a distinct type from the ones for
''' fensavo_create_list_row and fensavo_create_list_row_21_11_0, though all three return a DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_list_row_20_0_10CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The reply array for fensavo_create_list_row_20_0_10.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Handlers written for the other create_list_row classes cannot take this type, even though
    ''' the constructor is identical.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Throws TargetInvocationException wrapping Error, or InvalidOperationException when
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' The wrong type in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class

''' <summary>
''' Completion data for fensavo_create_list_row_21_11_0, with a DataSet Result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class fensavo_create_list_row_21_11_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply for fensavo_create_list_row_21_11_0, with a DataSet at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly builds it; the array reference is kept and never copied.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Runs on every read, so a failed call throws each time Result is read.
            Me.RaiseExceptionIfNecessary
            ' Returns the same DataSet instance each time, or Nothing when slot 0 is empty.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
