' Wraps eight remote SOAP operations so the rest of the program can call them as ordinary methods
' that return a String, Boolean, Integer or DataSet. Each operation is offered in three styles,
' and all of them pass into the SoapHttpClientProtocol base class. The blocking method calls
' Invoke. The Begin/End pair calls BeginInvoke and EndInvoke, and the IAsyncResult from Begin must
' be handed back to the matching End. The event-based Async pair calls InvokeAsync and finishes in
' a private handler that raises the operation's Completed event. The only state shared across
' calls is one completion delegate field per operation, filled on the first Async call.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_dynamics_op_16_1_117", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_report_dynamics_op_16_1_117(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer, ByVal weight As Double, ByVal shift As Integer) As String
            ' Invoke looks up this method's SOAP metadata by the name string, so the string must
            ' equal this method's own name. The array is matched to the parameters by position, so
            ' its 14 entries must stay in signature order: Lot at index 11, weight at 12, shift at
            ' 13. A SOAP fault is thrown here as a SoapException and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("fensavo_report_dynamics_op_16_1_117", New Object() {company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot, weight, shift})
            ' results(0) holds the deserialized return element. A missing value stays Nothing
            ' through the CType to String, so callers may get Nothing as well as text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_report_dynamics_op_16_1_117(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer, ByVal weight As Double, ByVal shift As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request and returns at once, without waiting. weight is a Double, so
            ' the XML serializer writes it in invariant form (12.5 goes out as 12.5 on any
            ' locale). OutputQuantity, RunTime and ScrapQty are strings and travel exactly as the
            ' caller formatted them.
            Return Me.BeginInvoke("fensavo_report_dynamics_op_16_1_117", New Object() {company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot, weight, shift}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_report_dynamics_op_16_1_117(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any fault or transport
            ' error here, not inside the Begin callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The unpacking is identical to the blocking call, so both styles return the same
            ' String for the same response.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_dynamics_op_16_1_117Async(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer, ByVal weight As Double, ByVal shift As Integer)
            ' Passes Nothing as userState, so handlers of the Completed event get no token to tell
            ' concurrent calls of this operation apart.
            Me.fensavo_report_dynamics_op_16_1_117Async(company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot, weight, shift, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_report_dynamics_op_16_1_117Async(ByVal company_id As String, ByVal company_key As String, ByVal ManufactNo As String, ByVal ManufactRow As String, ByVal ManufactOrderLineNo As String, ByVal PostDate As String, ByVal OutputQuantity As String, ByVal RunTime As String, ByVal ScrapQty As String, ByVal ScrapCode As String, ByVal Finished As String, ByVal Lot As Integer, ByVal weight As Double, ByVal shift As Integer, ByVal userState As Object)
            ' The SendOrPostCallback is created once and reused by every later Async call of this
            ' operation, all pointing at the private handler below.
            If (Me.fensavo_report_dynamics_op_16_1_117OperationCompleted Is Nothing) Then
                Me.fensavo_report_dynamics_op_16_1_117OperationCompleted = AddressOf Me.Onfensavo_report_dynamics_op_16_1_117OperationCompleted
            End If
            ' InvokeAsync returns immediately. The base captures the caller's synchronization
            ' context, so the completion callback is posted back to it, which is the UI thread in
            ' a forms program. userState is also the value CancelAsync takes to cancel this
            ' request.
            Me.InvokeAsync("fensavo_report_dynamics_op_16_1_117", New Object() {company_id, company_key, ManufactNo, ManufactRow, ManufactOrderLineNo, PostDate, OutputQuantity, RunTime, ScrapQty, ScrapCode, Finished, Lot, weight, shift}, Me.fensavo_report_dynamics_op_16_1_117OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the captured context after the request finishes, turning the base's untyped
        ''' completion data into this operation's typed event arguments.
        ''' </summary>
        Private Sub Onfensavo_report_dynamics_op_16_1_117OperationCompleted(ByVal arg As Object)
            ' This tests the hidden delegate field VB creates for the Completed event. With no
            ' subscriber, no event arguments are built and the outcome, including any error, is
            ' not delivered anywhere.
            If (Not (Me.fensavo_report_dynamics_op_16_1_117CompletedEvent) Is Nothing) Then
                ' The base hands this callback an InvokeCompletedEventArgs boxed as Object, so the
                ' cast restores the type needed to read its four properties.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. A failed call
                ' still raises the event, with Error set instead of an exception being thrown.
                RaiseEvent fensavo_report_dynamics_op_16_1_117Completed(Me, New fensavo_report_dynamics_op_16_1_117CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/get_dynamics_error_message", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function get_dynamics_error_message(ByVal jalvonor As String, ByVal strSearch_tag As String) As String
            ' The two strings are sent under the element names jalvonor and strSearch_tag in that
            ' order. Swapping the array entries would still serialize, but each value would arrive
            ' under the other name.
            Dim results() As Object = Me.Invoke("get_dynamics_error_message", New Object() {jalvonor, strSearch_tag})
            ' The only return slot is a String. As with the report call, a missing return element
            ' gives Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginget_dynamics_error_message(ByVal jalvonor As String, ByVal strSearch_tag As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Keep the returned IAsyncResult, since it is the only handle the matching End method
            ' accepts for this request.
            Return Me.BeginInvoke("get_dynamics_error_message", New Object() {jalvonor, strSearch_tag}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endget_dynamics_error_message(ByVal asyncResult As System.IAsyncResult) As String
            ' When this is called from the Begin callback the request has already completed, so it
            ' returns without waiting.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast mirrors the blocking method, so the Begin/End style and the blocking style
            ' can be swapped without changing how the result is read.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub get_dynamics_error_messageAsync(ByVal jalvonor As String, ByVal strSearch_tag As String)
            ' This is the short form. With no userState, the call cannot be cancelled individually
            ' through CancelAsync by a token of the caller's choosing.
            Me.get_dynamics_error_messageAsync(jalvonor, strSearch_tag, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub get_dynamics_error_messageAsync(ByVal jalvonor As String, ByVal strSearch_tag As String, ByVal userState As Object)
            ' Lazy creation means the first Async call of this operation allocates the delegate
            ' and every later one reuses it.
            If (Me.get_dynamics_error_messageOperationCompleted Is Nothing) Then
                Me.get_dynamics_error_messageOperationCompleted = AddressOf Me.Onget_dynamics_error_messageOperationCompleted
            End If
            ' Only the two search arguments travel. No company_id or company_key is sent for this
            ' operation, unlike the other seven.
            Me.InvokeAsync("get_dynamics_error_message", New Object() {jalvonor, strSearch_tag}, Me.get_dynamics_error_messageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for the error-message lookup, reached only through the delegate
        ''' stored above.
        ''' </summary>
        Private Sub Onget_dynamics_error_messageOperationCompleted(ByVal arg As Object)
            ' Skipping the work when no handler is attached avoids allocating event arguments
            ' whose result nobody reads.
            If (Not (Me.get_dynamics_error_messageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments carry the same four values the base produced, so the
                ' Error and Cancelled flags should be checked before the result is used.
                RaiseEvent get_dynamics_error_messageCompleted(Me, New get_dynamics_error_messageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_SF208_record", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_create_SF208_record(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_no As String, ByVal card_no As String, ByVal machine_id As String) As Boolean
            ' Six string arguments are sent in signature order: company_id, company_key,
            ' work_order_no, op_no, card_no, machine_id. Each is bound to the element of the same
            ' name.
            Dim results() As Object = Me.Invoke("fensavo_create_SF208_record", New Object() {company_id, company_key, work_order_no, op_no, card_no, machine_id})
            ' The return is a Boolean. If results(0) were Nothing, VB would convert it to False,
            ' so False does not by itself show that the service answered no.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_create_SF208_record(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_no As String, ByVal card_no As String, ByVal machine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Identical packing to the blocking call. Any change to the parameter list must be
            ' made in all three styles, or they send different requests.
            Return Me.BeginInvoke("fensavo_create_SF208_record", New Object() {company_id, company_key, work_order_no, op_no, card_no, machine_id}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_create_SF208_record(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Faults from the remote side reach the caller here, after the request started by the
            ' Begin method has finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False conversion applies as in the blocking call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_SF208_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_no As String, ByVal card_no As String, ByVal machine_id As String)
            ' Forwards the six strings unchanged with Nothing as userState.
            Me.fensavo_create_SF208_recordAsync(company_id, company_key, work_order_no, op_no, card_no, machine_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_create_SF208_recordAsync(ByVal company_id As String, ByVal company_key As String, ByVal work_order_no As String, ByVal op_no As String, ByVal card_no As String, ByVal machine_id As String, ByVal userState As Object)
            ' The delegate is shared by all Async calls of this operation on this instance. Only
            ' userState differs per call.
            If (Me.fensavo_create_SF208_recordOperationCompleted Is Nothing) Then
                Me.fensavo_create_SF208_recordOperationCompleted = AddressOf Me.Onfensavo_create_SF208_recordOperationCompleted
            End If
            ' With a non-Nothing userState, concurrent calls can be told apart in the Completed
            ' event by the UserState they carry.
            Me.InvokeAsync("fensavo_create_SF208_record", New Object() {company_id, company_key, work_order_no, op_no, card_no, machine_id}, Me.fensavo_create_SF208_recordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base's completion data into this operation's event arguments and raises the
        ''' event on the captured context.
        ''' </summary>
        Private Sub Onfensavo_create_SF208_recordOperationCompleted(ByVal arg As Object)
            ' No subscriber means the Boolean result is discarded.
            If (Not (Me.fensavo_create_SF208_recordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array. The event-argument type decides how slot 0
                ' is exposed.
                RaiseEvent fensavo_create_SF208_recordCompleted(Me, New fensavo_create_SF208_recordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_start_internal_activity_16_1_83", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_start_internal_activity_16_1_83(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String) As Integer
            ' All 38 arguments are packed in signature order. For example,
            ' output_on_ok_create_after sits at index 24, output_on_deviation_create_after at 30
            ' and output_on_cancelled_mail_message at 37, so inserting a parameter shifts every
            ' later index. Date is a value type and cannot be left out: an unset cancel_date still
            ' goes out as 0001-01-01 00:00, and each Date's Kind decides how its time zone is
            ' written.
            Dim results() As Object = Me.Invoke("fensavo_start_internal_activity_16_1_83", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message})
            ' The Integer comes from results(0). A Nothing there would convert to 0, which the
            ' caller cannot tell apart from a real zero.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_start_internal_activity_16_1_83(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The signature has 40 parameters: the same 38 values plus callback and asyncState,
            ' which go to BeginInvoke separately and are not serialized.
            Return Me.BeginInvoke("fensavo_start_internal_activity_16_1_83", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_start_internal_activity_16_1_83(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Call this once per Begin. It returns the Integer or throws the fault the request
            ' produced.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The conversion matches the blocking call, so 0 has the same ambiguity here.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_internal_activity_16_1_83Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String)
            ' Forwards all 38 values and adds Nothing as the userState argument. Keep the order
            ' identical to the overload below, since the compiler only checks types, and many
            ' adjacent parameters share one.
            Me.fensavo_start_internal_activity_16_1_83Async(company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_start_internal_activity_16_1_83Async(ByVal company_id As String, ByVal company_key As String, ByVal activity_company_id As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal create_date As Date, ByVal due_date As Date, ByVal description As String, ByVal use_checklist As Boolean, ByVal cancel_date As Date, ByVal part_no As String, ByVal op_no As String, ByVal tool_id As String, ByVal authentication_mode As String, ByVal created_by As String, ByVal other_record_link As Integer, ByVal batch_record_link As Integer, ByVal special_function As Integer, ByVal part_type_id As String, ByVal event_record_no As Integer, ByVal tool_service_counter As Integer, ByVal duration_type As Integer, ByVal duration As Integer, ByVal output_on_ok_create_activity As Integer, ByVal output_on_ok_create_after As Double, ByVal output_on_ok_enter_time As Boolean, ByVal output_on_ok_mail_address As String, ByVal output_on_ok_mail_title As String, ByVal output_on_ok_mail_message As String, ByVal output_on_deviation_create_activity As Integer, ByVal output_on_deviation_create_after As Double, ByVal output_on_deviation_enter_time As Boolean, ByVal output_on_deviation_mail_address As String, ByVal output_on_deviation_mail_title As String, ByVal output_on_deviation_mail_message As String, ByVal output_on_cancelled_mail_address As String, ByVal output_on_cancelled_mail_title As String, ByVal output_on_cancelled_mail_message As String, ByVal userState As Object)
            ' The completion delegate is created on first use, like every other operation in this
            ' class.
            If (Me.fensavo_start_internal_activity_16_1_83OperationCompleted Is Nothing) Then
                Me.fensavo_start_internal_activity_16_1_83OperationCompleted = AddressOf Me.Onfensavo_start_internal_activity_16_1_83OperationCompleted
            End If
            ' The argument array must stay identical to the blocking and Begin versions. A
            ' mismatch would send a request in which some values sit under the wrong element
            ' names.
            Me.InvokeAsync("fensavo_start_internal_activity_16_1_83", New Object() {company_id, company_key, activity_company_id, record_no, machine_id, create_date, due_date, description, use_checklist, cancel_date, part_no, op_no, tool_id, authentication_mode, created_by, other_record_link, batch_record_link, special_function, part_type_id, event_record_no, tool_service_counter, duration_type, duration, output_on_ok_create_activity, output_on_ok_create_after, output_on_ok_enter_time, output_on_ok_mail_address, output_on_ok_mail_title, output_on_ok_mail_message, output_on_deviation_create_activity, output_on_deviation_create_after, output_on_deviation_enter_time, output_on_deviation_mail_address, output_on_deviation_mail_title, output_on_deviation_mail_message, output_on_cancelled_mail_address, output_on_cancelled_mail_title, output_on_cancelled_mail_message}, Me.fensavo_start_internal_activity_16_1_83OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler for the activity-start call. It turns the base's completion data into typed
        ''' event arguments.
        ''' </summary>
        Private Sub Onfensavo_start_internal_activity_16_1_83OperationCompleted(ByVal arg As Object)
            ' This checks for subscribers before building event arguments, so no allocation
            ' happens when nothing listens.
            If (Not (Me.fensavo_start_internal_activity_16_1_83CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is true when the call was stopped through CancelAsync with this call's
                ' userState.
                RaiseEvent fensavo_start_internal_activity_16_1_83Completed(Me, New fensavo_start_internal_activity_16_1_83CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_record_" & _ 
            "no", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_internal_activity_action_list_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String) As System.Data.DataSet
            ' record_no is typed String here, unlike the Integer record_no of the activity-start
            ' call, so an Integer must be converted to text before it is passed.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_record_no", New Object() {company_id, company_key, record_no})
            ' CType to DataSet is a reference cast. A Nothing result reaches the caller as
            ' Nothing, so check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_internal_activity_action_list_record_no(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three string arguments plus callback and asyncState. Only the first three are
            ' serialized.
            Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_record_no", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_internal_activity_action_list_record_no(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' The DataSet is built from the response before EndInvoke returns, so the caller gets
            ' a finished object.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast matches the blocking method. An unexpected type in results(0) would raise
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_action_list_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String)
            ' Short form with Nothing as userState.
            Me.fensavo_get_internal_activity_action_list_record_noAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_action_list_record_noAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As String, ByVal userState As Object)
            ' The delegate is reused across Async calls of this operation.
            If (Me.fensavo_get_internal_activity_action_list_record_noOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_action_list_record_noOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_record_noOperationCompleted
            End If
            ' InvokeAsync posts the outcome back through the stored delegate, not to a
            ' caller-supplied callback.
            Me.InvokeAsync("fensavo_get_internal_activity_action_list_record_no", New Object() {company_id, company_key, record_no}, Me.fensavo_get_internal_activity_action_list_record_noOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after the DataSet has been deserialized and hands it on through the Completed
        ''' event.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_action_list_record_noOperationCompleted(ByVal arg As Object)
            ' If nothing listens, the DataSet built for this response is discarded.
            If (Not (Me.fensavo_get_internal_activity_action_list_record_noCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of a DataSet when the request failed.
                RaiseEvent fensavo_get_internal_activity_action_list_record_noCompleted(Me, New fensavo_get_internal_activity_action_list_record_noCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_check_SF211", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_check_SF211(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal intCopies As Integer) As String
            ' intCopies is the only Integer and goes last, at index 3. The service receives it as
            ' a number, not as text.
            Dim results() As Object = Me.Invoke("fensavo_check_SF211", New Object() {company_id, company_key, card_no, intCopies})
            ' String result. Nothing is possible when the response carries no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_check_SF211(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal intCopies As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same four values as the blocking call, followed by the Begin/End plumbing
            ' arguments.
            Return Me.BeginInvoke("fensavo_check_SF211", New Object() {company_id, company_key, card_no, intCopies}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_check_SF211(ByVal asyncResult As System.IAsyncResult) As String
            ' Any exception from the request surfaces here, not from the Begin method.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The cast is identical to the blocking method.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_SF211Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal intCopies As Integer)
            ' Passes Nothing as userState, so results of overlapping calls can only be matched by
            ' order of arrival.
            Me.fensavo_check_SF211Async(company_id, company_key, card_no, intCopies, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_check_SF211Async(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal intCopies As Integer, ByVal userState As Object)
            ' The shared completion delegate is created once per instance.
            If (Me.fensavo_check_SF211OperationCompleted Is Nothing) Then
                Me.fensavo_check_SF211OperationCompleted = AddressOf Me.Onfensavo_check_SF211OperationCompleted
            End If
            ' InvokeAsync returns before any response arrives. The result reaches the caller only
            ' through the Completed event.
            Me.InvokeAsync("fensavo_check_SF211", New Object() {company_id, company_key, card_no, intCopies}, Me.fensavo_check_SF211OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion handler for the four-argument check call.
        ''' </summary>
        Private Sub Onfensavo_check_SF211OperationCompleted(ByVal arg As Object)
            ' With no subscriber the check result is not delivered.
            If (Not (Me.fensavo_check_SF211CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments forward all four completion values unchanged.
                RaiseEvent fensavo_check_SF211Completed(Me, New fensavo_check_SF211CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sap_idoc_bad_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_sap_idoc_bad_reportings(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only company_id and company_key. The response is a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_sap_idoc_bad_reportings", New Object() {company_id, company_key})
            ' A Nothing result passes through the cast, so callers should test it before using the
            ' rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_sap_idoc_bad_reportings(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The smallest Begin call in this class: two serialized values plus callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_get_sap_idoc_bad_reportings", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_sap_idoc_bad_reportings(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion if needed and then returns the deserialized DataSet.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same cast and Nothing handling as the blocking call.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sap_idoc_bad_reportingsAsync(ByVal company_id As String, ByVal company_key As String)
            ' Short form: userState becomes Nothing.
            Me.fensavo_get_sap_idoc_bad_reportingsAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_sap_idoc_bad_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' Delegate creation happens only on the first Async call.
            If (Me.fensavo_get_sap_idoc_bad_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_get_sap_idoc_bad_reportingsOperationCompleted = AddressOf Me.Onfensavo_get_sap_idoc_bad_reportingsOperationCompleted
            End If
            ' The outcome is posted back on the captured synchronization context through the
            ' shared delegate.
            Me.InvokeAsync("fensavo_get_sap_idoc_bad_reportings", New Object() {company_id, company_key}, Me.fensavo_get_sap_idoc_bad_reportingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completed DataSet response in this operation's event arguments.
        ''' </summary>
        Private Sub Onfensavo_get_sap_idoc_bad_reportingsOperationCompleted(ByVal arg As Object)
            ' The Completed event is raised only if at least one handler is attached.
            If (Not (Me.fensavo_get_sap_idoc_bad_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with the result, so handlers must check them before
                ' reading the DataSet.
                RaiseEvent fensavo_get_sap_idoc_bad_reportingsCompleted(Me, New fensavo_get_sap_idoc_bad_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_remove_sap_idoc_bad_reportings", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_remove_sap_idoc_bad_reportings(ByVal company_id As String, ByVal company_key As String, ByVal file As String) As Boolean
            ' file is sent as a plain string after the two company arguments, at index 2.
            Dim results() As Object = Me.Invoke("fensavo_remove_sap_idoc_bad_reportings", New Object() {company_id, company_key, file})
            ' The Boolean comes from results(0). A Nothing would become False, matching the other
            ' Boolean operation in this class.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_remove_sap_idoc_bad_reportings(ByVal company_id As String, ByVal company_key As String, ByVal file As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Packs the same three strings as the blocking call.
            Return Me.BeginInvoke("fensavo_remove_sap_idoc_bad_reportings", New Object() {company_id, company_key, file}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_remove_sap_idoc_bad_reportings(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows a fault from the request and otherwise returns the response array.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The same Nothing-to-False conversion as the blocking call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_sap_idoc_bad_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal file As String)
            ' Forwards the three strings with Nothing as userState.
            Me.fensavo_remove_sap_idoc_bad_reportingsAsync(company_id, company_key, file, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_remove_sap_idoc_bad_reportingsAsync(ByVal company_id As String, ByVal company_key As String, ByVal file As String, ByVal userState As Object)
            ' The delegate is made once and then reused by every Async call of this operation.
            If (Me.fensavo_remove_sap_idoc_bad_reportingsOperationCompleted Is Nothing) Then
                Me.fensavo_remove_sap_idoc_bad_reportingsOperationCompleted = AddressOf Me.Onfensavo_remove_sap_idoc_bad_reportingsOperationCompleted
            End If
            ' The request starts immediately, and the answer arrives later through the Completed
            ' event.
            Me.InvokeAsync("fensavo_remove_sap_idoc_bad_reportings", New Object() {company_id, company_key, file}, Me.fensavo_remove_sap_idoc_bad_reportingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The last completion handler. It converts the base's data for the remove call into typed
        ''' event arguments.
        ''' </summary>
        Private Sub Onfensavo_remove_sap_idoc_bad_reportingsOperationCompleted(ByVal arg As Object)
            ' No subscriber means the Boolean outcome is dropped.
            If (Not (Me.fensavo_remove_sap_idoc_bad_reportingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry Results, Error, Cancelled and UserState exactly as the
                ' base reported them.
                RaiseEvent fensavo_remove_sap_idoc_bad_reportingsCompleted(Me, New fensavo_remove_sap_idoc_bad_reportingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
