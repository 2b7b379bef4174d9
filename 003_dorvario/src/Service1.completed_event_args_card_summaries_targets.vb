' Each class here carries the outcome of one asynchronous web service call to the handler of its
' completion event. The code that starts the call builds an instance with the raw results array,
' any exception, the cancellation flag and the caller's user state. The base
' AsyncCompletedEventArgs keeps the error, flag and state, and the subclass keeps only the array.
' Reading Result first asks the base class to rethrow a failure or cancellation, and only then
' converts element 0 to a DataSet or a String. Handlers should check Error and Cancelled before
' touching Result, or wrap the read in a Try block. Every instance holds its own array, and
' nothing is shared between classes.
Option Explicit On
Option Strict On
Imports System.Web.Services.Protocols

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_checklist_queriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array reference passed to the constructor. Only element 0 is ever read, by Result.
    ''' The array is assigned rather than copied, so changes made to it afterwards by its creator
    ''' are visible here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend means only code in this assembly can create these args. The exception, cancellation
    ''' flag and user state go straight to the base class, which exposes them as Error, Cancelled
    ''' and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to be the first statement, so the base state is
        ' set before the array is stored.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' If Error is set, this throws a TargetInvocationException whose inner exception is
            ' the original error. If Cancelled is True, it throws an InvalidOperationException.
            ' Either way the cast below is reached only for a call that completed normally.
            Me.RaiseExceptionIfNecessary
            ' For a reference type, CType from Object is a plain cast. An element holding Nothing
            ' returns Nothing, an element of another type throws InvalidCastException, and a
            ' Nothing or empty array fails when indexed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_document_groupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the class above: one array reference, and only index 0 is used by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array is kept as given, with no length or Nothing check. A missing array shows
    ''' up only later, when Result indexes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' This check must come before the index read. Otherwise a failed call, whose array may
            ' be Nothing, would throw an indexing error instead of the real exception held in
            ' Error.
            Me.RaiseExceptionIfNecessary
            ' Each read returns the same DataSet instance stored at index 0, so changes a handler
            ' makes to its tables are seen by later readers of Result.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_deviationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private storage for the raw call output. The completion handler sees it only through the
    ''' typed Result property.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A typical caller passes the array from the finished invocation together with its error,
    ''' cancelled flag and the state object it supplied when starting the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Example: with Error set and Cancelled False, this line throws, so Result never
            ' returns a value for a failed call.
            Me.RaiseExceptionIfNecessary
            ' With results = {ds}, where ds is a DataSet, the property returns ds. With results =
            ' {Nothing}, it returns Nothing without raising an error.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_number_of_stopsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the reference is stored. A results array of length zero is accepted here and fails only
    ''' when Result is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The argument order (results, exception, cancelled, userState) matches every other args class
    ''' in this file, so callers can build any of them the same way.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result on a cancelled call throws here, even if the array holds data.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is assumed to be the DataSet. Any further elements in the array are
            ' ignored.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_number_of_stops_2_3_LCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Backing field for Result. Nothing else in the class reads or changes it after construction.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class stores userState untouched, so the object the caller passed when starting the
    ''' call comes back through UserState and can be used to match the completion to its request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Guard against reading data from a call that failed or was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Example: if the service returned a string at index 0, this cast would throw
            ' InvalidCastException, because a DataSet is not converted from other types.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_EECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One array per instance. The first slot is the service's return value.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor does no validation. Error and cancellation are only acted on later, when
    ''' Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The rethrown exception wraps Error as its inner exception, so handlers that catch
            ' here should inspect InnerException for the service failure.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored DataSet reference itself, not a copy.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_EE_2_3_LCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same storage rule as the classes above: a single array whose element 0 feeds Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only assembly-internal code can construct this, so outside code receives instances and never
    ''' builds them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Checking Error and Cancelled before reading Result avoids this throw. Reading it in
            ' a handler without that check turns a failure into an exception inside the handler.
            Me.RaiseExceptionIfNecessary
            ' Nothing at index 0 comes back as Nothing, so handlers should test the DataSet before
            ' using its tables.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_target_overviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the untyped result array. Result gives the typed view of index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState may be Nothing. The base class simply returns whatever was given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Must stay ahead of the cast, because the error and cancel state live only in the
            ' base class.
            Me.RaiseExceptionIfNecessary
            ' A non-DataSet value at index 0 throws InvalidCastException, since CType on a
            ' reference type does not convert.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_target_detailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The field name matches the constructor parameter, so Me is needed in the assignment to tell
    ''' them apart.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Three of the four arguments belong to the base class. Only the array is kept by this
    ''' subclass.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' For a cancelled call, this throws InvalidOperationException no matter what the array
            ' holds.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at element 0. Repeated reads give the same object.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_machine_list_depCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the DataSet that Result exposes. The array is never resized or replaced.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The array is held as passed, so the caller must fill it before handing it over.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' No value can be read from a failed call. The stored exception is rethrown wrapped.
            Me.RaiseExceptionIfNecessary
            ' A Nothing or empty array fails on this index, after the error check has passed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_machinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single field. The whole typed state of the class is this array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor receives exception and cancelled, which drive the check inside Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard runs on every read, not once, so each access to Result on a failed call
            ' throws again.
            Me.RaiseExceptionIfNecessary
            ' Cast without conversion: only a DataSet, or a type derived from it, at index 0
            ' succeeds.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_sorted_machinesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same pattern: array in, DataSet out through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No copy of the array is made, so the args share it with whoever created them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Keeps a failure from looking like an empty result. The handler gets an exception
            ' instead of Nothing.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {ds, extra} returns ds, and extra is never looked at.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_machine_list_dep_2_6_ECompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Storage for the call output. Only index 0 matters to this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction cannot fail for any argument values, because nothing is checked here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' TargetInvocationException for errors, InvalidOperationException for cancellation.
            Me.RaiseExceptionIfNecessary
            ' The stored DataSet is returned by reference each time it is read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_machine_list_dep_2_6_ICompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array reference is set once in the constructor and never reassigned.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly with the outcome of the matching call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Placed first so a cancelled or failed call never reaches the index.
            Me.RaiseExceptionIfNecessary
            ' If element 0 is Nothing, the result is Nothing. If it is another type,
            ' InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_machine_list_dep_3_0_NCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results for Result. No other member uses it.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Error, cancellation and user state are kept by AsyncCompletedEventArgs, not here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows a stored error wrapped in TargetInvocationException before any data is
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a DataSet, with the same cast rules as the sibling classes.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_machine_in_lines_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first item is the returned DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract as the rest of the file. The four values are taken in a fixed
    ''' order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Reading Result is only meaningful when Error is Nothing and Cancelled is False.
            ' Otherwise this throws.
            Me.RaiseExceptionIfNecessary
            ' An empty results array gives an index error here, after the error check has passed.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_order_stop_code_not_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the raw output. Result reads only its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState flows through unchanged to UserState for correlating the completion with its
    ''' request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' A cancelled call throws here, so handlers should test Cancelled first.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet reference found at index 0.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_part_listCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One array field backs the typed Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No defensive copy: the constructor stores the caller's array reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows any stored failure before the cast is tried.
            Me.RaiseExceptionIfNecessary
            ' A DataSet at index 0 is returned as is. Other types throw InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_part_list_16_1_83CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array from the completed call for later typed access.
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
            ' Every read repeats this check, so catching once does not make later reads succeed.
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to DataSet. Any further elements are ignored.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_scrap_2_3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' From here on several classes expose a String Result. The storage is the same single array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same four-argument contract as the DataSet-returning classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A failed or cancelled call throws before any string is produced.
            Me.RaiseExceptionIfNecessary
            ' For String, CType from Object converts instead of only casting. A boxed Integer 5 at
            ' index 0 returns "5", and Nothing returns Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_scrap_2_3_HCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose element 0 becomes the String Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reference only. Nothing is converted until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Keeps the conversion below from running on data of a failed call.
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to String. A value that has no conversion to String throws
            ' InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_scrap_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single array holding the call's return value at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Exception and cancelled go to the base class, which decides whether Result throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Cancelled calls throw InvalidOperationException here.
            Me.RaiseExceptionIfNecessary
            ' The conversion runs on each read, so a non-string value is converted again each time
            ' and a new String may be returned.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_scrap_3_0_BCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Backing array for the String Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Created within this assembly from the call's outcome.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Rethrows the stored error wrapped, before converting.
            Me.RaiseExceptionIfNecessary
            ' A String at index 0 comes back unchanged. Nothing at index 0 comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_stop_reason_categoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the output array. Result converts its first item to String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No checks on construction: a Nothing array is only noticed when Result indexes it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The handler should check Error first, or this throws inside the handler.
            Me.RaiseExceptionIfNecessary
            ' Example: a Boolean True at index 0 would convert to "True" instead of throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_internal_activity_action_list_checklist_statusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One array per instance. Only element 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Base state (Error, Cancelled, UserState) is set before the array is stored.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Stops the read for failed or cancelled calls.
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to a String, with the same rules as the other String-returning
            ' classes.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_good_qtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array holding the String result at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor contract: results, exception, cancelled flag, user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The wrapped exception's InnerException is the failure the call reported.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as String. Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_good_qty_2_3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Storage for the raw results. It is read only by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Builds the args without copying or checking the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws instead of returning when the call did not complete normally.
            Me.RaiseExceptionIfNecessary
            ' A String value passes through. Other convertible values become their string form.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_good_qty_2_6CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single field backing Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only assembly code creates this, from the completed call's data.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Must stay before the index read so a Nothing array from a failed call is never
            ' touched.
            Me.RaiseExceptionIfNecessary
            ' Element 0 converted to String. An empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_receive_good_qty_by_p_orderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results array for the typed property.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reference. The base class keeps error, flag and state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' For a cancelled call, this throws regardless of the array's contents.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as String, with VB conversion rules.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first slot is the String returned by the call.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same four-argument constructor as every class in this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Rethrows the failure wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Nothing at index 0 gives Nothing, so callers should test the string before using it.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_getall_card_summaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Backing array for Result. Only index 0 is used.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No copy and no validation on construction.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The check repeats on each read of Result.
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to String. Other elements are ignored.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_3_0CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' From here the Result type returns to DataSet. The storage is the same.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built inside this assembly from the outcome of the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Failure or cancellation throws before the cast.
            Me.RaiseExceptionIfNecessary
            ' Plain reference cast: a non-DataSet value throws InvalidCastException instead of
            ' being converted.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_running_order_eTouchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the array. Element 0 is the DataSet.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class stores the error and cancellation used by Result's guard.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Handlers should read Result only after checking Error and Cancelled.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet stored at index 0, the same instance on every read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_running_order_eTouch_2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single array field behind Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the caller's array reference as is.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows any stored error or cancellation.
            Me.RaiseExceptionIfNecessary
            ' Element 0 as DataSet. Nothing stays Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_running_order_eTouch_3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Backing storage for the typed result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same constructor order and meaning as the sibling classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Stops a read of a failed call with an exception.
            Me.RaiseExceptionIfNecessary
            ' Cast of element 0. An empty array fails on the index.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_running_order_eTouch_16_1_10CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the completed call's results array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The Friend constructor limits creation to this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' For cancellation this throws InvalidOperationException, and for an error,
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet at index 0 without copying it.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_3_0_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first element feeds Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No checks: every argument value is accepted.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' The guard runs before the index is read.
            Me.RaiseExceptionIfNecessary
            ' A value at index 0 that is not a DataSet throws InvalidCastException.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_summary_locationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One array reference, set once.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' userState is handed back unchanged through UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Rethrows the stored failure wrapped.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a DataSet.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_card_cycle_run_time_2_4_ACompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results. Only the first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction contract as the other args classes.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Each read of Result on a failed call throws again.
            Me.RaiseExceptionIfNecessary
            ' Returns the DataSet reference. Nothing at index 0 gives Nothing.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_scrap_good_summary_dsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Backing array for the DataSet Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the reference. The base class holds the rest.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            ' Must precede the cast so errors are not hidden behind cast or index failures.
            Me.RaiseExceptionIfNecessary
            ' Element 0 cast to DataSet. Other elements are never read.
            Return CType(Me.results(0),System.Data.DataSet)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_erp_dataCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The last two classes return a String again, from the same single-array storage.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Created inside this assembly with the outcome of the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled call before any conversion.
            Me.RaiseExceptionIfNecessary
            ' Converts element 0 to String, so a non-string scalar comes back in string form.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.8.3928.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class fensavo_get_erp_data_order_noCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array whose first element becomes the String Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No copy and no validation of the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The handler should check Error and Cancelled first, or this throws.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as String. Nothing stays Nothing, and an empty array throws when
            ' indexed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
