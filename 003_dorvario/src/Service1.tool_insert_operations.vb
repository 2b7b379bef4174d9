' Exposes ten remote SOAP operations of one web service as members of the Service1 client proxy,
' plus a completion handler for an eleventh. Each of the ten can be called four ways: a blocking
' call, a Begin/End pair built on IAsyncResult, and a pair of event-based Async overloads. Every
' path packs the arguments into an Object array in signature order and hands it to the
' SoapHttpClientProtocol base class with the operation name. It then casts element 0 of the reply
' to a DataSet or a String. On first use, each Async overload stores one completion delegate in a
' per-operation field and reuses it afterwards. That delegate's handler wraps the base class's
' InvokeCompletedEventArgs in an operation-specific args object and raises the matching Completed
' event.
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
        ''' Raises the completed event for fensavo_get_tool_free_taken_insert. If no one subscribes,
        ''' the result and any error are discarded.
        ''' </summary>
        Private Sub Onfensavo_get_tool_free_taken_insertOperationCompleted(ByVal arg As Object)
            ' Visual Basic gives every event a hidden backing delegate field named after the event
            ' plus "Event". Testing that field for Nothing is how the code checks for subscribers
            ' before it builds any args object.
            If (Not (Me.fensavo_get_tool_free_taken_insertCompletedEvent) Is Nothing) Then
                ' The argument arrives typed as Object because completion is reported through a
                ' SendOrPostCallback. For calls started with InvokeAsync and this callback, the
                ' base class passes an InvokeCompletedEventArgs, so the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' args. The whole Results array goes along, so picking the return value out of it
                ' is left to the args class.
                RaiseEvent fensavo_get_tool_free_taken_insertCompleted(Me, New fensavo_get_tool_free_taken_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_free_insert", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_tool_free_insert(ByVal company_id As String, ByVal company_key As String) As System.Data.DataSet
            ' Invoke uses this name string to find the SOAP mapping of the method carrying the
            ' attribute above, so the string must equal the method's own name. Renaming one
            ' without the other breaks the call. The call blocks until the reply arrives; server
            ' faults come back as SoapException, and transport failures as WebException.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_free_insert", New Object() {company_id, company_key})
            ' Invoke returns the return value first, followed by any out values. Element 0 is
            ' therefore the deserialized DataSet, and it is Nothing if the reply carries no value.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_tool_free_insert(ByVal company_id As String, ByVal company_key As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Returns at once without waiting for the server. When the reply is in, the optional
            ' callback runs, and asyncState is available as AsyncState on the returned
            ' IAsyncResult.
            Return Me.BeginInvoke("fensavo_get_tool_free_insert", New Object() {company_id, company_key}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_tool_free_insert(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' EndInvoke waits if the request has not finished yet. It also rethrows any fault or
            ' transport error from the request, so failures of the Begin/End path surface here,
            ' not in the Begin call.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' Same extraction as the blocking form: index 0 holds the operation's return value.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insertAsync(ByVal company_id As String, ByVal company_key As String)
            ' With Nothing as userState, completions of several concurrent calls cannot be told
            ' apart by their UserState, and this call has no state of its own to pass to
            ' CancelAsync.
            Me.fensavo_get_tool_free_insertAsync(company_id, company_key, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insertAsync(ByVal company_id As String, ByVal company_key As String, ByVal userState As Object)
            ' The delegate is created only the first time and then reused by every later async
            ' call of this operation on the same proxy instance.
            If (Me.fensavo_get_tool_free_insertOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_free_insertOperationCompleted = AddressOf Me.Onfensavo_get_tool_free_insertOperationCompleted
            End If
            ' InvokeAsync returns immediately. The base class captures the current synchronization
            ' context when the call starts and posts the stored callback back to it on completion,
            ' so in a Windows Forms app the handler below runs on the UI thread.
            Me.InvokeAsync("fensavo_get_tool_free_insert", New Object() {company_id, company_key}, Me.fensavo_get_tool_free_insertOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the two-argument get_tool_free_insert operation. Error and
        ''' Cancelled are only forwarded inside the args, never thrown, so a failed async call is
        ''' visible only to code that handles the event and checks them.
        ''' </summary>
        Private Sub Onfensavo_get_tool_free_insertOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_free_insertCompletedEvent) Is Nothing) Then
                ' Same cast as in the other handlers; it relies on the base class always supplying
                ' InvokeCompletedEventArgs to callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tool_free_insertCompleted(Me, New fensavo_get_tool_free_insertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_free_insert_2_4_H", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_tool_free_insert_2_4_H(ByVal company_id As String, ByVal company_key As String, ByVal department As String) As System.Data.DataSet
            ' Adds department as a third argument. For example, ("7", "k", "D1") becomes a
            ' three-element array whose positions 0, 1 and 2 are written as the company_id,
            ' company_key and department elements of the wrapped request.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_free_insert_2_4_H", New Object() {company_id, company_key, department})
            ' Element 0 of the reply is cast to DataSet. A reply of another type would raise
            ' InvalidCastException here rather than inside Invoke.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_tool_free_insert_2_4_H(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array must list the same arguments, in the same order, as the blocking form.
            ' Otherwise the request is serialized with values in the wrong elements.
            Return Me.BeginInvoke("fensavo_get_tool_free_insert_2_4_H", New Object() {company_id, company_key, department}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_tool_free_insert_2_4_H(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Pass only the IAsyncResult returned by the matching Begin method. Calling End on a
            ' result from another operation mixes up the reply handling.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' The return value sits at index 0, as in every other End method here.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insert_2_4_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String)
            ' The short overload forwards with a Nothing state, so every call made through it
            ' shares the same UserState.
            Me.fensavo_get_tool_free_insert_2_4_HAsync(company_id, company_key, department, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insert_2_4_HAsync(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal userState As Object)
            ' Lazily creates and caches the per-operation callback field, so repeated calls do not
            ' allocate a new delegate each time.
            If (Me.fensavo_get_tool_free_insert_2_4_HOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_free_insert_2_4_HOperationCompleted = AddressOf Me.Onfensavo_get_tool_free_insert_2_4_HOperationCompleted
            End If
            ' The argument array here mirrors the blocking call exactly. Keep the two in step if
            ' the signature changes.
            Me.InvokeAsync("fensavo_get_tool_free_insert_2_4_H", New Object() {company_id, company_key, department}, Me.fensavo_get_tool_free_insert_2_4_HOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when an async department query ends. It raises its Completed event only when at
        ''' least one handler is attached.
        ''' </summary>
        Private Sub Onfensavo_get_tool_free_insert_2_4_HOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_free_insert_2_4_HCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry Results unread; the DataSet at index 0 is extracted there,
                ' not here.
                RaiseEvent fensavo_get_tool_free_insert_2_4_HCompleted(Me, New fensavo_get_tool_free_insert_2_4_HCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_free_insert_16_1_73", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_tool_free_insert_16_1_73(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String) As System.Data.DataSet
            ' Four positional arguments, with strMachine_id last. ("7", "k", "D1", "M3") fills
            ' indexes 0 to 3. Swapping department and strMachine_id would still compile, since
            ' both are String, but would send each value in the other's element.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_free_insert_16_1_73", New Object() {company_id, company_key, department, strMachine_id})
            ' The returned DataSet comes straight from deserialization; this proxy applies no
            ' further filtering.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_tool_free_insert_16_1_73(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Uses the same four-element array as the blocking form, followed by the callback and
            ' the caller's state object.
            Return Me.BeginInvoke("fensavo_get_tool_free_insert_16_1_73", New Object() {company_id, company_key, department, strMachine_id}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_tool_free_insert_16_1_73(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the four-argument request is done, and rethrows its failure if there
            ' was one.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insert_16_1_73Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String)
            ' Forwards to the five-parameter overload with Nothing as the state.
            Me.fensavo_get_tool_free_insert_16_1_73Async(company_id, company_key, department, strMachine_id, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insert_16_1_73Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String, ByVal userState As Object)
            ' The delegate is created once and kept in this operation's own field, separate from
            ' the fields of the other operations.
            If (Me.fensavo_get_tool_free_insert_16_1_73OperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_free_insert_16_1_73OperationCompleted = AddressOf Me.Onfensavo_get_tool_free_insert_16_1_73OperationCompleted
            End If
            ' Reports completion through the handler below, on the context captured when this call
            ' began.
            Me.InvokeAsync("fensavo_get_tool_free_insert_16_1_73", New Object() {company_id, company_key, department, strMachine_id}, Me.fensavo_get_tool_free_insert_16_1_73OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps the completion of the machine-level query into its own event args type and raises
        ''' the event only if someone listens.
        ''' </summary>
        Private Sub Onfensavo_get_tool_free_insert_16_1_73OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_free_insert_16_1_73CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tool_free_insert_16_1_73Completed(Me, New fensavo_get_tool_free_insert_16_1_73CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_free_insert_16_1_75", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_tool_free_insert_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String, ByVal strTool_id As String) As System.Data.DataSet
            ' The widest lookup: five Strings, with strTool_id at index 4. For ("7", "k", "D1",
            ' "M3", "T9"), T9 is written last. Every argument is a String, so the compiler cannot
            ' catch a misordered call.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_free_insert_16_1_75", New Object() {company_id, company_key, department, strMachine_id, strTool_id})
            ' Element 0 is cast to DataSet; a missing return value yields Nothing rather than an
            ' empty DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_tool_free_insert_16_1_75(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String, ByVal strTool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five-element array must match the blocking form's order for the request to
            ' serialize correctly.
            Return Me.BeginInvoke("fensavo_get_tool_free_insert_16_1_75", New Object() {company_id, company_key, department, strMachine_id, strTool_id}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_tool_free_insert_16_1_75(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Any SOAP fault from the five-argument request is rethrown here, when End is called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insert_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String, ByVal strTool_id As String)
            ' Short form with a Nothing state; concurrent calls through it cannot be distinguished
            ' in the Completed event.
            Me.fensavo_get_tool_free_insert_16_1_75Async(company_id, company_key, department, strMachine_id, strTool_id, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_free_insert_16_1_75Async(ByVal company_id As String, ByVal company_key As String, ByVal department As String, ByVal strMachine_id As String, ByVal strTool_id As String, ByVal userState As Object)
            ' First use stores the handler delegate; later calls skip this branch.
            If (Me.fensavo_get_tool_free_insert_16_1_75OperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_free_insert_16_1_75OperationCompleted = AddressOf Me.Onfensavo_get_tool_free_insert_16_1_75OperationCompleted
            End If
            ' Starts the request without blocking. The result reaches callers only through the
            ' Completed event raised by the handler below.
            Me.InvokeAsync("fensavo_get_tool_free_insert_16_1_75", New Object() {company_id, company_key, department, strMachine_id, strTool_id}, Me.fensavo_get_tool_free_insert_16_1_75OperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' If no handler is attached when the reply arrives, the DataSet and any error are not
        ''' delivered anywhere.
        ''' </summary>
        Private Sub Onfensavo_get_tool_free_insert_16_1_75OperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_free_insert_16_1_75CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tool_free_insert_16_1_75Completed(Me, New fensavo_get_tool_free_insert_16_1_75CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_tool_inserts", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String) As String
            ' Unlike the lookups, this operation returns a String. Its arguments are company_id,
            ' company_key, employee and tool_id, at indexes 0 to 3.
            Dim results() As Object = Me.Invoke("fensavo_save_tool_inserts", New Object() {company_id, company_key, employee, tool_id})
            ' CType to String passes the returned string through as it is; a reply with no value
            ' gives Nothing, not an empty string.
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_save_tool_inserts(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same four values, in the same order, as the blocking save.
            Return Me.BeginInvoke("fensavo_save_tool_inserts", New Object() {company_id, company_key, employee, tool_id}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_save_tool_inserts(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits for the save to finish and rethrows its failure, so a failed save is seen only
            ' when End is called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_save_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String)
            ' Forwards with a Nothing state, so results of overlapping saves arrive without
            ' anything to tell them apart.
            Me.fensavo_save_tool_insertsAsync(company_id, company_key, employee, tool_id, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_save_tool_insertsAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal userState As Object)
            ' Creates this operation's callback on first use only.
            If (Me.fensavo_save_tool_insertsOperationCompleted Is Nothing) Then
                Me.fensavo_save_tool_insertsOperationCompleted = AddressOf Me.Onfensavo_save_tool_insertsOperationCompleted
            End If
            ' Returns before the server has processed the save. Callers must wait for the
            ' Completed event before treating the save as done.
            Me.InvokeAsync("fensavo_save_tool_inserts", New Object() {company_id, company_key, employee, tool_id}, Me.fensavo_save_tool_insertsOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the four-argument save; it forwards the String result, the error
        ''' and the cancellation flag inside the typed args.
        ''' </summary>
        Private Sub Onfensavo_save_tool_insertsOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_tool_insertsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_tool_insertsCompleted(Me, New fensavo_save_tool_insertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_tool_inserts_2_4_A", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_tool_inserts_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String) As String
            ' Same four arguments as fensavo_save_tool_inserts, sent to a different server method.
            ' Choosing between them is up to the caller, since the proxy treats both alike.
            Dim results() As Object = Me.Invoke("fensavo_save_tool_inserts_2_4_A", New Object() {company_id, company_key, employee, tool_id})
            ' As with the other save, element 0 is cast to String and a missing value becomes
            ' Nothing.
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_save_tool_inserts_2_4_A(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array order is identical to the blocking form: company_id, company_key,
            ' employee, tool_id.
            Return Me.BeginInvoke("fensavo_save_tool_inserts_2_4_A", New Object() {company_id, company_key, employee, tool_id}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_save_tool_inserts_2_4_A(ByVal asyncResult As System.IAsyncResult) As String
            ' Waits on the given IAsyncResult and rethrows any error raised by this save.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_save_tool_inserts_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String)
            ' Short overload; it supplies Nothing as the state object.
            Me.fensavo_save_tool_inserts_2_4_AAsync(company_id, company_key, employee, tool_id, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_save_tool_inserts_2_4_AAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal userState As Object)
            ' The cached callback here belongs to this operation only and is not shared with the
            ' plain save.
            If (Me.fensavo_save_tool_inserts_2_4_AOperationCompleted Is Nothing) Then
                Me.fensavo_save_tool_inserts_2_4_AOperationCompleted = AddressOf Me.Onfensavo_save_tool_inserts_2_4_AOperationCompleted
            End If
            ' Starts the request asynchronously; its outcome is reported only through the
            ' Completed event for this operation.
            Me.InvokeAsync("fensavo_save_tool_inserts_2_4_A", New Object() {company_id, company_key, employee, tool_id}, Me.fensavo_save_tool_inserts_2_4_AOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the Completed event for this variant only when a subscriber exists; otherwise the
        ''' reply is dropped.
        ''' </summary>
        Private Sub Onfensavo_save_tool_inserts_2_4_AOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_tool_inserts_2_4_ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_tool_inserts_2_4_ACompleted(Me, New fensavo_save_tool_inserts_2_4_ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_tool_inserts_2_4_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_tool_inserts_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal number_of_inserts As Integer) As String
            ' Adds number_of_inserts as an Integer at index 4. The value is boxed into the Object
            ' array and written as an XML int per the signature, so 3 travels as "3". No range
            ' check is made here; zero or negative counts go to the server unchanged.
            Dim results() As Object = Me.Invoke("fensavo_save_tool_inserts_2_4_B", New Object() {company_id, company_key, employee, tool_id, number_of_inserts})
            ' The server's String reply is taken from index 0.
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_save_tool_inserts_2_4_B(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal number_of_inserts As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The Integer is boxed here just as in the blocking form, and the array order is the
            ' same.
            Return Me.BeginInvoke("fensavo_save_tool_inserts_2_4_B", New Object() {company_id, company_key, employee, tool_id, number_of_inserts}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_save_tool_inserts_2_4_B(ByVal asyncResult As System.IAsyncResult) As String
            ' A fault for this count-based save is rethrown here rather than at Begin.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_save_tool_inserts_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal number_of_inserts As Integer)
            ' Forwards the count unchanged and passes Nothing as the state.
            Me.fensavo_save_tool_inserts_2_4_BAsync(company_id, company_key, employee, tool_id, number_of_inserts, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_save_tool_inserts_2_4_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal employee As String, ByVal tool_id As String, ByVal number_of_inserts As Integer, ByVal userState As Object)
            ' Creates the callback once for this operation and reuses it on later calls.
            If (Me.fensavo_save_tool_inserts_2_4_BOperationCompleted Is Nothing) Then
                Me.fensavo_save_tool_inserts_2_4_BOperationCompleted = AddressOf Me.Onfensavo_save_tool_inserts_2_4_BOperationCompleted
            End If
            ' The five-element array matches the blocking call; only the completion route differs.
            Me.InvokeAsync("fensavo_save_tool_inserts_2_4_B", New Object() {company_id, company_key, employee, tool_id, number_of_inserts}, Me.fensavo_save_tool_inserts_2_4_BOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Wraps and raises completion for the count-based save; Error and Cancelled travel inside
        ''' the args and are not thrown.
        ''' </summary>
        Private Sub Onfensavo_save_tool_inserts_2_4_BOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_save_tool_inserts_2_4_BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_tool_inserts_2_4_BCompleted(Me, New fensavo_save_tool_inserts_2_4_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_tool_insert_log_history", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_tool_insert_log_history(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String) As System.Data.DataSet
            ' Three arguments, with tool_id at index 2; the reply is read as a DataSet.
            Dim results() As Object = Me.Invoke("fensavo_get_tool_insert_log_history", New Object() {company_id, company_key, tool_id})
            ' Element 0 is cast to DataSet; a missing value comes back as Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_tool_insert_log_history(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Same three-element array as the blocking call, plus the callback and the state.
            Return Me.BeginInvoke("fensavo_get_tool_insert_log_history", New Object() {company_id, company_key, tool_id}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_tool_insert_log_history(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Blocks until the history request finishes and rethrows any failure.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_insert_log_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String)
            ' Forwards with Nothing as the state.
            Me.fensavo_get_tool_insert_log_historyAsync(company_id, company_key, tool_id, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_tool_insert_log_historyAsync(ByVal company_id As String, ByVal company_key As String, ByVal tool_id As String, ByVal userState As Object)
            ' The per-operation callback is created only on the first async history call.
            If (Me.fensavo_get_tool_insert_log_historyOperationCompleted Is Nothing) Then
                Me.fensavo_get_tool_insert_log_historyOperationCompleted = AddressOf Me.Onfensavo_get_tool_insert_log_historyOperationCompleted
            End If
            ' Delivers the history DataSet later through the Completed event, never as a return
            ' value.
            Me.InvokeAsync("fensavo_get_tool_insert_log_history", New Object() {company_id, company_key, tool_id}, Me.fensavo_get_tool_insert_log_historyOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the history Completed event only when it has subscribers.
        ''' </summary>
        Private Sub Onfensavo_get_tool_insert_log_historyOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_tool_insert_log_historyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_tool_insert_log_historyCompleted(Me, New fensavo_get_tool_insert_log_historyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_receive_scrap", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_receive_scrap(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double) As String
            ' Seven arguments. trans_time is a String, so its format is whatever the caller
            ' supplies and no date conversion happens here. scrap_qty is a Double that XML
            ' serialization writes in invariant form, so 2.5 is sent as "2.5" whatever the local
            ' decimal separator. Its order is company_id, company_key, machine_id, trans_time,
            ' card_no, scrap_reason, scrap_qty.
            Dim results() As Object = Me.Invoke("fensavo_receive_scrap", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty})
            ' Returns the server's String reply from index 0, or Nothing if there is none.
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_receive_scrap(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same seven values in the same order; the callback and the state are separate
            ' parameters, not part of the array.
            Return Me.BeginInvoke("fensavo_receive_scrap", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_receive_scrap(ByVal asyncResult As System.IAsyncResult) As String
            ' A fault from the scrap request surfaces here, when End is called.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), String)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_receive_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double)
            ' Forwards all seven values unchanged, with Nothing as the state.
            Me.fensavo_receive_scrapAsync(company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_receive_scrapAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal trans_time As String, ByVal card_no As String, ByVal scrap_reason As String, ByVal scrap_qty As Double, ByVal userState As Object)
            ' Stores the scrap callback on first use; later calls reuse it.
            If (Me.fensavo_receive_scrapOperationCompleted Is Nothing) Then
                Me.fensavo_receive_scrapOperationCompleted = AddressOf Me.Onfensavo_receive_scrapOperationCompleted
            End If
            ' Returns at once. Whether the scrap report succeeded is known only from the Error of
            ' the Completed event args.
            Me.InvokeAsync("fensavo_receive_scrap", New Object() {company_id, company_key, machine_id, trans_time, card_no, scrap_reason, scrap_qty}, Me.fensavo_receive_scrapOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Completion handler for the scrap report; the String result is passed along inside the
        ''' typed args.
        ''' </summary>
        Private Sub Onfensavo_receive_scrapOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_receive_scrapCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_receive_scrapCompleted(Me, New fensavo_receive_scrapCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_stat_order_stop_reason_3_0_N", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_stat_order_stop_reason_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer) As System.Data.DataSet
            ' Five arguments, with the Integer choice at index 4. choice is sent as an XML int,
            ' and its meaning is decided by the server; the proxy does no range check.
            Dim results() As Object = Me.Invoke("fensavo_get_stat_order_stop_reason_3_0_N", New Object() {company_id, company_key, machine_id, card_no, choice})
            ' Element 0 of the reply is cast to DataSet; Nothing is returned if the response has
            ' no value.
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Function Beginfensavo_get_stat_order_stop_reason_3_0_N(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The five-element array mirrors the blocking form, with choice last.
            Return Me.BeginInvoke("fensavo_get_stat_order_stop_reason_3_0_N", New Object() {company_id, company_key, machine_id, card_no, choice}, callback, asyncState)
        End Function

        '''<remarks/>
        Public Function Endfensavo_get_stat_order_stop_reason_3_0_N(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            ' Waits for completion and rethrows any failure of this request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0), System.Data.DataSet)
        End Function

        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer)
            ' Forwards with Nothing as the state.
            Me.fensavo_get_stat_order_stop_reason_3_0_NAsync(company_id, company_key, machine_id, card_no, choice, Nothing)
        End Sub

        '''<remarks/>
        Public Overloads Sub fensavo_get_stat_order_stop_reason_3_0_NAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal choice As Integer, ByVal userState As Object)
            ' Creates this operation's callback the first time an async call is made.
            If (Me.fensavo_get_stat_order_stop_reason_3_0_NOperationCompleted Is Nothing) Then
                Me.fensavo_get_stat_order_stop_reason_3_0_NOperationCompleted = AddressOf Me.Onfensavo_get_stat_order_stop_reason_3_0_NOperationCompleted
            End If
            ' The result is delivered through the Completed event on the captured synchronization
            ' context.
            Me.InvokeAsync("fensavo_get_stat_order_stop_reason_3_0_N", New Object() {company_id, company_key, machine_id, card_no, choice}, Me.fensavo_get_stat_order_stop_reason_3_0_NOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Raises the Completed event for this operation only when a handler is attached; otherwise
        ''' the reply is discarded.
        ''' </summary>
        Private Sub Onfensavo_get_stat_order_stop_reason_3_0_NOperationCompleted(ByVal arg As Object)
            If (Not (Me.fensavo_get_stat_order_stop_reason_3_0_NCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_get_stat_order_stop_reason_3_0_NCompleted(Me, New fensavo_get_stat_order_stop_reason_3_0_NCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

    End Class

End Namespace
