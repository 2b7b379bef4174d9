' These are client-side SOAP calls to one remote web service: company lists, OPC values looked up
' by record link, dashboard updates, work order information and crew size, stored files, tool
' structures and a stop-list report. Most operations can be called three ways. A blocking method
' calls Invoke and casts the first element of the returned array. A Begin/End pair follows the
' IAsyncResult pattern, and its End method does the same cast. Event-based Async overloads send
' completion through a completion-delegate field, created on first use, into a private handler
' that raises the operation's Completed event. Every path names its operation by the same string
' passed to Invoke, BeginInvoke or InvokeAsync, and every operation sends company_id and
' company_key as its first two arguments.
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
        ''' This is the completion relay for fensavo_get_list_of_stored_images_information. It
        ''' forwards results, error, cancellation and user state in the same way as the other
        ''' operations.
        ''' </summary>
        Private Sub Onfensavo_get_list_of_stored_images_informationOperationCompleted(ByVal arg As Object)
            ' The Completed event's backing delegate is Nothing while no handler is attached.
            ' Testing it first skips casting and building typed arguments for a result nobody
            ' would read.
            If (Not (Me.fensavo_get_list_of_stored_images_informationCompletedEvent) Is Nothing) Then
                ' arg is typed Object because it comes through the callback delegate that
                ' InvokeAsync was given. The framework passes an InvokeCompletedEventArgs to that
                ' callback, so this cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fault or transport exception reaches subscribers through the Error value here
                ' and is not thrown. Handlers must check Error and Cancelled before they use the
                ' result.
                RaiseEvent fensavo_get_list_of_stored_images_informationCompleted(Me, New fensavo_get_list_of_stored_images_informationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With wrapped parameter style, the arguments go inside one element named after the
        ''' operation, and each parameter name becomes a child element name. Renaming company_id or
        ''' company_key therefore changes the message the server receives, even though callers
        ''' compile the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_company_list_16_1_38", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_company_list_16_1_38(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke looks up this method by the name string, reads its SOAP attribute and
            ' serializes the array against the parameter list in order. It then blocks until the
            ' reply arrives. A SOAP fault is thrown as a SoapException, so a failed call never
            ' reaches the cast below.
            Dim results() As Object = Me.Invoke("fensavo_get_company_list_16_1_38", New Object() {company_id, company_key})
            ' results(0) is the operation's return value. ByRef parameters would follow it, and
            ' this operation has none. The cast only narrows the Object the serializer produced to
            ' a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin returns at once. The IAsyncResult it hands back must later go to the matching End
        ''' method. callback and asyncState are not sent to the server: asyncState comes back as the
        ''' IAsyncResult's AsyncState, and callback runs when the reply is ready.
        ''' </summary>
        Public Function Beginfensavo_get_company_list_16_1_38(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_company_list_16_1_38", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_company_list_16_1_38(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the call is still running and then rethrows any fault or
            ' transport error. Failures of a Begin call therefore surface here, not in the
            ' callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. When several of these calls are pending at
        ''' once, their Completed events then carry nothing that tells them apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_company_list_16_1_38Async(ByVal company_id As String, ByVal company_key As String)
            Me.fensavo_get_company_list_16_1_38Async(company_id, company_key, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_company_list_16_1_38Async(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is created on the first Async call and kept in a field.
            ' Later calls reuse that one delegate instead of allocating a new one each time.
            If (Me.fensavo_get_company_list_16_1_38OperationCompleted Is Nothing) Then
                Me.fensavo_get_company_list_16_1_38OperationCompleted = AddressOf Me.Onfensavo_get_company_list_16_1_38OperationCompleted
            End If
            ' InvokeAsync returns at once. It captures the synchronization context current at this
            ' call and posts completion through it to the stored delegate, so in a UI application
            ' the Completed event is raised on the thread that started the call. A non-Nothing
            ' userState is also the key that CancelAsync takes to cancel this call.
            Me.InvokeAsync("fensavo_get_company_list_16_1_38", New Object() {company_id, company_key}, Me.fensavo_get_company_list_16_1_38OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_company_list_16_1_38OperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the reply is dropped silently. Subscribe to the
            ' Completed event before starting the call; a handler added afterwards may miss it.
            If (Not (Me.fensavo_get_company_list_16_1_38CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the whole Object array from the reply. The typed event
                ' arguments receive the array itself, and the DataSet sits at its first position.
                RaiseEvent fensavo_get_company_list_16_1_38Completed(Me, New fensavo_get_company_list_16_1_38CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation has its own SOAP action. The request and response namespaces match the
        ''' other operations, so the same wrapped, literal message shape applies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_opc_value_by_record_link", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_opc_value_by_record_link(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer) As System.Data.DataSet
            ' record_link is an Integer and is boxed into the Object array. The serializer writes
            ' it as an int element, so only values within Integer range can be sent.
            Dim results() As Object = Me.Invoke("fensavo_get_opc_value_by_record_link", New Object() {company_id, company_key, record_link})
            ' The cast returns whatever DataSet the serializer built from the reply. The proxy
            ' adds no shape checks of its own, so callers must test the tables and columns they
            ' expect.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_opc_value_by_record_link(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument array here must stay identical in order and content to the one in the
            ' blocking method. Both resolve against the same method metadata by name.
            Return Me.BeginInvoke("fensavo_get_opc_value_by_record_link", New Object() {company_id, company_key, record_link}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_opc_value_by_record_link(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only the IAsyncResult from Beginfensavo_get_opc_value_by_record_link. A result
            ' from another operation's Begin belongs to a different method's reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_opc_value_by_record_linkAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer)
            ' This is shorthand for the overload below with userState Nothing. The call cannot
            ' then be cancelled by state key.
            Me.fensavo_get_opc_value_by_record_linkAsync(company_id, company_key, record_link, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_opc_value_by_record_linkAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_link As Integer, ByVal userState As Object)
            ' The field is reused for every call on this instance. All pending record-link lookups
            ' therefore complete through the same handler, and only userState distinguishes them.
            If (Me.fensavo_get_opc_value_by_record_linkOperationCompleted Is Nothing) Then
                Me.fensavo_get_opc_value_by_record_linkOperationCompleted = AddressOf Me.Onfensavo_get_opc_value_by_record_linkOperationCompleted
            End If
            ' record_link goes into the array in third position, matching its place in the
            ' parameter list. The serializer pairs values with parameters by index.
            Me.InvokeAsync("fensavo_get_opc_value_by_record_link", New Object() {company_id, company_key, record_link}, Me.fensavo_get_opc_value_by_record_linkOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_opc_value_by_record_linkOperationCompleted(ByVal arg As Object)
            ' The handler runs once per completed call, including cancelled and failed ones.
            If (Not (Me.fensavo_get_opc_value_by_record_linkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments expose the reply for this operation alone. Handlers attached
                ' to other operations' Completed events never see it.
                RaiseEvent fensavo_get_opc_value_by_record_linkCompleted(Me, New fensavo_get_opc_value_by_record_linkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped style means all ten dashboard values appear as named child elements of one
        ''' request element. Each parameter name must therefore match what the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_update_dashboard_16_1_39", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_dashboard_16_1_39(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean, ByVal background_color As String, ByVal background_image As Integer, ByVal skin As String) As Boolean
            ' The ten values fill positions 0 through 9 in parameter order: company_id is at 0,
            ' background_image at 8 and skin at 9. Moving one value in the array without moving
            ' its parameter would no longer match the parameter list the serializer reads.
            Dim results() As Object = Me.Invoke("fensavo_update_dashboard_16_1_39", New Object() {company_id, company_key, record_no, username, name, description, for_all_users, background_color, background_image, skin})
            ' The reply carries one Boolean. The proxy only unboxes it, and the server decides
            ' what True or False means for this update.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin takes the ten message values plus callback and asyncState, twelve parameters in
        ''' all, and only the first ten go into the request.
        ''' </summary>
        Public Function Beginfensavo_update_dashboard_16_1_39(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean, ByVal background_color As String, ByVal background_image As Integer, ByVal skin As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_dashboard_16_1_39", New Object() {company_id, company_key, record_no, username, name, description, for_all_users, background_color, background_image, skin}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_update_dashboard_16_1_39(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any fault from the update is thrown here, so a False returned by End means the
            ' server answered with False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_update_dashboard_16_1_39Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean, ByVal background_color As String, ByVal background_image As Integer, ByVal skin As String)
            ' This forwards all ten values unchanged and adds Nothing as the eleventh argument,
            ' userState.
            Me.fensavo_update_dashboard_16_1_39Async(company_id, company_key, record_no, username, name, description, for_all_users, background_color, background_image, skin, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_update_dashboard_16_1_39Async(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal username As String, ByVal name As String, ByVal description As String, ByVal for_all_users As Boolean, ByVal background_color As String, ByVal background_image As Integer, ByVal skin As String, ByVal userState As Object)
            ' The delegate field is created once. Every later dashboard update on this instance
            ' shares it.
            If (Me.fensavo_update_dashboard_16_1_39OperationCompleted Is Nothing) Then
                Me.fensavo_update_dashboard_16_1_39OperationCompleted = AddressOf Me.Onfensavo_update_dashboard_16_1_39OperationCompleted
            End If
            ' The array built here must match the one in the blocking and Begin methods value for
            ' value. A mismatch would send different messages depending on how the caller chose to
            ' call.
            Me.InvokeAsync("fensavo_update_dashboard_16_1_39", New Object() {company_id, company_key, record_no, username, name, description, for_all_users, background_color, background_image, skin}, Me.fensavo_update_dashboard_16_1_39OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_dashboard_16_1_39OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result of an asynchronous dashboard update is never
            ' observed, including any error it carried.
            If (Not (Me.fensavo_update_dashboard_16_1_39CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply reaches the handler inside Results, alongside Error and
                ' Cancelled, which must be checked first.
                RaiseEvent fensavo_update_dashboard_16_1_39Completed(Me, New fensavo_update_dashboard_16_1_39CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' p_order is declared Integer here and is serialized as an int element. The
        ''' started-activity operation below takes a String under the same name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_work_order_information", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_information(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal p_order As Integer) As System.Data.DataSet
            ' The five values must stay in the order company_id, company_key, machine_id, card_no,
            ' p_order. machine_id and card_no are both strings, so swapping them would still
            ' compile and serialize, and only the server could notice.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_information", New Object() {company_id, company_key, machine_id, card_no, p_order})
            ' The DataSet is returned as deserialized. Nothing here checks whether it contains
            ' rows for the given card_no or p_order.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_work_order_information(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal p_order As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState stay on the client side; only the five work-order values are
            ' sent.
            Return Me.BeginInvoke("fensavo_get_work_order_information", New Object() {company_id, company_key, machine_id, card_no, p_order}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_work_order_information(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Faults from the work-order lookup appear as exceptions from EndInvoke, not in the
            ' callback passed to Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_work_order_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal p_order As Integer)
            ' This supplies Nothing for userState and otherwise passes the five values unchanged.
            Me.fensavo_get_work_order_informationAsync(company_id, company_key, machine_id, card_no, p_order, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_work_order_informationAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal p_order As Integer, ByVal userState As Object)
            ' The delegate field is set the first time only, so repeated calls do not add new
            ' completion paths.
            If (Me.fensavo_get_work_order_informationOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_informationOperationCompleted = AddressOf Me.Onfensavo_get_work_order_informationOperationCompleted
            End If
            ' Completion is posted through the context captured here, so the result comes back on
            ' the thread that started the call when that thread has a synchronization context.
            Me.InvokeAsync("fensavo_get_work_order_information", New Object() {company_id, company_key, machine_id, card_no, p_order}, Me.fensavo_get_work_order_informationOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_informationOperationCompleted(ByVal arg As Object)
            ' This check runs on the thread the completion was posted to. A handler detached
            ' before then is not called.
            If (Not (Me.fensavo_get_work_order_informationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled arrive beside Results. A failed lookup still raises this
                ' event, carrying the exception.
                RaiseEvent fensavo_get_work_order_informationCompleted(Me, New fensavo_get_work_order_informationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two string pieces join with &amp; into one SOAPAction value that the service uses to
        ''' route the request. Any edit must keep the joined text exact.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_updated_started_internal_activity_card_no_and_" & _
            "p_order", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_updated_started_internal_activity_card_no_and_p_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal card_no As String) As System.Data.DataSet
            ' p_order is a String in this operation but an Integer in
            ' fensavo_get_work_order_information. A caller holding one form must convert it before
            ' calling the other.
            Dim results() As Object = Me.Invoke("fensavo_updated_started_internal_activity_card_no_and_p_order", New Object() {company_id, company_key, record_no, p_order, card_no})
            ' Although the operation's name speaks of updating, the reply is read as a DataSet
            ' from results(0). The caller gets a table result rather than a success flag.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_updated_started_internal_activity_card_no_and_p_order(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order here, with record_no before p_order and card_no, differs from the
            ' work-order lookup's order and must follow this method's own parameter list.
            Return Me.BeginInvoke("fensavo_updated_started_internal_activity_card_no_and_p_order", New Object() {company_id, company_key, record_no, p_order, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_updated_started_internal_activity_card_no_and_p_order(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke rethrows any fault from the update, so a caller that never calls End never
            ' sees whether the update failed.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_updated_started_internal_activity_card_no_and_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal card_no As String)
            ' This forwards to the userState overload with Nothing.
            Me.fensavo_updated_started_internal_activity_card_no_and_p_orderAsync(company_id, company_key, record_no, p_order, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_updated_started_internal_activity_card_no_and_p_orderAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal p_order As String, ByVal card_no As String, ByVal userState As Object)
            ' The field names the handler defined further down. Creating it once keeps one
            ' delegate for every pending call.
            If (Me.fensavo_updated_started_internal_activity_card_no_and_p_orderOperationCompleted Is Nothing) Then
                Me.fensavo_updated_started_internal_activity_card_no_and_p_orderOperationCompleted = AddressOf Me.Onfensavo_updated_started_internal_activity_card_no_and_p_orderOperationCompleted
            End If
            ' p_order travels as a string element here, so its text reaches the server exactly as
            ' the caller formatted it.
            Me.InvokeAsync("fensavo_updated_started_internal_activity_card_no_and_p_order", New Object() {company_id, company_key, record_no, p_order, card_no}, Me.fensavo_updated_started_internal_activity_card_no_and_p_orderOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_updated_started_internal_activity_card_no_and_p_orderOperationCompleted(ByVal arg As Object)
            ' No subscriber means the returned DataSet and any error are discarded.
            If (Not (Me.fensavo_updated_started_internal_activity_card_no_and_p_orderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the DataSet reply inside Results for the handler to
                ' extract.
                RaiseEvent fensavo_updated_started_internal_activity_card_no_and_p_orderCompleted(Me, New fensavo_updated_started_internal_activity_card_no_and_p_orderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation returns a number rather than a table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_work_order_crew_size", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_work_order_crew_size(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String) As Double
            ' Only card_no identifies the work order here. Unlike the work-order lookup, neither
            ' machine_id nor p_order is sent.
            Dim results() As Object = Me.Invoke("fensavo_get_work_order_crew_size", New Object() {company_id, company_key, card_no})
            ' The reply is unboxed as a Double, so it can carry a fraction. A value such as 2.5
            ' would be lost if a caller stored it in an Integer without deciding how to round.
            Return CType(results(0),Double)
        End Function
        
        Public Function Beginfensavo_get_work_order_crew_size(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same three values; callback and asyncState are kept on the
            ' client.
            Return Me.BeginInvoke("fensavo_get_work_order_crew_size", New Object() {company_id, company_key, card_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_work_order_crew_size(ByVal asyncResult As System.IAsyncResult) As Double
            ' If the call failed, EndInvoke throws before results exists, so the cast below only
            ' runs on a real reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Double unboxing applies as in the blocking method, so both paths give
            ' callers an identical value.
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub fensavo_get_work_order_crew_sizeAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String)
            ' This passes Nothing as userState.
            Me.fensavo_get_work_order_crew_sizeAsync(company_id, company_key, card_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_work_order_crew_sizeAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused for all crew-size calls.
            If (Me.fensavo_get_work_order_crew_sizeOperationCompleted Is Nothing) Then
                Me.fensavo_get_work_order_crew_sizeOperationCompleted = AddressOf Me.Onfensavo_get_work_order_crew_sizeOperationCompleted
            End If
            ' The card_no value goes in third position, the only place the parameter list allows.
            Me.InvokeAsync("fensavo_get_work_order_crew_size", New Object() {company_id, company_key, card_no}, Me.fensavo_get_work_order_crew_sizeOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_work_order_crew_sizeOperationCompleted(ByVal arg As Object)
            ' The handler is skipped when no code has subscribed to the crew-size Completed event.
            If (Not (Me.fensavo_get_work_order_crew_sizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Double sits inside Results as a boxed Object until the typed arguments
                ' expose it.
                RaiseEvent fensavo_get_work_order_crew_sizeCompleted(Me, New fensavo_get_work_order_crew_sizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single record_no is sent. For several files, fensavo_get_files_by_list_of_record_no
        ''' fetches them in one request instead of one request per record.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_file_by_record_no", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_file_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' record_no is an Integer and is sent as one int element. One call fetches exactly one
            ' record's file data.
            Dim results() As Object = Me.Invoke("fensavo_get_file_by_record_no", New Object() {company_id, company_key, record_no})
            ' The file comes back inside a DataSet, not as a byte array or stream. Callers read it
            ' from the returned tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_file_by_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin sends the same single record_no. callback and asyncState never leave the
            ' client.
            Return Me.BeginInvoke("fensavo_get_file_by_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_file_by_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' A fault for an unknown or failing record is thrown here from EndInvoke.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_file_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' This forwards with userState Nothing.
            Me.fensavo_get_file_by_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_file_by_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The delegate field for file fetches is created once per proxy instance.
            If (Me.fensavo_get_file_by_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_file_by_record_noOperationCompleted = AddressOf Me.Onfensavo_get_file_by_record_noOperationCompleted
            End If
            ' InvokeAsync returns before the file is transferred, so a large reply does not block
            ' the calling thread.
            Me.InvokeAsync("fensavo_get_file_by_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_file_by_record_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_file_by_record_noOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached, and the fetched file data is then
            ' dropped.
            If (Not (Me.fensavo_get_file_by_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet holding the file arrives in Results, next to any Error or
                ' cancellation flag.
                RaiseEvent fensavo_get_file_by_record_noCompleted(Me, New fensavo_get_file_by_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and namespaces follow the same pattern as the single-record fetch, but
        ''' the third argument is an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_files_by_list_of_record_no", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_files_by_list_of_record_no(ByVal company_id As String, ByVal company_key As String, ByVal lstRecord_no() As Integer) As System.Data.DataSet
            ' lstRecord_no is placed in the Object array as one element, not spread out, so the
            ' message carries three arguments. For record numbers 4, 9 and 12, the array holds
            ' company_id, company_key and the three-item Integer array, which is serialized as one
            ' repeated int entry per number.
            Dim results() As Object = Me.Invoke("fensavo_get_files_by_list_of_record_no", New Object() {company_id, company_key, lstRecord_no})
            ' All requested files come back in one DataSet. Matching rows to record numbers is
            ' left to the DataSet's own contents.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_files_by_list_of_record_no(ByVal company_id As String, ByVal company_key As String, ByVal lstRecord_no() As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer array is passed to BeginInvoke as one element, in the same way as in the
            ' blocking method.
            Return Me.BeginInvoke("fensavo_get_files_by_list_of_record_no", New Object() {company_id, company_key, lstRecord_no}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_files_by_list_of_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Faults for the whole batch are thrown here at once. There is no per-record error
            ' path in this proxy.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_files_by_list_of_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal lstRecord_no() As Integer)
            ' This passes Nothing as userState.
            Me.fensavo_get_files_by_list_of_record_noAsync(company_id, company_key, lstRecord_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_files_by_list_of_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal lstRecord_no() As Integer, ByVal userState As Object)
            ' One delegate serves all list fetches on this instance.
            If (Me.fensavo_get_files_by_list_of_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_files_by_list_of_record_noOperationCompleted = AddressOf Me.Onfensavo_get_files_by_list_of_record_noOperationCompleted
            End If
            ' The array keeps its third position; the serializer expects it there because it
            ' matches the third parameter.
            Me.InvokeAsync("fensavo_get_files_by_list_of_record_no", New Object() {company_id, company_key, lstRecord_no}, Me.fensavo_get_files_by_list_of_record_noOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_files_by_list_of_record_noOperationCompleted(ByVal arg As Object)
            ' No handler means the batch reply is discarded.
            If (Not (Me.fensavo_get_files_by_list_of_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The single DataSet for the whole list arrives inside Results.
                RaiseEvent fensavo_get_files_by_list_of_record_noCompleted(Me, New fensavo_get_files_by_list_of_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This only answers whether the tool has a structure. fensavo_get_tool_structure below
        ''' fetches the structure itself, using the same three arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_tool_has_structure", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_tool_has_structure(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As Boolean
            ' tool_id is a String here. The same three values can be passed unchanged to
            ' fensavo_get_tool_structure.
            Dim results() As Object = Me.Invoke("fensavo_tool_has_structure", New Object() {company_id, company_key, tool_id})
            ' A fault throws before this cast runs, so a False result means the server answered
            ' that the tool has no structure.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_tool_has_structure(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' callback and asyncState are used locally; only the three tool values are sent.
            Return Me.BeginInvoke("fensavo_tool_has_structure", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_tool_has_structure(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke rethrows any failure of the check instead of returning False.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_tool_has_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            ' This passes Nothing as userState.
            Me.fensavo_tool_has_structureAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_tool_has_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The delegate is created once and reused for every structure check.
            If (Me.fensavo_tool_has_structureOperationCompleted Is Nothing) Then
                Me.fensavo_tool_has_structureOperationCompleted = AddressOf Me.Onfensavo_tool_has_structureOperationCompleted
            End If
            ' The three values keep the same order as in the blocking and Begin forms.
            Me.InvokeAsync("fensavo_tool_has_structure", New Object() {company_id, company_key, tool_id}, Me.fensavo_tool_has_structureOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_tool_has_structureOperationCompleted(ByVal arg As Object)
            ' The Boolean answer is dropped when no handler is attached.
            If (Not (Me.fensavo_tool_has_structureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boxed Boolean sits inside Results, and Error must be checked before it is
                ' read.
                RaiseEvent fensavo_tool_has_structureCompleted(Me, New fensavo_tool_has_structureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same company_id, company_key and tool_id as fensavo_tool_has_structure. Each
        ''' call returns a newly deserialized DataSet, so no two calls share one instance.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_get_tool_structure", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_tool_structure(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' The three arguments go out exactly as in fensavo_tool_has_structure. Only the
            ' operation name and the reply type differ.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_structure", New Object() {company_id, company_key, tool_id})
            ' This returns the DataSet produced by deserializing this call's reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_tool_structure(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin takes the same three tool values as the blocking call.
            Return Me.BeginInvoke("fensavo_get_tool_structure", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_tool_structure(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Failures are thrown here, so a caller using Begin must call End to learn of them.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_tool_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            ' This forwards with userState Nothing.
            Me.fensavo_get_tool_structureAsync(company_id, company_key, tool_id, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_tool_structureAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The delegate field is set once per proxy instance.
            If (Me.fensavo_get_tool_structureOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_structureOperationCompleted = AddressOf Me.Onfensavo_get_tool_structureOperationCompleted
            End If
            ' Completion is posted back through the caller's synchronization context, as for the
            ' other operations.
            Me.InvokeAsync("fensavo_get_tool_structure", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_tool_structureOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_tool_structureOperationCompleted(ByVal arg As Object)
            ' No handler means the structure DataSet is discarded.
            If (Not (Me.fensavo_get_tool_structureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The structure DataSet reaches the handler inside Results.
                RaiseEvent fensavo_get_tool_structureCompleted(Me, New fensavo_get_tool_structureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same namespaces and wrapped, literal shape as the other operations apply to all
        ''' sixteen report arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://service.example/ws/Service1/fensavo_report_stop_list_16_1_44", RequestNamespace:="http://service.example/ws/Service1", ResponseNamespace:="http://service.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_report_stop_list_16_1_44(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal start_date As String, ByVal stop_date As String, ByVal stop_reason As String, ByVal username As String, ByVal shift_from As Integer, ByVal shift_to As Integer, ByVal part_from As String, ByVal part_to As String, ByVal wo_from As String, ByVal wo_to As String, ByVal exclude_stops As Integer, ByVal delete_previous_records As Short, ByVal return_results As Short) As System.Data.DataSet
            ' Sixteen values go out by position, from company_id at index 0 to return_results at
            ' index 15. start_date and stop_date are plain strings, so the proxy applies no date
            ' format, and the server parses them as it chooses. Nothing here checks that
            ' shift_from is at most shift_to, or compares part_from with part_to or wo_from with
            ' wo_to. delete_previous_records and return_results are Short and travel as short
            ' elements, while shift_from, shift_to and exclude_stops are Integer.
            Dim results() As Object = Me.Invoke("fensavo_report_stop_list_16_1_44", New Object() {company_id, company_key, machine_id, start_date, stop_date, stop_reason, username, shift_from, shift_to, part_from, part_to, wo_from, wo_to, exclude_stops, delete_previous_records, return_results})
            ' The report rows come back as a DataSet. The proxy does not inspect return_results,
            ' so whether rows are present is decided by the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
    End Class
    
End Namespace
