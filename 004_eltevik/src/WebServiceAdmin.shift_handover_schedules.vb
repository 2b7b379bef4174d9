' Client proxy methods that send admin requests about shift handover schedules (spelled "overhand"
' in some operation names), internal activity time schedules and a date-code list to a remote SOAP
' service, using the SoapHttpClientProtocol base class. Each operation has three calling styles,
' and all of them reach the base class through the operation's name string: a blocking call
' through Invoke, a Begin/End pair through BeginInvoke and EndInvoke, and an event-based Async
' call through InvokeAsync. In the event-based style, a completion delegate is kept in a
' per-operation field, created on first use, and it raises that operation's Completed event. Fetch
' calls return the first reply slot as a DataSet, while save, update and delete calls return it as
' a Boolean.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global
    
    Partial Public Class WebServiceAdmin
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_shift_overhand_schedules", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_shift_overhand_schedules(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives. It finds the SOAP metadata by the name
            ' string, so that string must equal the name of this method, which carries the
            ' SoapDocumentMethod attribute. The object array is serialised by position against
            ' this method's parameters, so its order must follow the signature. A SOAP fault or
            ' transport error is thrown from here as an exception instead of coming back as a
            ' value.
            Dim results() As Object = Me.Invoke("fensavo_get_shift_overhand_schedules", New Object() {company_id, company_key})
            ' The operation's return value is in slot 0 of the results array. If the reply held no
            ' value, the cast gives Nothing. If it held some other type, the cast throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_shift_overhand_schedules(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Starts the same request without blocking and returns at once. The IAsyncResult it
            ' returns must later go to the matching End method, which is where the reply or the
            ' error is collected. callback and asyncState are passed to the base class unchanged.
            Return Me.BeginInvoke("fensavo_get_shift_overhand_schedules", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_shift_overhand_schedules(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request is still running. It also rethrows any error from the
            ' request, so a failure shows up here and not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_overhand_schedulesAsync(ByVal company_id As String, ByVal company_key As String)
            ' This shorter overload passes Nothing as userState. Completion events from
            ' overlapping calls made this way therefore cannot be told apart by their UserState.
            Me.fensavo_get_shift_overhand_schedulesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_shift_overhand_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous call of this operation
            ' and reused on later ones, so every such call ends in the same handler below.
            If (Me.fensavo_get_shift_overhand_schedulesOperationCompleted Is Nothing) Then
                Me.fensavo_get_shift_overhand_schedulesOperationCompleted = AddressOf Me.Onfensavo_get_shift_overhand_schedulesOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the base class
            ' calls the stored delegate with an InvokeCompletedEventArgs, and userState reaches
            ' that object unchanged.
            Me.InvokeAsync("fensavo_get_shift_overhand_schedules", New Object() {company_id, company_key}, Me.fensavo_get_shift_overhand_schedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished asynchronous call of this operation. It does not convert the
        ''' reply itself; it only passes the base-class result on to subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_shift_overhand_schedulesOperationCompleted(ByVal arg As Object)
            ' The hidden event field is Nothing while no handler is attached. In that case the
            ' results, the error and the cancellation flag of the finished call are dropped
            ' without notice.
            If (Not (Me.fensavo_get_shift_overhand_schedulesCompletedEvent) Is Nothing) Then
                ' The base class passes its completion data as Object, so it is narrowed here to
                ' InvokeCompletedEventArgs before its parts are read.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, Error, Cancelled flag and UserState are copied into the
                ' operation's own event-args type, and the event is raised with Me as sender.
                RaiseEvent fensavo_get_shift_overhand_schedulesCompleted(Me, New fensavo_get_shift_overhand_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_internal_activity_time_schedules", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_internal_activity_time_schedules(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Sends only the two company arguments, in the same order as the schedule fetch above,
            ' but under a different operation name. The name string is what picks the SOAP action
            ' and element names.
            Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_time_schedules", New Object() {company_id, company_key})
            ' Slot 0 is cast to DataSet, as in the other fetch. A reply without a value gives
            ' Nothing, so callers must check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_internal_activity_time_schedules(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start for the activity-time fetch. The name string here must match the
            ' one used by the blocking method, otherwise the base class finds different metadata.
            Return Me.BeginInvoke("fensavo_get_internal_activity_time_schedules", New Object() {company_id, company_key}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_internal_activity_time_schedules(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only an IAsyncResult that came from the Begin method just above; one from
            ' another operation's Begin call would be read against the wrong reply layout.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_time_schedulesAsync(ByVal company_id As String, ByVal company_key As String)
            ' Sends Nothing as userState, so a Completed handler sees no caller-specific token for
            ' calls made through this overload.
            Me.fensavo_get_internal_activity_time_schedulesAsync(company_id, company_key, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_internal_activity_time_schedulesAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate for this operation lives in its own field, separate from the other
            ' operations, so each operation's completions are routed to their own handler.
            If (Me.fensavo_get_internal_activity_time_schedulesOperationCompleted Is Nothing) Then
                Me.fensavo_get_internal_activity_time_schedulesOperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_time_schedulesOperationCompleted
            End If
            ' The argument array is built anew on each call, so changes the caller makes after
            ' this call returns do not alter what was queued.
            Me.InvokeAsync("fensavo_get_internal_activity_time_schedules", New Object() {company_id, company_key}, Me.fensavo_get_internal_activity_time_schedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through the delegate stored above, and only after InvokeAsync for this
        ''' operation has finished.
        ''' </summary>
        Private Sub Onfensavo_get_internal_activity_time_schedulesOperationCompleted(ByVal arg As Object)
            ' With no subscriber the reply is discarded. Attach the Completed handler before
            ' starting the call, or its reply is lost.
            If (Not (Me.fensavo_get_internal_activity_time_schedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the reply from the event-args object built here. The error and
                ' cancelled flag are passed along as given, without being checked here.
                RaiseEvent fensavo_get_internal_activity_time_schedulesCompleted(Me, New fensavo_get_internal_activity_time_schedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_delete_shift_handover_schedule", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_delete_shift_handover_schedule(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As Boolean
            ' The Integer record_no is boxed into the Object array as the third element, after the
            ' two company arguments. For example, company_id "A", company_key "K" and record_no 7
            ' give the array {"A", "K", 7}, sent in that order.
            Dim results() As Object = Me.Invoke("fensavo_delete_shift_handover_schedule", New Object() {company_id, company_key, record_no})
            ' Under VB conversion rules, a missing reply value cast to Boolean becomes False. So a
            ' False result alone does not tell an empty reply apart from a service answer of
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_delete_shift_handover_schedule(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant sends the same three-element array. Its order must match the
            ' blocking delete method, because both use that method's metadata.
            Return Me.BeginInvoke("fensavo_delete_shift_handover_schedule", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_delete_shift_handover_schedule(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Any error from the delete request is rethrown at this point, when the call is
            ' collected.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Slot 0 is read as a Boolean, the same way the blocking delete reads it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_shift_handover_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            ' Passes Nothing as the fourth, userState, argument and leaves the other three
            ' arguments unchanged.
            Me.fensavo_delete_shift_handover_scheduleAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_delete_shift_handover_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Initialised on the first call. Later calls only check the field and move on.
            If (Me.fensavo_delete_shift_handover_scheduleOperationCompleted Is Nothing) Then
                Me.fensavo_delete_shift_handover_scheduleOperationCompleted = AddressOf Me.Onfensavo_delete_shift_handover_scheduleOperationCompleted
            End If
            ' record_no travels as an Integer. The service sees the same element order as in the
            ' blocking delete.
            Me.InvokeAsync("fensavo_delete_shift_handover_schedule", New Object() {company_id, company_key, record_no}, Me.fensavo_delete_shift_handover_scheduleOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_delete_shift_handover_scheduleOperationCompleted(ByVal arg As Object)
            ' As in the other handlers, the delete result reaches callers only if someone has
            ' subscribed to the delete Completed event.
            If (Not (Me.fensavo_delete_shift_handover_scheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome stays inside invokeArgs.Results at this point. It is not
                ' unboxed here.
                RaiseEvent fensavo_delete_shift_handover_scheduleCompleted(Me, New fensavo_delete_shift_handover_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_shift_handover_schedule", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_shift_handover_schedule(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String) As Boolean
            ' Seven arguments are sent in signature order: company_id, company_key, schedule,
            ' minutes_back, department, category, zone. Reordering the array without also changing
            ' the signature would send values under the wrong element names.
            Dim results() As Object = Me.Invoke("fensavo_save_shift_handover_schedule", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone})
            ' True or False comes from reply slot 0. An empty slot is read as False, as in the
            ' delete method.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_shift_handover_schedule(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same seven values as the blocking save, followed by callback and asyncState, which
            ' are not sent to the service.
            Return Me.BeginInvoke("fensavo_save_shift_handover_schedule", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_shift_handover_schedule(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' The save result is available only after this call. Calling End before the request
            ' finishes makes the caller wait.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_shift_handover_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String)
            ' The seven-argument overload adds Nothing as userState and forwards everything else
            ' in the same order.
            Me.fensavo_save_shift_handover_scheduleAsync(company_id, company_key, schedule, minutes_back, department, category, zone, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_shift_handover_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal userState As Object)
            ' This save operation has its own delegate field, distinct from the update and
            ' suffixed save operations, even though their argument lists overlap.
            If (Me.fensavo_save_shift_handover_scheduleOperationCompleted Is Nothing) Then
                Me.fensavo_save_shift_handover_scheduleOperationCompleted = AddressOf Me.Onfensavo_save_shift_handover_scheduleOperationCompleted
            End If
            ' The argument order matches the blocking save, because InvokeAsync reads the same
            ' metadata by the same name string.
            Me.InvokeAsync("fensavo_save_shift_handover_schedule", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone}, Me.fensavo_save_shift_handover_scheduleOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_shift_handover_scheduleOperationCompleted(ByVal arg As Object)
            ' A save finished without a subscriber leaves no trace for the caller.
            If (Not (Me.fensavo_save_shift_handover_scheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The save event carries the raw results array, so subscribers read the Boolean
                ' through the save event-args type.
                RaiseEvent fensavo_save_shift_handover_scheduleCompleted(Me, New fensavo_save_shift_handover_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_shift_handover_schedule_20_0_15", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_shift_handover_schedule_20_0_15(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal message_group As String) As Boolean
            ' Same first seven arguments as the plain save, with message_group as the eighth. The
            ' name string is different, so this is a separate SOAP action, and the plain save
            ' stays callable on its own.
            Dim results() As Object = Me.Invoke("fensavo_save_shift_handover_schedule_20_0_15", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, message_group})
            ' Returns the service's Boolean from slot 0. A missing value is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_shift_handover_schedule_20_0_15(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal message_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Eight values go to the service, with message_group last. callback and asyncState
            ' stay local to the client.
            Return Me.BeginInvoke("fensavo_save_shift_handover_schedule_20_0_15", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, message_group}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_shift_handover_schedule_20_0_15(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Must receive the IAsyncResult from the Begin call just above. The reply layout
            ' belongs to the message_group save, not the plain one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_shift_handover_schedule_20_0_15Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal message_group As String)
            ' Forwards all eight arguments and adds Nothing as userState.
            Me.fensavo_save_shift_handover_schedule_20_0_15Async(company_id, company_key, schedule, minutes_back, department, category, zone, message_group, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_shift_handover_schedule_20_0_15Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal message_group As String, ByVal userState As Object)
            ' The delegate field for this suffixed save is separate from the plain save's field,
            ' so the two operations' completions never share a handler.
            If (Me.fensavo_save_shift_handover_schedule_20_0_15OperationCompleted Is Nothing) Then
                Me.fensavo_save_shift_handover_schedule_20_0_15OperationCompleted = AddressOf Me.Onfensavo_save_shift_handover_schedule_20_0_15OperationCompleted
            End If
            ' message_group is appended after zone. The array has to stay in step with the
            ' blocking method's signature.
            Me.InvokeAsync("fensavo_save_shift_handover_schedule_20_0_15", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, message_group}, Me.fensavo_save_shift_handover_schedule_20_0_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_shift_handover_schedule_20_0_15OperationCompleted(ByVal arg As Object)
            ' Completion is reported only through this operation's own event. A handler on the
            ' plain save event does not fire for this call.
            If (Not (Me.fensavo_save_shift_handover_schedule_20_0_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args type is specific to this suffixed save and is built from the
                ' base-class completion data.
                RaiseEvent fensavo_save_shift_handover_schedule_20_0_15Completed(Me, New fensavo_save_shift_handover_schedule_20_0_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_save_shift_handover_schedule_20_0_21", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_save_shift_handover_schedule_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal report_setting As Integer) As Boolean
            ' The eighth element is the Integer report_setting, which takes the place of the
            ' string message_group used by the other suffixed save. The first seven elements are
            ' the same as in the plain save.
            Dim results() As Object = Me.Invoke("fensavo_save_shift_handover_schedule_20_0_21", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, report_setting})
            ' Slot 0 is cast to Boolean. An empty reply value is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_save_shift_handover_schedule_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal report_setting As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the eight-element array with report_setting last, using this operation's own
            ' name string.
            Return Me.BeginInvoke("fensavo_save_shift_handover_schedule_20_0_21", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, report_setting}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_save_shift_handover_schedule_20_0_21(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Collects the reply of the report_setting save. Errors from that request are rethrown
            ' here.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_shift_handover_schedule_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal report_setting As Integer)
            ' Passes the eight arguments and Nothing as userState.
            Me.fensavo_save_shift_handover_schedule_20_0_21Async(company_id, company_key, schedule, minutes_back, department, category, zone, report_setting, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_save_shift_handover_schedule_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal report_setting As Integer, ByVal userState As Object)
            ' Lazy setup of this operation's delegate, done once and reused, as for the other
            ' operations.
            If (Me.fensavo_save_shift_handover_schedule_20_0_21OperationCompleted Is Nothing) Then
                Me.fensavo_save_shift_handover_schedule_20_0_21OperationCompleted = AddressOf Me.Onfensavo_save_shift_handover_schedule_20_0_21OperationCompleted
            End If
            ' report_setting travels as a boxed Integer in the eighth position.
            Me.InvokeAsync("fensavo_save_shift_handover_schedule_20_0_21", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, report_setting}, Me.fensavo_save_shift_handover_schedule_20_0_21OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_shift_handover_schedule_20_0_21OperationCompleted(ByVal arg As Object)
            ' No subscriber means the outcome is dropped.
            If (Not (Me.fensavo_save_shift_handover_schedule_20_0_21CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises this operation's own Completed event, carrying the raw results and the
                ' error state.
                RaiseEvent fensavo_save_shift_handover_schedule_20_0_21Completed(Me, New fensavo_save_shift_handover_schedule_20_0_21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_shift_handover_schedule", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_handover_schedule(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer) As Boolean
            ' record_no comes eighth, after zone, which differs from the delete call where it is
            ' third. Each operation's array follows its own signature, so positions cannot be
            ' copied from one operation to another.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_handover_schedule", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no})
            ' The Boolean answer is in slot 0. A missing value is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_handover_schedule(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same eight values in the same order as the blocking update, followed by callback and
            ' asyncState.
            Return Me.BeginInvoke("fensavo_update_shift_handover_schedule", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_handover_schedule(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Returns only after the update request has finished, and rethrows its error if there
            ' was one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_handover_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer)
            ' Forwards the eight update arguments and adds Nothing as userState.
            Me.fensavo_update_shift_handover_scheduleAsync(company_id, company_key, schedule, minutes_back, department, category, zone, record_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_handover_scheduleAsync(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal userState As Object)
            ' The update's delegate field is separate from those of the save operations.
            If (Me.fensavo_update_shift_handover_scheduleOperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_handover_scheduleOperationCompleted = AddressOf Me.Onfensavo_update_shift_handover_scheduleOperationCompleted
            End If
            ' The update array keeps record_no in eighth place, as the blocking update does.
            Me.InvokeAsync("fensavo_update_shift_handover_schedule", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no}, Me.fensavo_update_shift_handover_scheduleOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_shift_handover_scheduleOperationCompleted(ByVal arg As Object)
            ' Update completions reach only subscribers of the update event.
            If (Not (Me.fensavo_update_shift_handover_scheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The update event-args type wraps the raw results array. The handler itself does
                ' not unbox the Boolean.
                RaiseEvent fensavo_update_shift_handover_scheduleCompleted(Me, New fensavo_update_shift_handover_scheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_shift_handover_schedule_20_0_15", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_handover_schedule_20_0_15(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal message_group As String) As Boolean
            ' Nine elements are sent: the seven shared fields, then record_no, then message_group.
            ' For example, with record_no 7 and message_group "G", the array ends in 7, "G".
            Dim results() As Object = Me.Invoke("fensavo_update_shift_handover_schedule_20_0_15", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no, message_group})
            ' Slot 0 gives the Boolean result. An empty slot is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_handover_schedule_20_0_15(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal message_group As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The non-blocking start sends the same nine-element array.
            Return Me.BeginInvoke("fensavo_update_shift_handover_schedule_20_0_15", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no, message_group}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_handover_schedule_20_0_15(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Pair this only with the Begin call of this suffixed update.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_handover_schedule_20_0_15Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal message_group As String)
            ' Forwards all nine arguments and adds Nothing as userState.
            Me.fensavo_update_shift_handover_schedule_20_0_15Async(company_id, company_key, schedule, minutes_back, department, category, zone, record_no, message_group, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_handover_schedule_20_0_15Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal message_group As String, ByVal userState As Object)
            ' One delegate per operation, created on first use and kept after that.
            If (Me.fensavo_update_shift_handover_schedule_20_0_15OperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_handover_schedule_20_0_15OperationCompleted = AddressOf Me.Onfensavo_update_shift_handover_schedule_20_0_15OperationCompleted
            End If
            ' Keeps record_no before message_group, in the same order as the blocking method's
            ' signature.
            Me.InvokeAsync("fensavo_update_shift_handover_schedule_20_0_15", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no, message_group}, Me.fensavo_update_shift_handover_schedule_20_0_15OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_shift_handover_schedule_20_0_15OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result of this suffixed update is lost.
            If (Not (Me.fensavo_update_shift_handover_schedule_20_0_15CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds this operation's own event-args type and raises its Completed event with
                ' Me as sender.
                RaiseEvent fensavo_update_shift_handover_schedule_20_0_15Completed(Me, New fensavo_update_shift_handover_schedule_20_0_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_update_shift_handover_schedule_20_0_21", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_update_shift_handover_schedule_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal report_setting As Integer) As Boolean
            ' Nine elements: the seven shared fields, then record_no, then the Integer
            ' report_setting. Both of the last two are boxed Integers, so swapping them would not
            ' be caught by the compiler.
            Dim results() As Object = Me.Invoke("fensavo_update_shift_handover_schedule_20_0_21", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no, report_setting})
            ' Slot 0 is read as a Boolean. An empty reply value gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_update_shift_handover_schedule_20_0_21(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal report_setting As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Begin variant sends the same nine values in the same order.
            Return Me.BeginInvoke("fensavo_update_shift_handover_schedule_20_0_21", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no, report_setting}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_update_shift_handover_schedule_20_0_21(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Collects the reply of the report_setting update and rethrows any error from that
            ' request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_handover_schedule_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal report_setting As Integer)
            ' Forwards the nine arguments and adds Nothing as userState.
            Me.fensavo_update_shift_handover_schedule_20_0_21Async(company_id, company_key, schedule, minutes_back, department, category, zone, record_no, report_setting, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_update_shift_handover_schedule_20_0_21Async(ByVal company_id As String, ByVal company_key As String, ByVal schedule As Integer, ByVal minutes_back As Integer, ByVal department As String, ByVal category As String, ByVal zone As String, ByVal record_no As Integer, ByVal report_setting As Integer, ByVal userState As Object)
            ' The delegate field is checked on each call but only filled the first time.
            If (Me.fensavo_update_shift_handover_schedule_20_0_21OperationCompleted Is Nothing) Then
                Me.fensavo_update_shift_handover_schedule_20_0_21OperationCompleted = AddressOf Me.Onfensavo_update_shift_handover_schedule_20_0_21OperationCompleted
            End If
            ' record_no and report_setting keep the order of the blocking method's signature.
            Me.InvokeAsync("fensavo_update_shift_handover_schedule_20_0_21", New Object() {company_id, company_key, schedule, minutes_back, department, category, zone, record_no, report_setting}, Me.fensavo_update_shift_handover_schedule_20_0_21OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_shift_handover_schedule_20_0_21OperationCompleted(ByVal arg As Object)
            ' A finished call with no subscriber is not reported anywhere.
            If (Not (Me.fensavo_update_shift_handover_schedule_20_0_21CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results and error state are passed on through this operation's
                ' event-args type.
                RaiseEvent fensavo_update_shift_handover_schedule_20_0_21Completed(Me, New fensavo_update_shift_handover_schedule_20_0_21CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://fensavolocal.se/adminws/fensavo_get_BELVOZA_date_codes", RequestNamespace:="http://fensavolocal.se/adminws/", ResponseNamespace:="http://fensavolocal.se/adminws/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_BELVOZA_date_codes(ByVal company_id As String, ByVal company_key As String, ByVal selection As Boolean) As System.Data.DataSet
            ' The third element is a Boolean, selection, boxed after the two company arguments.
            ' The result is read back as a DataSet, as in the other fetch calls.
            Dim results() As Object = Me.Invoke("fensavo_get_BELVOZA_date_codes", New Object() {company_id, company_key, selection})
            ' A reply without a value gives Nothing. Any other type in slot 0 throws
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Function Beginfensavo_get_BELVOZA_date_codes(ByVal company_id As String, ByVal company_key As String, ByVal selection As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sends the same three values without blocking, under the date-code operation's name.
            Return Me.BeginInvoke("fensavo_get_BELVOZA_date_codes", New Object() {company_id, company_key, selection}, callback, asyncState)
        End Function
        
        '''<remarks/>
        Public Function Endfensavo_get_BELVOZA_date_codes(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Must receive the IAsyncResult from the date-code Begin call. The DataSet is read
            ' only after the request has finished.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_BELVOZA_date_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal selection As Boolean)
            ' Keeps selection as it is and adds Nothing as userState.
            Me.fensavo_get_BELVOZA_date_codesAsync(company_id, company_key, selection, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub fensavo_get_BELVOZA_date_codesAsync(ByVal company_id As String, ByVal company_key As String, ByVal selection As Boolean, ByVal userState As Object)
            ' The date-code operation also builds its delegate on first use and reuses it
            ' afterwards.
            If (Me.fensavo_get_BELVOZA_date_codesOperationCompleted Is Nothing) Then
                Me.fensavo_get_BELVOZA_date_codesOperationCompleted = AddressOf Me.Onfensavo_get_BELVOZA_date_codesOperationCompleted
            End If
            ' Queues the request with the three-element array. The stored delegate is called when
            ' the reply or an error arrives.
            Me.InvokeAsync("fensavo_get_BELVOZA_date_codes", New Object() {company_id, company_key, selection}, Me.fensavo_get_BELVOZA_date_codesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
