' Client methods for a group of remote SOAP operations on the Service1 endpoint: saving and
' creating pallet flags, reading an internal activity action list, setting an SF212 status,
' reporting SF214 quantities and fetching production settings report data. Each operation has
' three call styles over the same request: a blocking method built on Invoke, a Begin/End pair
' built on BeginInvoke and EndInvoke, and two Async overloads built on InvokeAsync that report
' back through a Completed event. The Async style keeps one completion delegate per operation in a
' field, created on first use, and its handler turns the framework's InvokeCompletedEventArgs into
' the operation's own event arguments. In every style the Object array must list the arguments in
' the declared parameter order, because the SOAP serializer matches them by position. The single
' return value comes back as element 0 of the results array.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class Service1
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Private Sub Onfensavo_save_pallet_flag_16_1_87OperationCompleted(ByVal arg As Object)
        ' Event arguments are built only when a handler is attached to
        ' fensavo_save_pallet_flag_16_1_87Completed. The CompletedEvent field is the backing
        ' delegate Visual Basic generates for that event, and it stays Nothing while there are no
        ' subscribers, so the outcome is dropped silently.
        If (Not (Me.fensavo_save_pallet_flag_16_1_87CompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs boxed as Object, so this
            ' cast holds for calls routed here; calling the handler directly with any other type
            ' would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged. When a call fails
            ' or is cancelled, Error or Cancelled is set, and subscribers must check these before
            ' they read the result.
            RaiseEvent fensavo_save_pallet_flag_16_1_87Completed(Me, New fensavo_save_pallet_flag_16_1_87CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_pallet_flag_16_1_94", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_pallet_flag_16_1_94(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer) As String
        ' Blocks until the response arrives. Invoke finds this method's metadata by the name
        ' string, so the name must match the method exactly. It then serializes the 17 entries
        ' against the parameters by position, so adding or reordering a parameter without changing
        ' this array breaks the request. A SOAP fault surfaces here as an exception.
        Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_16_1_94", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies})
        ' In wrapped document style the return value is the only element of results. CType to
        ' String leaves Nothing as Nothing, so callers get Nothing when the response carries no
        ' value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_pallet_flag_16_1_94(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same 17-entry request without blocking. The callback runs when the response
        ' arrives, and asyncState comes back through the returned IAsyncResult's AsyncState
        ' property.
        Return Me.BeginInvoke("fensavo_save_pallet_flag_16_1_94", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_pallet_flag_16_1_94(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the call begun by Beginfensavo_save_pallet_flag_16_1_94 if it has not finished
        ' yet. Pass exactly the IAsyncResult that Begin returned, and end each Begin once.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Uses the same position-0 conversion as the blocking method, so both paths give identical
        ' String results for the same response.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_pallet_flag_16_1_94Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer)
        ' This overload passes Nothing as userState, so a Completed handler cannot tell this call
        ' apart from others started the same way.
        Me.fensavo_save_pallet_flag_16_1_94Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_pallet_flag_16_1_94Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal userState As Object)
        ' The completion delegate is created the first time and then reused for later Async calls
        ' of this operation, which avoids allocating a new delegate per call.
        If (Me.fensavo_save_pallet_flag_16_1_94OperationCompleted Is Nothing) Then
            ' AddressOf binds to this proxy instance's handler, so the Completed event is raised
            ' on the same object that started the call.
            Me.fensavo_save_pallet_flag_16_1_94OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_16_1_94OperationCompleted
        End If
        ' Returns at once. When the response arrives, the framework calls the cached delegate
        ' through the AsyncOperation captured at this point. Under the event-based pattern, that
        ' lets a UI caller receive the event on its own thread.
        Me.InvokeAsync("fensavo_save_pallet_flag_16_1_94", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies}, Me.fensavo_save_pallet_flag_16_1_94OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_save_pallet_flag_16_1_94OperationCompleted(ByVal arg As Object)
        ' Same subscriber check as the other handlers: with no listener on
        ' fensavo_save_pallet_flag_16_1_94Completed, no event object is built and the result is
        ' discarded.
        If (Not (Me.fensavo_save_pallet_flag_16_1_94CompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync being the only caller of this delegate; the boxed
            ' argument is the framework's completion record for the request started in
            ' fensavo_save_pallet_flag_16_1_94Async.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is the same kind of array the blocking call reads, with the
            ' service's String at element 0. When Error is set, that array must not be relied on.
            RaiseEvent fensavo_save_pallet_flag_16_1_94Completed(Me, New fensavo_save_pallet_flag_16_1_94CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_pallet_flag_16_1_123", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_pallet_flag_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String) As String
        ' Carries the same 17 entries as fensavo_save_pallet_flag_16_1_94, in the same order, with
        ' strDocument_type appended as entry 18. The attribute gives a different SOAPAction and
        ' method name, so the two calls reach distinct service operations.
        Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_16_1_123", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type})
        ' The String result is taken from element 0 unchanged; a response without a value yields
        ' Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_pallet_flag_16_1_123(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array here must stay identical to the blocking call's array, entry for entry, or the
        ' two paths would send different requests for the same arguments.
        Return Me.BeginInvoke("fensavo_save_pallet_flag_16_1_123", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_pallet_flag_16_1_123(ByVal asyncResult As System.IAsyncResult) As String
        ' Matches only IAsyncResult values from Beginfensavo_save_pallet_flag_16_1_123. Any fault
        ' raised while the request ran is reported at this point, not in Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the String the service returned; the cast does no parsing or trimming.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_pallet_flag_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String)
        ' Forwards all 18 arguments plus Nothing for userState. The delegate and the request come
        ' from the five-argument-longer overload below.
        Me.fensavo_save_pallet_flag_16_1_123Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_pallet_flag_16_1_123Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String, ByVal userState As Object)
        ' The lazy check means only the first Async call of this operation pays for creating the
        ' delegate.
        If (Me.fensavo_save_pallet_flag_16_1_123OperationCompleted Is Nothing) Then
            ' Binds the instance handler Onfensavo_save_pallet_flag_16_1_123OperationCompleted,
            ' which raises this operation's own Completed event rather than another save
            ' operation's.
            Me.fensavo_save_pallet_flag_16_1_123OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_16_1_123OperationCompleted
        End If
        ' The 18-entry array must match the blocking and Begin forms. userState travels with the
        ' request and reappears in the Completed event's arguments.
        Me.InvokeAsync("fensavo_save_pallet_flag_16_1_123", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type}, Me.fensavo_save_pallet_flag_16_1_123OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_save_pallet_flag_16_1_123OperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when nothing is subscribed to
        ' fensavo_save_pallet_flag_16_1_123Completed.
        If (Not (Me.fensavo_save_pallet_flag_16_1_123CompletedEvent) Is Nothing) Then
            ' The framework's completion record arrives typed as Object because the delegate
            ' signature takes Object; the cast restores its real type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through untouched, including the caller's userState, so a
            ' handler can match the event to the call that started it when distinct states were
            ' supplied.
            RaiseEvent fensavo_save_pallet_flag_16_1_123Completed(Me, New fensavo_save_pallet_flag_16_1_123CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_pallet_flag_20_0_15", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_pallet_flag_20_0_15(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String, ByVal return_value_type As Integer) As String
        ' Sends 19 entries: the fensavo_save_pallet_flag_16_1_123 list followed by
        ' return_value_type as an Integer. The client attaches no meaning to that number and
        ' returns whatever String the service sends back.
        Dim results() As Object = Me.Invoke("fensavo_save_pallet_flag_20_0_15", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type, return_value_type})
        ' The result type is String whatever return_value_type is passed, so any different
        ' formatting requested that way must be handled by the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_pallet_flag_20_0_15(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String, ByVal return_value_type As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The Begin form adds callback and asyncState after the 19 operation arguments; these two
        ' are not sent to the service.
        Return Me.BeginInvoke("fensavo_save_pallet_flag_20_0_15", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type, return_value_type}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_pallet_flag_20_0_15(ByVal asyncResult As System.IAsyncResult) As String
        ' Blocks until the call started by Beginfensavo_save_pallet_flag_20_0_15 completes; an
        ' IAsyncResult from another operation's Begin method must not be passed here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same element-0 String conversion as fensavo_save_pallet_flag_20_0_15, so Nothing passes
        ' through when no value is present.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_pallet_flag_20_0_15Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String, ByVal return_value_type As Integer)
        ' Supplies Nothing as userState and otherwise forwards the 19 arguments in declared order.
        Me.fensavo_save_pallet_flag_20_0_15Async(company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type, return_value_type, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_pallet_flag_20_0_15Async(ByVal company_id As String, ByVal company_key As String, ByVal print_text As String, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal dtSF140_dates() As Date, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal iCopies As Integer, ByVal strDocument_type As String, ByVal return_value_type As Integer, ByVal userState As Object)
        ' The delegate field for this operation is separate from those of the other save
        ' operations, so each operation raises only its own event.
        If (Me.fensavo_save_pallet_flag_20_0_15OperationCompleted Is Nothing) Then
            ' The handler bound here raises fensavo_save_pallet_flag_20_0_15Completed.
            Me.fensavo_save_pallet_flag_20_0_15OperationCompleted = AddressOf Me.Onfensavo_save_pallet_flag_20_0_15OperationCompleted
        End If
        ' Returns immediately with no result. Success or failure is reported only through the
        ' Completed event, so a caller that never subscribes never learns the outcome.
        Me.InvokeAsync("fensavo_save_pallet_flag_20_0_15", New Object() {company_id, company_key, print_text, print_date, work_order_no, card_no, good_qty, dtSF140_dates, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, iCopies, strDocument_type, return_value_type}, Me.fensavo_save_pallet_flag_20_0_15OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_save_pallet_flag_20_0_15OperationCompleted(ByVal arg As Object)
        ' With no subscribers on fensavo_save_pallet_flag_20_0_15Completed, the completion is
        ' dropped.
        If (Not (Me.fensavo_save_pallet_flag_20_0_15CompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync passes its InvokeCompletedEventArgs as the
            ' delegate's Object argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through so subscribers can check for a failure
            ' before reading the String result.
            RaiseEvent fensavo_save_pallet_flag_20_0_15Completed(Me, New fensavo_save_pallet_flag_20_0_15CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_internal_activity_action_list_16_1_87", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_internal_activity_action_list_16_1_87(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer, ByVal show_future As Boolean) As System.Data.DataSet
        ' Sends eight entries. The Boolean filters show_finished, show_only_open and show_future
        ' and the Integer display_mode are boxed into the array and serialized in this order,
        ' interleaved with the two owner strings.
        Dim results() As Object = Me.Invoke("fensavo_get_internal_activity_action_list_16_1_87", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode, show_future})
        ' The response is read into a DataSet, tables and data included. CType passes Nothing
        ' through, so callers must check for Nothing before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_internal_activity_action_list_16_1_87(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer, ByVal show_future As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same eight-entry request without blocking; the array must stay aligned with
        ' the blocking form.
        Return Me.BeginInvoke("fensavo_get_internal_activity_action_list_16_1_87", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode, show_future}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_internal_activity_action_list_16_1_87(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' Waits for the call begun by Beginfensavo_get_internal_activity_action_list_16_1_87 and
        ' reports any fault from it here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same DataSet conversion as the blocking form, so both paths return the same object
        ' shape.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_action_list_16_1_87Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer, ByVal show_future As Boolean)
        ' Forwards the eight arguments with Nothing as userState.
        Me.fensavo_get_internal_activity_action_list_16_1_87Async(company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode, show_future, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_internal_activity_action_list_16_1_87Async(ByVal company_id As String, ByVal company_key As String, ByVal show_finished As Boolean, ByVal activity_owner As String, ByVal selection_owner As String, ByVal show_only_open As Boolean, ByVal display_mode As Integer, ByVal show_future As Boolean, ByVal userState As Object)
        ' Creates the completion delegate for this list operation on first use, then reuses it.
        If (Me.fensavo_get_internal_activity_action_list_16_1_87OperationCompleted Is Nothing) Then
            ' Binds to Onfensavo_get_internal_activity_action_list_16_1_87OperationCompleted on
            ' this instance.
            Me.fensavo_get_internal_activity_action_list_16_1_87OperationCompleted = AddressOf Me.Onfensavo_get_internal_activity_action_list_16_1_87OperationCompleted
        End If
        ' The eight arguments must stay in declared order. The DataSet result reaches subscribers
        ' only through the Completed event's arguments.
        Me.InvokeAsync("fensavo_get_internal_activity_action_list_16_1_87", New Object() {company_id, company_key, show_finished, activity_owner, selection_owner, show_only_open, display_mode, show_future}, Me.fensavo_get_internal_activity_action_list_16_1_87OperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_get_internal_activity_action_list_16_1_87OperationCompleted(ByVal arg As Object)
        ' No subscriber on fensavo_get_internal_activity_action_list_16_1_87Completed means no
        ' event object is created.
        If (Not (Me.fensavo_get_internal_activity_action_list_16_1_87CompletedEvent) Is Nothing) Then
            ' Restores the framework's completion record from the Object argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the DataSet at element 0; when Error is set, subscribers must not
            ' rely on it.
            RaiseEvent fensavo_get_internal_activity_action_list_16_1_87Completed(Me, New fensavo_get_internal_activity_action_list_16_1_87CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_set_SF212_status", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_set_SF212_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolStatus As Boolean) As Boolean
        ' Sends four entries. bolStatus goes out as a Boolean, and the service's Boolean answer
        ' comes back at element 0.
        Dim results() As Object = Me.Invoke("fensavo_set_SF212_status", New Object() {company_id, company_key, machine_id, bolStatus})
        ' Under Visual Basic conversion rules, CType of an Object that is Nothing to Boolean
        ' yields False. An empty result therefore reads the same as a False answer from the
        ' service, and callers cannot tell the two apart.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_set_SF212_status(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolStatus As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the four-entry status request without blocking; callback and asyncState stay on
        ' the client.
        Return Me.BeginInvoke("fensavo_set_SF212_status", New Object() {company_id, company_key, machine_id, bolStatus}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_set_SF212_status(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the call begun by Beginfensavo_set_SF212_status, and reports a fault from that
        ' call here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Follows the same Nothing-to-False conversion as fensavo_set_SF212_status.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_SF212_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolStatus As Boolean)
        ' Forwards machine_id and bolStatus with Nothing as userState.
        Me.fensavo_set_SF212_statusAsync(company_id, company_key, machine_id, bolStatus, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_set_SF212_statusAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal bolStatus As Boolean, ByVal userState As Object)
        ' Lazily creates this operation's completion delegate and reuses it for later Async calls.
        If (Me.fensavo_set_SF212_statusOperationCompleted Is Nothing) Then
            ' Binds the handler that raises fensavo_set_SF212_statusCompleted.
            Me.fensavo_set_SF212_statusOperationCompleted = AddressOf Me.Onfensavo_set_SF212_statusOperationCompleted
        End If
        ' Returns immediately; the Boolean outcome is available only in the Completed event.
        Me.InvokeAsync("fensavo_set_SF212_status", New Object() {company_id, company_key, machine_id, bolStatus}, Me.fensavo_set_SF212_statusOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_set_SF212_statusOperationCompleted(ByVal arg As Object)
        ' The event is raised only when a handler is attached to
        ' fensavo_set_SF212_statusCompleted.
        If (Not (Me.fensavo_set_SF212_statusCompletedEvent) Is Nothing) Then
            ' The cast holds for calls made through InvokeAsync, which supplies this type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A subscriber reading the Boolean result should check Error first, since a failed
            ' call carries no service answer.
            RaiseEvent fensavo_set_SF212_statusCompleted(Me, New fensavo_set_SF212_statusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_create_SF210_pallet_flag", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_create_SF210_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal printer As String, ByVal pallet_number As Integer, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String) As Boolean
        ' Sends 16 entries. This call has no print_text, no dtSF140_dates array and no iCopies;
        ' printer and pallet_number come right after company_key, so the order differs from the
        ' save operations and must be kept as declared.
        Dim results() As Object = Me.Invoke("fensavo_create_SF210_pallet_flag", New Object() {company_id, company_key, printer, pallet_number, print_date, work_order_no, card_no, good_qty, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow})
        ' The Boolean rule from fensavo_set_SF212_status applies: a missing result converts to
        ' False.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_create_SF210_pallet_flag(ByVal company_id As String, ByVal company_key As String, ByVal printer As String, ByVal pallet_number As Integer, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same 16-entry request without blocking; the array must match the blocking
        ' form's entries exactly.
        Return Me.BeginInvoke("fensavo_create_SF210_pallet_flag", New Object() {company_id, company_key, printer, pallet_number, print_date, work_order_no, card_no, good_qty, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_create_SF210_pallet_flag(ByVal asyncResult As System.IAsyncResult) As Boolean
        ' Waits for the call begun by Beginfensavo_create_SF210_pallet_flag and reports any fault
        ' from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same Boolean conversion as the blocking form, so a missing result reads as False here
        ' too.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_SF210_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal printer As String, ByVal pallet_number As Integer, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String)
        ' Forwards all 16 arguments with Nothing as userState.
        Me.fensavo_create_SF210_pallet_flagAsync(company_id, company_key, printer, pallet_number, print_date, work_order_no, card_no, good_qty, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_create_SF210_pallet_flagAsync(ByVal company_id As String, ByVal company_key As String, ByVal printer As String, ByVal pallet_number As Integer, ByVal print_date As Date, ByVal work_order_no As String, ByVal card_no As String, ByVal good_qty As Double, ByVal strErp_system As String, ByVal machine_id As String, ByVal op_no As String, ByVal employee As String, ByVal part_no As String, ByVal ManufactOrderLineNo As String, ByVal ManufactOrderNo As String, ByVal ManufactRow As String, ByVal userState As Object)
        ' Creates this operation's completion delegate once and keeps it for later calls.
        If (Me.fensavo_create_SF210_pallet_flagOperationCompleted Is Nothing) Then
            ' Binds Onfensavo_create_SF210_pallet_flagOperationCompleted on this instance.
            Me.fensavo_create_SF210_pallet_flagOperationCompleted = AddressOf Me.Onfensavo_create_SF210_pallet_flagOperationCompleted
        End If
        ' Returns immediately; whether the flag was created is reported only through
        ' fensavo_create_SF210_pallet_flagCompleted.
        Me.InvokeAsync("fensavo_create_SF210_pallet_flag", New Object() {company_id, company_key, printer, pallet_number, print_date, work_order_no, card_no, good_qty, strErp_system, machine_id, op_no, employee, part_no, ManufactOrderLineNo, ManufactOrderNo, ManufactRow}, Me.fensavo_create_SF210_pallet_flagOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_create_SF210_pallet_flagOperationCompleted(ByVal arg As Object)
        ' Without a subscriber on fensavo_create_SF210_pallet_flagCompleted, the Boolean outcome
        ' is discarded.
        If (Not (Me.fensavo_create_SF210_pallet_flagCompletedEvent) Is Nothing) Then
            ' Restores the framework's completion record from its Object form.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState pass through with the results so handlers can check
            ' the call's outcome first.
            RaiseEvent fensavo_create_SF210_pallet_flagCompleted(Me, New fensavo_create_SF210_pallet_flagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF214_report_qty", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_SF214_report_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal part_no As String) As String
        ' Sends five entries, with erp_resource between machine_id and part_no; that order must be
        ' kept if the signature changes.
        Dim results() As Object = Me.Invoke("fensavo_SF214_report_qty", New Object() {company_id, company_key, machine_id, erp_resource, part_no})
        ' The quantity comes back as a String, not a number, and Nothing passes through unchanged,
        ' so callers must parse it and check for Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_SF214_report_qty(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal part_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same five-entry request without blocking.
        Return Me.BeginInvoke("fensavo_SF214_report_qty", New Object() {company_id, company_key, machine_id, erp_resource, part_no}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_SF214_report_qty(ByVal asyncResult As System.IAsyncResult) As String
        ' Waits for the call begun by Beginfensavo_SF214_report_qty and reports a fault from it
        ' here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the same String value the blocking form would, with no conversion beyond the
        ' cast.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_SF214_report_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal part_no As String)
        ' Forwards the five arguments with Nothing as userState.
        Me.fensavo_SF214_report_qtyAsync(company_id, company_key, machine_id, erp_resource, part_no, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_SF214_report_qtyAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal erp_resource As String, ByVal part_no As String, ByVal userState As Object)
        ' Creates this operation's completion delegate on first use only.
        If (Me.fensavo_SF214_report_qtyOperationCompleted Is Nothing) Then
            ' Binds the handler that raises fensavo_SF214_report_qtyCompleted.
            Me.fensavo_SF214_report_qtyOperationCompleted = AddressOf Me.Onfensavo_SF214_report_qtyOperationCompleted
        End If
        ' Returns at once; the String result reaches the caller only through the Completed event.
        Me.InvokeAsync("fensavo_SF214_report_qty", New Object() {company_id, company_key, machine_id, erp_resource, part_no}, Me.fensavo_SF214_report_qtyOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub Onfensavo_SF214_report_qtyOperationCompleted(ByVal arg As Object)
        ' Skips building event arguments when nothing listens on
        ' fensavo_SF214_report_qtyCompleted.
        If (Not (Me.fensavo_SF214_report_qtyCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync passes its completion record as the Object
            ' argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded as received.
            RaiseEvent fensavo_SF214_report_qtyCompleted(Me, New fensavo_SF214_report_qtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_production_settings_report_data_s" &  _ 
        "ource", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_production_settings_report_data_source(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_number As Integer, ByVal order_started As Boolean) As System.Data.DataSet
        ' Sends six entries: op_number as an Integer and order_started as a Boolean, after
        ' machine_id and work_order_no. The attribute's action URI is split over two lines with &
        ' only for length; the parts are joined into one constant equal to the full operation
        ' name.
        Dim results() As Object = Me.Invoke("fensavo_get_production_settings_report_data_source", New Object() {company_id, company_key, machine_id, work_order_no, op_number, order_started})
        ' A response with no DataSet yields Nothing rather than an empty DataSet.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_production_settings_report_data_source(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal work_order_no As String, ByVal op_number As Integer, ByVal order_started As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the six-entry request without blocking; the array must stay identical to the
        ' blocking form's.
        Return Me.BeginInvoke("fensavo_get_production_settings_report_data_source", New Object() {company_id, company_key, machine_id, work_order_no, op_number, order_started}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_production_settings_report_data_source(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' EndInvoke rethrows any fault from the call. asyncResult must come from
        ' Beginfensavo_get_production_settings_report_data_source and not from another operation's
        ' Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType passes Nothing through unchanged, so callers must check the DataSet for Nothing
        ' before reading its tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
End Class
