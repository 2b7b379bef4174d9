' Client-side SOAP calls to a remote web service that update a machine's alarm and notification
' settings, its category and zone, and its calendar, count stop reasons, list running machines,
' and read used setup time. Each operation offers three ways to call it: a blocking call through
' Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and an event-based Async overload over
' InvokeAsync that reports back by raising that operation's Completed event. The blocking and End
' methods read slot 0 of the returned object array as the reply. The event path caches a callback
' delegate per operation, and a private handler turns the base class's InvokeCompletedEventArgs
' into the operation's own event arguments.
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
        ''' The action string and namespaces tell the base protocol how to build the request. With
        ''' literal use and wrapped parameters, the arguments are written as child elements of one
        ''' wrapper element named for the operation, and the reply is read the same way. If the
        ''' action or a namespace is changed on only one side, client or service, the request no
        ''' longer matches what the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_settings_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_update_machine_settings_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String) As Boolean
            ' Invoke finds this operation by the string name, so the string must stay equal to
            ' this method's own name. The array must list all 23 arguments in declared parameter
            ' order, because they are matched to parameters by position, not by name. For example,
            ' swapping email1 and email2 here would send each address under the other's element
            ' without any error.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_settings_3_0_S", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready})
            ' Slot 0 of the result array holds the service's return value, and any out values
            ' would follow it. CType from Object to Boolean is a runtime conversion, so a Nothing
            ' in that slot becomes False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_update_machine_settings_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same request without blocking and returns at once. The callback runs when
            ' the reply arrives, and asyncState is carried on the IAsyncResult. The name string
            ' still points at the blocking method, whose attribute supplies the SOAP metadata.
            Return Me.BeginInvoke("fensavo_update_machine_settings_3_0_S", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_update_machine_settings_3_0_S(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' EndInvoke waits for the call started by the matching Begin method and rethrows any
            ' exception that call hit, so a failure surfaces here and not in Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Uses the same slot and conversion as the blocking form, so both paths give the same
            ' Boolean for the same reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_settings_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String)
            ' Forwards every argument plus Nothing as userState, so Completed handlers for calls
            ' started here get Nothing as UserState and cannot tell those calls apart by state.
            Me.fensavo_update_machine_settings_3_0_SAsync(company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_settings_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal email1 As String, ByVal email2 As String, ByVal sms_nr As String, ByVal email_starttime As Date, ByVal sms_starttime As Date, ByVal email_alarm As Boolean, ByVal sms_alarm As Boolean, ByVal machine_block As Boolean, ByVal pager As Boolean, ByVal pager_id As String, ByVal pager_group_id As String, ByVal alarm_on_drec As Boolean, ByVal alarm_on_stop As Boolean, ByVal order_ready_alarm As Boolean, ByVal remaining_time_order_ready As Integer, ByVal sms_order_ready As String, ByVal email_order_ready As String, ByVal pager_id_order_ready As String, ByVal pager_group_order_ready As String, ByVal userState As Object)
            ' The completion delegate is built only on the first event-based call. It is then kept
            ' in the field, so later calls reuse one delegate instead of creating a new one each
            ' time.
            If (Me.fensavo_update_machine_settings_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_settings_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_machine_settings_3_0_SOperationCompleted
            End If
            ' InvokeAsync runs the request in the background and later calls the cached delegate
            ' with an InvokeCompletedEventArgs. Under the event-based pattern, that callback is
            ' posted to the synchronization context captured when the call began, so a call
            ' started on a UI thread completes on that thread. userState is passed through
            ' unchanged.
            Me.InvokeAsync("fensavo_update_machine_settings_3_0_S", New Object() {company_id, company_key, machine_id, username, email1, email2, sms_nr, email_starttime, sms_starttime, email_alarm, sms_alarm, machine_block, pager, pager_id, pager_group_id, alarm_on_drec, alarm_on_stop, order_ready_alarm, remaining_time_order_ready, sms_order_ready, email_order_ready, pager_id_order_ready, pager_group_order_ready}, Me.fensavo_update_machine_settings_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Connects the base class's untyped completion callback to this operation's own event; arg
        ''' arrives as the InvokeCompletedEventArgs built by InvokeAsync.
        ''' </summary>
        Private Sub Onfensavo_update_machine_settings_3_0_SOperationCompleted(ByVal arg As Object)
            ' The CompletedEvent field is the hidden delegate that Visual Basic creates behind the
            ' Completed event. It is Nothing while no handler is attached, and in that case the
            ' outcome, including any error, is dropped.
            If (Not (Me.fensavo_update_machine_settings_3_0_SCompletedEvent) Is Nothing) Then
                ' The cast only narrows the object type. The base class passes this exact type, so
                ' the cast does not convert anything.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they are. When the
                ' call failed or was cancelled, Results carries no usable reply, so handlers
                ' should check Error and Cancelled first.
                RaiseEvent fensavo_update_machine_settings_3_0_SCompleted(Me, New fensavo_update_machine_settings_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the settings update. The six parameters below become six child elements
        ''' of the wrapper, in declaration order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_cat_zone", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_update_machine_cat_zone(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal category As String, ByVal zone As String) As Boolean
            ' category and zone are elements 4 and 5 of the array. Nothing checks them before
            ' sending, so empty or Nothing strings go to the serializer as given.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_cat_zone", New Object() {company_id, company_key, machine_id, username, category, zone})
            ' The Boolean reply is read from slot 0, and a Nothing there converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_update_machine_cat_zone(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal category As String, ByVal zone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The IAsyncResult returned here must later be passed to the matching End method, both
            ' to collect the Boolean and to see any exception.
            Return Me.BeginInvoke("fensavo_update_machine_cat_zone", New Object() {company_id, company_key, machine_id, username, category, zone}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_update_machine_cat_zone(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Blocks if the call is still running, then returns the reply or throws the call's
            ' error.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_cat_zoneAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal category As String, ByVal zone As String)
            ' A convenience form that supplies Nothing as the caller state.
            Me.fensavo_update_machine_cat_zoneAsync(company_id, company_key, machine_id, username, category, zone, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_cat_zoneAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal category As String, ByVal zone As String, ByVal userState As Object)
            ' Each operation has its own cached delegate field, so completions of this update are
            ' always routed to its own handler and never to another operation's event.
            If (Me.fensavo_update_machine_cat_zoneOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_cat_zoneOperationCompleted = AddressOf Me.Onfensavo_update_machine_cat_zoneOperationCompleted
            End If
            ' The six arguments go in the same order as in the blocking call. The delegate passed
            ' here is the one cached just above.
            Me.InvokeAsync("fensavo_update_machine_cat_zone", New Object() {company_id, company_key, machine_id, username, category, zone}, Me.fensavo_update_machine_cat_zoneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the category and zone call finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub Onfensavo_update_machine_cat_zoneOperationCompleted(ByVal arg As Object)
            ' With no subscriber, nothing is raised and the result is discarded.
            If (Not (Me.fensavo_update_machine_cat_zoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new event arguments carry the InvokeCompletedEventArgs values unchanged,
                ' including the caller's userState.
                RaiseEvent fensavo_update_machine_cat_zoneCompleted(Me, New fensavo_update_machine_cat_zoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The calendar is sent as a single string. The client does not check its format, so any
        ''' text reaches the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_calendar", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_update_machine_calendar(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String) As Boolean
            ' The five arguments are placed by position; calendar is the last, at index 4.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_calendar", New Object() {company_id, company_key, machine_id, username, calendar})
            ' Reads the Boolean reply from slot 0 in the same way as the other updates.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_update_machine_calendar(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form sends the same five-element array as the blocking call.
            Return Me.BeginInvoke("fensavo_update_machine_calendar", New Object() {company_id, company_key, machine_id, username, calendar}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_update_machine_calendar(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any error from the calendar call is rethrown here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_calendarAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_update_machine_calendarAsync(company_id, company_key, machine_id, username, calendar, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_calendarAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String, ByVal userState As Object)
            ' Builds the calendar completion delegate once and keeps it for later calls.
            If (Me.fensavo_update_machine_calendarOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_calendarOperationCompleted = AddressOf Me.Onfensavo_update_machine_calendarOperationCompleted
            End If
            ' Starts the background call. The result is delivered through the delegate cached
            ' above.
            Me.InvokeAsync("fensavo_update_machine_calendar", New Object() {company_id, company_key, machine_id, username, calendar}, Me.fensavo_update_machine_calendarOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the untyped completion into the calendar update's own event.
        ''' </summary>
        Private Sub Onfensavo_update_machine_calendarOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_machine_calendarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when at least one handler is attached.
                RaiseEvent fensavo_update_machine_calendarCompleted(Me, New fensavo_update_machine_calendarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate operation with the same parameter list as the plain calendar update but a
        ''' different action and name. Choosing one or the other changes which server operation
        ''' runs; the client-side handling is the same.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_machine_calendar_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_update_machine_calendar_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String) As Boolean
            ' The name string must match this method, not the plain calendar method. Otherwise
            ' Invoke would use the other operation's metadata.
            Dim results() As Object = Me.Invoke("fensavo_update_machine_calendar_3_0_S", New Object() {company_id, company_key, machine_id, username, calendar})
            ' A missing reply converts to False, the same value as a reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_update_machine_calendar_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same argument order as the plain calendar Begin call: the identifiers
            ' first, then username, then calendar.
            Return Me.BeginInvoke("fensavo_update_machine_calendar_3_0_S", New Object() {company_id, company_key, machine_id, username, calendar}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_update_machine_calendar_3_0_S(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same slot 0 conversion to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_calendar_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String)
            ' Forwards to the overload with state, passing Nothing.
            Me.fensavo_update_machine_calendar_3_0_SAsync(company_id, company_key, machine_id, username, calendar, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_update_machine_calendar_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal username As String, ByVal calendar As String, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the plain calendar one, so
            ' the two Completed events stay apart.
            If (Me.fensavo_update_machine_calendar_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_update_machine_calendar_3_0_SOperationCompleted = AddressOf Me.Onfensavo_update_machine_calendar_3_0_SOperationCompleted
            End If
            ' Starts the background call for this calendar operation.
            Me.InvokeAsync("fensavo_update_machine_calendar_3_0_S", New Object() {company_id, company_key, machine_id, username, calendar}, Me.fensavo_update_machine_calendar_3_0_SOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this calendar operation's own Completed event when the call ends.
        ''' </summary>
        Private Sub Onfensavo_update_machine_calendar_3_0_SOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_update_machine_calendar_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a failed call still reaches
                ' subscribers.
                RaiseEvent fensavo_update_machine_calendar_3_0_SCompleted(Me, New fensavo_update_machine_calendar_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer count for one machine and one date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_number_of_stop_reason", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_get_number_of_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal date24 As Date) As Integer
            ' date24 is sent as an XML date-time value. The client does not cut it down to a day,
            ' so any time part is sent too.
            Dim results() As Object = Me.Invoke("fensavo_get_number_of_stop_reason", New Object() {company_id, company_key, machine_id, date24})
            ' A Nothing reply converts to 0, which looks the same as a real count of zero.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_get_number_of_stop_reason(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal date24 As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form with the same four-element array, with the date last.
            Return Me.BeginInvoke("fensavo_get_number_of_stop_reason", New Object() {company_id, company_key, machine_id, date24}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_get_number_of_stop_reason(ByVal asyncResult As System.IAsyncResult) As Integer
            ' Waits for completion and converts slot 0 to Integer.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_get_number_of_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal date24 As Date)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_number_of_stop_reasonAsync(company_id, company_key, machine_id, date24, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_get_number_of_stop_reasonAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal date24 As Date, ByVal userState As Object)
            ' Creates the count operation's callback delegate on first use.
            If (Me.fensavo_get_number_of_stop_reasonOperationCompleted Is Nothing) Then
                Me.fensavo_get_number_of_stop_reasonOperationCompleted = AddressOf Me.Onfensavo_get_number_of_stop_reasonOperationCompleted
            End If
            ' Starts the background request for the count.
            Me.InvokeAsync("fensavo_get_number_of_stop_reason", New Object() {company_id, company_key, machine_id, date24}, Me.fensavo_get_number_of_stop_reasonOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion into the count operation's own event.
        ''' </summary>
        Private Sub Onfensavo_get_number_of_stop_reasonOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_number_of_stop_reasonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the count from the event arguments only after checking Error.
                RaiseEvent fensavo_get_number_of_stop_reasonCompleted(Me, New fensavo_get_number_of_stop_reasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of Integer values for one department string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_machines", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_get_running_machines(ByVal company_id As String, ByVal company_key As String, ByVal department As String) As Integer()
            ' Only three arguments are sent: the company id, the company key and the department.
            Dim results() As Object = Me.Invoke("fensavo_get_running_machines", New Object() {company_id, company_key, department})
            ' CType to Integer() is a reference cast, not a conversion, so a Nothing reply stays
            ' Nothing. Callers must check for Nothing before reading Length or looping.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Function Beginfensavo_get_running_machines(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form of the department query.
            Return Me.BeginInvoke("fensavo_get_running_machines", New Object() {company_id, company_key, department}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_get_running_machines(ByVal asyncResult As System.IAsyncResult) As Integer()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same reference cast as the blocking form, so Nothing comes through unchanged.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_get_running_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_running_machinesAsync(company_id, company_key, department, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_get_running_machinesAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal userState As Object)
            ' Caches the department query's completion delegate on its first use.
            If (Me.fensavo_get_running_machinesOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_machinesOperationCompleted = AddressOf Me.Onfensavo_get_running_machinesOperationCompleted
            End If
            ' Starts the background department query.
            Me.InvokeAsync("fensavo_get_running_machines", New Object() {company_id, company_key, department}, Me.fensavo_get_running_machinesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the department query's Completed event with the array result inside its
        ''' arguments.
        ''' </summary>
        Private Sub Onfensavo_get_running_machinesOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_machinesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array reaches subscribers as part of Results, without being copied here.
                RaiseEvent fensavo_get_running_machinesCompleted(Me, New fensavo_get_running_machinesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the department query, but the filter is a pair of strings, a criteria name and a
        ''' value, passed straight through.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_running_machines_by_Criteria", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_get_running_machines_by_Criteria(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteriaValue As String) As Integer()
            ' strCriteria is element 2 and strCriteriaValue is element 3. Reversing them would
            ' send the value under the criteria element.
            Dim results() As Object = Me.Invoke("fensavo_get_running_machines_by_Criteria", New Object() {company_id, company_key, strCriteria, strCriteriaValue})
            ' Reference cast of slot 0, so a Nothing reply stays Nothing.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Function Beginfensavo_get_running_machines_by_Criteria(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteriaValue As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form of the criteria query, with the same four-element order.
            Return Me.BeginInvoke("fensavo_get_running_machines_by_Criteria", New Object() {company_id, company_key, strCriteria, strCriteriaValue}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_get_running_machines_by_Criteria(ByVal asyncResult As System.IAsyncResult) As Integer()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Returns the array from the finished call, or rethrows its error.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_get_running_machines_by_CriteriaAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteriaValue As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_get_running_machines_by_CriteriaAsync(company_id, company_key, strCriteria, strCriteriaValue, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_get_running_machines_by_CriteriaAsync(ByVal company_id As String, ByVal company_key As String, ByVal strCriteria As String, ByVal strCriteriaValue As String, ByVal userState As Object)
            ' Caches the criteria query's delegate the first time it is needed.
            If (Me.fensavo_get_running_machines_by_CriteriaOperationCompleted Is Nothing) Then
                Me.fensavo_get_running_machines_by_CriteriaOperationCompleted = AddressOf Me.Onfensavo_get_running_machines_by_CriteriaOperationCompleted
            End If
            ' Starts the background criteria query.
            Me.InvokeAsync("fensavo_get_running_machines_by_Criteria", New Object() {company_id, company_key, strCriteria, strCriteriaValue}, Me.fensavo_get_running_machines_by_CriteriaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Connects completion of the criteria query to its event.
        ''' </summary>
        Private Sub Onfensavo_get_running_machines_by_CriteriaOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_running_machines_by_CriteriaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the finished call's values to subscribers unchanged.
                RaiseEvent fensavo_get_running_machines_by_CriteriaCompleted(Me, New fensavo_get_running_machines_by_CriteriaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Double for a card number and a stop reason.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_used_setup_time", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_used_setup_time(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String) As Double
            ' card_no and stop_reason are sent as strings, with no conversion or check.
            Dim results() As Object = Me.Invoke("fensavo_used_setup_time", New Object() {company_id, company_key, card_no, stop_reason})
            ' A Nothing reply converts to 0.0, which looks the same as a real zero.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_used_setup_time(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form with the same four arguments.
            Return Me.BeginInvoke("fensavo_used_setup_time", New Object() {company_id, company_key, card_no, stop_reason}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_used_setup_time(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts slot 0 to Double after the call has finished.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_used_setup_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_used_setup_timeAsync(company_id, company_key, card_no, stop_reason, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_used_setup_timeAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal userState As Object)
            ' Caches the setup time operation's completion delegate on first use.
            If (Me.fensavo_used_setup_timeOperationCompleted Is Nothing) Then
                Me.fensavo_used_setup_timeOperationCompleted = AddressOf Me.Onfensavo_used_setup_timeOperationCompleted
            End If
            ' Starts the background setup time request.
            Me.InvokeAsync("fensavo_used_setup_time", New Object() {company_id, company_key, card_no, stop_reason}, Me.fensavo_used_setup_timeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the setup time operation's Completed event.
        ''' </summary>
        Private Sub Onfensavo_used_setup_timeOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_used_setup_timeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through to subscribers unchanged.
                RaiseEvent fensavo_used_setup_timeCompleted(Me, New fensavo_used_setup_timeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the setup time call, plus a location string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_used_setup_time_24A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_used_setup_time_24A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String) As Double
            ' location is the fifth element, at index 4, after card_no and stop_reason.
            Dim results() As Object = Me.Invoke("fensavo_used_setup_time_24A", New Object() {company_id, company_key, card_no, stop_reason, location})
            ' Converts slot 0 to Double, so a Nothing reply becomes 0.0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_used_setup_time_24A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form, with location again at index 4.
            Return Me.BeginInvoke("fensavo_used_setup_time_24A", New Object() {company_id, company_key, card_no, stop_reason, location}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_used_setup_time_24A(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Waits for the call, then converts the reply to Double.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_used_setup_time_24AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String)
            ' Forwards with Nothing as userState.
            Me.fensavo_used_setup_time_24AAsync(company_id, company_key, card_no, stop_reason, location, Nothing)
        End Sub
        
        '''<remarks/>
        Overloads Sub fensavo_used_setup_time_24AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String, ByVal userState As Object)
            ' This operation has its own delegate field, separate from the plain setup time call.
            If (Me.fensavo_used_setup_time_24AOperationCompleted Is Nothing) Then
                Me.fensavo_used_setup_time_24AOperationCompleted = AddressOf Me.Onfensavo_used_setup_time_24AOperationCompleted
            End If
            ' Starts the background call with all five arguments.
            Me.InvokeAsync("fensavo_used_setup_time_24A", New Object() {company_id, company_key, card_no, stop_reason, location}, Me.fensavo_used_setup_time_24AOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises this operation's Completed event when the call ends.
        ''' </summary>
        Private Sub Onfensavo_used_setup_time_24AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_used_setup_time_24ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result travels in Results; subscribers read it only after checking Error.
                RaiseEvent fensavo_used_setup_time_24ACompleted(Me, New fensavo_used_setup_time_24ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds p_order after location, for six string arguments in all.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_used_setup_time_3_0_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Function fensavo_used_setup_time_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String, ByVal p_order As String) As Double
            ' p_order is the last element, at index 5. Any new parameter must be placed in the
            ' array at its declared position.
            Dim results() As Object = Me.Invoke("fensavo_used_setup_time_3_0_A", New Object() {company_id, company_key, card_no, stop_reason, location, p_order})
            ' A Nothing reply becomes 0.0.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Function Beginfensavo_used_setup_time_3_0_A(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String, ByVal p_order As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin form with the same six-element array.
            Return Me.BeginInvoke("fensavo_used_setup_time_3_0_A", New Object() {company_id, company_key, card_no, stop_reason, location, p_order}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Function Endfensavo_used_setup_time_3_0_A(ByVal asyncResult As System.IAsyncResult) As Double
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Converts the finished call's slot 0 to Double, or rethrows its error.
            Return CType(results(0),Double)
        End Function
        
        '''<remarks/>
        Overloads Sub fensavo_used_setup_time_3_0_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal card_no As String, ByVal stop_reason As String, ByVal location As String, ByVal p_order As String)
            ' Forwards all six arguments plus Nothing as userState to the overload that accepts a
            ' state object.
            Me.fensavo_used_setup_time_3_0_AAsync(company_id, company_key, card_no, stop_reason, location, p_order, Nothing)
        End Sub
        
    End Class
    
End Namespace
