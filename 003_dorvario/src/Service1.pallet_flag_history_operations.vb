' Client proxy calls for a group of SOAP operations on one remote service: some fetch flag history
' as a DataSet, others save a record or a print command and return a String or Boolean. Most
' operations come in three calling styles over the inherited SoapHttpClientProtocol: a synchronous
' method with the SOAP action and wrapped-literal binding, a Begin/End pair, and two Async
' overloads backed by a private completion handler. Every style hands the base class an operation
' name and an object array. The base class finds the decorated method with that name, serializes
' the array in that method's parameter order, and returns the reply as an array whose element 0 is
' the return value. The Async style keeps one completion delegate per operation in a field,
' created on first use, which turns the base class's InvokeCompletedEventArgs into that
' operation's own Completed event.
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
        ''' Event-based call that sends only company_id and company_key; the reply arrives through
        ''' the fensavo_get_pallet_flag_history_3_0_BCompleted event, not a return value. userState
        ''' is passed through unchanged, so a caller running several of these calls at once can tell
        ''' the replies apart in the handler.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_history_3_0_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is built once and stored, so later calls reuse the same instance
            ' instead of allocating a new one each time.
            If (Me.fensavo_get_pallet_flag_history_3_0_BOperationCompleted Is Nothing) Then
                Me.fensavo_get_pallet_flag_history_3_0_BOperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_history_3_0_BOperationCompleted
            End If
            ' InvokeAsync resolves the operation name against this class's methods to find how to
            ' serialize the two-element array. The name string must match that method exactly or
            ' the call fails before anything is sent.
            Me.InvokeAsync("fensavo_get_pallet_flag_history_3_0_B", New Object() {company_id, company_key}, Me.fensavo_get_pallet_flag_history_3_0_BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes an InvokeAsync started by the method above, with arg
        ''' holding the reply, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_history_3_0_BOperationCompleted(ByVal arg As Object)
            ' The hidden field that Visual Basic creates for the event is Nothing when no handler
            ' is attached. In that case the reply and any error are dropped without notice.
            If (Not (Me.fensavo_get_pallet_flag_history_3_0_BCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so this cast is the
                ' only way to reach Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are handed on unchanged. When Error is set or Cancelled is True,
                ' Results should not be relied on.
                RaiseEvent fensavo_get_pallet_flag_history_3_0_BCompleted(Me, New fensavo_get_pallet_flag_history_3_0_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the three arguments go inside one request element named after
        ''' the operation. The reply is read from one response element, both in the namespace given
        ''' here. The SOAP action string must match what the server expects, or the server may
        ''' reject the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_get_pallet_flag_history_15_2_159", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pallet_flag_history_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer) As System.Data.DataSet
            ' Blocks the calling thread until the reply arrives. A SOAP fault or transport failure
            ' surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_history_15_2_159", New Object() {company_id, company_key, iNumber_of_days})
            ' results(0) is the deserialized return value. Because DataSet is a reference type, a
            ' reply with no table comes back as Nothing rather than failing the cast, so callers
            ' should check for it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. callback runs when the reply is ready, and
        ''' asyncState is returned through the IAsyncResult.
        ''' </summary>
        Public Function Beginfensavo_get_pallet_flag_history_15_2_159(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The argument order must stay company_id, company_key, iNumber_of_days to match the
            ' synchronous method. That method's signature is what the base class uses to serialize
            ' this array.
            Return Me.BeginInvoke("fensavo_get_pallet_flag_history_15_2_159", New Object() {company_id, company_key, iNumber_of_days}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called once with the IAsyncResult from the matching Begin call. Any fault raised
        ''' during the request is thrown here, not in Begin or the callback.
        ''' </summary>
        Public Function Endfensavo_get_pallet_flag_history_15_2_159(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request has not finished yet, so calling this right after
            ' Begin behaves like the synchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. A caller who needs to tell
        ''' overlapping calls apart should use the overload below.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_history_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer)
            Me.fensavo_get_pallet_flag_history_15_2_159Async(company_id, company_key, iNumber_of_days, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form: returns at once, and the DataSet is delivered to
        ''' fensavo_get_pallet_flag_history_15_2_159Completed through the handler below.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_history_15_2_159Async(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal userState As Object)
            ' Lazily binds the completion handler the first time any instance method starts this
            ' operation.
            If (Me.fensavo_get_pallet_flag_history_15_2_159OperationCompleted Is Nothing) Then
                Me.fensavo_get_pallet_flag_history_15_2_159OperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_history_15_2_159OperationCompleted
            End If
            ' Uses the same three-element array as the synchronous form, so a parameter added
            ' there must also be added here and in Begin, in the same position.
            Me.InvokeAsync("fensavo_get_pallet_flag_history_15_2_159", New Object() {company_id, company_key, iNumber_of_days}, Me.fensavo_get_pallet_flag_history_15_2_159OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the operation's own event from the base class's generic completion arguments, so
        ''' subscribers receive an args type specific to this operation.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_history_15_2_159OperationCompleted(ByVal arg As Object)
            ' Without subscribers the reply is discarded, so attach the handler before calling the
            ' Async method.
            If (Not (Me.fensavo_get_pallet_flag_history_15_2_159CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pallet_flag_history_15_2_159Completed(Me, New fensavo_get_pallet_flag_history_15_2_159CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped document/literal binding with four parameters. strMachine is serialized as a
        ''' fourth child element after iNumber_of_days.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_get_pallet_flag_history_16_1_98", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_pallet_flag_history_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal strMachine As String) As System.Data.DataSet
            ' Sends company_id, company_key, iNumber_of_days and strMachine, in that order, and
            ' waits for the reply.
            Dim results() As Object = Me.Invoke("fensavo_get_pallet_flag_history_16_1_98", New Object() {company_id, company_key, iNumber_of_days, strMachine})
            ' A reply with no table yields Nothing here, since the cast to DataSet does not create
            ' an object.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the four-argument history request. The callback receives the
        ''' IAsyncResult to pass to the End method.
        ''' </summary>
        Public Function Beginfensavo_get_pallet_flag_history_16_1_98(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal strMachine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_pallet_flag_history_16_1_98", New Object() {company_id, company_key, iNumber_of_days, strMachine}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with the Begin method above; calling it with an IAsyncResult from a different
        ''' operation does not return this operation's DataSet.
        ''' </summary>
        Public Function Endfensavo_get_pallet_flag_history_16_1_98(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so the completion event cannot tell overlapping calls
        ''' of this overload apart.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_history_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal strMachine As String)
            Me.fensavo_get_pallet_flag_history_16_1_98Async(company_id, company_key, iNumber_of_days, strMachine, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the four-argument history call; the result is delivered by
        ''' fensavo_get_pallet_flag_history_16_1_98Completed.
        ''' </summary>
        Public Overloads Sub fensavo_get_pallet_flag_history_16_1_98Async(ByVal company_id As String, ByVal company_key As String, ByVal iNumber_of_days As Integer, ByVal strMachine As String, ByVal userState As Object)
            If (Me.fensavo_get_pallet_flag_history_16_1_98OperationCompleted Is Nothing) Then
                Me.fensavo_get_pallet_flag_history_16_1_98OperationCompleted = AddressOf Me.Onfensavo_get_pallet_flag_history_16_1_98OperationCompleted
            End If
            ' The operation name here also picks the SOAP action and parameter list from the
            ' decorated synchronous method.
            Me.InvokeAsync("fensavo_get_pallet_flag_history_16_1_98", New Object() {company_id, company_key, iNumber_of_days, strMachine}, Me.fensavo_get_pallet_flag_history_16_1_98OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Translates the generic completion into this operation's Completed event, keeping Error,
        ''' Cancelled and UserState as given.
        ''' </summary>
        Private Sub Onfensavo_get_pallet_flag_history_16_1_98OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_pallet_flag_history_16_1_98CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_pallet_flag_history_16_1_98Completed(Me, New fensavo_get_pallet_flag_history_16_1_98CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Save operation returning a String. The reply element is expected to carry text, not a
        ''' table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_pallet_flag", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String) As String
            ' print_date is a Date value type, so it is always serialized; there is no way to send
            ' it as empty.
            Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag", New Object() {company_id, company_key, print_text, print_date, work_order_no})
            ' A missing or nil string in the reply arrives as Nothing, not an empty string, so
            ' callers comparing the result should allow for both.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the five-argument save without blocking. Each argument is copied into the request
        ''' array in the synchronous method's order.
        ''' </summary>
        Public Function Beginfensavo_save_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_pallet_flag", New Object() {company_id, company_key, print_text, print_date, work_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String result of the matching Begin call and rethrows any failure from the
        ''' request.
        ''' </summary>
        Public Function Endfensavo_save_pallet_flag(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand that forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String)
            Me.fensavo_save_pallet_flagAsync(company_id, company_key, print_text, print_date, work_order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save; fensavo_save_pallet_flagCompleted receives the returned String or the
        ''' error.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal userState As Object)
            If (Me.fensavo_save_pallet_flagOperationCompleted Is Nothing) Then
                Me.fensavo_save_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_save_pallet_flagOperationCompleted
            End If
            ' The array order must match the synchronous method: company_id, company_key,
            ' print_text, print_date, work_order_no.
            Me.InvokeAsync("fensavo_save_pallet_flag", New Object() {company_id, company_key, print_text, print_date, work_order_no}, Me.fensavo_save_pallet_flagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the save call; nothing is raised when no handler is attached.
        ''' </summary>
        Private Sub Onfensavo_save_pallet_flagOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pallet_flagCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_pallet_flagCompleted(Me, New fensavo_save_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Print-command save that returns a Boolean. strType follows work_order_no as the sixth
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_print_command", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_print_command(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String) As Boolean
            ' Synchronous six-argument call. A fault throws an exception, so a False return comes
            ' from the service's own reply, not from a failed request.
            Dim results() As Object = Me.Invoke("fensavo_save_print_command", New Object() {company_id, company_key, print_text, print_date, work_order_no, strType})
            ' CType to Boolean unboxes the deserialized value; the reply must hold a boolean
            ' element for this to succeed.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the print-command save; pass the returned IAsyncResult to the End method
        ''' below.
        ''' </summary>
        Public Function Beginfensavo_save_print_command(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_print_command", New Object() {company_id, company_key, print_text, print_date, work_order_no, strType}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean from the finished request, or throws the error the request ran into.
        ''' </summary>
        Public Function Endfensavo_save_print_command(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with no userState to the full overload below.
        ''' </summary>
        Public Overloads Sub fensavo_save_print_commandAsync(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String)
            Me.fensavo_save_print_commandAsync(company_id, company_key, print_text, print_date, work_order_no, strType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based print-command save; the Boolean arrives through
        ''' fensavo_save_print_commandCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_print_commandAsync(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String, ByVal userState As Object)
            If (Me.fensavo_save_print_commandOperationCompleted Is Nothing) Then
                Me.fensavo_save_print_commandOperationCompleted = AddressOf Me.Onfensavo_save_print_commandOperationCompleted
            End If
            ' Six elements, in the same order as the synchronous method. Reordering here without
            ' changing that method would send values under the wrong element names.
            Me.InvokeAsync("fensavo_save_print_command", New Object() {company_id, company_key, print_text, print_date, work_order_no, strType}, Me.fensavo_save_print_commandOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the completion of the print-command save to its subscribers when there are any.
        ''' </summary>
        Private Sub Onfensavo_save_print_commandOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_print_commandCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_print_commandCompleted(Me, New fensavo_save_print_commandCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extended print-command save with eleven parameters. The first six match
        ''' fensavo_save_print_command, followed by card_no, machine_id, employee, part_no and
        ''' op_number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_print_command_20_0_27", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_print_command_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String, ByVal card_no As String, ByVal machine_id As String, ByVal employee As String, ByVal part_no As String, ByVal op_number As Integer) As Boolean
            ' op_number is an Integer and so is always sent; the String arguments may be Nothing.
            Dim results() As Object = Me.Invoke("fensavo_save_print_command_20_0_27", New Object() {company_id, company_key, print_text, print_date, work_order_no, strType, card_no, machine_id, employee, part_no, op_number})
            ' Boolean result taken from element 0 of the reply array, as in the shorter
            ' print-command call.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Non-blocking form of the eleven-argument call. callback and asyncState are not sent to
        ''' the service; the base class keeps them locally.
        ''' </summary>
        Public Function Beginfensavo_save_print_command_20_0_27(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String, ByVal card_no As String, ByVal machine_id As String, ByVal employee As String, ByVal part_no As String, ByVal op_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_print_command_20_0_27", New Object() {company_id, company_key, print_text, print_date, work_order_no, strType, card_no, machine_id, employee, part_no, op_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the eleven-argument call and returns its Boolean, rethrowing any failure.
        ''' </summary>
        Public Function Endfensavo_save_print_command_20_0_27(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes all eleven arguments through and adds a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_print_command_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String, ByVal card_no As String, ByVal machine_id As String, ByVal employee As String, ByVal part_no As String, ByVal op_number As Integer)
            Me.fensavo_save_print_command_20_0_27Async(company_id, company_key, print_text, print_date, work_order_no, strType, card_no, machine_id, employee, part_no, op_number, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based eleven-argument call; the result is raised on
        ''' fensavo_save_print_command_20_0_27Completed.
        ''' </summary>
        Public Overloads Sub fensavo_save_print_command_20_0_27Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal strType As String, ByVal card_no As String, ByVal machine_id As String, ByVal employee As String, ByVal part_no As String, ByVal op_number As Integer, ByVal userState As Object)
            If (Me.fensavo_save_print_command_20_0_27OperationCompleted Is Nothing) Then
                Me.fensavo_save_print_command_20_0_27OperationCompleted = AddressOf Me.Onfensavo_save_print_command_20_0_27OperationCompleted
            End If
            ' The array carries eleven elements; its length and order must match the decorated
            ' synchronous method.
            Me.InvokeAsync("fensavo_save_print_command_20_0_27", New Object() {company_id, company_key, print_text, print_date, work_order_no, strType, card_no, machine_id, employee, part_no, op_number}, Me.fensavo_save_print_command_20_0_27OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the eleven-argument call's own Completed event from the generic completion data.
        ''' </summary>
        Private Sub Onfensavo_save_print_command_20_0_27OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_print_command_20_0_27CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_print_command_20_0_27Completed(Me, New fensavo_save_print_command_20_0_27CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters and reply type as fensavo_save_pallet_flag, sent under its own
        ''' SOAPAction and operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_pallet_flag_3_0", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pallet_flag_3_0(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String) As String
            ' Sends the same five values as fensavo_save_pallet_flag; only the operation name and
            ' SOAP action differ.
            Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_3_0", New Object() {company_id, company_key, print_text, print_date, work_order_no})
            ' Element 0 of the reply holds the returned text, cast directly to String.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form; the IAsyncResult must be passed to Endfensavo_save_pallet_flag_3_0, not to
        ''' the End method of the similarly named operation.
        ''' </summary>
        Public Function Beginfensavo_save_pallet_flag_3_0(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_pallet_flag_3_0", New Object() {company_id, company_key, print_text, print_date, work_order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the request begun above and returns its String or rethrows its error.
        ''' </summary>
        Public Function Endfensavo_save_pallet_flag_3_0(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String)
            Me.fensavo_save_pallet_flag_3_0Async(company_id, company_key, print_text, print_date, work_order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the result is delivered by fensavo_save_pallet_flag_3_0Completed.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_3_0Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal userState As Object)
            If (Me.fensavo_save_pallet_flag_3_0OperationCompleted Is Nothing) Then
                Me.fensavo_save_pallet_flag_3_0OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_3_0OperationCompleted
            End If
            ' Uses its own operation name, so the request goes under the _3_0 SOAP action, not the
            ' one for fensavo_save_pallet_flag.
            Me.InvokeAsync("fensavo_save_pallet_flag_3_0", New Object() {company_id, company_key, print_text, print_date, work_order_no}, Me.fensavo_save_pallet_flag_3_0OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for the _3_0 save; skipped when nothing is subscribed.
        ''' </summary>
        Private Sub Onfensavo_save_pallet_flag_3_0OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pallet_flag_3_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_pallet_flag_3_0Completed(Me, New fensavo_save_pallet_flag_3_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds card_no and a Double good_qty after the five common save arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_pallet_flag_3_0_N", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pallet_flag_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double) As String
            ' good_qty is a Double and so is serialized even when zero; the service cannot tell
            ' zero from not given.
            Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_3_0_N", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty})
            ' Returns the text from the reply, which is Nothing if the reply has no value.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the seven-argument save; the arguments are copied into the request array in the
        ''' synchronous method's order.
        ''' </summary>
        Public Function Beginfensavo_save_pallet_flag_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_pallet_flag_3_0_N", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the seven-argument save started by its Begin method.
        ''' </summary>
        Public Function Endfensavo_save_pallet_flag_3_0_N(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double)
            Me.fensavo_save_pallet_flag_3_0_NAsync(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based seven-argument save, completed through
        ''' fensavo_save_pallet_flag_3_0_NCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal userState As Object)
            If (Me.fensavo_save_pallet_flag_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_save_pallet_flag_3_0_NOperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_3_0_NOperationCompleted
            End If
            ' Seven elements, with card_no sixth and good_qty seventh, matching the synchronous
            ' method.
            Me.InvokeAsync("fensavo_save_pallet_flag_3_0_N", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty}, Me.fensavo_save_pallet_flag_3_0_NOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Relays the completion to subscribers of the _3_0_N event.
        ''' </summary>
        Private Sub Onfensavo_save_pallet_flag_3_0_NOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pallet_flag_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_pallet_flag_3_0_NCompleted(Me, New fensavo_save_pallet_flag_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds dtSF140_dates, an array of Date, after good_qty. It is serialized as a repeated
        ''' list of dates inside its parameter element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_pallet_flag_15_2_143", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pallet_flag_15_2_143(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date) As String
            ' The whole Date array is passed as one element of the argument array, so the service
            ' receives it as a single parameter with many items.
            Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_15_2_143", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates})
            ' Text result from element 0 of the reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin form of the eight-argument save with the date list.
        ''' </summary>
        Public Function Beginfensavo_save_pallet_flag_15_2_143(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_pallet_flag_15_2_143", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the request and returns its String, rethrowing any fault.
        ''' </summary>
        Public Function Endfensavo_save_pallet_flag_15_2_143(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_15_2_143Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date)
            Me.fensavo_save_pallet_flag_15_2_143Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; the result arrives through fensavo_save_pallet_flag_15_2_143Completed.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_15_2_143Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal userState As Object)
            If (Me.fensavo_save_pallet_flag_15_2_143OperationCompleted Is Nothing) Then
                Me.fensavo_save_pallet_flag_15_2_143OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_15_2_143OperationCompleted
            End If
            ' The array goes in as the eighth element, the same position it has in the synchronous
            ' method's parameter list.
            Me.InvokeAsync("fensavo_save_pallet_flag_15_2_143", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates}, Me.fensavo_save_pallet_flag_15_2_143OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the operation's Completed event when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_save_pallet_flag_15_2_143OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pallet_flag_15_2_143CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_pallet_flag_15_2_143Completed(Me, New fensavo_save_pallet_flag_15_2_143CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest save call: the eight values of fensavo_save_pallet_flag_15_2_143 plus
        ''' strErp_system as the ninth parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.palletservice.example/ws/Service1/fensavo_save_pallet_flag_15_2_164", RequestNamespace:="http://www.palletservice.example/ws/Service1", ResponseNamespace:="http://www.palletservice.example/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_pallet_flag_15_2_164(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String) As String
            ' Nine-element request; strErp_system is serialized last and may be Nothing.
            Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_15_2_164", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system})
            ' Returns the reply's text, or Nothing when none is present.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the nine-argument save without blocking.
        ''' </summary>
        Public Function Beginfensavo_save_pallet_flag_15_2_164(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_pallet_flag_15_2_164", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the nine-argument save and returns the String, or throws the request's error.
        ''' </summary>
        Public Function Endfensavo_save_pallet_flag_15_2_164(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_15_2_164Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String)
            Me.fensavo_save_pallet_flag_15_2_164Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based nine-argument save, completed through
        ''' fensavo_save_pallet_flag_15_2_164Completed.
        ''' </summary>
        Public Overloads Sub fensavo_save_pallet_flag_15_2_164Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal userState As Object)
            If (Me.fensavo_save_pallet_flag_15_2_164OperationCompleted Is Nothing) Then
                Me.fensavo_save_pallet_flag_15_2_164OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_15_2_164OperationCompleted
            End If
            ' Nine elements, in the same order as the synchronous method, with the date array
            ' eighth and strErp_system ninth.
            Me.InvokeAsync("fensavo_save_pallet_flag_15_2_164", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system}, Me.fensavo_save_pallet_flag_15_2_164OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last completion bridge: builds this operation's args from the generic ones and raises
        ''' its event only when something is subscribed.
        ''' </summary>
        Private Sub Onfensavo_save_pallet_flag_15_2_164OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_pallet_flag_15_2_164CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_pallet_flag_15_2_164Completed(Me, New fensavo_save_pallet_flag_15_2_164CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
