' Exposes operations of a remote SOAP web service as client methods on Service1, which inherits
' SoapHttpClientProtocol, so each call is serialized to XML, posted over HTTP and its response
' deserialized back into .NET values. Most operations appear in three calling styles: a blocking
' method built on Invoke, a Begin/End pair built on BeginInvoke/EndInvoke, and an event-based
' ...Async method built on InvokeAsync. The Async path sends its completion to a private
' On...OperationCompleted handler, which raises that operation's Completed event. The operations
' fetch planned orders for a machine in several numbered variants, strip running orders from a
' DataSet passed by reference, list OPC machines, check whether a card number is fully reported,
' read part data from a barcode, and save scrap against a base roll. Every request array begins
' with company_id and company_key, and each array's order must match the service's parameter
' order.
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
        ''' Runs when an InvokeAsync call for the 16_1_37 planned-orders variant finishes. It turns
        ''' the untyped argument into the operation's own event args and raises the Completed event.
        ''' If no handler is attached, the result and any error are dropped without notice.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_machine_16_1_37OperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the hidden delegate field Visual Basic creates for the event.
            ' Testing it for Nothing avoids building event args when nobody is listening.
            If (Not (Me.fensavo_get_planned_orders_machine_16_1_37CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. Subscribers can
                ' then tell a failed call from a cancelled one and match the completion to the
                ' userState they supplied.
                RaiseEvent fensavo_get_planned_orders_machine_16_1_37Completed(Me, New fensavo_get_planned_orders_machine_16_1_37CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The action URI goes into the SOAPAction header. Document/literal with Wrapped style
        ''' sends every parameter as a child element of a wrapper named after the operation, in the
        ''' request namespace. Because the parameter names become the element names, renaming a
        ''' parameter here changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_16_1_52", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_orders As Boolean) As System.Data.DataSet
            ' Invoke finds the call metadata by the method name string, so the string must equal
            ' this method's name. The object array is matched to the parameters by position: nine
            ' values in the declared order, with the Boolean last.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_16_1_52", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_orders})
            ' results(0) holds the deserialized return value. A fault or transport error does not
            ' reach this line, because Invoke throws instead.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the 16_1_52 request and returns at once. The caller must later pass the returned
        ''' IAsyncResult to Endfensavo_get_planned_orders_machine_16_1_52 to get the DataSet or to
        ''' see any exception. The callback, if given, runs when the response arrives.
        ''' </summary>
        Public Function Beginfensavo_get_planned_orders_machine_16_1_52(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_16_1_52", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke blocks until the call finishes and rethrows any error from it. The DataSet
        ''' sits at index 0, the same as in the blocking form.
        ''' </summary>
        Public Function Endfensavo_get_planned_orders_machine_16_1_52(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. A Completed handler then cannot
        ''' use the state to tell apart several calls of this variant.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_orders As Boolean)
            Me.fensavo_get_planned_orders_machine_16_1_52Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_orders, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form for 16_1_52. The completion delegate is created on the first call and
        ''' kept in a field, so later calls reuse one delegate instead of allocating a new one each
        ''' time.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_52Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_orders As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_planned_orders_machine_16_1_52OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_16_1_52OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_16_1_52OperationCompleted
            End If
            ' InvokeAsync captures the caller's synchronization context. The completion handler is
            ' therefore posted back to that context, such as a UI thread, rather than running on a
            ' worker thread.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_16_1_52", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_orders}, Me.fensavo_get_planned_orders_machine_16_1_52OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for 16_1_52. It raises the Completed event only when a handler is
        ''' attached, passing on the results, error, cancellation flag and userState.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_machine_16_1_52OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_planned_orders_machine_16_1_52CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_machine_16_1_52Completed(Me, New fensavo_get_planned_orders_machine_16_1_52CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same nine-argument shape as 16_1_52, but the last parameter is named
        ''' bolExclude_running_orders instead of bolExclude_orders. Under wrapped literal binding
        ''' the Boolean is therefore sent as a differently named element. A value of True for
        ''' 16_1_52 and for 16_1_54 reaches the service under two different element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_16_1_54", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_16_1_54(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean) As System.Data.DataSet
            ' Argument order must stay company_id, company_key, machine_id, erp_resource, view,
            ' sort_order, asc_desc, erp_connection, bolExclude_running_orders, because Invoke maps
            ' them by position.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_16_1_54", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders})
            ' Returns the DataSet exactly as the service sent it. No filtering or sorting is done
            ' on the client; view, sort_order and asc_desc are only forwarded.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for 16_1_54. Only the matching End method returns its DataSet.
        ''' </summary>
        Public Function Beginfensavo_get_planned_orders_machine_16_1_54(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_16_1_54", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the call, and returns the DataSet found at index 0.
        ''' </summary>
        Public Function Endfensavo_get_planned_orders_machine_16_1_54(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_54Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean)
            Me.fensavo_get_planned_orders_machine_16_1_54Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate for 16_1_54 is created on first use and kept in its own field.
        ''' Each operation keeps a separate field, so completions never go to another operation's
        ''' handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_54Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_planned_orders_machine_16_1_54OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_16_1_54OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_16_1_54OperationCompleted
            End If
            ' Sends the same nine values as the blocking form, with the completion delegate and
            ' userState added for the event path.
            Me.InvokeAsync("fensavo_get_planned_orders_machine_16_1_54", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders}, Me.fensavo_get_planned_orders_machine_16_1_54OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the 16_1_54 Completed event with the forwarded results, error, cancellation flag
        ''' and userState, but only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_machine_16_1_54OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_planned_orders_machine_16_1_54CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_machine_16_1_54Completed(Me, New fensavo_get_planned_orders_machine_16_1_54CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The 16_1_56 variant has the same parameter names and order as 16_1_54. Only the action
        ''' URI and the operation name sent on the wire differ, so callers can switch between them
        ''' by name alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_16_1_56", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_16_1_56(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean) As System.Data.DataSet
            ' The operation name string selects both the call metadata and the wrapper element. It
            ' must match this method's name exactly.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_16_1_56", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for 16_1_56. The IAsyncResult returned here must be given to
        ''' Endfensavo_get_planned_orders_machine_16_1_56.
        ''' </summary>
        Public Function Beginfensavo_get_planned_orders_machine_16_1_56(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_16_1_56", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call completes, then returns index 0 as a DataSet or rethrows the
        ''' call's error.
        ''' </summary>
        Public Function Endfensavo_get_planned_orders_machine_16_1_56(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_56Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean)
            Me.fensavo_get_planned_orders_machine_16_1_56Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and keeps the 16_1_56 completion delegate on first use, then reuses it for later
        ''' calls.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_56Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_planned_orders_machine_16_1_56OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_16_1_56OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_16_1_56OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_planned_orders_machine_16_1_56", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders}, Me.fensavo_get_planned_orders_machine_16_1_56OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the 16_1_56 Completed event only when a subscriber exists. Otherwise the
        ''' completed call's outcome is dropped.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_machine_16_1_56OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_planned_orders_machine_16_1_56CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_machine_16_1_56Completed(Me, New fensavo_get_planned_orders_machine_16_1_56CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The 16_1_62 variant has the same nine parameters, in the same order, as 16_1_54 and
        ''' 16_1_56.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_planned_orders_machine_16_1_62", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_planned_orders_machine_16_1_62(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean) As System.Data.DataSet
            ' Sends the nine values by position under the 16_1_62 action.
            Dim results() As Object = Me.Invoke("fensavo_get_planned_orders_machine_16_1_62", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for 16_1_62, to be finished with
        ''' Endfensavo_get_planned_orders_machine_16_1_62.
        ''' </summary>
        Public Function Beginfensavo_get_planned_orders_machine_16_1_62(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_planned_orders_machine_16_1_62", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any error from the call, and otherwise returns index 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_planned_orders_machine_16_1_62(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_62Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean)
            Me.fensavo_get_planned_orders_machine_16_1_62Async(company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the 16_1_62 completion delegate on the first call and reuses it after that.
        ''' </summary>
        Public Overloads Sub fensavo_get_planned_orders_machine_16_1_62Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal view As String, ByVal sort_order As String, ByVal asc_desc As String, ByVal erp_connection As String, ByVal bolExclude_running_orders As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_planned_orders_machine_16_1_62OperationCompleted Is Nothing) Then
                Me.fensavo_get_planned_orders_machine_16_1_62OperationCompleted = AddressOf Me.Onfensavo_get_planned_orders_machine_16_1_62OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_planned_orders_machine_16_1_62", New Object() {company_id, company_key, machine_id, erp_resource, view, sort_order, asc_desc, erp_connection, bolExclude_running_orders}, Me.fensavo_get_planned_orders_machine_16_1_62OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the 16_1_62 Completed event, but only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_planned_orders_machine_16_1_62OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_planned_orders_machine_16_1_62CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_planned_orders_machine_16_1_62Completed(Me, New fensavo_get_planned_orders_machine_16_1_62CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other calls this is a Sub with a ByRef DataSet. The DataSet is serialized
        ''' into the request, and the service sends back a DataSet that replaces the caller's
        ''' variable. Nothing is filtered on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_exclude_running_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub fensavo_exclude_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByRef ds As System.Data.DataSet)
            ' With no return value, results(0) holds the value returned for the ByRef parameter
            ' ds, not a function result.
            Dim results() As Object = Me.Invoke("fensavo_exclude_running_orders", New Object() {company_id, company_key, machine_id, ds})
            ' The caller's variable now refers to a new DataSet deserialized from the response.
            ' Any other reference to the DataSet that was passed in still sees the unmodified
            ' data.
            ds = CType(results(0),System.Data.DataSet)
        End Sub
        
        ''' <summary>
        ''' In the Begin form ds is ByVal, because the request only sends it. The changed set comes
        ''' back only through the ByRef argument of Endfensavo_exclude_running_orders.
        ''' </summary>
        Public Function Beginfensavo_exclude_running_orders(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_exclude_running_orders", New Object() {company_id, company_key, machine_id, ds}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke waits for the call and rethrows its error. It then stores the returned DataSet
        ''' into the caller's ds, just as the blocking form does.
        ''' </summary>
        Public Sub Endfensavo_exclude_running_orders(ByVal asyncResult As System.IAsyncResult, ByRef ds As System.Data.DataSet)
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ds = CType(results(0),System.Data.DataSet)
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload. The changed DataSet reaches the caller
        ''' only through the Completed event args, not through ds.
        ''' </summary>
        Public Overloads Sub fensavo_exclude_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds As System.Data.DataSet)
            Me.fensavo_exclude_running_ordersAsync(company_id, company_key, machine_id, ds, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the completion delegate on first use. The DataSet is sent by value here, so the
        ''' caller's own variable is never reassigned on this path.
        ''' </summary>
        Public Overloads Sub fensavo_exclude_running_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal ds As System.Data.DataSet, ByVal userState As Object)
            If (Me.fensavo_exclude_running_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_exclude_running_ordersOperationCompleted = AddressOf Me.Onfensavo_exclude_running_ordersOperationCompleted
            End If
            Me.InvokeAsync("fensavo_exclude_running_orders", New Object() {company_id, company_key, machine_id, ds}, Me.fensavo_exclude_running_ordersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the Completed event for the running-order exclusion with the forwarded results,
        ''' error, cancellation flag and userState, but only when a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_exclude_running_ordersOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_exclude_running_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_exclude_running_ordersCompleted(Me, New fensavo_exclude_running_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the two company credentials and returns the service's OPC machine list as a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_opc_machine_list", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_opc_machine_list(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' The request array holds just company_id and company_key, in that order.
            Dim results() As Object = Me.Invoke("fensavo_get_opc_machine_list", New Object() {company_id, company_key})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the machine-list call, to be finished with
        ''' Endfensavo_get_opc_machine_list.
        ''' </summary>
        Public Function Beginfensavo_get_opc_machine_list(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_opc_machine_list", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call, rethrows its error, and returns index 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_opc_machine_list(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_opc_machine_listAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_opc_machine_listAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the machine-list completion delegate once and reuses it for later calls.
        ''' </summary>
        Public Overloads Sub fensavo_get_opc_machine_listAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_opc_machine_listOperationCompleted Is Nothing) Then
                Me.fensavo_get_opc_machine_listOperationCompleted = AddressOf Me.Onfensavo_get_opc_machine_listOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_opc_machine_list", New Object() {company_id, company_key}, Me.fensavo_get_opc_machine_listOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the machine-list Completed event, but only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_opc_machine_listOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_opc_machine_listCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_opc_machine_listCompleted(Me, New fensavo_get_opc_machine_listCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a card number and two quantities, and gets back a Boolean from the service. The
        ''' comparison is made on the server; the proxy only sends dblReported_qty and dblPlan_qty
        ''' as doubles.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_is_fully_reported_card_no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_is_fully_reported_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal dblReported_qty As Double, ByVal dblPlan_qty As Double) As Boolean
            ' The five values go by position: credentials, card number, reported quantity, then
            ' planned quantity. Swapping the two doubles would silently swap their meaning.
            Dim results() As Object = Me.Invoke("fensavo_is_fully_reported_card_no", New Object() {company_id, company_key, strCard_no, dblReported_qty, dblPlan_qty})
            ' CType unboxes the Boolean at index 0. A Nothing result would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the card-number check. The Boolean is available only from
        ''' Endfensavo_is_fully_reported_card_no.
        ''' </summary>
        Public Function Beginfensavo_is_fully_reported_card_no(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal dblReported_qty As Double, ByVal dblPlan_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_is_fully_reported_card_no", New Object() {company_id, company_key, strCard_no, dblReported_qty, dblPlan_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call completes, rethrows any error, and unboxes the Boolean from index
        ''' 0.
        ''' </summary>
        Public Function Endfensavo_is_fully_reported_card_no(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_is_fully_reported_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal dblReported_qty As Double, ByVal dblPlan_qty As Double)
            Me.fensavo_is_fully_reported_card_noAsync(company_id, company_key, strCard_no, dblReported_qty, dblPlan_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the card-check completion delegate on first use and reuses it after that.
        ''' </summary>
        Public Overloads Sub fensavo_is_fully_reported_card_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCard_no As String, ByVal dblReported_qty As Double, ByVal dblPlan_qty As Double, ByVal userState As Object)
            If (Me.fensavo_is_fully_reported_card_noOperationCompleted Is Nothing) Then
                Me.fensavo_is_fully_reported_card_noOperationCompleted = AddressOf Me.Onfensavo_is_fully_reported_card_noOperationCompleted
            End If
            Me.InvokeAsync("fensavo_is_fully_reported_card_no", New Object() {company_id, company_key, strCard_no, dblReported_qty, dblPlan_qty}, Me.fensavo_is_fully_reported_card_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the card-check Completed event with the forwarded results, error, cancellation
        ''' flag and userState, but only when a subscriber exists.
        ''' </summary>
        Private Sub Onfensavo_is_fully_reported_card_noOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_is_fully_reported_card_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_is_fully_reported_card_noCompleted(Me, New fensavo_is_fully_reported_card_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a barcode string with the credentials and returns the service's part data as a
        ''' DataSet. The barcode text is not checked or changed on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_part_info_from_barcode", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_part_info_from_barcode(ByVal company_id As String, ByVal company_key As String, ByVal strBar_code As String) As System.Data.DataSet
            ' Three values go by position: company_id, company_key, then strBar_code.
            Dim results() As Object = Me.Invoke("fensavo_get_part_info_from_barcode", New Object() {company_id, company_key, strBar_code})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the barcode lookup, to be finished with
        ''' Endfensavo_get_part_info_from_barcode.
        ''' </summary>
        Public Function Beginfensavo_get_part_info_from_barcode(ByVal company_id As String, ByVal company_key As String, ByVal strBar_code As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_part_info_from_barcode", New Object() {company_id, company_key, strBar_code}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the lookup, rethrows its error, and returns index 0 as a DataSet.
        ''' </summary>
        Public Function Endfensavo_get_part_info_from_barcode(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_from_barcodeAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBar_code As String)
            Me.fensavo_get_part_info_from_barcodeAsync(company_id, company_key, strBar_code, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the barcode completion delegate once and reuses it for later calls.
        ''' </summary>
        Public Overloads Sub fensavo_get_part_info_from_barcodeAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBar_code As String, ByVal userState As Object)
            If (Me.fensavo_get_part_info_from_barcodeOperationCompleted Is Nothing) Then
                Me.fensavo_get_part_info_from_barcodeOperationCompleted = AddressOf Me.Onfensavo_get_part_info_from_barcodeOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_part_info_from_barcode", New Object() {company_id, company_key, strBar_code}, Me.fensavo_get_part_info_from_barcodeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the barcode Completed event, but only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_part_info_from_barcodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_part_info_from_barcodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_part_info_from_barcodeCompleted(Me, New fensavo_get_part_info_from_barcodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one scrap record for a roll with 19 parameters: ten scalars, then nine arrays.
        ''' Each array is serialized as a sequence of repeated elements. The proxy does not check
        ''' that the arrays have equal lengths, and strTrans_date is sent as a plain string in
        ''' whatever format the caller built. The service's result comes back as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF132_save_scrap_by_base_roll", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF132_save_scrap_by_base_roll(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean) As String
            ' The 19-element array must follow the declared order exactly, because Invoke maps
            ' values by position. For example, swapping bolAvrs1 and bolAvrs2 here would send each
            ' one under the other's element name.
            Dim results() As Object = Me.Invoke("fensavo_SF132_save_scrap_by_base_roll", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Asynchronous start for the scrap save. It takes the same 19 values plus the callback and
        ''' state, and must be finished with Endfensavo_SF132_save_scrap_by_base_roll.
        ''' </summary>
        Public Function Beginfensavo_SF132_save_scrap_by_base_roll(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF132_save_scrap_by_base_roll", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the save completes, rethrows any error from the call, and returns the
        ''' String at index 0.
        ''' </summary>
        Public Function Endfensavo_SF132_save_scrap_by_base_roll(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Passes all 19 values on unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_SF132_save_scrap_by_base_rollAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean)
            Me.fensavo_SF132_save_scrap_by_base_rollAsync(company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, Nothing)
        End Sub
        
    End Class
    
End Namespace
