' Forwards order-cancellation requests from Service1 to a SOAP web service by handing each call's
' arguments to the SoapHttpClientProtocol base class. Operations are exposed three ways. The
' synchronous method passes its arguments to Invoke and casts results(0) to the return type. A
' Begin/End pair splits the same work across BeginInvoke and EndInvoke. Async overloads go through
' InvokeAsync, and their On...OperationCompleted handler later raises a per-operation Completed
' event. Each completion delegate is created on the first Async call and kept in an instance field
' for reuse. The name string passed to the base class must match the method that carries that
' operation's SoapDocumentMethodAttribute, because the base class finds the SOAP metadata by that
' name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs once a fensavo_create_order_cancellation_16_1_29 call started through InvokeAsync
        ''' finishes. It is posted to the synchronization context that was current when the call
        ''' started, such as a UI thread. If nothing subscribes to
        ''' fensavo_create_order_cancellation_16_1_29Completed, the result, any Error and the
        ''' Cancelled flag are discarded without notice.
        ''' </summary>
        Private Sub Onfensavo_create_order_cancellation_16_1_29OperationCompleted(ByVal arg As Object)
            ' In VB, an event's delegate sits in the hidden <EventName>Event field. RaiseEvent
            ' already does nothing when there are no handlers, so this test only avoids building
            ' event args that nobody would receive.
            If (Not (Me.fensavo_create_order_cancellation_16_1_29CompletedEvent) Is Nothing) Then
                ' SendOrPostCallback takes a single Object, so InvokeAsync passes its
                ' InvokeCompletedEventArgs boxed and it is cast back here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw Object array from the response, with the return value at
                ' index 0. Error carries a SoapException or transport failure when the call
                ' failed. Cancelled is set when CancelAsync was called with this call's userState.
                RaiseEvent fensavo_create_order_cancellation_16_1_29Completed(Me, New fensavo_create_order_cancellation_16_1_29CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first string is sent as the SOAPAction header. With Literal use and Wrapped style,
        ''' the request body is one element named after the operation in RequestNamespace, with one
        ''' child per parameter named after the VB parameter. Renaming a parameter here therefore
        ''' changes the element name on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_create_order_cancellation_with_status" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_create_order_cancellation_with_status(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strStatus As String, ByVal strLogg_text As String) As Boolean
            ' Invoke maps the array by position onto this method's parameter list, so the order
            ' must match the signature. Swapping planned_qty and good_qty would still compile but
            ' send each number under the other's element. The call blocks until the response
            ' arrives or Timeout expires, and a service fault is thrown as SoapException.
            Dim results() As Object = Me.Invoke("fensavo_create_order_cancellation_with_status", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, strStatus, strLogg_text})
            ' If results(0) is Nothing, VB's Boolean conversion returns False instead of throwing,
            ' so a missing result looks the same as the service answering False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the same request and returns immediately. The callback, if given, runs when the
        ''' response is in, on a thread the base class chooses rather than the caller's context.
        ''' asyncState comes back as IAsyncResult.AsyncState.
        ''' </summary>
        Public Function Beginfensavo_create_order_cancellation_with_status(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strStatus As String, ByVal strLogg_text As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_create_order_cancellation_with_status", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, strStatus, strLogg_text}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_create_order_cancellation_with_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' asyncResult must come from Beginfensavo_create_order_cancellation_with_status. If it
            ' came from, say, Beginfensavo_get_order_cancellations, results(0) would hold a
            ' DataSet and the Boolean conversion below would throw InvalidCastException. Service
            ' faults and transport errors raised during the call are thrown here, not from Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the Completed event reports UserState Nothing. Callers
        ''' with overlapping calls of this operation should use the other overload so they can tell
        ''' the completions apart.
        ''' </summary>
        Public Overloads Sub fensavo_create_order_cancellation_with_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strStatus As String, ByVal strLogg_text As String)
            Me.fensavo_create_order_cancellation_with_statusAsync(company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, strStatus, strLogg_text, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is built on the first Async call and stored in a field so later
        ''' calls reuse it. The check is not locked; two threads arriving together may both assign
        ''' it, each with a delegate to the same handler.
        ''' </summary>
        Public Overloads Sub fensavo_create_order_cancellation_with_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal planned_qty As Integer, ByVal good_qty As Integer, ByVal strMachine_id As String, ByVal strErp_reporting_resource As String, ByVal strStatus As String, ByVal strLogg_text As String, ByVal userState As Object)
            If (Me.fensavo_create_order_cancellation_with_statusOperationCompleted Is Nothing) Then
                Me.fensavo_create_order_cancellation_with_statusOperationCompleted = AddressOf Me.Onfensavo_create_order_cancellation_with_statusOperationCompleted
            End If
            ' InvokeAsync returns immediately and later posts the stored delegate to the captured
            ' context together with userState. Service and transport failures reach the caller
            ' only through the Completed event's Error, not as exceptions from this call.
            Me.InvokeAsync("fensavo_create_order_cancellation_with_status", New Object() {company_id, company_key, card_no, planned_qty, good_qty, strMachine_id, strErp_reporting_resource, strStatus, strLogg_text}, Me.fensavo_create_order_cancellation_with_statusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same unwrapping as the handler above. The typed event args receive the whole Results
        ''' array, whose first element is the Boolean from the service.
        ''' </summary>
        Private Sub Onfensavo_create_order_cancellation_with_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_create_order_cancellation_with_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_create_order_cancellation_with_statusCompleted(Me, New fensavo_create_order_cancellation_with_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only company_id and company_key and returns the DataSet the service builds; the
        ''' tables and columns in it come from the service, not from this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_cancellations" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_cancellations(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_order_cancellations", New Object() {company_id, company_key})
            ' A DataSet CType is a reference cast: a Nothing result passes through as Nothing, so
            ' check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The array here must hold exactly the two values the synchronous method sends, in the
        ''' same order, or the async request differs from the blocking one.
        ''' </summary>
        Public Function Beginfensavo_get_order_cancellations(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_cancellations", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_order_cancellations(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' This End method returns the DataSet from results(0), so the IAsyncResult must come
            ' from Beginfensavo_get_order_cancellations.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_order_cancellationsAsync(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_order_cancellationsAsync(company_id, company_key, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup as the other Async starters, using this operation's
        ''' own field and handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_order_cancellationsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            If (Me.fensavo_get_order_cancellationsOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_cancellationsOperationCompleted = AddressOf Me.Onfensavo_get_order_cancellationsOperationCompleted
            End If
            ' Results come back only through fensavo_get_order_cancellationsCompleted; with no
            ' subscriber the DataSet is lost.
            Me.InvokeAsync("fensavo_get_order_cancellations", New Object() {company_id, company_key}, Me.fensavo_get_order_cancellationsOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_order_cancellationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_order_cancellationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_cancellationsCompleted(Me, New fensavo_get_order_cancellationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from fensavo_get_order_cancellations only by Integer delay_time, sent as the
        ''' third element. The proxy passes it through unchecked, so zero or negative values reach
        ''' the service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_cancellations_3_0" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_cancellations_3_0(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("fensavo_get_order_cancellations_3_0", New Object() {company_id, company_key, delay_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_order_cancellations_3_0(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_cancellations_3_0", New Object() {company_id, company_key, delay_time}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Always pair this with Beginfensavo_get_order_cancellations_3_0. The 3_0, 3_0_S and
        ''' 15_2_162 operations all return a DataSet, so an IAsyncResult from one of the others
        ''' would cast without error here and quietly hand back that other operation's data.
        ''' </summary>
        Public Function Endfensavo_get_order_cancellations_3_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_order_cancellations_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer)
            Me.fensavo_get_order_cancellations_3_0Async(company_id, company_key, delay_time, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_order_cancellations_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal userState As Object)
            If (Me.fensavo_get_order_cancellations_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_order_cancellations_3_0OperationCompleted = AddressOf Me.Onfensavo_get_order_cancellations_3_0OperationCompleted
            End If
            ' delay_time is boxed into the array in third place, matching the synchronous method.
            Me.InvokeAsync("fensavo_get_order_cancellations_3_0", New Object() {company_id, company_key, delay_time}, Me.fensavo_get_order_cancellations_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the 3_0 operation; Results(0) holds its DataSet or Nothing.
        ''' </summary>
        Private Sub Onfensavo_get_order_cancellations_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_order_cancellations_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_cancellations_3_0Completed(Me, New fensavo_get_order_cancellations_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This has the same signature as fensavo_get_order_cancellations_3_0. Calling one in place
        ''' of the other compiles and sends identical values to a different operation, so only the
        ''' name tells them apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_cancellations_3_0_S" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_cancellations_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer) As System.Data.DataSet
            ' The name string chooses the operation. It must stay
            ' fensavo_get_order_cancellations_3_0_S here; a line copied from 3_0 would silently
            ' send this request as 3_0.
            Dim results() As Object = Me.Invoke("fensavo_get_order_cancellations_3_0_S", New Object() {company_id, company_key, delay_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_order_cancellations_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same name applies to the Begin path; BeginInvoke and EndInvoke look up the
            ' operation by this string just as Invoke does.
            Return Me.BeginInvoke("fensavo_get_order_cancellations_3_0_S", New Object() {company_id, company_key, delay_time}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_order_cancellations_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_order_cancellations_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer)
            Me.fensavo_get_order_cancellations_3_0_SAsync(company_id, company_key, delay_time, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_order_cancellations_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal userState As Object)
            If (Me.fensavo_get_order_cancellations_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_get_order_cancellations_3_0_SOperationCompleted = AddressOf Me.Onfensavo_get_order_cancellations_3_0_SOperationCompleted
            End If
            ' The completion field and handler belong to the _S operation; wiring them to the 3_0
            ' ones would raise the wrong Completed event.
            Me.InvokeAsync("fensavo_get_order_cancellations_3_0_S", New Object() {company_id, company_key, delay_time}, Me.fensavo_get_order_cancellations_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_order_cancellations_3_0_SOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_order_cancellations_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_cancellations_3_0_SCompleted(Me, New fensavo_get_order_cancellations_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three arguments and returns a DataSet like the 3_0 operations. Only the
        ''' SOAPAction and the wrapper element name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_cancellations_15_2_162" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_cancellations_15_2_162(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer) As System.Data.DataSet
            ' Positional order matches the signature: company_id, company_key, delay_time.
            Dim results() As Object = Me.Invoke("fensavo_get_order_cancellations_15_2_162", New Object() {company_id, company_key, delay_time})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_order_cancellations_15_2_162(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_cancellations_15_2_162", New Object() {company_id, company_key, delay_time}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_order_cancellations_15_2_162(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_order_cancellations_15_2_162Async(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer)
            Me.fensavo_get_order_cancellations_15_2_162Async(company_id, company_key, delay_time, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_order_cancellations_15_2_162Async(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal userState As Object)
            If (Me.fensavo_get_order_cancellations_15_2_162OperationCompleted Is Nothing) Then
                Me.fensavo_get_order_cancellations_15_2_162OperationCompleted = AddressOf Me.Onfensavo_get_order_cancellations_15_2_162OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_order_cancellations_15_2_162", New Object() {company_id, company_key, delay_time}, Me.fensavo_get_order_cancellations_15_2_162OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_order_cancellations_15_2_162OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_order_cancellations_15_2_162CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_cancellations_15_2_162Completed(Me, New fensavo_get_order_cancellations_15_2_162CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds Boolean continous_cancellation as the fourth element, after delay_time.
        ''' XmlSerializer writes it as the literal true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_order_cancellations_22_7_0" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_order_cancellations_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal continous_cancellation As Boolean) As System.Data.DataSet
            ' The array must keep continous_cancellation last; putting it before delay_time would
            ' break the mapping, since the values are matched by position, not by type.
            Dim results() As Object = Me.Invoke("fensavo_get_order_cancellations_22_7_0", New Object() {company_id, company_key, delay_time, continous_cancellation})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_order_cancellations_22_7_0(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal continous_cancellation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_order_cancellations_22_7_0", New Object() {company_id, company_key, delay_time, continous_cancellation}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pair only with Beginfensavo_get_order_cancellations_22_7_0, for the reason given at the
        ''' 3_0 End method.
        ''' </summary>
        Public Function Endfensavo_get_order_cancellations_22_7_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_order_cancellations_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal continous_cancellation As Boolean)
            Me.fensavo_get_order_cancellations_22_7_0Async(company_id, company_key, delay_time, continous_cancellation, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_order_cancellations_22_7_0Async(ByVal company_id As String, ByVal company_key As String, ByVal delay_time As Integer, ByVal continous_cancellation As Boolean, ByVal userState As Object)
            If (Me.fensavo_get_order_cancellations_22_7_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_order_cancellations_22_7_0OperationCompleted = AddressOf Me.Onfensavo_get_order_cancellations_22_7_0OperationCompleted
            End If
            ' All four arguments plus userState are forwarded; the Boolean travels boxed like the
            ' Integer.
            Me.InvokeAsync("fensavo_get_order_cancellations_22_7_0", New Object() {company_id, company_key, delay_time, continous_cancellation}, Me.fensavo_get_order_cancellations_22_7_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_order_cancellations_22_7_0OperationCompleted(ByVal arg As Object)
            ' Handler for 22_7_0; it passes Results, Error, Cancelled and UserState through
            ' unchanged to the typed args.
            If (Not (Me.fensavo_get_order_cancellations_22_7_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_order_cancellations_22_7_0Completed(Me, New fensavo_get_order_cancellations_22_7_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This method and its operation name start with an uppercase F, and the Begin, End, Async
        ''' and handler names follow it. SOAP action and element names are matched exactly as
        ''' written, so every name string for this operation must keep that capital.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/Fensavo_check_reported_qty_greater_than_0_21_6_0" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Fensavo_check_reported_qty_greater_than_0_21_6_0(ByVal company_id As String, ByVal company_key As String, ByVal sconnection As String, ByVal machine_id As String, ByVal card_no As String) As Boolean
            ' sconnection sits third, between company_key and machine_id, and is sent as a plain
            ' string that the proxy neither checks nor alters.
            Dim results() As Object = Me.Invoke("Fensavo_check_reported_qty_greater_than_0_21_6_0", New Object() {company_id, company_key, sconnection, machine_id, card_no})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginFensavo_check_reported_qty_greater_than_0_21_6_0(ByVal company_id As String, ByVal company_key As String, ByVal sconnection As String, ByVal machine_id As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Fensavo_check_reported_qty_greater_than_0_21_6_0", New Object() {company_id, company_key, sconnection, machine_id, card_no}, callback, asyncState)
        End Function
        
        Public Function EndFensavo_check_reported_qty_greater_than_0_21_6_0(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As with the synchronous call, a Nothing result converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Fensavo_check_reported_qty_greater_than_0_21_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal sconnection As String, ByVal machine_id As String, ByVal card_no As String)
            Me.Fensavo_check_reported_qty_greater_than_0_21_6_0Async(company_id, company_key, sconnection, machine_id, card_no, Nothing)
        End Sub
        
        Public Overloads Sub Fensavo_check_reported_qty_greater_than_0_21_6_0Async(ByVal company_id As String, ByVal company_key As String, ByVal sconnection As String, ByVal machine_id As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.Fensavo_check_reported_qty_greater_than_0_21_6_0OperationCompleted Is Nothing) Then
                Me.Fensavo_check_reported_qty_greater_than_0_21_6_0OperationCompleted = AddressOf Me.OnFensavo_check_reported_qty_greater_than_0_21_6_0OperationCompleted
            End If
            Me.InvokeAsync("Fensavo_check_reported_qty_greater_than_0_21_6_0", New Object() {company_id, company_key, sconnection, machine_id, card_no}, Me.Fensavo_check_reported_qty_greater_than_0_21_6_0OperationCompleted, userState)
        End Sub
        
        Private Sub OnFensavo_check_reported_qty_greater_than_0_21_6_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.Fensavo_check_reported_qty_greater_than_0_21_6_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Fensavo_check_reported_qty_greater_than_0_21_6_0Completed(Me, New Fensavo_check_reported_qty_greater_than_0_21_6_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer, unlike the Boolean and DataSet operations around it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_get_qty_reported_Monitor" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_qty_reported_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Integer
            Dim results() As Object = Me.Invoke("fensavo_get_qty_reported_Monitor", New Object() {company_id, company_key, card_no})
            ' If results(0) is Nothing, VB's Integer conversion returns 0, so a missing value and
            ' a reported quantity of zero look the same to the caller.
            Return CType(results(0),Integer)
        End Function
        
        Public Function Beginfensavo_get_qty_reported_Monitor(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin path sends the same three values in the same order as the synchronous
            ' call.
            Return Me.BeginInvoke("fensavo_get_qty_reported_Monitor", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_qty_reported_Monitor(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub fensavo_get_qty_reported_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            Me.fensavo_get_qty_reported_MonitorAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_qty_reported_MonitorAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            If (Me.fensavo_get_qty_reported_MonitorOperationCompleted Is Nothing) Then
                Me.fensavo_get_qty_reported_MonitorOperationCompleted = AddressOf Me.Onfensavo_get_qty_reported_MonitorOperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_qty_reported_Monitor", New Object() {company_id, company_key, card_no}, Me.fensavo_get_qty_reported_MonitorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for the monitor quantity; the Integer stays boxed in Results until the typed
        ''' args read it.
        ''' </summary>
        Private Sub Onfensavo_get_qty_reported_MonitorOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_qty_reported_MonitorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_qty_reported_MonitorCompleted(Me, New fensavo_get_qty_reported_MonitorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends card_no, status and strLoggText after the company pair, in that order. status is
        ''' passed as any string, with no check against a set of values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_set_cancellation_status" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_cancellation_status(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String) As Boolean
            Dim results() As Object = Me.Invoke("fensavo_set_cancellation_status", New Object() {company_id, company_key, card_no, status, strLoggText})
            ' Because Nothing converts to False, callers cannot tell a missing result from a
            ' refused status change.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_set_cancellation_status(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_set_cancellation_status", New Object() {company_id, company_key, card_no, status, strLoggText}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_set_cancellation_status(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_set_cancellation_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String)
            Me.fensavo_set_cancellation_statusAsync(company_id, company_key, card_no, status, strLoggText, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_set_cancellation_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String, ByVal userState As Object)
            If (Me.fensavo_set_cancellation_statusOperationCompleted Is Nothing) Then
                Me.fensavo_set_cancellation_statusOperationCompleted = AddressOf Me.Onfensavo_set_cancellation_statusOperationCompleted
            End If
            Me.InvokeAsync("fensavo_set_cancellation_status", New Object() {company_id, company_key, card_no, status, strLoggText}, Me.fensavo_set_cancellation_statusOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_set_cancellation_statusOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_set_cancellation_statusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_set_cancellation_statusCompleted(Me, New fensavo_set_cancellation_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends fensavo_set_cancellation_status with Integer record_no as a sixth argument. Both
        ''' share their first five parameters in the same order, so the method name and record_no
        ''' are all that tell the two calls apart.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.example/ws/Service1/fensavo_set_cancellation_status_16_1_17" _ 
            ,RequestNamespace:="http://www.fensavo.example/ws/Service1", ResponseNamespace:="http://www.fensavo.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_set_cancellation_status_16_1_17(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String, ByVal record_no As Integer) As Boolean
            ' record_no goes last in the array, matching its place in the signature.
            Dim results() As Object = Me.Invoke("fensavo_set_cancellation_status_16_1_17", New Object() {company_id, company_key, card_no, status, strLoggText, record_no})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_set_cancellation_status_16_1_17(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_set_cancellation_status_16_1_17", New Object() {company_id, company_key, card_no, status, strLoggText, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_set_cancellation_status_16_1_17(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_set_cancellation_status_16_1_17Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String, ByVal record_no As Integer)
            Me.fensavo_set_cancellation_status_16_1_17Async(company_id, company_key, card_no, status, strLoggText, record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field for this operation is set on first use, the same way as for the
        ''' others.
        ''' </summary>
        Public Overloads Sub fensavo_set_cancellation_status_16_1_17Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal status As String, ByVal strLoggText As String, ByVal record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_set_cancellation_status_16_1_17OperationCompleted Is Nothing) Then
                Me.fensavo_set_cancellation_status_16_1_17OperationCompleted = AddressOf Me.Onfensavo_set_cancellation_status_16_1_17OperationCompleted
            End If
            ' The array repeats the synchronous order, with record_no sixth, so the async request
            ' matches the blocking one.
            Me.InvokeAsync("fensavo_set_cancellation_status_16_1_17", New Object() {company_id, company_key, card_no, status, strLoggText, record_no}, Me.fensavo_set_cancellation_status_16_1_17OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
