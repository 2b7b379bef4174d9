' Wraps remote SOAP operations as client methods on a SoapHttpClientProtocol subclass. Most
' operations come in several shapes: a blocking call, a Begin/End pair, and event-based Async
' overloads backed by a private completion handler. Each shape passes the operation name and an
' Object array of its parameters, in declaration order, to the base class. The base class sends
' the call as document/literal wrapped SOAP and returns the reply values as an array, whose first
' element is cast to the declared return type (a DataSet for most operations, a String for the
' Monitor_Views update). On the Async path, each operation caches one completion delegate, and
' that delegate raises the operation's Completed event only when a handler is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when the base class finishes an InvokeAsync call for the save-support-item-owner
        ''' operation. Its only input is the completion data typed as Object, so everything below
        ''' depends on the cast two lines down.
        ''' </summary>
        Private Sub Onfensavo_save_support_item_owner_2_6_IOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field VB keeps for the event, which is Nothing while no
            ' handler is attached. With no handler, the reply and any error are discarded without
            ' building event args.
            If (Not (Me.fensavo_save_support_item_owner_2_6_ICompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs. Any other object
                ' would raise InvalidCastException inside the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. The event
                ' therefore fires for failed and cancelled calls too, and handlers must inspect
                ' Error and Cancelled before trusting the results.
                RaiseEvent fensavo_save_support_item_owner_2_6_ICompleted(Me, New fensavo_save_support_item_owner_2_6_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_special_function", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_special_function(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Blocks until the server answers. The string must match the name of a method on this
            ' class carrying the SoapDocumentMethodAttribute, because the base class reads the
            ' SOAP action and namespaces from that method, and the array must list arguments in
            ' parameter order. A SOAP fault surfaces here as a SoapException and a transport
            ' failure as a WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_special_function", New Object() {company_id, company_key})
            ' With one return value and no ByRef parameters, the reply array holds a single
            ' element, so index 0 is the DataSet. If that element is Nothing, CType hands Nothing
            ' to the caller rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_special_function(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The callback runs when
            ' the reply arrives, on a thread the caller does not choose, and asyncState comes back
            ' as the AsyncState of the returned IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_special_function", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_special_function(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult returned by Beginfensavo_get_special_function.
            ' EndInvoke waits if the call is still running and rethrows any fault or transport
            ' error from the request, so errors show up here, not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same unpacking as the blocking form: the first reply element is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_special_functionAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards Nothing as userState, so the Completed event's UserState is Nothing and
            ' calls started this way cannot be told apart by their state object.
            Me.fensavo_get_special_functionAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_special_functionAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in the field for every later
            ' call on this client instance, so repeated calls do not allocate a new delegate each
            ' time.
            If (Me.fensavo_get_special_functionOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the Completed event is raised
                ' on the same client object that started the call.
                Me.fensavo_get_special_functionOperationCompleted = AddressOf Me.Onfensavo_get_special_functionOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class captures the caller's
            ' SynchronizationContext, so the cached delegate runs back on that context, such as a
            ' UI thread, when the reply or an error arrives. userState is returned unchanged in
            ' the event args and is the key CancelAsync uses to pick a pending call.
            Me.InvokeAsync("fensavo_get_special_function", New Object() {company_id, company_key}, Me.fensavo_get_special_functionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion data for fensavo_get_special_function into its typed
        ''' Completed event.
        ''' </summary>
        Private Sub Onfensavo_get_special_functionOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the call's outcome, including any error, goes nowhere.
            If (Not (Me.fensavo_get_special_functionCompletedEvent) Is Nothing) Then
                ' This method is only handed to InvokeAsync above, which supplies an
                ' InvokeCompletedEventArgs as arg.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array, whose first element is the DataSet
                ' when the call succeeded. Error and Cancelled travel alongside it.
                RaiseEvent fensavo_get_special_functionCompleted(Me, New fensavo_get_special_functionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_special_function_2_6_C", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_special_function_2_6_C(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' This is a separate server operation with the same parameters and DataSet return. The
            ' name string must keep its suffix, or the request goes to
            ' fensavo_get_special_function instead.
            Dim results() As Object = Me.Invoke("fensavo_get_special_function_2_6_C", New Object() {company_id, company_key})
            ' results(0) is the DataSet from the suffixed operation, unpacked exactly as for the
            ' unsuffixed one.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_special_function_2_6_C(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The name and argument order here must stay identical to the blocking
            ' fensavo_get_special_function_2_6_C.
            Return Me.BeginInvoke("fensavo_get_special_function_2_6_C", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_special_function_2_6_C(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only the IAsyncResult from Beginfensavo_get_special_function_2_6_C. EndInvoke
            ' blocks until that call ends and throws its error if it failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element cast to DataSet; a Nothing element is passed on as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_special_function_2_6_CAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState, so handlers see UserState as Nothing.
            Me.fensavo_get_special_function_2_6_CAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_special_function_2_6_CAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' This operation keeps its own cached delegate, separate from the unsuffixed
            ' operation's, so each Async method raises only its own Completed event.
            If (Me.fensavo_get_special_function_2_6_COperationCompleted Is Nothing) Then
                ' Created once per client instance and reused by later calls.
                Me.fensavo_get_special_function_2_6_COperationCompleted = AddressOf Me.Onfensavo_get_special_function_2_6_COperationCompleted
            End If
            ' Sends the same two arguments, in the same order, as the blocking form. The event
            ' fires later on the captured context.
            Me.InvokeAsync("fensavo_get_special_function_2_6_C", New Object() {company_id, company_key}, Me.fensavo_get_special_function_2_6_COperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised through the _2_6_C Completed event only, never through the unsuffixed operation's
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_get_special_function_2_6_COperationCompleted(ByVal arg As Object)
            ' Skips building the event args when no handler is attached.
            If (Not (Me.fensavo_get_special_function_2_6_CCompletedEvent) Is Nothing) Then
                ' The base class supplies an InvokeCompletedEventArgs for each InvokeAsync
                ' completion it reports.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded, so listeners learn of failures as well as
                ' results.
                RaiseEvent fensavo_get_special_function_2_6_CCompleted(Me, New fensavo_get_special_function_2_6_CCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_get_special_function", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_get_special_function(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Takes the same inputs as the special-function calls. Only the operation name, in
            ' this string and in the attribute above, tells them apart on the wire.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_get_special_function", New Object() {company_id, company_key})
            ' The reply's single value is returned as a DataSet, or Nothing if that element is
            ' empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_get_special_function(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start. The callback and asyncState behave as for the other Begin
            ' methods in this class.
            Return Me.BeginInvoke("fensavo_server_admin_get_special_function", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_get_special_function(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the admin call. Exceptions from the request appear here rather than in the
            ' Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Cast of the first reply element, as in the blocking form.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_special_functionAsync(ByVal company_id As String, ByVal company_key As String)
            ' Delegates to the userState overload with Nothing.
            Me.fensavo_server_admin_get_special_functionAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_get_special_functionAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the admin completion delegate the first time it is needed; afterwards the
            ' field is reused.
            If (Me.fensavo_server_admin_get_special_functionOperationCompleted Is Nothing) Then
                ' Binds the handler below to this client instance.
                Me.fensavo_server_admin_get_special_functionOperationCompleted = AddressOf Me.Onfensavo_server_admin_get_special_functionOperationCompleted
            End If
            ' Queues the admin request and returns before any network reply. Completion arrives
            ' through the delegate on the captured context.
            Me.InvokeAsync("fensavo_server_admin_get_special_function", New Object() {company_id, company_key}, Me.fensavo_server_admin_get_special_functionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the admin call's completion into its typed event.
        ''' </summary>
        Private Sub Onfensavo_server_admin_get_special_functionOperationCompleted(ByVal arg As Object)
            ' No handler attached means the result is dropped here.
            If (Not (Me.fensavo_server_admin_get_special_functionCompletedEvent) Is Nothing) Then
                ' Cast of the base-class completion data to its concrete type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are passed to the typed args without change.
                RaiseEvent fensavo_server_admin_get_special_functionCompleted(Me, New fensavo_server_admin_get_special_functionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_server_admin_update_Monitor_Views", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_server_admin_update_Monitor_Views(ByVal company_id As String, ByVal company_key As String) As String
            ' Same two inputs as the operations above, but this operation's reply carries a String
            ' rather than a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_server_admin_update_Monitor_Views", New Object() {company_id, company_key})
            ' If the reply element is Nothing, CType returns Nothing. A reply value of another
            ' type would go through VB's runtime string conversion instead of failing the cast.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_server_admin_update_Monitor_Views(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the update without blocking; the result is the same String, fetched later
            ' through the End method.
            Return Me.BeginInvoke("fensavo_server_admin_update_Monitor_Views", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_server_admin_update_Monitor_Views(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for and finishes the call started by the matching Begin; it rethrows any
            ' failure from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the first reply element as a String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_update_Monitor_ViewsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_server_admin_update_Monitor_ViewsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_server_admin_update_Monitor_ViewsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Lazy one-time creation of this operation's completion delegate.
            If (Me.fensavo_server_admin_update_Monitor_ViewsOperationCompleted Is Nothing) Then
                ' The delegate targets the handler below on this instance.
                Me.fensavo_server_admin_update_Monitor_ViewsOperationCompleted = AddressOf Me.Onfensavo_server_admin_update_Monitor_ViewsOperationCompleted
            End If
            ' Starts the update asynchronously. The String result reaches listeners only through
            ' the Completed event.
            Me.InvokeAsync("fensavo_server_admin_update_Monitor_Views", New Object() {company_id, company_key}, Me.fensavo_server_admin_update_Monitor_ViewsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Monitor_Views Completed event from the base-class completion data.
        ''' </summary>
        Private Sub Onfensavo_server_admin_update_Monitor_ViewsOperationCompleted(ByVal arg As Object)
            ' Returns without doing anything if no handler is attached.
            If (Not (Me.fensavo_server_admin_update_Monitor_ViewsCompletedEvent) Is Nothing) Then
                ' The arg is always an InvokeCompletedEventArgs when this runs from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array passed on holds the String reply in its first element when the
                ' call succeeded.
                RaiseEvent fensavo_server_admin_update_Monitor_ViewsCompleted(Me, New fensavo_server_admin_update_Monitor_ViewsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_departments", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_departments(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Calls get_departments with the company id and key pair that each operation in this
            ' class takes as its first two arguments.
            Dim results() As Object = Me.Invoke("get_departments", New Object() {company_id, company_key})
            ' The single reply value is cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_departments(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Asynchronous start of get_departments; it pairs with Endget_departments.
            Return Me.BeginInvoke("get_departments", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_departments(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the get_departments call identified by asyncResult finishes.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_departmentsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.get_departmentsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_departmentsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The get_departments completion delegate is created only on the first Async call.
            If (Me.get_departmentsOperationCompleted Is Nothing) Then
                ' Bound to this instance's handler below.
                Me.get_departmentsOperationCompleted = AddressOf Me.Onget_departmentsOperationCompleted
            End If
            ' Sends the request and returns immediately; the result arrives in
            ' get_departmentsCompleted.
            Me.InvokeAsync("get_departments", New Object() {company_id, company_key}, Me.get_departmentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps the get_departments completion onto its typed event.
        ''' </summary>
        Private Sub Onget_departmentsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no listener exists.
            If (Not (Me.get_departmentsCompletedEvent) Is Nothing) Then
                ' Casts the boxed completion data supplied by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the reply, error, cancel flag and caller's state to listeners.
                RaiseEvent get_departmentsCompleted(Me, New get_departmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_categories", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_categories(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Same two-argument request shape, sent to the get_categories operation.
            Dim results() As Object = Me.Invoke("get_categories", New Object() {company_id, company_key})
            ' Reply unpacked as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_categories(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of get_categories.
            Return Me.BeginInvoke("get_categories", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_categories(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must be given the IAsyncResult from Beginget_categories; it rethrows request
            ' failures.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_categoriesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.get_categoriesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_categoriesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Builds the cached delegate on first use only.
            If (Me.get_categoriesOperationCompleted Is Nothing) Then
                ' Targets the handler below on this instance.
                Me.get_categoriesOperationCompleted = AddressOf Me.Onget_categoriesOperationCompleted
            End If
            ' Queues get_categories; completion is reported on the caller's captured context.
            Me.InvokeAsync("get_categories", New Object() {company_id, company_key}, Me.get_categoriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the get_categories outcome to subscribers.
        ''' </summary>
        Private Sub Onget_categoriesOperationCompleted(ByVal arg As Object)
            ' No subscribers: nothing is raised.
            If (Not (Me.get_categoriesCompletedEvent) Is Nothing) Then
                ' Cast of the base-class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received.
                RaiseEvent get_categoriesCompleted(Me, New get_categoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_zones", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_zones(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Calls get_zones with the company id and key.
            Dim results() As Object = Me.Invoke("get_zones", New Object() {company_id, company_key})
            ' The reply's first element is the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_zones(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins get_zones without blocking.
            Return Me.BeginInvoke("get_zones", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_zones(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the get_zones call and surfaces any error it raised.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_zonesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Forwards with Nothing as userState.
            Me.get_zonesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_zonesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Creates the get_zones completion delegate once per client instance.
            If (Me.get_zonesOperationCompleted Is Nothing) Then
                ' Bound to the handler below.
                Me.get_zonesOperationCompleted = AddressOf Me.Onget_zonesOperationCompleted
            End If
            ' Starts get_zones asynchronously; the result comes through get_zonesCompleted.
            Me.InvokeAsync("get_zones", New Object() {company_id, company_key}, Me.get_zonesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises get_zonesCompleted from the base-class completion data.
        ''' </summary>
        Private Sub Onget_zonesOperationCompleted(ByVal arg As Object)
            ' Returns early when no handler is attached.
            If (Not (Me.get_zonesCompletedEvent) Is Nothing) Then
                ' Casts to the concrete completion args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all completion fields to the typed event args.
                RaiseEvent get_zonesCompleted(Me, New get_zonesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_non_Working_Hours", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_non_Working_Hours(ByVal company_id As String, ByVal company_key As String, ByVal strMachineId As String, ByVal dtDate As Date, ByVal strReturnType As String, ByVal intNoOfDays As Integer) As System.Data.DataSet
            ' Sends six arguments positionally: index 0 company_id, 1 company_key, 2 strMachineId,
            ' 3 dtDate, 4 strReturnType, 5 intNoOfDays. The array is untyped, so the compiler
            ' cannot catch a reordering; the base class maps each element to a parameter by its
            ' position.
            Dim results() As Object = Me.Invoke("get_non_Working_Hours", New Object() {company_id, company_key, strMachineId, dtDate, strReturnType, intNoOfDays})
            ' The reply's first element is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_non_Working_Hours(ByVal company_id As String, ByVal company_key As String, ByVal strMachineId As String, ByVal dtDate As Date, ByVal strReturnType As String, ByVal intNoOfDays As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Builds the same six-element array as the blocking call; dtDate and intNoOfDays are
            ' boxed into it as Object.
            Return Me.BeginInvoke("get_non_Working_Hours", New Object() {company_id, company_key, strMachineId, dtDate, strReturnType, intNoOfDays}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_non_Working_Hours(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the call begun by Beginget_non_Working_Hours and rethrows its failure, if
            ' any.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_non_Working_HoursAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachineId As String, ByVal dtDate As Date, ByVal strReturnType As String, ByVal intNoOfDays As Integer)
            ' Passes all six values through unchanged and adds Nothing as userState.
            Me.get_non_Working_HoursAsync(company_id, company_key, strMachineId, dtDate, strReturnType, intNoOfDays, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_non_Working_HoursAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachineId As String, ByVal dtDate As Date, ByVal strReturnType As String, ByVal intNoOfDays As Integer, ByVal userState As Object)
            ' The delegate is created on the first Async call and reused afterwards.
            If (Me.get_non_Working_HoursOperationCompleted Is Nothing) Then
                ' Binds the handler below.
                Me.get_non_Working_HoursOperationCompleted = AddressOf Me.Onget_non_Working_HoursOperationCompleted
            End If
            ' Same six arguments, in the same order, as the blocking form; the call returns before
            ' the reply.
            Me.InvokeAsync("get_non_Working_Hours", New Object() {company_id, company_key, strMachineId, dtDate, strReturnType, intNoOfDays}, Me.get_non_Working_HoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion of get_non_Working_Hours into its typed event.
        ''' </summary>
        Private Sub Onget_non_Working_HoursOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a subscriber.
            If (Not (Me.get_non_Working_HoursCompletedEvent) Is Nothing) Then
                ' Cast of the completion data supplied by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw Results array plus the Error, Cancelled and
                ' UserState values.
                RaiseEvent get_non_Working_HoursCompleted(Me, New get_non_Working_HoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_operations_by_ProductionOrder_Monitor", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_operations_by_ProductionOrder_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strTohId As String) As System.Data.DataSet
            ' strTohId is sent as the third argument exactly as given; the client performs no
            ' checks on it.
            Dim results() As Object = Me.Invoke("get_operations_by_ProductionOrder_Monitor", New Object() {company_id, company_key, strTohId})
            ' Reply unpacked as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_operations_by_ProductionOrder_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal strTohId As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the same three arguments.
            Return Me.BeginInvoke("get_operations_by_ProductionOrder_Monitor", New Object() {company_id, company_key, strTohId}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_operations_by_ProductionOrder_Monitor(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Finishes the call and rethrows any error from the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_operations_by_ProductionOrder_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTohId As String)
            ' Forwards strTohId and adds Nothing as userState.
            Me.get_operations_by_ProductionOrder_MonitorAsync(company_id, company_key, strTohId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_operations_by_ProductionOrder_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal strTohId As String, ByVal userState As Object)
            ' Lazy creation of this operation's completion delegate.
            If (Me.get_operations_by_ProductionOrder_MonitorOperationCompleted Is Nothing) Then
                ' Targets the handler below.
                Me.get_operations_by_ProductionOrder_MonitorOperationCompleted = AddressOf Me.Onget_operations_by_ProductionOrder_MonitorOperationCompleted
            End If
            ' Starts the request; the result is delivered through
            ' get_operations_by_ProductionOrder_MonitorCompleted.
            Me.InvokeAsync("get_operations_by_ProductionOrder_Monitor", New Object() {company_id, company_key, strTohId}, Me.get_operations_by_ProductionOrder_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for this operation's completion.
        ''' </summary>
        Private Sub Onget_operations_by_ProductionOrder_MonitorOperationCompleted(ByVal arg As Object)
            ' Returns early without listeners.
            If (Not (Me.get_operations_by_ProductionOrder_MonitorCompletedEvent) Is Nothing) Then
                ' Casts the boxed completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results and status unchanged.
                RaiseEvent get_operations_by_ProductionOrder_MonitorCompleted(Me, New get_operations_by_ProductionOrder_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_machines_at_criteria", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_machines_at_criteria(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCondition As String) As System.Data.DataSet
            ' strCriteria and strCondition are sent as plain strings, in that order, after the id
            ' and key. The client does not inspect them, so empty or Nothing values are not caught
            ' here.
            Dim results() As Object = Me.Invoke("get_machines_at_criteria", New Object() {company_id, company_key, strCriteria, strCondition})
            ' The first reply element is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_machines_at_criteria(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCondition As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same four-argument request without blocking.
            Return Me.BeginInvoke("get_machines_at_criteria", New Object() {company_id, company_key, strCriteria, strCondition}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_machines_at_criteria(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Completes the call and surfaces any failure from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_machines_at_criteriaAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCondition As String)
            ' Forwards both filter strings and adds Nothing as userState.
            Me.get_machines_at_criteriaAsync(company_id, company_key, strCriteria, strCondition, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_machines_at_criteriaAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCondition As String, ByVal userState As Object)
            ' The delegate is created once and reused for later calls.
            If (Me.get_machines_at_criteriaOperationCompleted Is Nothing) Then
                ' Bound to the handler below.
                Me.get_machines_at_criteriaOperationCompleted = AddressOf Me.Onget_machines_at_criteriaOperationCompleted
            End If
            ' Queues the request with the same four arguments as the blocking form.
            Me.InvokeAsync("get_machines_at_criteria", New Object() {company_id, company_key, strCriteria, strCondition}, Me.get_machines_at_criteriaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Maps this operation's completion onto get_machines_at_criteriaCompleted.
        ''' </summary>
        Private Sub Onget_machines_at_criteriaOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.get_machines_at_criteriaCompletedEvent) Is Nothing) Then
                ' Cast of the base-class completion data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four completion values are passed on.
                RaiseEvent get_machines_at_criteriaCompleted(Me, New get_machines_at_criteriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_machines_at_criteria_Category", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get_machines_at_criteria_Category(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String) As System.Data.DataSet
            ' Takes criteria only. Unlike get_machines_at_criteria there is no condition argument,
            ' so the array has three elements.
            Dim results() As Object = Me.Invoke("get_machines_at_criteria_Category", New Object() {company_id, company_key, strCriteria})
            ' The reply's first element is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginget_machines_at_criteria_Category(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start with the three-element argument array.
            Return Me.BeginInvoke("get_machines_at_criteria_Category", New Object() {company_id, company_key, strCriteria}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_machines_at_criteria_Category(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Ends the call started by the matching Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_machines_at_criteria_CategoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String)
            ' Forwards strCriteria and adds Nothing as userState.
            Me.get_machines_at_criteria_CategoryAsync(company_id, company_key, strCriteria, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_machines_at_criteria_CategoryAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal userState As Object)
            ' This operation's own cached delegate, kept separate from the one used by
            ' get_machines_at_criteria.
            If (Me.get_machines_at_criteria_CategoryOperationCompleted Is Nothing) Then
                ' Targets the handler below.
                Me.get_machines_at_criteria_CategoryOperationCompleted = AddressOf Me.Onget_machines_at_criteria_CategoryOperationCompleted
            End If
            ' Starts the request; its outcome reaches get_machines_at_criteria_CategoryCompleted.
            Me.InvokeAsync("get_machines_at_criteria_Category", New Object() {company_id, company_key, strCriteria}, Me.get_machines_at_criteria_CategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion into the typed Category event.
        ''' </summary>
        Private Sub Onget_machines_at_criteria_CategoryOperationCompleted(ByVal arg As Object)
            ' No handler attached means nothing is raised.
            If (Not (Me.get_machines_at_criteria_CategoryCompletedEvent) Is Nothing) Then
                ' Casts the completion data passed by the base class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the reply and its status to listeners.
                RaiseEvent get_machines_at_criteria_CategoryCompleted(Me, New get_machines_at_criteria_CategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_cat_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_cat_overview(ByVal company_id As String, ByVal company_key As String, ByVal category As String) As System.Data.DataSet
            ' category is passed third, after the id and key.
            Dim results() As Object = Me.Invoke("fensavo_get_cat_overview", New Object() {company_id, company_key, category})
            ' The first reply element is returned as a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_cat_overview(ByVal company_id As String, ByVal company_key As String, ByVal category As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begins the same three-argument request without blocking.
            Return Me.BeginInvoke("fensavo_get_cat_overview", New Object() {company_id, company_key, category}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_cat_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the call finishes and rethrows any error from it.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' First reply element as DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_cat_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal category As String)
            ' Forwards category and Nothing as userState to the overload that starts the request.
            Me.fensavo_get_cat_overviewAsync(company_id, company_key, category, Nothing)
        End Sub
        
    End Class
    
End Namespace
