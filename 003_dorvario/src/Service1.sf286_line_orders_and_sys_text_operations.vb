' Client-side SOAP proxy members that send named remote operations over HTTP and turn their
' replies into typed values or completion events. The operations cover history rebuilds, a
' suggested-quantity lookup, starting and ending work orders at a line, and bulk loads of system
' text and translations. Most operations come in several forms that build the same positional
' argument array: a blocking call through Invoke, a Begin/End pair over BeginInvoke and EndInvoke,
' and event-based overloads over InvokeAsync. The event-based forms keep one completion delegate
' per operation in a field that is created on first use. The inherited protocol calls that
' delegate when the reply or fault arrives, and it raises the matching Completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global

    Partial Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Event-based form that returns at once. The outcome is reported later through the
        ''' fensavo_update_historical_history_per_day_intervalCompleted event, with userState handed
        ''' back unchanged so the handler can tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub fensavo_update_historical_history_per_day_intervalAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strTo_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal signature As String, ByVal userState As Object)
            ' The delegate is built only on the first call and then reused, so repeated calls do
            ' not allocate a new callback each time.
            If (Me.fensavo_update_historical_history_per_day_intervalOperationCompleted Is Nothing) Then
                Me.fensavo_update_historical_history_per_day_intervalOperationCompleted = AddressOf Me.Onfensavo_update_historical_history_per_day_intervalOperationCompleted
            End If
            ' InvokeAsync records the call under userState. While calls are still pending, each
            ' one should carry a distinct userState, because the base class tracks and cancels
            ' pending calls by that object.
            Me.InvokeAsync("fensavo_update_historical_history_per_day_interval", New Object() {company_id, company_key, strStart_machine, strTo_machine, strStart_date, strEnd_date, signature}, Me.fensavo_update_historical_history_per_day_intervalOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when the base class finishes the call. Under the event-based pattern it is posted
        ''' through the synchronization context that was current when the call started, so a UI
        ''' caller gets it on its own thread.
        ''' </summary>
        Private Sub Onfensavo_update_historical_history_per_day_intervalOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field checks for subscribers. With none attached,
            ' nothing is raised, so a result or a fault from the call is silently dropped.
            If (Not (Me.fensavo_update_historical_history_per_day_intervalCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so this cast cannot
                ' fail for callbacks it schedules.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on, together with any Error. Converting the
                ' first element to a typed value is left to the event-args class.
                RaiseEvent fensavo_update_historical_history_per_day_intervalCompleted(Me, New fensavo_update_historical_history_per_day_intervalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Document/literal wrapped binding: the request is one element named after the operation,
        ''' and each parameter becomes a child element named after the parameter. Renaming a
        ''' parameter therefore changes the XML sent, even though callers compile unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_recreate_history_per_day_asynch", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Sub fensavo_recreate_history_per_day_asynch(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strEnd_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strSignature As String)
            ' Blocks until the reply arrives. The operation declares no return value, so the
            ' result array is ignored, and a SOAP fault is thrown as an exception from here.
            Me.Invoke("fensavo_recreate_history_per_day_asynch", New Object() {company_id, company_key, strStart_machine, strEnd_machine, strStart_date, strEnd_date, strSignature})
        End Sub

        ''' <summary>
        ''' Starts the call and returns at once. The callback may run on a thread other than the
        ''' caller's, and Endfensavo_recreate_history_per_day_asynch must later receive the returned
        ''' IAsyncResult to finish the call.
        ''' </summary>
        Public Function Beginfensavo_recreate_history_per_day_asynch(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strEnd_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strSignature As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is matched to the attributed method's parameters by position. Its order
            ' must stay identical to the parameter list of
            ' fensavo_recreate_history_per_day_asynch, and the same array appears in the
            ' synchronous, Begin and Async forms, so all three must change together.
            Return Me.BeginInvoke("fensavo_recreate_history_per_day_asynch", New Object() {company_id, company_key, strStart_machine, strEnd_machine, strStart_date, strEnd_date, strSignature}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Waits for completion if the call is still running and rethrows any fault. The value is
        ''' discarded because the operation returns nothing.
        ''' </summary>
        Public Sub Endfensavo_recreate_history_per_day_asynch(ByVal asyncResult As System.IAsyncResult)
            Me.EndInvoke(asyncResult)
        End Sub

        ''' <summary>
        ''' Convenience overload that starts the call with no userState. Only one such call should
        ''' be outstanding at a time, because pending calls are told apart by their userState.
        ''' </summary>
        Public Overloads Sub fensavo_recreate_history_per_day_asynchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strEnd_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strSignature As String)
            Me.fensavo_recreate_history_per_day_asynchAsync(company_id, company_key, strStart_machine, strEnd_machine, strStart_date, strEnd_date, strSignature, Nothing)
        End Sub

        Public Overloads Sub fensavo_recreate_history_per_day_asynchAsync(ByVal company_id As String, ByVal company_key As String, ByVal strStart_machine As String, ByVal strEnd_machine As String, ByVal strStart_date As String, ByVal strEnd_date As String, ByVal strSignature As String, ByVal userState As Object)
            ' The completion field is shared by every event-based call of this operation on this
            ' instance, so it only needs to be set once.
            If (Me.fensavo_recreate_history_per_day_asynchOperationCompleted Is Nothing) Then
                Me.fensavo_recreate_history_per_day_asynchOperationCompleted = AddressOf Me.Onfensavo_recreate_history_per_day_asynchOperationCompleted
            End If
            ' This is the same seven-element array as in the synchronous form, and the two must
            ' change in step.
            Me.InvokeAsync("fensavo_recreate_history_per_day_asynch", New Object() {company_id, company_key, strStart_machine, strEnd_machine, strStart_date, strEnd_date, strSignature}, Me.fensavo_recreate_history_per_day_asynchOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for an operation that has no return value.
        ''' </summary>
        Private Sub Onfensavo_recreate_history_per_day_asynchOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_recreate_history_per_day_asynchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there is no result to expose.
                ' Handlers should check Error and Cancelled to learn whether the remote work
                ' succeeded.
                RaiseEvent fensavo_recreate_history_per_day_asynchCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Returns a Double for the given part_no. The same three arguments are sent in the
        ''' synchronous, Begin and event-based forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_sf285_suggested_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_sf285_suggested_qty(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String) As Double
            ' Invoke returns the deserialized reply parts as an object array. The declared return
            ' value is element 0.
            Dim results() As Object = Me.Invoke("fensavo_get_sf285_suggested_qty", New Object() {company_id, company_key, part_no})
            ' CType unboxes the reply as a Double. If element 0 were Nothing, Visual Basic
            ' conversion would give 0.0 rather than throw.
            Return CType(results(0), Double)
        End Function

        ''' <summary>
        ''' The returned IAsyncResult must be passed to Endfensavo_get_sf285_suggested_qty to obtain
        ''' the Double.
        ''' </summary>
        Public Function Beginfensavo_get_sf285_suggested_qty(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_sf285_suggested_qty", New Object() {company_id, company_key, part_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' asyncResult must come from Beginfensavo_get_sf285_suggested_qty. Any fault from the call
        ''' is thrown here instead of a value being returned.
        ''' </summary>
        Public Function Endfensavo_get_sf285_suggested_qty(ByVal asyncResult As System.IAsyncResult) As Double
            ' EndInvoke blocks until the reply is in, so calling it straight after Begin turns the
            ' pair into a synchronous call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' This is the same element-0 conversion as in the synchronous form, so both forms
            ' yield identical values for the same reply.
            Return CType(results(0), Double)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState. The Double reaches subscribers through
        ''' fensavo_get_sf285_suggested_qtyCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_get_sf285_suggested_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String)
            Me.fensavo_get_sf285_suggested_qtyAsync(company_id, company_key, part_no, Nothing)
        End Sub

        Public Overloads Sub fensavo_get_sf285_suggested_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As String, ByVal userState As Object)
            ' The completion delegate is created lazily. Calls made before any subscriber attaches
            ' still complete, but their result is lost.
            If (Me.fensavo_get_sf285_suggested_qtyOperationCompleted Is Nothing) Then
                Me.fensavo_get_sf285_suggested_qtyOperationCompleted = AddressOf Me.Onfensavo_get_sf285_suggested_qtyOperationCompleted
            End If
            ' The argument order must match the attributed method's parameters, because
            ' InvokeAsync maps them by position.
            Me.InvokeAsync("fensavo_get_sf285_suggested_qty", New Object() {company_id, company_key, part_no}, Me.fensavo_get_sf285_suggested_qtyOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Turns the generic completion data into this operation's own event.
        ''' </summary>
        Private Sub Onfensavo_get_sf285_suggested_qtyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_sf285_suggested_qtyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is forwarded. The event-args type is expected to read
                ' element 0 as the Double.
                RaiseEvent fensavo_get_sf285_suggested_qtyCompleted(Me, New fensavo_get_sf285_suggested_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends card_no, machine_id and strWo_jalvonor with the company credentials and returns
        ''' the server's reply as a String. Its meaning is defined by the remote side, not here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF286_start_WO_at_line", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_SF286_start_WO_at_line(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String) As String
            ' Five arguments, in declaration order. Swapping card_no and machine_id would still
            ' compile, because both are strings, but the server would receive the values under the
            ' wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_SF286_start_WO_at_line", New Object() {company_id, company_key, card_no, machine_id, strWo_jalvonor})
            ' A String reply is cast directly. A Nothing element stays Nothing, so callers should
            ' allow for a null result.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Returns immediately. The String is only available after
        ''' Endfensavo_SF286_start_WO_at_line is called with the IAsyncResult returned here.
        ''' </summary>
        Public Function Beginfensavo_SF286_start_WO_at_line(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF286_start_WO_at_line", New Object() {company_id, company_key, card_no, machine_id, strWo_jalvonor}, callback, asyncState)
        End Function

        ''' <summary>
        ''' asyncResult must come from Beginfensavo_SF286_start_WO_at_line. A fault raised during
        ''' the call surfaces here.
        ''' </summary>
        Public Function Endfensavo_SF286_start_WO_at_line(ByVal asyncResult As System.IAsyncResult) As String
            ' Any exception stored during the asynchronous call is rethrown from this point.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the call without a userState, and the reply is raised through
        ''' fensavo_SF286_start_WO_at_lineCompleted.
        ''' </summary>
        Public Overloads Sub fensavo_SF286_start_WO_at_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String)
            Me.fensavo_SF286_start_WO_at_lineAsync(company_id, company_key, card_no, machine_id, strWo_jalvonor, Nothing)
        End Sub

        ''' <summary>
        ''' Use this overload with a distinct userState when several start requests may be in flight
        ''' together.
        ''' </summary>
        Public Overloads Sub fensavo_SF286_start_WO_at_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String, ByVal userState As Object)
            If (Me.fensavo_SF286_start_WO_at_lineOperationCompleted Is Nothing) Then
                Me.fensavo_SF286_start_WO_at_lineOperationCompleted = AddressOf Me.Onfensavo_SF286_start_WO_at_lineOperationCompleted
            End If
            ' The array mirrors the synchronous form element for element.
            Me.InvokeAsync("fensavo_SF286_start_WO_at_line", New Object() {company_id, company_key, card_no, machine_id, strWo_jalvonor}, Me.fensavo_SF286_start_WO_at_lineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs only for calls started by the event-based overloads, never for the Begin/End pair.
        ''' </summary>
        Private Sub Onfensavo_SF286_start_WO_at_lineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF286_start_WO_at_lineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Packages Results, Error, Cancelled and UserState into the operation-specific
                ' arguments for subscribers.
                RaiseEvent fensavo_SF286_start_WO_at_lineCompleted(Me, New fensavo_SF286_start_WO_at_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has exactly the same parameter shape and return type as fensavo_SF286_start_WO_at_line.
        ''' Only the operation name and SOAP action differ, so a mistyped action string would
        ''' silently call the other operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF286_end_WO_at_line", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_SF286_end_WO_at_line(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String) As String
            ' The operation name passed to Invoke must match the method carrying the
            ' SoapDocumentMethod attribute, since that is how the base class finds the action and
            ' element names.
            Dim results() As Object = Me.Invoke("fensavo_SF286_end_WO_at_line", New Object() {company_id, company_key, card_no, machine_id, strWo_jalvonor})
            ' Returns the first reply element as a String, or Nothing if it is absent.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Same argument array as the synchronous form. Callback and asyncState go to the inherited
        ''' asynchronous machinery, not to the server.
        ''' </summary>
        Public Function Beginfensavo_SF286_end_WO_at_line(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF286_end_WO_at_line", New Object() {company_id, company_key, card_no, machine_id, strWo_jalvonor}, callback, asyncState)
        End Function

        ''' <summary>
        ''' asyncResult must come from Beginfensavo_SF286_end_WO_at_line. A fault raised during the
        ''' call surfaces here.
        ''' </summary>
        Public Function Endfensavo_SF286_end_WO_at_line(ByVal asyncResult As System.IAsyncResult) As String
            ' Blocks until the end request finishes, and surfaces any fault as an exception.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Delegates to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_SF286_end_WO_at_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String)
            Me.fensavo_SF286_end_WO_at_lineAsync(company_id, company_key, card_no, machine_id, strWo_jalvonor, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form. Its result arrives through fensavo_SF286_end_WO_at_lineCompleted, not
        ''' as a return value.
        ''' </summary>
        Public Overloads Sub fensavo_SF286_end_WO_at_lineAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal machine_id As String, ByVal strWo_jalvonor As String, ByVal userState As Object)
            ' This is a separate field from the start operation's, so each operation keeps its own
            ' completion callback.
            If (Me.fensavo_SF286_end_WO_at_lineOperationCompleted Is Nothing) Then
                Me.fensavo_SF286_end_WO_at_lineOperationCompleted = AddressOf Me.Onfensavo_SF286_end_WO_at_lineOperationCompleted
            End If
            ' Same five-element order as in every other form of this operation.
            Me.InvokeAsync("fensavo_SF286_end_WO_at_line", New Object() {company_id, company_key, card_no, machine_id, strWo_jalvonor}, Me.fensavo_SF286_end_WO_at_lineOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Skipped entirely when nothing is subscribed to the completion event.
        ''' </summary>
        Private Sub Onfensavo_SF286_end_WO_at_lineOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_SF286_end_WO_at_lineCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any error is carried in the event arguments rather than thrown, so subscribers
                ' must inspect it.
                RaiseEvent fensavo_SF286_end_WO_at_lineCompleted(Me, New fensavo_SF286_end_WO_at_lineCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends an XmlNode together with a start_record_no/end_record_no pair and gets a Boolean
        ''' back. Under literal encoding, the node's XML is written as-is inside the strxml element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_translation_v20_0_20", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_sys_text_translation_v20_0_20(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer) As Boolean
            ' The two Integer bounds are serialized as XML integers in the positions after the
            ' node. Their meaning as a record window is up to the server.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_translation_v20_0_20", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no})
            ' Unboxes the first element as Boolean. A Nothing element would convert to False,
            ' which cannot be told apart from a reported failure.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin form with the same five arguments. The Boolean comes from
        ''' Endfensavo_update_sys_text_translation_v20_0_20.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_translation_v20_0_20(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_translation_v20_0_20", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks if the call is still running and rethrows a fault instead of returning False.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_translation_v20_0_20(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_20Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer)
            Me.fensavo_update_sys_text_translation_v20_0_20Async(strCompany_id, strCompany_key, strxml, start_record_no, end_record_no, Nothing)
        End Sub

        ''' <summary>
        ''' The XmlNode is serialized when the request is sent, so changes made to it after this
        ''' call returns may or may not be sent.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_20Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_update_sys_text_translation_v20_0_20OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_translation_v20_0_20OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_translation_v20_0_20OperationCompleted
            End If
            ' Argument order here must match the synchronous form.
            Me.InvokeAsync("fensavo_update_sys_text_translation_v20_0_20", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no}, Me.fensavo_update_sys_text_translation_v20_0_20OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the v20_0_20 translation call.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_translation_v20_0_20OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sys_text_translation_v20_0_20CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean stays inside Results, and the operation's event-args type exposes
                ' it.
                RaiseEvent fensavo_update_sys_text_translation_v20_0_20Completed(Me, New fensavo_update_sys_text_translation_v20_0_20CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same as the v20_0_20 translation call, plus a trailing drop_table flag. It is a
        ''' different remote operation with its own action, so both can be called side by side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_translation_v20_0_21", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_sys_text_translation_v20_0_21(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean) As Boolean
            ' drop_table is the sixth array element. Inserting a parameter earlier in the list
            ' would shift every later value.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_translation_v20_0_21", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no, drop_table})
            ' Returns False if element 0 is Nothing, because of the Visual Basic Boolean
            ' conversion.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Six service arguments, then callback and asyncState, which stay on the client.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_translation_v20_0_21(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_translation_v20_0_21", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no, drop_table}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult from Beginfensavo_update_sys_text_translation_v20_0_21.
        ''' Any fault is thrown here.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_translation_v20_0_21(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState, so only one such call should be pending at a time.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_21Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean)
            Me.fensavo_update_sys_text_translation_v20_0_21Async(strCompany_id, strCompany_key, strxml, start_record_no, end_record_no, drop_table, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form. The Boolean arrives through
        ''' fensavo_update_sys_text_translation_v20_0_21Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_21Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean, ByVal userState As Object)
            If (Me.fensavo_update_sys_text_translation_v20_0_21OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_translation_v20_0_21OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_translation_v20_0_21OperationCompleted
            End If
            ' The array includes drop_table, unlike the v20_0_20 form, so the two cannot share an
            ' argument-building helper without a change.
            Me.InvokeAsync("fensavo_update_sys_text_translation_v20_0_21", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no, drop_table}, Me.fensavo_update_sys_text_translation_v20_0_21OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs on the captured synchronization context once the v20_0_21 translation call ends.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_translation_v20_0_21OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sys_text_translation_v20_0_21CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is set when the call was cancelled through its userState, and Results
                ' should then not be relied on.
                RaiseEvent fensavo_update_sys_text_translation_v20_0_21Completed(Me, New fensavo_update_sys_text_translation_v20_0_21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same argument shape as the v20_0_21 translation call, but the node parameter is named
        ''' xmlDoc. Under the wrapped binding, the XML element sent for it is therefore xmlDoc
        ''' rather than strxml.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_v20_0_21", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_sys_text_v20_0_21(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal xmlDoc As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean) As Boolean
            ' Sends the node, the record bounds and drop_table in declaration order.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_v20_0_21", New Object() {strCompany_id, strCompany_key, xmlDoc, start_record_no, end_record_no, drop_table})
            ' First reply element as Boolean. Nothing converts to False.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin form with the same six service arguments.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_v20_0_21(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal xmlDoc As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_v20_0_21", New Object() {strCompany_id, strCompany_key, xmlDoc, start_record_no, end_record_no, drop_table}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the call started by Beginfensavo_update_sys_text_v20_0_21 and rethrows any
        ''' stored fault.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_v20_0_21(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_v20_0_21Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal xmlDoc As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean)
            Me.fensavo_update_sys_text_v20_0_21Async(strCompany_id, strCompany_key, xmlDoc, start_record_no, end_record_no, drop_table, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form, reporting through fensavo_update_sys_text_v20_0_21Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_v20_0_21Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal xmlDoc As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal drop_table As Boolean, ByVal userState As Object)
            ' The delegate field is specific to this operation and is set on first use.
            If (Me.fensavo_update_sys_text_v20_0_21OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_v20_0_21OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_v20_0_21OperationCompleted
            End If
            ' Must stay in the same order as the synchronous form's array.
            Me.InvokeAsync("fensavo_update_sys_text_v20_0_21", New Object() {strCompany_id, strCompany_key, xmlDoc, start_record_no, end_record_no, drop_table}, Me.fensavo_update_sys_text_v20_0_21OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the operation's completion event only when a handler is attached.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_v20_0_21OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sys_text_v20_0_21CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw results and status to the event arguments.
                RaiseEvent fensavo_update_sys_text_v20_0_21Completed(Me, New fensavo_update_sys_text_v20_0_21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Five-argument form without drop_table, and a separate remote operation from v20_0_21.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_v20_0_20", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_sys_text_v20_0_20(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer) As Boolean
            ' The XmlNode, start_record_no and end_record_no follow the two company values, in
            ' declaration order.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_v20_0_20", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no})
            ' Unboxes the Boolean reply. A missing value becomes False.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Begin form. Finish it with Endfensavo_update_sys_text_v20_0_20.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_v20_0_20(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_v20_0_20", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks until the reply is in, and returns its first element as Boolean.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_v20_0_20(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_v20_0_20Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer)
            Me.fensavo_update_sys_text_v20_0_20Async(strCompany_id, strCompany_key, strxml, start_record_no, end_record_no, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form, reporting through fensavo_update_sys_text_v20_0_20Completed.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_v20_0_20Async(ByVal strCompany_id As String, ByVal strCompany_key As String, ByVal strxml As System.Xml.XmlNode, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_update_sys_text_v20_0_20OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_v20_0_20OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_v20_0_20OperationCompleted
            End If
            ' The same five-element array as the synchronous and Begin forms.
            Me.InvokeAsync("fensavo_update_sys_text_v20_0_20", New Object() {strCompany_id, strCompany_key, strxml, start_record_no, end_record_no}, Me.fensavo_update_sys_text_v20_0_20OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the v20_0_20 system text call.
        ''' </summary>
        Private Sub Onfensavo_update_sys_text_v20_0_20OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_sys_text_v20_0_20CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for subscribers.
                RaiseEvent fensavo_update_sys_text_v20_0_20Completed(Me, New fensavo_update_sys_text_v20_0_20CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes a DataSet instead of an XmlNode and returns a String instead of a Boolean. Callers
        ''' moving from the older translation calls must change both the argument they build and how
        ''' they read the outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_sys_text_translation_v20_0_22", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_sys_text_translation_v20_0_22(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean) As String
            ' The DataSet is serialized into the request when the call is sent. bolDrop_table is
            ' sixth, matching the v20_0_21 shape.
            Dim results() As Object = Me.Invoke("fensavo_update_sys_text_translation_v20_0_22", New Object() {company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table})
            ' A Nothing reply element stays Nothing after the String cast.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Begin form with the DataSet argument. Finish it with
        ''' Endfensavo_update_sys_text_translation_v20_0_22.
        ''' </summary>
        Public Function Beginfensavo_update_sys_text_translation_v20_0_22(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_sys_text_translation_v20_0_22", New Object() {company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table}, callback, asyncState)
        End Function

        ''' <summary>
        ''' Rethrows any fault from the call, otherwise returns element 0 as a String.
        ''' </summary>
        Public Function Endfensavo_update_sys_text_translation_v20_0_22(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_22Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean)
            Me.fensavo_update_sys_text_translation_v20_0_22Async(company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based form. Pass a distinct userState when more than one load may be pending.
        ''' </summary>
        Public Overloads Sub fensavo_update_sys_text_translation_v20_0_22Async(ByVal company_id As String, ByVal company_key As String, ByVal dsSys_text As System.Data.DataSet, ByVal start_record_no As Integer, ByVal end_record_no As Integer, ByVal bolDrop_table As Boolean, ByVal userState As Object)
            ' The completion delegate is assigned only on the first event-based call and reused
            ' after that.
            If (Me.fensavo_update_sys_text_translation_v20_0_22OperationCompleted Is Nothing) Then
                Me.fensavo_update_sys_text_translation_v20_0_22OperationCompleted = AddressOf Me.Onfensavo_update_sys_text_translation_v20_0_22OperationCompleted
            End If
            ' The argument array must keep the same six-element order as the synchronous and Begin
            ' forms.
            Me.InvokeAsync("fensavo_update_sys_text_translation_v20_0_22", New Object() {company_id, company_key, dsSys_text, start_record_no, end_record_no, bolDrop_table}, Me.fensavo_update_sys_text_translation_v20_0_22OperationCompleted, userState)
        End Sub

    End Class

End Namespace
