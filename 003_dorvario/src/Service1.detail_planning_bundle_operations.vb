' Sends nine named operations to a remote SOAP service and returns the single value each reply
' carries: a Boolean for eight of them and a String for the dashboard settings call. Every
' operation has the same five-part shape. A synchronous method blocks in Invoke. A Begin/End pair
' runs on BeginInvoke and EndInvoke. Two event-based Async overloads hand a lazily created
' callback to InvokeAsync, and a private handler later turns that callback into the operation's
' Completed event. Apart from the base protocol's own settings, such as the endpoint URL, the only
' state shared between calls is each operation's callback delegate field, created on first use and
' reused afterwards.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first attribute argument becomes the SOAPAction header. Literal use with Wrapped
        ''' style puts each parameter in its own child element, named after the parameter, inside a
        ''' wrapper element named after the method. Renaming a parameter therefore changes the XML
        ''' the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_delete_from_detail_planning", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_from_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_no As Integer) As Boolean
            ' Invoke uses the string to find this method's serialization metadata, so the string
            ' must stay equal to the method name. It pairs array slots with parameters by
            ' position, so op_no must stay sixth, sent as a boxed Integer. Transport errors and
            ' SOAP faults are thrown here as exceptions; they are not reported as a False result.
            Dim results() As Object = Me.Invoke("fensavo_delete_from_detail_planning", New Object() {company_id, company_key, machine_id, card_no, work_order_no, op_no})
            ' Element 0 of the reply array holds the return value. If the reply carried no value,
            ' results(0) is Nothing and CType turns it into False, so a missing value looks the
            ' same as a real False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The callback may run on a worker thread rather than the caller's thread. Pass the
        ''' returned IAsyncResult to Endfensavo_delete_from_detail_planning to get the result or the
        ''' error.
        ''' </summary>
        Public Function Beginfensavo_delete_from_detail_planning(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array must follow the same order as the synchronous call. asyncState
            ' comes back as IAsyncResult.AsyncState, which lets the callback tell concurrent calls
            ' apart.
            Return Me.BeginInvoke("fensavo_delete_from_detail_planning", New Object() {company_id, company_key, machine_id, card_no, work_order_no, op_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin method.
        ''' </summary>
        Public Function Endfensavo_delete_from_detail_planning(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits if the call has not finished yet, and it rethrows any failure from
            ' the request. Calling it is therefore also how an error from the Begin call is
            ' observed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same conversion as the synchronous call: element 0 becomes the Boolean, and Nothing
            ' becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state. The Completed handler then sees UserState as
        ''' Nothing and cannot tell concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub fensavo_delete_from_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_no As Integer)
            Me.fensavo_delete_from_detail_planningAsync(company_id, company_key, machine_id, card_no, work_order_no, op_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: the result arrives through the Completed event, not as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_delete_from_detail_planningAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal work_order_no As String, ByVal op_no As Integer, ByVal userState As Object)
            ' The callback delegate is built only on the first call and kept in the field, so
            ' every later call of this operation reuses the same instance.
            If (Me.fensavo_delete_from_detail_planningOperationCompleted Is Nothing) Then
                Me.fensavo_delete_from_detail_planningOperationCompleted = AddressOf Me.Onfensavo_delete_from_detail_planningOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, it posts the
            ' callback to the synchronization context captured at this point, so a call started on
            ' a UI thread raises its Completed event on that thread. userState passes through
            ' unchanged and is also the key CancelAsync uses to find the call.
            Me.InvokeAsync("fensavo_delete_from_detail_planning", New Object() {company_id, company_key, machine_id, card_no, work_order_no, op_no}, Me.fensavo_delete_from_detail_planningOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the base class's untyped callback into this operation's typed Completed event.
        ''' </summary>
        Private Sub Onfensavo_delete_from_detail_planningOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate, which is Nothing when no handler is attached. In
            ' that case no event arguments are built and the outcome, including any error, goes
            ' unseen.
            If (Not (Me.fensavo_delete_from_detail_planningCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to this callback, so the cast
                ' holds. The object carries Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded without being read here. Error and Cancelled travel with
                ' it, so a handler can check them before it reads the result.
                RaiseEvent fensavo_delete_from_detail_planningCompleted(Me, New fensavo_delete_from_detail_planningCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAPAction, namespaces and wrapped literal layout as the other operations. The
        ''' eight parameters become child elements in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_detail_planning_bundle", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_detail_planning_bundle(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal record_no3 As Integer, ByVal record_no4 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String) As Boolean
            ' Order matters. record_no1 to record_no4 fill positions 2 to 5,
            ' use_custom_delivery_date fills 6 and custom_delivery_date fills 7. Swapping two
            ' Integer record numbers in the array would still serialize, but each value would go
            ' out under the other's element.
            Dim results() As Object = Me.Invoke("fensavo_create_detail_planning_bundle", New Object() {company_id, company_key, record_no1, record_no2, record_no3, record_no4, use_custom_delivery_date, custom_delivery_date})
            ' Element 0 is read as the Boolean result; a missing value becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The flag and the date string are both always placed in the array. Nothing here leaves
        ''' out custom_delivery_date when use_custom_delivery_date is False.
        ''' </summary>
        Public Function Beginfensavo_create_detail_planning_bundle(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal record_no3 As Integer, ByVal record_no4 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_detail_planning_bundle", New Object() {company_id, company_key, record_no1, record_no2, record_no3, record_no4, use_custom_delivery_date, custom_delivery_date}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from Beginfensavo_create_detail_planning_bundle. EndInvoke
        ''' rethrows any failure from that request.
        ''' </summary>
        Public Function Endfensavo_create_detail_planning_bundle(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_create_detail_planning_bundleAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal record_no3 As Integer, ByVal record_no4 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String)
            Me.fensavo_create_detail_planning_bundleAsync(company_id, company_key, record_no1, record_no2, record_no3, record_no4, use_custom_delivery_date, custom_delivery_date, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the bundle creation call.
        ''' </summary>
        Public Overloads Sub fensavo_create_detail_planning_bundleAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no1 As Integer, ByVal record_no2 As Integer, ByVal record_no3 As Integer, ByVal record_no4 As Integer, ByVal use_custom_delivery_date As Boolean, ByVal custom_delivery_date As String, ByVal userState As Object)
            ' Lazy creation of the shared callback delegate, done once per client instance.
            If (Me.fensavo_create_detail_planning_bundleOperationCompleted Is Nothing) Then
                Me.fensavo_create_detail_planning_bundleOperationCompleted = AddressOf Me.Onfensavo_create_detail_planning_bundleOperationCompleted
            End If
            ' Same eight values in the same order as the synchronous call. Completion goes to the
            ' handler below.
            Me.InvokeAsync("fensavo_create_detail_planning_bundle", New Object() {company_id, company_key, record_no1, record_no2, record_no3, record_no4, use_custom_delivery_date, custom_delivery_date}, Me.fensavo_create_detail_planning_bundleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the bundle creation Completed event, but only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_create_detail_planning_bundleOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_detail_planning_bundleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_detail_planning_bundleCompleted(Me, New fensavo_create_detail_planning_bundleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal request with three child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_split_detail_planning_bundle", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_split_detail_planning_bundle(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer) As Boolean
            ' Only three values are sent: the two company strings at positions 0 and 1, and
            ' bundle_no at position 2.
            Dim results() As Object = Me.Invoke("fensavo_split_detail_planning_bundle", New Object() {company_id, company_key, bundle_no})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Argument order matches the synchronous call; the callback may run on a worker thread.
        ''' </summary>
        Public Function Beginfensavo_split_detail_planning_bundle(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_split_detail_planning_bundle", New Object() {company_id, company_key, bundle_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the split call if needed and rethrows its failure. Element 0 becomes the
        ''' Boolean, and Nothing becomes False.
        ''' </summary>
        Public Function Endfensavo_split_detail_planning_bundle(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_split_detail_planning_bundleAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer)
            Me.fensavo_split_detail_planning_bundleAsync(company_id, company_key, bundle_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the bundle split call.
        ''' </summary>
        Public Overloads Sub fensavo_split_detail_planning_bundleAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal userState As Object)
            If (Me.fensavo_split_detail_planning_bundleOperationCompleted Is Nothing) Then
                Me.fensavo_split_detail_planning_bundleOperationCompleted = AddressOf Me.Onfensavo_split_detail_planning_bundleOperationCompleted
            End If
            ' The shared callback is set just above, so it is never Nothing when passed here.
            Me.InvokeAsync("fensavo_split_detail_planning_bundle", New Object() {company_id, company_key, bundle_no}, Me.fensavo_split_detail_planning_bundleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base callback into the split bundle Completed event, and skips this when
        ''' nobody listens.
        ''' </summary>
        Private Sub Onfensavo_split_detail_planning_bundleOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_split_detail_planning_bundleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_split_detail_planning_bundleCompleted(Me, New fensavo_split_detail_planning_bundleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four string-and-key parameters, serialized as wrapped literal elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_split_detail_planning_order", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_split_detail_planning_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String) As Boolean
            ' None of the values is checked on the client. Whatever the caller passes for
            ' machine_id or card_no, including Nothing or an empty string, goes to the serializer
            ' as given.
            Dim results() As Object = Me.Invoke("fensavo_split_detail_planning_order", New Object() {company_id, company_key, machine_id, card_no})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same four values and order as the synchronous call.
        ''' </summary>
        Public Function Beginfensavo_split_detail_planning_order(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_split_detail_planning_order", New Object() {company_id, company_key, machine_id, card_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from the matching Begin call; EndInvoke rethrows any failure.
        ''' </summary>
        Public Function Endfensavo_split_detail_planning_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_split_detail_planning_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String)
            Me.fensavo_split_detail_planning_orderAsync(company_id, company_key, machine_id, card_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the order split call.
        ''' </summary>
        Public Overloads Sub fensavo_split_detail_planning_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_split_detail_planning_orderOperationCompleted Is Nothing) Then
                Me.fensavo_split_detail_planning_orderOperationCompleted = AddressOf Me.Onfensavo_split_detail_planning_orderOperationCompleted
            End If
            ' userState travels unchanged to the Completed event arguments.
            Me.InvokeAsync("fensavo_split_detail_planning_order", New Object() {company_id, company_key, machine_id, card_no}, Me.fensavo_split_detail_planning_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the order split Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_split_detail_planning_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_split_detail_planning_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_split_detail_planning_orderCompleted(Me, New fensavo_split_detail_planning_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from the operation declared below it only in its name and SOAPAction. The
        ''' parameters, their order and the Boolean result are the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_verify_SF192_qty_reporting", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_SF192_qty_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double) As Boolean
            ' dblReported_qty is sent as a double. A value such as 12.5 is placed in the fifth
            ' slot and serialized as 12.5, with no rounding on the client.
            Dim results() As Object = Me.Invoke("fensavo_verify_SF192_qty_reporting", New Object() {company_id, company_key, strMachine_id, card_no, dblReported_qty})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same five values and order as the synchronous call.
        ''' </summary>
        Public Function Beginfensavo_verify_SF192_qty_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_verify_SF192_qty_reporting", New Object() {company_id, company_key, strMachine_id, card_no, dblReported_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and rethrows any failure; element 0 becomes the Boolean.
        ''' </summary>
        Public Function Endfensavo_verify_SF192_qty_reporting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_verify_SF192_qty_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double)
            Me.fensavo_verify_SF192_qty_reportingAsync(company_id, company_key, strMachine_id, card_no, dblReported_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of this quantity check.
        ''' </summary>
        Public Overloads Sub fensavo_verify_SF192_qty_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double, ByVal userState As Object)
            If (Me.fensavo_verify_SF192_qty_reportingOperationCompleted Is Nothing) Then
                Me.fensavo_verify_SF192_qty_reportingOperationCompleted = AddressOf Me.Onfensavo_verify_SF192_qty_reportingOperationCompleted
            End If
            ' The Double quantity is boxed into the array in the same fifth position as the
            ' synchronous call.
            Me.InvokeAsync("fensavo_verify_SF192_qty_reporting", New Object() {company_id, company_key, strMachine_id, card_no, dblReported_qty}, Me.fensavo_verify_SF192_qty_reportingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Typed Completed event for this quantity check; it is skipped when there is no handler.
        ''' </summary>
        Private Sub Onfensavo_verify_SF192_qty_reportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_verify_SF192_qty_reportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_verify_SF192_qty_reportingCompleted(Me, New fensavo_verify_SF192_qty_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the previous quantity check. Only the operation name and SOAPAction
        ''' differ, and these decide which server method runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_verify_SF349_qty_reporting", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_verify_SF349_qty_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double) As Boolean
            ' The string must match this method's name exactly. Copying the previous operation's
            ' string here would send the request to the other check.
            Dim results() As Object = Me.Invoke("fensavo_verify_SF349_qty_reporting", New Object() {company_id, company_key, strMachine_id, card_no, dblReported_qty})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same argument order as the synchronous call.
        ''' </summary>
        Public Function Beginfensavo_verify_SF349_qty_reporting(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_verify_SF349_qty_reporting", New Object() {company_id, company_key, strMachine_id, card_no, dblReported_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any failure from the matching Begin call; element 0 becomes the Boolean.
        ''' </summary>
        Public Function Endfensavo_verify_SF349_qty_reporting(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_verify_SF349_qty_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double)
            Me.fensavo_verify_SF349_qty_reportingAsync(company_id, company_key, strMachine_id, card_no, dblReported_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of this quantity check.
        ''' </summary>
        Public Overloads Sub fensavo_verify_SF349_qty_reportingAsync(ByVal company_id As String, ByVal company_key As String, ByVal strMachine_id As String, ByVal card_no As String, ByVal dblReported_qty As Double, ByVal userState As Object)
            If (Me.fensavo_verify_SF349_qty_reportingOperationCompleted Is Nothing) Then
                Me.fensavo_verify_SF349_qty_reportingOperationCompleted = AddressOf Me.Onfensavo_verify_SF349_qty_reportingOperationCompleted
            End If
            ' Completion is posted to the context captured at this call.
            Me.InvokeAsync("fensavo_verify_SF349_qty_reporting", New Object() {company_id, company_key, strMachine_id, card_no, dblReported_qty}, Me.fensavo_verify_SF349_qty_reportingOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this check's Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_verify_SF349_qty_reportingOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_verify_SF349_qty_reportingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_verify_SF349_qty_reportingCompleted(Me, New fensavo_verify_SF349_qty_reportingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction string is split across two lines with &amp;. The two pieces join with no
        ''' gap, so an edit that adds a space at the break would change the action header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_increase_detail_planning_bundle_run_or" & _ 
            "der", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_increase_detail_planning_bundle_run_order(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer) As Boolean
            ' Takes the same three values as the bundle split call, so only the operation name
            ' decides what the server does with bundle_no.
            Dim results() As Object = Me.Invoke("fensavo_increase_detail_planning_bundle_run_order", New Object() {company_id, company_key, bundle_no})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same three values and order as the synchronous call.
        ''' </summary>
        Public Function Beginfensavo_increase_detail_planning_bundle_run_order(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_increase_detail_planning_bundle_run_order", New Object() {company_id, company_key, bundle_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from the matching Begin call; EndInvoke rethrows any failure.
        ''' </summary>
        Public Function Endfensavo_increase_detail_planning_bundle_run_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_increase_detail_planning_bundle_run_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer)
            Me.fensavo_increase_detail_planning_bundle_run_orderAsync(company_id, company_key, bundle_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the run-order increase.
        ''' </summary>
        Public Overloads Sub fensavo_increase_detail_planning_bundle_run_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal userState As Object)
            If (Me.fensavo_increase_detail_planning_bundle_run_orderOperationCompleted Is Nothing) Then
                Me.fensavo_increase_detail_planning_bundle_run_orderOperationCompleted = AddressOf Me.Onfensavo_increase_detail_planning_bundle_run_orderOperationCompleted
            End If
            ' userState passes through to the event arguments and identifies the call for
            ' CancelAsync.
            Me.InvokeAsync("fensavo_increase_detail_planning_bundle_run_order", New Object() {company_id, company_key, bundle_no}, Me.fensavo_increase_detail_planning_bundle_run_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the increase Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_increase_detail_planning_bundle_run_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_increase_detail_planning_bundle_run_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_increase_detail_planning_bundle_run_orderCompleted(Me, New fensavo_increase_detail_planning_bundle_run_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' As with the increase operation, the action string is joined from two pieces with no gap
        ''' between them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_decrease_detail_planning_bundle_run_or" & _ 
            "der", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_decrease_detail_planning_bundle_run_order(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer) As Boolean
            ' Parameters match the increase operation exactly. Only the name string separates the
            ' two, so it must not be swapped with the increase one.
            Dim results() As Object = Me.Invoke("fensavo_decrease_detail_planning_bundle_run_order", New Object() {company_id, company_key, bundle_no})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same three values and order as the synchronous call.
        ''' </summary>
        Public Function Beginfensavo_decrease_detail_planning_bundle_run_order(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_decrease_detail_planning_bundle_run_order", New Object() {company_id, company_key, bundle_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and rethrows any failure; element 0 becomes the Boolean.
        ''' </summary>
        Public Function Endfensavo_decrease_detail_planning_bundle_run_order(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_decrease_detail_planning_bundle_run_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer)
            Me.fensavo_decrease_detail_planning_bundle_run_orderAsync(company_id, company_key, bundle_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the run-order decrease.
        ''' </summary>
        Public Overloads Sub fensavo_decrease_detail_planning_bundle_run_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal bundle_no As Integer, ByVal userState As Object)
            If (Me.fensavo_decrease_detail_planning_bundle_run_orderOperationCompleted Is Nothing) Then
                Me.fensavo_decrease_detail_planning_bundle_run_orderOperationCompleted = AddressOf Me.Onfensavo_decrease_detail_planning_bundle_run_orderOperationCompleted
            End If
            ' The shared callback is created just above before it is passed in.
            Me.InvokeAsync("fensavo_decrease_detail_planning_bundle_run_order", New Object() {company_id, company_key, bundle_no}, Me.fensavo_decrease_detail_planning_bundle_run_orderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the decrease Completed event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_decrease_detail_planning_bundle_run_orderOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_decrease_detail_planning_bundle_run_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_decrease_detail_planning_bundle_run_orderCompleted(Me, New fensavo_decrease_detail_planning_bundle_run_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that returns a String. The trailing digits are part of both the
        ''' method name and the SOAPAction, and both must match the server exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_set_dashboard_layer_settings_16_1_61", RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_dashboard_layer_settings_16_1_61(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean) As String
            ' The array holds 19 values: four leading values, then five groups of three (active
            ' flag, time, save-image flag). Layer n's active flag sits at index 4 + 3 × (n − 1),
            ' so layer 3 uses indices 10, 11 and 12.
            Dim results() As Object = Me.Invoke("fensavo_set_dashboard_layer_settings_16_1_61", New Object() {company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_active_2, layer_time_2, layer_save_image_2, layer_active_3, layer_time_3, layer_save_image_3, layer_active_4, layer_time_4, layer_save_image_4, layer_active_5, layer_time_5, layer_save_image_5})
            ' Converting to String leaves Nothing as Nothing. A reply without a value therefore
            ' yields Nothing, not an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' The 19 values must follow the same layered order as the synchronous call, then callback
        ''' and asyncState.
        ''' </summary>
        Public Function Beginfensavo_set_dashboard_layer_settings_16_1_61(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_set_dashboard_layer_settings_16_1_61", New Object() {company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_active_2, layer_time_2, layer_save_image_2, layer_active_3, layer_time_3, layer_save_image_3, layer_active_4, layer_time_4, layer_save_image_4, layer_active_5, layer_time_5, layer_save_image_5}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass the IAsyncResult from the matching Begin call; EndInvoke rethrows any failure from
        ''' the request.
        ''' </summary>
        Public Function Endfensavo_set_dashboard_layer_settings_16_1_61(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Element 0 is read as a String; a missing value stays Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards all 19 values with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub fensavo_set_dashboard_layer_settings_16_1_61Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean)
            Me.fensavo_set_dashboard_layer_settings_16_1_61Async(company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_active_2, layer_time_2, layer_save_image_2, layer_active_3, layer_time_3, layer_save_image_3, layer_active_4, layer_time_4, layer_save_image_4, layer_active_5, layer_time_5, layer_save_image_5, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the dashboard settings call.
        ''' </summary>
        Public Overloads Sub fensavo_set_dashboard_layer_settings_16_1_61Async(ByVal company_id As String, ByVal company_key As String, ByVal dashboard_id As Integer, ByVal layer_image_location As String, ByVal layer_active_1 As Boolean, ByVal layer_time_1 As Integer, ByVal layer_save_image_1 As Boolean, ByVal layer_active_2 As Boolean, ByVal layer_time_2 As Integer, ByVal layer_save_image_2 As Boolean, ByVal layer_active_3 As Boolean, ByVal layer_time_3 As Integer, ByVal layer_save_image_3 As Boolean, ByVal layer_active_4 As Boolean, ByVal layer_time_4 As Integer, ByVal layer_save_image_4 As Boolean, ByVal layer_active_5 As Boolean, ByVal layer_time_5 As Integer, ByVal layer_save_image_5 As Boolean, ByVal userState As Object)
            ' Lazy creation of the callback delegate, kept for every later call of this operation.
            If (Me.fensavo_set_dashboard_layer_settings_16_1_61OperationCompleted Is Nothing) Then
                Me.fensavo_set_dashboard_layer_settings_16_1_61OperationCompleted = AddressOf Me.Onfensavo_set_dashboard_layer_settings_16_1_61OperationCompleted
            End If
            ' Same 19-value order as the synchronous call. A slip in one group of three shifts
            ' every layer after it.
            Me.InvokeAsync("fensavo_set_dashboard_layer_settings_16_1_61", New Object() {company_id, company_key, dashboard_id, layer_image_location, layer_active_1, layer_time_1, layer_save_image_1, layer_active_2, layer_time_2, layer_save_image_2, layer_active_3, layer_time_3, layer_save_image_3, layer_active_4, layer_time_4, layer_save_image_4, layer_active_5, layer_time_5, layer_save_image_5}, Me.fensavo_set_dashboard_layer_settings_16_1_61OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base callback into the dashboard settings Completed event.
        ''' </summary>
        Private Sub Onfensavo_set_dashboard_layer_settings_16_1_61OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_dashboard_layer_settings_16_1_61CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on unread; the event arguments carry the String reply along
                ' with Error and Cancelled.
                RaiseEvent fensavo_set_dashboard_layer_settings_16_1_61Completed(Me, New fensavo_set_dashboard_layer_settings_16_1_61CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
