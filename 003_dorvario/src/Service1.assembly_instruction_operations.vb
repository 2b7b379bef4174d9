' Calls remote SOAP operations, and belongs to a client proxy class. The operations store and
' fetch assembly instructions and their PDF files, record started orders and update card
' statistics. Each operation is exposed four ways: a blocking call, a Begin/End pair, and an
' event-based Async call whose result comes back through a private relay method. All four pass the
' operation's name string and an argument array to the base class, which looks up the
' serialization rules from the attributed blocking method. The event-based form needs one
' completion delegate field per operation, bound on first use. It also needs the matching
' Completed event to have a handler before the call finishes.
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
        ''' Document/Literal with Wrapped style means the four arguments travel as child elements of
        ''' one wrapper element named after the operation, in the request namespace. The reply is
        ''' read from a wrapper in the response namespace. Editing the action, the namespaces or the
        ''' parameter names changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_assembly_instructions", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_assembly_instructions(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet) As System.Data.DataSet
            ' Invoke finds the operation's metadata by this name string and serializes the array
            ' positionally against this method's parameters. It then posts the request to Url and
            ' blocks until the reply arrives. The array order must therefore match the declared
            ' parameter order. The DataSet argument is written with its schema so the server can
            ' rebuild its tables.
            Dim results() As Object = Me.Invoke("fensavo_update_assembly_instructions", New Object() {company_id, company_key, part_no, instructions})
            ' The base class returns the return value first, followed by any out parameters; there
            ' are none here, so index 0 is the whole reply. CType is a runtime cast and throws
            ' InvalidCastException if the deserialized object is not a DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends the same request as the blocking method without waiting. callback, if given, is
        ''' invoked when the exchange finishes and may run on a different thread from the caller.
        ''' asyncState is handed back through IAsyncResult.AsyncState so the callback can recover
        ''' its context.
        ''' </summary>
        Public Function Beginfensavo_update_assembly_instructions(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The returned IAsyncResult must be given to Endfensavo_update_assembly_instructions.
            ' Transport errors and SOAP faults are thrown there, not here.
            Return Me.BeginInvoke("fensavo_update_assembly_instructions", New Object() {company_id, company_key, part_no, instructions}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with the Begin method above; if the call has not finished yet, EndInvoke blocks
        ''' the caller until it does.
        ''' </summary>
        Public Function Endfensavo_update_assembly_instructions(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            ' As in the blocking form, the single return value sits at index 0 of the results
            ' array.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload that passes Nothing as the user state. The Completed handler then
        ''' cannot tell overlapping calls of this operation apart by state.
        ''' </summary>
        Public Overloads Sub fensavo_update_assembly_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet)
            Me.fensavo_update_assembly_instructionsAsync(company_id, company_key, part_no, instructions, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form. InvokeAsync captures the caller's synchronization context, so in a UI
        ''' application the completion relay and the Completed event run on the thread that started
        ''' the call. userState comes back unchanged in the event arguments.
        ''' </summary>
        Public Overloads Sub fensavo_update_assembly_instructionsAsync(ByVal company_id As String, ByVal company_key As String, ByVal part_no As Integer, ByVal instructions As System.Data.DataSet, ByVal userState As Object)
            ' Binds the completion delegate only once per proxy instance. Both Async overloads of
            ' this operation then reuse the same delegate field.
            If (Me.fensavo_update_assembly_instructionsOperationCompleted Is Nothing) Then
                Me.fensavo_update_assembly_instructionsOperationCompleted = AddressOf Me.Onfensavo_update_assembly_instructionsOperationCompleted
            End If
            ' Uses the same name string and the same argument order as the blocking method. The
            ' base class serializes this call with that method's metadata, so renaming the
            ' blocking method without updating these strings breaks all three calling styles.
            Me.InvokeAsync("fensavo_update_assembly_instructions", New Object() {company_id, company_key, part_no, instructions}, Me.fensavo_update_assembly_instructionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion relay that the base class invokes with an InvokeCompletedEventArgs once the
        ''' call succeeds, fails or is cancelled.
        ''' </summary>
        Private Sub Onfensavo_update_assembly_instructionsOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is test, so the event is raised only when at least one
            ' handler is attached to the event's backing field. With no handler, the result and
            ' any error are dropped without notice.
            If (Not (Me.fensavo_update_assembly_instructionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Repackages the raw results, error, cancel flag and user state into the
                ' operation's typed event arguments. A handler should check Error and Cancelled
                ' first, because a failed call carries an exception instead of a reply.
                RaiseEvent fensavo_update_assembly_instructionsCompleted(Me, New fensavo_update_assembly_instructionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same Document/Literal wrapped binding. This operation takes three arguments, with
        ''' record_no written as an integer element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_assembly_pdf", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_assembly_pdf(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer) As System.Data.DataSet
            ' The name string must match this method's own name, because that is how Invoke finds
            ' the attributed parameter list used to serialize the three values.
            Dim results() As Object = Me.Invoke("fensavo_get_assembly_pdf", New Object() {company_id, company_key, record_no})
            ' The reply DataSet is taken from index 0; its tables are whatever schema the server
            ' sent with it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the same request; the returned IAsyncResult is the only handle for
        ''' collecting the reply later.
        ''' </summary>
        Public Function Beginfensavo_get_assembly_pdf(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_assembly_pdf", New Object() {company_id, company_key, record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndInvoke rethrows any SOAP fault or transport error from the request started in the
        ''' Begin method, so a try block belongs around this call rather than around Begin.
        ''' </summary>
        Public Function Endfensavo_get_assembly_pdf(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload with no user state; suitable when only one call of this operation
        ''' is outstanding at a time.
        ''' </summary>
        Public Overloads Sub fensavo_get_assembly_pdfAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer)
            Me.fensavo_get_assembly_pdfAsync(company_id, company_key, record_no, Nothing)
        End Sub
        
        Public Overloads Sub fensavo_get_assembly_pdfAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal userState As Object)
            ' Lazy binding of the completion delegate keeps one delegate per instance instead of
            ' creating one per call.
            If (Me.fensavo_get_assembly_pdfOperationCompleted Is Nothing) Then
                Me.fensavo_get_assembly_pdfOperationCompleted = AddressOf Me.Onfensavo_get_assembly_pdfOperationCompleted
            End If
            ' The argument array order (company_id, company_key, record_no) must stay aligned with
            ' the blocking method's parameter list.
            Me.InvokeAsync("fensavo_get_assembly_pdf", New Object() {company_id, company_key, record_no}, Me.fensavo_get_assembly_pdfOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_assembly_pdfOperationCompleted(ByVal arg As Object)
            ' Skips building the event arguments when nobody listens to the Completed event.
            If (Not (Me.fensavo_get_assembly_pdfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged from the
                ' base class's arguments.
                RaiseEvent fensavo_get_assembly_pdfCompleted(Me, New fensavo_get_assembly_pdfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Binding for the file-fetch operation. strPath is sent as a plain string element; the
        ''' proxy does no path checking or escaping beyond the XML encoding done by the serializer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_file_from_db", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_get_file_from_db(ByVal company_id As String, ByVal company_key As String, ByVal strPath As String) As System.Data.DataSet
            ' The path string is forwarded exactly as given. Any meaning it has, and what happens
            ' for an empty or Nothing value, is decided on the server.
            Dim results() As Object = Me.Invoke("fensavo_get_file_from_db", New Object() {company_id, company_key, strPath})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the file fetch. It returns at once, and the reply must be claimed with the
        ''' matching End method.
        ''' </summary>
        Public Function Beginfensavo_get_file_from_db(ByVal company_id As String, ByVal company_key As String, ByVal strPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_get_file_from_db", New Object() {company_id, company_key, strPath}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the Begin call completes if it has not yet done so, then yields its DataSet
        ''' or throws its error.
        ''' </summary>
        Public Function Endfensavo_get_file_from_db(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_get_file_from_dbAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPath As String)
            Me.fensavo_get_file_from_dbAsync(company_id, company_key, strPath, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through the relay method bound below, on the context captured when
        ''' this call started.
        ''' </summary>
        Public Overloads Sub fensavo_get_file_from_dbAsync(ByVal company_id As String, ByVal company_key As String, ByVal strPath As String, ByVal userState As Object)
            If (Me.fensavo_get_file_from_dbOperationCompleted Is Nothing) Then
                Me.fensavo_get_file_from_dbOperationCompleted = AddressOf Me.Onfensavo_get_file_from_dbOperationCompleted
            End If
            ' Same three-value array as the blocking call, in the same order.
            Me.InvokeAsync("fensavo_get_file_from_db", New Object() {company_id, company_key, strPath}, Me.fensavo_get_file_from_dbOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_get_file_from_dbOperationCompleted(ByVal arg As Object)
            ' Without an attached handler, the completed file fetch is discarded.
            If (Not (Me.fensavo_get_file_from_dbCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the base class's result array, so the handler
                ' reads the DataSet from there.
                RaiseEvent fensavo_get_file_from_dbCompleted(Me, New fensavo_get_file_from_dbCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The data parameter carries an XmlElement attribute with base64Binary, so the byte array
        ''' is written as one base64 text element. A large file therefore grows by about a third on
        ''' the wire; for example, 3,000 bytes become 4,000 characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_assembly_pdf", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_assembly_pdf(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte) As System.Data.DataSet
            ' Five arguments in declared order: the two company values, then name, hash and the
            ' file bytes. The proxy does not compute or compare the hash; it is sent as the caller
            ' supplied it.
            Dim results() As Object = Me.Invoke("fensavo_save_assembly_pdf", New Object() {company_id, company_key, name, hash, data})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form. The Begin signature carries no base64 attribute of its own; the byte array
        ''' is encoded using the blocking method's metadata, which BeginInvoke reaches through the
        ''' shared name string.
        ''' </summary>
        Public Function Beginfensavo_save_assembly_pdf(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_assembly_pdf", New Object() {company_id, company_key, name, hash, data}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method returns the DataSet the server sent back for the stored file.
        ''' </summary>
        Public Function Endfensavo_save_assembly_pdf(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Shortcut overload with no user state.
        ''' </summary>
        Public Overloads Sub fensavo_save_assembly_pdfAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte)
            Me.fensavo_save_assembly_pdfAsync(company_id, company_key, name, hash, data, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same data array reference is placed in the argument array. Changing its contents
        ''' before the request is serialized could alter what is sent.
        ''' </summary>
        Public Overloads Sub fensavo_save_assembly_pdfAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal userState As Object)
            If (Me.fensavo_save_assembly_pdfOperationCompleted Is Nothing) Then
                Me.fensavo_save_assembly_pdfOperationCompleted = AddressOf Me.Onfensavo_save_assembly_pdfOperationCompleted
            End If
            ' The argument order must match the blocking method: company_id, company_key, name,
            ' hash, data.
            Me.InvokeAsync("fensavo_save_assembly_pdf", New Object() {company_id, company_key, name, hash, data}, Me.fensavo_save_assembly_pdfOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_assembly_pdfOperationCompleted(ByVal arg As Object)
            ' Only raises the Completed event when a handler is subscribed.
            If (Not (Me.fensavo_save_assembly_pdfCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_assembly_pdfCompleted(Me, New fensavo_save_assembly_pdfCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A separate server operation from the plain save. It has the same first five arguments
        ''' plus a trailing path string, and the name string alone decides which server operation
        ''' runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_assembly_pdf_3_0_S", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_assembly_pdf_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal path As String) As System.Data.DataSet
            ' Six values are sent, with path last. Inserting a new value anywhere other than in
            ' step with the parameter list would shift every later element.
            Dim results() As Object = Me.Invoke("fensavo_save_assembly_pdf_3_0_S", New Object() {company_id, company_key, name, hash, data, path})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form repeats the six values in the same positions so that it serializes
        ''' identically to the blocking call.
        ''' </summary>
        Public Function Beginfensavo_save_assembly_pdf_3_0_S(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_assembly_pdf_3_0_S", New Object() {company_id, company_key, name, hash, data, path}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet reply of the six-argument save, or throws the error raised while the
        ''' call ran.
        ''' </summary>
        Public Function Endfensavo_save_assembly_pdf_3_0_S(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards the six values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_save_assembly_pdf_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String)
            Me.fensavo_save_assembly_pdf_3_0_SAsync(company_id, company_key, name, hash, data, path, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds this operation's own completion delegate; it is distinct from the plain save's
        ''' delegate, so each operation raises only its own event.
        ''' </summary>
        Public Overloads Sub fensavo_save_assembly_pdf_3_0_SAsync(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal userState As Object)
            If (Me.fensavo_save_assembly_pdf_3_0_SOperationCompleted Is Nothing) Then
                Me.fensavo_save_assembly_pdf_3_0_SOperationCompleted = AddressOf Me.Onfensavo_save_assembly_pdf_3_0_SOperationCompleted
            End If
            ' The path value travels last, as in the blocking method.
            Me.InvokeAsync("fensavo_save_assembly_pdf_3_0_S", New Object() {company_id, company_key, name, hash, data, path}, Me.fensavo_save_assembly_pdf_3_0_SOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_assembly_pdf_3_0_SOperationCompleted(ByVal arg As Object)
            ' Handlers of the plain save's Completed event do not receive results from this
            ' operation; a handler must be attached to this operation's own event.
            If (Not (Me.fensavo_save_assembly_pdf_3_0_SCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_assembly_pdf_3_0_SCompleted(Me, New fensavo_save_assembly_pdf_3_0_SCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The widest save operation: the file bytes in base64, then path, machine_id, part_no and
        ''' five document_info strings. Here part_no is a string element, unlike the integer part_no
        ''' of the instruction update.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_assembly_pdf_22_2_0", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_save_assembly_pdf_22_2_0(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal data() As Byte, ByVal path As String, ByVal machine_id As String, ByVal part_no As String, ByVal document_info1 As String, ByVal document_info2 As String, ByVal document_info3 As String, ByVal document_info4 As String, ByVal document_info5 As String) As System.Data.DataSet
            ' Thirteen values are placed in the array in declared order. The five document_info
            ' strings are positional, so swapping two arguments at a call site silently swaps them
            ' on the server.
            Dim results() As Object = Me.Invoke("fensavo_save_assembly_pdf_22_2_0", New Object() {company_id, company_key, name, hash, data, path, machine_id, part_no, document_info1, document_info2, document_info3, document_info4, document_info5})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form must keep the same thirteen values in the same order, followed by the
        ''' callback and state, which are not sent.
        ''' </summary>
        Public Function Beginfensavo_save_assembly_pdf_22_2_0(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal machine_id As String, ByVal part_no As String, ByVal document_info1 As String, ByVal document_info2 As String, ByVal document_info3 As String, ByVal document_info4 As String, ByVal document_info5 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_save_assembly_pdf_22_2_0", New Object() {company_id, company_key, name, hash, data, path, machine_id, part_no, document_info1, document_info2, document_info3, document_info4, document_info5}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method collects the DataSet reply for the thirteen-argument save.
        ''' </summary>
        Public Function Endfensavo_save_assembly_pdf_22_2_0(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all thirteen values and adds a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_save_assembly_pdf_22_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal machine_id As String, ByVal part_no As String, ByVal document_info1 As String, ByVal document_info2 As String, ByVal document_info3 As String, ByVal document_info4 As String, ByVal document_info5 As String)
            Me.fensavo_save_assembly_pdf_22_2_0Async(company_id, company_key, name, hash, data, path, machine_id, part_no, document_info1, document_info2, document_info3, document_info4, document_info5, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full overload; userState is not sent to the server and only returns in the event
        ''' arguments.
        ''' </summary>
        Public Overloads Sub fensavo_save_assembly_pdf_22_2_0Async(ByVal company_id As String, ByVal company_key As String, ByVal name As String, ByVal hash As String, ByVal data() As Byte, ByVal path As String, ByVal machine_id As String, ByVal part_no As String, ByVal document_info1 As String, ByVal document_info2 As String, ByVal document_info3 As String, ByVal document_info4 As String, ByVal document_info5 As String, ByVal userState As Object)
            If (Me.fensavo_save_assembly_pdf_22_2_0OperationCompleted Is Nothing) Then
                Me.fensavo_save_assembly_pdf_22_2_0OperationCompleted = AddressOf Me.Onfensavo_save_assembly_pdf_22_2_0OperationCompleted
            End If
            ' The thirteen-element array is built fresh for each call, in the blocking method's
            ' order.
            Me.InvokeAsync("fensavo_save_assembly_pdf_22_2_0", New Object() {company_id, company_key, name, hash, data, path, machine_id, part_no, document_info1, document_info2, document_info3, document_info4, document_info5}, Me.fensavo_save_assembly_pdf_22_2_0OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_save_assembly_pdf_22_2_0OperationCompleted(ByVal arg As Object)
            ' No handler means the save's outcome, including any failure, is never reported to the
            ' caller.
            If (Not (Me.fensavo_save_assembly_pdf_22_2_0CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_save_assembly_pdf_22_2_0Completed(Me, New fensavo_save_assembly_pdf_22_2_0CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three integer record keys follow the company values, serialized as integer elements.
        ''' Zero or negative numbers are sent unchanged, since the proxy does no range checking.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_insert_started_orders_instruction", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_insert_started_orders_instruction(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer) As System.Data.DataSet
            ' The array order here (order_no, instruction_record_no, file_record_no) is the order
            ' the server reads them. Two Integer parameters can be swapped at a call site without
            ' any compile error.
            Dim results() As Object = Me.Invoke("fensavo_insert_started_orders_instruction", New Object() {company_id, company_key, order_no, instruction_record_no, file_record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form of the started-order link insert.
        ''' </summary>
        Public Function Beginfensavo_insert_started_orders_instruction(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_insert_started_orders_instruction", New Object() {company_id, company_key, order_no, instruction_record_no, file_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet the server sends for the insert.
        ''' </summary>
        Public Function Endfensavo_insert_started_orders_instruction(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_insert_started_orders_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer)
            Me.fensavo_insert_started_orders_instructionAsync(company_id, company_key, order_no, instruction_record_no, file_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the completion delegate for this insert operation on first use.
        ''' </summary>
        Public Overloads Sub fensavo_insert_started_orders_instructionAsync(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_insert_started_orders_instructionOperationCompleted Is Nothing) Then
                Me.fensavo_insert_started_orders_instructionOperationCompleted = AddressOf Me.Onfensavo_insert_started_orders_instructionOperationCompleted
            End If
            ' Same five-value array as the blocking call.
            Me.InvokeAsync("fensavo_insert_started_orders_instruction", New Object() {company_id, company_key, order_no, instruction_record_no, file_record_no}, Me.fensavo_insert_started_orders_instructionOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_insert_started_orders_instructionOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached.
            If (Not (Me.fensavo_insert_started_orders_instructionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_insert_started_orders_instructionCompleted(Me, New fensavo_insert_started_orders_instructionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list is identical to the previous insert operation, so only the operation
        ''' name and its action string choose between the two server operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_insert_started_orders_instruction_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_insert_started_orders_instruction_2(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer) As System.Data.DataSet
            ' Sends the same five values as the previous insert, under this operation's own name.
            Dim results() As Object = Me.Invoke("fensavo_insert_started_orders_instruction_2", New Object() {company_id, company_key, order_no, instruction_record_no, file_record_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Begin form. A mistyped name string here would serialize against a different operation's
        ''' metadata or fail the lookup.
        ''' </summary>
        Public Function Beginfensavo_insert_started_orders_instruction_2(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_insert_started_orders_instruction_2", New Object() {company_id, company_key, order_no, instruction_record_no, file_record_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply of the _2 insert.
        ''' </summary>
        Public Function Endfensavo_insert_started_orders_instruction_2(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_insert_started_orders_instruction_2Async(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer)
            Me.fensavo_insert_started_orders_instruction_2Async(company_id, company_key, order_no, instruction_record_no, file_record_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' This operation has its own completion delegate field, separate from the first insert's.
        ''' </summary>
        Public Overloads Sub fensavo_insert_started_orders_instruction_2Async(ByVal company_id As String, ByVal company_key As String, ByVal order_no As Integer, ByVal instruction_record_no As Integer, ByVal file_record_no As Integer, ByVal userState As Object)
            If (Me.fensavo_insert_started_orders_instruction_2OperationCompleted Is Nothing) Then
                Me.fensavo_insert_started_orders_instruction_2OperationCompleted = AddressOf Me.Onfensavo_insert_started_orders_instruction_2OperationCompleted
            End If
            ' Name string and argument order must match the _2 blocking method.
            Me.InvokeAsync("fensavo_insert_started_orders_instruction_2", New Object() {company_id, company_key, order_no, instruction_record_no, file_record_no}, Me.fensavo_insert_started_orders_instruction_2OperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_insert_started_orders_instruction_2OperationCompleted(ByVal arg As Object)
            ' Results of this operation reach only handlers of its own Completed event.
            If (Not (Me.fensavo_insert_started_orders_instruction_2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_insert_started_orders_instruction_2Completed(Me, New fensavo_insert_started_orders_instruction_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here whose reply is a Boolean instead of a DataSet. machine_id and
        ''' card_no are strings, and stop_number is an integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_card_statistics_created", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_card_statistics_created(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal stop_number As Integer) As Boolean
            ' Five values in declared order; stop_number is boxed as an Integer in the object
            ' array.
            Dim results() As Object = Me.Invoke("fensavo_update_card_statistics_created", New Object() {company_id, company_key, machine_id, card_no, stop_number})
            ' Unboxes the deserialized Boolean from index 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Begin form of the statistics update; the Boolean reply is obtained from the End method.
        ''' </summary>
        Public Function Beginfensavo_update_card_statistics_created(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal stop_number As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_card_statistics_created", New Object() {company_id, company_key, machine_id, card_no, stop_number}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The End method also returns Boolean, unboxing the first result after the call completes.
        ''' </summary>
        Public Function Endfensavo_update_card_statistics_created(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_card_statistics_createdAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal stop_number As Integer)
            Me.fensavo_update_card_statistics_createdAsync(company_id, company_key, machine_id, card_no, stop_number, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the statistics update's completion delegate on first use.
        ''' </summary>
        Public Overloads Sub fensavo_update_card_statistics_createdAsync(ByVal company_id As String, ByVal company_key As String, ByVal machine_id As String, ByVal card_no As String, ByVal stop_number As Integer, ByVal userState As Object)
            If (Me.fensavo_update_card_statistics_createdOperationCompleted Is Nothing) Then
                Me.fensavo_update_card_statistics_createdOperationCompleted = AddressOf Me.Onfensavo_update_card_statistics_createdOperationCompleted
            End If
            ' Same five values and order as the blocking call.
            Me.InvokeAsync("fensavo_update_card_statistics_created", New Object() {company_id, company_key, machine_id, card_no, stop_number}, Me.fensavo_update_card_statistics_createdOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_card_statistics_createdOperationCompleted(ByVal arg As Object)
            ' The typed event arguments for this operation wrap a Boolean result rather than a
            ' DataSet.
            If (Not (Me.fensavo_update_card_statistics_createdCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent fensavo_update_card_statistics_createdCompleted(Me, New fensavo_update_card_statistics_createdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve arguments describe one started order: record and machine keys, part number as a
        ''' string, planned and completed cycle counts, start and stop times, user, part description
        ''' and order number as a string. The Date values are written as xsd:dateTime, and their
        ''' DateTimeKind decides whether an offset is included: Utc gives a Z suffix, Local gives
        ''' the local offset and Unspecified gives none.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_update_assembly_started_orders", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function fensavo_update_assembly_started_orders(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal planned_cycles As Integer, ByVal completed_cycles As Integer, ByVal start_time As Date, ByVal stop_time As Date, ByVal username As String, ByVal part_description As String, ByVal order_no As String) As System.Data.DataSet
            ' Twelve values in declared order. start_time and stop_time are adjacent Date
            ' parameters, so swapping them at a call site compiles but reverses them on the
            ' server.
            Dim results() As Object = Me.Invoke("fensavo_update_assembly_started_orders", New Object() {company_id, company_key, record_no, machine_id, part_no, planned_cycles, completed_cycles, start_time, stop_time, username, part_description, order_no})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The Begin form carries the same twelve values in the same positions, plus the callback
        ''' and state that stay on the client.
        ''' </summary>
        Public Function Beginfensavo_update_assembly_started_orders(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal planned_cycles As Integer, ByVal completed_cycles As Integer, ByVal start_time As Date, ByVal stop_time As Date, ByVal username As String, ByVal part_description As String, ByVal order_no As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("fensavo_update_assembly_started_orders", New Object() {company_id, company_key, record_no, machine_id, part_no, planned_cycles, completed_cycles, start_time, stop_time, username, part_description, order_no}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet reply for the started-order update.
        ''' </summary>
        Public Function Endfensavo_update_assembly_started_orders(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve values with a Nothing user state.
        ''' </summary>
        Public Overloads Sub fensavo_update_assembly_started_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal planned_cycles As Integer, ByVal completed_cycles As Integer, ByVal start_time As Date, ByVal stop_time As Date, ByVal username As String, ByVal part_description As String, ByVal order_no As String)
            Me.fensavo_update_assembly_started_ordersAsync(company_id, company_key, record_no, machine_id, part_no, planned_cycles, completed_cycles, start_time, stop_time, username, part_description, order_no, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full event-based overload. Its Date arguments are serialized the same way as in the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub fensavo_update_assembly_started_ordersAsync(ByVal company_id As String, ByVal company_key As String, ByVal record_no As Integer, ByVal machine_id As String, ByVal part_no As String, ByVal planned_cycles As Integer, ByVal completed_cycles As Integer, ByVal start_time As Date, ByVal stop_time As Date, ByVal username As String, ByVal part_description As String, ByVal order_no As String, ByVal userState As Object)
            If (Me.fensavo_update_assembly_started_ordersOperationCompleted Is Nothing) Then
                Me.fensavo_update_assembly_started_ordersOperationCompleted = AddressOf Me.Onfensavo_update_assembly_started_ordersOperationCompleted
            End If
            ' The twelve-value array must stay in step with the blocking method's parameter list.
            Me.InvokeAsync("fensavo_update_assembly_started_orders", New Object() {company_id, company_key, record_no, machine_id, part_no, planned_cycles, completed_cycles, start_time, stop_time, username, part_description, order_no}, Me.fensavo_update_assembly_started_ordersOperationCompleted, userState)
        End Sub
        
        Private Sub Onfensavo_update_assembly_started_ordersOperationCompleted(ByVal arg As Object)
            ' The final relay follows the same rule as the others: no subscribed handler, no
            ' event.
            If (Not (Me.fensavo_update_assembly_started_ordersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the handler the result, error, cancel flag and user state of the
                ' started-order update.
                RaiseEvent fensavo_update_assembly_started_ordersCompleted(Me, New fensavo_update_assembly_started_ordersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
