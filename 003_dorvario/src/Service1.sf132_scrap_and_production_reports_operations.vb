' Provides SOAP client operations on Service1 for three calls: saving scrap weights against a base
' roll in three parameter sets, asking whether a barcode is unique, and fetching parts, efficiency
' and mtbf production reports as DataSets. Each operation follows one pattern: a blocking call
' through Invoke, a Begin/End pair over BeginInvoke and EndInvoke, and event-based Async overloads
' whose short form forwards Nothing as userState. The Async form caches one SendOrPostCallback per
' operation in a field on first use and hands it to InvokeAsync, which later calls the matching
' private handler that raises the typed Completed event. Every path passes an operation name plus
' an object array whose order must match the attributed method's parameters.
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
        ''' Event-based call for the unversioned save-scrap operation. It takes 19 values ahead of
        ''' userState and, unlike the versioned variants below, has no strFrom_machine or
        ''' dtRoll_production_date. It returns at once, and the outcome arrives only through the
        ''' matching Completed event, never as a return value or a thrown exception.
        ''' </summary>
        Public Overloads Sub fensavo_SF132_save_scrap_by_base_rollAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal userState As Object)
            ' The delegate is created only on the first Async call and then kept in the field.
            ' Later calls reuse the same SendOrPostCallback, and all pending calls of this
            ' operation on this proxy instance share it.
            If (Me.fensavo_SF132_save_scrap_by_base_rollOperationCompleted Is Nothing) Then
                Me.fensavo_SF132_save_scrap_by_base_rollOperationCompleted = AddressOf Me.Onfensavo_SF132_save_scrap_by_base_rollOperationCompleted
            End If
            ' The name string selects the attributed method whose SOAP metadata drives
            ' serialization, so it must match that method's name exactly. The array is mapped to
            ' parameters by position, so reordering these 19 values would send each one under the
            ' wrong element. The proxy does no length check among strScrap_reason, dblScrap_kilo,
            ' strText and the Boolean arrays.
            Me.InvokeAsync("fensavo_SF132_save_scrap_by_base_roll", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs}, Me.fensavo_SF132_save_scrap_by_base_rollOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes. InvokeAsync posts it through the
        ''' synchronization context that was current at the call, so in a UI application it runs on
        ''' the thread that started the request. It turns the untyped completion data into this
        ''' operation's typed event args.
        ''' </summary>
        Private Sub Onfensavo_SF132_save_scrap_by_base_rollOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is comparison, so the test means the event has at least one
            ' handler; the event's backing field stays Nothing until someone subscribes. With no
            ' subscriber, the reply is dropped without notice, and so is any server error.
            If (Not (Me.fensavo_SF132_save_scrap_by_base_rollCompletedEvent) Is Nothing) Then
                ' InvokeAsync delivers InvokeCompletedEventArgs to this callback, so the cast
                ' holds for calls queued above; Results holds the deserialized response values.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results unchanged. The proxy neither throws
                ' nor retries here, so any reaction to a failed or cancelled call is left to the
                ' event's subscribers.
                RaiseEvent fensavo_SF132_save_scrap_by_base_rollCompleted(Me, New fensavo_SF132_save_scrap_by_base_rollCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAPAction is built from two concatenated literals and ends in the 21_10_0 suffix.
        ''' The header must match the server's action exactly, so editing either half changes which
        ''' server method is reached. Literal use with Wrapped style puts every parameter as a child
        ''' of one element in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF132_save_scrap_by_base_roll_21_" & _ 
            "10_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF132_save_scrap_by_base_roll_21_10_0(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String) As String
            ' Blocking call: it returns only after the HTTP round trip completes or Timeout
            ' expires, and a SOAP fault surfaces as a SoapException thrown from here. The 20
            ' values add strFrom_machine after bolFs, matching the declared parameter order.
            Dim results() As Object = Me.Invoke("fensavo_SF132_save_scrap_by_base_roll_21_10_0", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine})
            ' results(0) holds the operation's return value. CType leaves a Nothing reply as
            ' Nothing rather than turning it into an empty string, so callers should test for
            ' both.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same 21_10_0 request without blocking and returns an IAsyncResult. The
        ''' callback runs when the response arrives, and asyncState comes back as
        ''' IAsyncResult.AsyncState. The reply is only obtained by passing this IAsyncResult to the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_SF132_save_scrap_by_base_roll_21_10_0(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF132_save_scrap_by_base_roll_21_10_0", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF132_save_scrap_by_base_roll_21_10_0(ByVal asyncResult As System.IAsyncResult) As String
            ' EndInvoke waits if the call is still running and rethrows any fault or transport
            ' exception raised during it. Errors from a Begin call therefore appear here, not
            ' inside the callback.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Convenience overload that sends no userState. The Completed event then reports Nothing
        ''' in UserState, so concurrent calls started this way cannot be told apart by that value.
        ''' </summary>
        Public Overloads Sub fensavo_SF132_save_scrap_by_base_roll_21_10_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String)
            Me.fensavo_SF132_save_scrap_by_base_roll_21_10_0Async(company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based entry for 21_10_0. userState is returned in the Completed event args,
        ''' and it is the key that the base class's CancelAsync uses to find this pending call.
        ''' </summary>
        Public Overloads Sub fensavo_SF132_save_scrap_by_base_roll_21_10_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String, ByVal userState As Object)
            If (Me.fensavo_SF132_save_scrap_by_base_roll_21_10_0OperationCompleted Is Nothing) Then
                Me.fensavo_SF132_save_scrap_by_base_roll_21_10_0OperationCompleted = AddressOf Me.Onfensavo_SF132_save_scrap_by_base_roll_21_10_0OperationCompleted
            End If
            ' Uses the same name and the same 20-value order as the synchronous call, because both
            ' resolve parameters through the one attributed method.
            Me.InvokeAsync("fensavo_SF132_save_scrap_by_base_roll_21_10_0", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine}, Me.fensavo_SF132_save_scrap_by_base_roll_21_10_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF132_save_scrap_by_base_roll_21_10_0OperationCompleted(ByVal arg As Object)
            ' Same guard as the unversioned handler. It raises the 21_10_0 event with its own args
            ' type, so subscribers of one version never receive replies from another.
            If (Not (Me.fensavo_SF132_save_scrap_by_base_roll_21_10_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF132_save_scrap_by_base_roll_21_10_0Completed(Me, New fensavo_SF132_save_scrap_by_base_roll_21_10_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Third parameter set: the action and method end in 21_11_0, and dtRoll_production_date is
        ''' added after strFrom_machine. Despite its prefix, that value is declared String, so the
        ''' proxy sends whatever text the caller supplies, with no date formatting.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF132_save_scrap_by_base_roll_21_" & _ 
            "11_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF132_save_scrap_by_base_roll_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String, ByVal dtRoll_production_date As String) As String
            ' Sends 21 values in declared order. strTrans_date and dtRoll_production_date are both
            ' plain strings, so the caller and the server must agree on their text format.
            Dim results() As Object = Me.Invoke("fensavo_SF132_save_scrap_by_base_roll_21_11_0", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine, dtRoll_production_date})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Begin variant of 21_11_0. Its array must keep the same order as the synchronous call
        ''' above, or the request would differ from the one the attribute describes.
        ''' </summary>
        Public Function Beginfensavo_SF132_save_scrap_by_base_roll_21_11_0(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String, ByVal dtRoll_production_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_SF132_save_scrap_by_base_roll_21_11_0", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine, dtRoll_production_date}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF132_save_scrap_by_base_roll_21_11_0(ByVal asyncResult As System.IAsyncResult) As String
            ' Must receive the IAsyncResult from the 21_11_0 Begin call; an IAsyncResult from
            ' another operation's Begin method would not carry this operation's reply.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub fensavo_SF132_save_scrap_by_base_roll_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String, ByVal dtRoll_production_date As String)
            ' Forwards every argument unchanged, with Nothing as userState, to the full overload
            ' below.
            Me.fensavo_SF132_save_scrap_by_base_roll_21_11_0Async(company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine, dtRoll_production_date, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF132_save_scrap_by_base_roll_21_11_0Async(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode_individual As String, ByVal strBarcode As String, ByVal strPart_no As String, ByVal dblWeight As Double, ByVal strMachine_id As String, ByVal strTrans_date As String, ByVal intP_order As Integer, ByVal strEmployee As String, ByVal strScrap_reason() As String, ByVal dblScrap_kilo() As Double, ByVal strText() As String, ByVal bolAvrs1() As Boolean, ByVal bolAvrs2() As Boolean, ByVal bolAvrs3() As Boolean, ByVal bolAvrs4() As Boolean, ByVal bolDS() As Boolean, ByVal bolFs() As Boolean, ByVal strFrom_machine As String, ByVal dtRoll_production_date As String, ByVal userState As Object)
            ' The 21_11_0 callback field is separate from the 21_10_0 and unversioned fields, so
            ' each version's completions reach only that version's handler.
            If (Me.fensavo_SF132_save_scrap_by_base_roll_21_11_0OperationCompleted Is Nothing) Then
                Me.fensavo_SF132_save_scrap_by_base_roll_21_11_0OperationCompleted = AddressOf Me.Onfensavo_SF132_save_scrap_by_base_roll_21_11_0OperationCompleted
            End If
            ' Queues the 21-value request. Completion is reported through the handler set above
            ' and never by this method.
            Me.InvokeAsync("fensavo_SF132_save_scrap_by_base_roll_21_11_0", New Object() {company_id, company_key, strBarcode_individual, strBarcode, strPart_no, dblWeight, strMachine_id, strTrans_date, intP_order, strEmployee, strScrap_reason, dblScrap_kilo, strText, bolAvrs1, bolAvrs2, bolAvrs3, bolAvrs4, bolDS, bolFs, strFrom_machine, dtRoll_production_date}, Me.fensavo_SF132_save_scrap_by_base_roll_21_11_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF132_save_scrap_by_base_roll_21_11_0OperationCompleted(ByVal arg As Object)
            ' Skips the cast and the allocation when nobody listens. RaiseEvent would already do
            ' nothing without handlers, so the guard saves only that work.
            If (Not (Me.fensavo_SF132_save_scrap_by_base_roll_21_11_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF132_save_scrap_by_base_roll_21_11_0Completed(Me, New fensavo_SF132_save_scrap_by_base_roll_21_11_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks the service whether strBarcode is unique. The action is a single literal with no
        ''' version suffix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_SF132_is_barcode_unique", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_SF132_is_barcode_unique(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode As String) As Boolean
            ' Only the company pair and strBarcode are sent. No local check is made for an empty
            ' or Nothing barcode, so such values go to the server as they are.
            Dim results() As Object = Me.Invoke("fensavo_SF132_is_barcode_unique", New Object() {company_id, company_key, strBarcode})
            ' Under VB conversion rules, CType of Nothing to Boolean yields False, so a missing
            ' value would read the same as an explicit False reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Function Beginfensavo_SF132_is_barcode_unique(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Three values in the same order as the synchronous call. The caller must later pass
            ' the returned IAsyncResult to the End method to get the Boolean.
            Return Me.BeginInvoke("fensavo_SF132_is_barcode_unique", New Object() {company_id, company_key, strBarcode}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_SF132_is_barcode_unique(ByVal asyncResult As System.IAsyncResult) As Boolean
            ' Rethrows any failure of the call started by the Begin method, including a SOAP
            ' fault, before the Boolean is read.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub fensavo_SF132_is_barcode_uniqueAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode As String)
            ' Passes Nothing as userState, so a Completed handler cannot tell these calls apart
            ' from other calls made this way.
            Me.fensavo_SF132_is_barcode_uniqueAsync(company_id, company_key, strBarcode, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_SF132_is_barcode_uniqueAsync(ByVal company_id As String, ByVal company_key As String, ByVal strBarcode As String, ByVal userState As Object)
            ' Creates this operation's callback only once; the same delegate then serves every
            ' barcode check on this proxy instance.
            If (Me.fensavo_SF132_is_barcode_uniqueOperationCompleted Is Nothing) Then
                Me.fensavo_SF132_is_barcode_uniqueOperationCompleted = AddressOf Me.Onfensavo_SF132_is_barcode_uniqueOperationCompleted
            End If
            Me.InvokeAsync("fensavo_SF132_is_barcode_unique", New Object() {company_id, company_key, strBarcode}, Me.fensavo_SF132_is_barcode_uniqueOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_SF132_is_barcode_uniqueOperationCompleted(ByVal arg As Object)
            ' The check and the event are specific to the barcode operation, so a handler attached
            ' here receives only Boolean uniqueness replies.
            If (Not (Me.fensavo_SF132_is_barcode_uniqueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_SF132_is_barcode_uniqueCompleted(Me, New fensavo_SF132_is_barcode_uniqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parts production report, version 15_2_126. It takes machine_id and from/to pairs for
        ''' date, shift and part, all as strings, and returns a DataSet. How those pairs bound the
        ''' report is decided by the server, not by the proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_parts_production_report_machin" & _ 
            "e_15_2_126", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_parts_production_report_machine_15_2_126(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String) As System.Data.DataSet
            ' Nine values in declared order. The proxy does not check that from values precede to
            ' values, or that the date strings parse.
            Dim results() As Object = Me.Invoke("fensavo_get_parts_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            ' The reply is read back as a DataSet; a Nothing reply stays Nothing, so callers
            ' should test it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_parts_production_report_machine_15_2_126(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking form of the 15_2_126 parts report. The callback and asyncState behave
            ' as in the other Begin methods of this class.
            Return Me.BeginInvoke("fensavo_get_parts_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_parts_production_report_machine_15_2_126(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the report if it has not yet arrived and rethrows any error from the call
            ' before the cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_parts_production_report_machine_15_2_126Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String)
            ' Forwards to the full overload with Nothing as userState, so the request cannot later
            ' be singled out by CancelAsync.
            Me.fensavo_get_parts_production_report_machine_15_2_126Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_parts_production_report_machine_15_2_126Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal userState As Object)
            If (Me.fensavo_get_parts_production_report_machine_15_2_126OperationCompleted Is Nothing) Then
                ' Cached once per proxy instance. The parts report versions each keep their own
                ' callback field, so their completions never cross.
                Me.fensavo_get_parts_production_report_machine_15_2_126OperationCompleted = AddressOf Me.Onfensavo_get_parts_production_report_machine_15_2_126OperationCompleted
            End If
            ' Queues the parts report request. The DataSet arrives later through the typed
            ' Completed event args.
            Me.InvokeAsync("fensavo_get_parts_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_parts_production_report_machine_15_2_126OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_parts_production_report_machine_15_2_126OperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the downloaded DataSet is discarded at this point, and so is
            ' any error.
            If (Not (Me.fensavo_get_parts_production_report_machine_15_2_126CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_parts_production_report_machine_15_2_126Completed(Me, New fensavo_get_parts_production_report_machine_15_2_126CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Version 21_13_0 of the parts report. It has the same nine parameters as 15_2_126 and
        ''' differs only in the action and method name, so a caller moves between versions by
        ''' calling the other method. The DataSet's columns come from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_parts_production_report_machin" & _ 
            "e_21_13_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_parts_production_report_machine_21_13_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String) As System.Data.DataSet
            ' Same nine values and order as the 15_2_126 call. Only the operation name differs,
            ' and that name selects this method's SOAPAction.
            Dim results() As Object = Me.Invoke("fensavo_get_parts_production_report_machine_21_13_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_parts_production_report_machine_21_13_0(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the 21_13_0 parts report. Its result can be read only through the
            ' 21_13_0 End method.
            Return Me.BeginInvoke("fensavo_get_parts_production_report_machine_21_13_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_parts_production_report_machine_21_13_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the 21_13_0 reply is available and rethrows any failure of that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_parts_production_report_machine_21_13_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String)
            ' Forwards all nine filter values unchanged, with Nothing as userState.
            Me.fensavo_get_parts_production_report_machine_21_13_0Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_parts_production_report_machine_21_13_0Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal userState As Object)
            ' Separate cached callback for 21_13_0, created on first use and kept for the life of
            ' the proxy instance.
            If (Me.fensavo_get_parts_production_report_machine_21_13_0OperationCompleted Is Nothing) Then
                Me.fensavo_get_parts_production_report_machine_21_13_0OperationCompleted = AddressOf Me.Onfensavo_get_parts_production_report_machine_21_13_0OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_parts_production_report_machine_21_13_0", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_parts_production_report_machine_21_13_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_parts_production_report_machine_21_13_0OperationCompleted(ByVal arg As Object)
            ' The Completed event for 21_13_0 is raised only when a handler is attached; otherwise
            ' the result is not kept anywhere.
            If (Not (Me.fensavo_get_parts_production_report_machine_21_13_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_parts_production_report_machine_21_13_0Completed(Me, New fensavo_get_parts_production_report_machine_21_13_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Efficiency production report, version 15_2_126. It takes the same nine string parameters
        ''' as the parts reports and returns a DataSet whose content is defined by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_efficiency_production_report_m" & _ 
            "achine_15_2_126", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_efficiency_production_report_machine_15_2_126(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String) As System.Data.DataSet
            ' The argument order repeats the parts report exactly, so a filter built for one
            ' report can be passed unchanged to this one.
            Dim results() As Object = Me.Invoke("fensavo_get_efficiency_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_efficiency_production_report_machine_15_2_126(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Non-blocking start of the efficiency report; the reply must be collected with the
            ' matching End method.
            Return Me.BeginInvoke("fensavo_get_efficiency_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_efficiency_production_report_machine_15_2_126(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Rethrows any error from the efficiency request before the DataSet is cast.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_efficiency_production_report_machine_15_2_126Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String)
            ' Short overload that supplies Nothing as userState to the full efficiency overload.
            Me.fensavo_get_efficiency_production_report_machine_15_2_126Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_efficiency_production_report_machine_15_2_126Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal userState As Object)
            ' The efficiency report keeps its own cached callback, so its completions reach only
            ' the efficiency handler.
            If (Me.fensavo_get_efficiency_production_report_machine_15_2_126OperationCompleted Is Nothing) Then
                Me.fensavo_get_efficiency_production_report_machine_15_2_126OperationCompleted = AddressOf Me.Onfensavo_get_efficiency_production_report_machine_15_2_126OperationCompleted
            End If
            Me.InvokeAsync("fensavo_get_efficiency_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_efficiency_production_report_machine_15_2_126OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_efficiency_production_report_machine_15_2_126OperationCompleted(ByVal arg As Object)
            ' Raises the efficiency Completed event only when a handler is attached, carrying
            ' Error, Cancelled and UserState from the finished call.
            If (Not (Me.fensavo_get_efficiency_production_report_machine_15_2_126CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_efficiency_production_report_machine_15_2_126Completed(Me, New fensavo_get_efficiency_production_report_machine_15_2_126CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mtbf production report, version 15_2_126, with the same nine string filters as the other
        ''' reports and a DataSet reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_mtbf_production_report_machine" & _ 
            "_15_2_126", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function fensavo_get_mtbf_production_report_machine_15_2_126(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String) As System.Data.DataSet
            ' Same positional mapping as the other report calls; changing the array order would
            ' send each value under the wrong parameter.
            Dim results() As Object = Me.Invoke("fensavo_get_mtbf_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function Beginfensavo_get_mtbf_production_report_machine_15_2_126(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Begin form of the mtbf report; callback and asyncState behave as in the other Begin
            ' methods.
            Return Me.BeginInvoke("fensavo_get_mtbf_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, callback, asyncState)
        End Function
        
        Public Function Endfensavo_get_mtbf_production_report_machine_15_2_126(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for the mtbf reply and rethrows any failure of that call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub fensavo_get_mtbf_production_report_machine_15_2_126Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String)
            ' Supplies Nothing as userState; all nine filters pass through unchanged.
            Me.fensavo_get_mtbf_production_report_machine_15_2_126Async(company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_mtbf_production_report_machine_15_2_126Async(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal from_date As String, ByVal to_date As String, ByVal from_shift As String, ByVal to_shift As String, ByVal from_part As String, ByVal to_part As String, ByVal userState As Object)
            ' The callback is created on the first mtbf Async call and cached. Later calls reuse
            ' it, so the handler is bound once per proxy instance.
            If (Me.fensavo_get_mtbf_production_report_machine_15_2_126OperationCompleted Is Nothing) Then
                Me.fensavo_get_mtbf_production_report_machine_15_2_126OperationCompleted = AddressOf Me.Onfensavo_get_mtbf_production_report_machine_15_2_126OperationCompleted
            End If
            ' Queues the mtbf request with userState. The DataSet is delivered later through the
            ' mtbf Completed event, never returned here.
            Me.InvokeAsync("fensavo_get_mtbf_production_report_machine_15_2_126", New Object() {company_id, company_key, machine_id, from_date, to_date, from_shift, to_shift, from_part, to_part}, Me.fensavo_get_mtbf_production_report_machine_15_2_126OperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
