' Client-side SOAP proxy methods for a KPI web service, where each remote operation can be reached
' through a blocking call, a Begin/End pair and an event-based Async call. All forms of one
' operation send the same ordered argument array under the same operation name. The blocking and
' Begin/End forms go through Invoke, BeginInvoke and EndInvoke, then cast the first result element
' to the declared return type. The Async form creates one completion delegate per operation on
' first use and passes it to InvokeAsync; that handler then raises the matching Completed event
' with the results, error, cancellation flag and caller state. Each operation name string must
' equal the name of the attributed synchronous method, because the base class reads that method's
' SOAP attribute and parameters to build the message. Several operations differ only in name, date
' type (String versus Date) or extra trailing fields, and the server tells them apart by action
' name.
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
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as the caller state, so a handler of the Completed
    ''' event cannot tell overlapping trend requests apart by their state.
    ''' </summary>
    Public Overloads Sub fensavo_get_KPI_trend_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As Date, ByVal show_value As Integer)
        Me.fensavo_get_KPI_trend_2_6_BAsync(company_id, company_key, KPI_code, KPI_date, show_value, Nothing)
    End Sub
    
    Public Overloads Sub fensavo_get_KPI_trend_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal KPI_code As String, ByVal KPI_date As Date, ByVal show_value As Integer, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in a field of this instance, so
        ' every later Async call for this operation reuses the same delegate instead of allocating
        ' a new one.
        If (Me.fensavo_get_KPI_trend_2_6_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_trend_2_6_BOperationCompleted = AddressOf Me.Onfensavo_get_KPI_trend_2_6_BOperationCompleted
        End If
        ' Arguments go in the order of the remote parameters. KPI_date travels as a Date, so the
        ' serializer writes it as an xs:dateTime value rather than a caller-formatted string. The
        ' call returns at once and the outcome arrives later through the delegate.
        Me.InvokeAsync("fensavo_get_KPI_trend_2_6_B", New Object() {company_id, company_key, KPI_code, KPI_date, show_value}, Me.fensavo_get_KPI_trend_2_6_BOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes, whether the call succeeded, faulted or was cancelled. The
    ''' base class posts it through the synchronization context captured when the call started, so
    ''' in a UI application it runs on the thread that started the call.
    ''' </summary>
    Private Sub Onfensavo_get_KPI_trend_2_6_BOperationCompleted(ByVal arg As Object)
        ' The CompletedEvent field is the backing delegate Visual Basic generates for the
        ' Completed event; when no handler is attached it is Nothing, and the finished result is
        ' dropped without any error being raised.
        If (Not (Me.fensavo_get_KPI_trend_2_6_BCompletedEvent) Is Nothing) Then
            ' The base class builds an InvokeCompletedEventArgs for this callback, so the direct
            ' cast holds; its Results array carries the operation's return value as its first
            ' element.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Faults and cancellation are not thrown at this point; they travel inside the event
            ' args together with Results, so the caller learns of a failure only by inspecting
            ' those args.
            RaiseEvent fensavo_get_KPI_trend_2_6_BCompleted(Me, New fensavo_get_KPI_trend_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_KPI_overview", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_overview(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String) As System.Data.DataSet
        ' Invoke blocks the calling thread until the response arrives, serializes the four strings
        ' in this exact order as wrapped literal elements, and throws if the server returns a SOAP
        ' fault or the transport fails. KPI_date is a String here, so its format is whatever the
        ' caller supplies.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_overview", New Object() {company_id, company_key, group_id, KPI_date})
        ' results(0) holds the single return value; an absent data set in the response comes back
        ' as Nothing, so callers have to test for it before reading tables.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_KPI_overview(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. callback is invoked when it completes and
        ' asyncState is carried in the returned IAsyncResult; the result, or any fault, is
        ' obtained only by passing that IAsyncResult to the matching End method.
        Return Me.BeginInvoke("fensavo_get_KPI_overview", New Object() {company_id, company_key, group_id, KPI_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_KPI_overview(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' asyncResult must come from Beginfensavo_get_KPI_overview on this same instance.
        ' EndInvoke waits for the response if it has not arrived and rethrows any fault from the
        ' call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_KPI_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String)
        ' Shorter overload; forwards with Nothing as userState.
        Me.fensavo_get_KPI_overviewAsync(company_id, company_key, group_id, KPI_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_KPI_overviewAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String, ByVal userState As Object)
        ' Each operation keeps its own delegate field, so this overview call and its 2_4_I variant
        ' never share a completion handler.
        If (Me.fensavo_get_KPI_overviewOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_overviewOperationCompleted = AddressOf Me.Onfensavo_get_KPI_overviewOperationCompleted
        End If
        ' The operation name passed here must match the synchronous method's name exactly, because
        ' InvokeAsync looks up that method's SOAP attribute and parameter list; a misspelt name
        ' fails at run time, not at compile time.
        Me.InvokeAsync("fensavo_get_KPI_overview", New Object() {company_id, company_key, group_id, KPI_date}, Me.fensavo_get_KPI_overviewOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_KPI_overviewOperationCompleted(ByVal arg As Object)
        ' An Async call made before anyone subscribes to the Completed event still reaches the
        ' server, but its response has nowhere to go.
        If (Not (Me.fensavo_get_KPI_overviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_KPI_overviewCompleted(Me, New fensavo_get_KPI_overviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_KPI_overview_2_4_I", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_overview_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String) As System.Data.DataSet
        ' The element names and argument order match fensavo_get_KPI_overview, but the action name
        ' differs, so the server treats this as a separate operation.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_overview_2_4_I", New Object() {company_id, company_key, group_id, KPI_date})
        ' A fault from this operation surfaces from Invoke above, so reaching this line means a
        ' response was parsed and results(0) exists.
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_KPI_overview_2_4_I(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' asyncState is stored in the returned IAsyncResult and is separate from the userState
        ' used by the event-based Async forms.
        Return Me.BeginInvoke("fensavo_get_KPI_overview_2_4_I", New Object() {company_id, company_key, group_id, KPI_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_KPI_overview_2_4_I(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        ' When End is called from inside the Begin callback the response has already arrived, so
        ' EndInvoke returns without waiting.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_KPI_overview_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String)
        Me.fensavo_get_KPI_overview_2_4_IAsync(company_id, company_key, group_id, KPI_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_KPI_overview_2_4_IAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As String, ByVal userState As Object)
        If (Me.fensavo_get_KPI_overview_2_4_IOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_overview_2_4_IOperationCompleted = AddressOf Me.Onfensavo_get_KPI_overview_2_4_IOperationCompleted
        End If
        ' Sends the same four strings as the plain overview Async call but under its own operation
        ' name, so completion is reported through this variant's Completed event and not the plain
        ' overview one.
        Me.InvokeAsync("fensavo_get_KPI_overview_2_4_I", New Object() {company_id, company_key, group_id, KPI_date}, Me.fensavo_get_KPI_overview_2_4_IOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_KPI_overview_2_4_IOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_KPI_overview_2_4_ICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the event args in that
            ' order; UserState is the object given to the longer Async overload, or Nothing when
            ' the shorter one was used.
            RaiseEvent fensavo_get_KPI_overview_2_4_ICompleted(Me, New fensavo_get_KPI_overview_2_4_ICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_KPI_overview_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_KPI_overview_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As Date) As System.Data.DataSet
        ' Unlike the String-based overview calls, KPI_date is a Date here, so the serializer
        ' writes it in xs:dateTime form; a Date with no time part is sent with a midnight time
        ' component.
        Dim results() As Object = Me.Invoke("fensavo_get_KPI_overview_2_6_B", New Object() {company_id, company_key, group_id, KPI_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_KPI_overview_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same four-element array as the blocking call; the element order has to stay
        ' in step with the parameter list of the attributed method.
        Return Me.BeginInvoke("fensavo_get_KPI_overview_2_6_B", New Object() {company_id, company_key, group_id, KPI_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_KPI_overview_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_KPI_overview_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As Date)
        Me.fensavo_get_KPI_overview_2_6_BAsync(company_id, company_key, group_id, KPI_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_KPI_overview_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal KPI_date As Date, ByVal userState As Object)
        If (Me.fensavo_get_KPI_overview_2_6_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_KPI_overview_2_6_BOperationCompleted = AddressOf Me.Onfensavo_get_KPI_overview_2_6_BOperationCompleted
        End If
        ' Because the date is typed, callers of this overload cannot send a free-form date text
        ' the way the String-based overview calls can.
        Me.InvokeAsync("fensavo_get_KPI_overview_2_6_B", New Object() {company_id, company_key, group_id, KPI_date}, Me.fensavo_get_KPI_overview_2_6_BOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_KPI_overview_2_6_BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_KPI_overview_2_6_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_KPI_overview_2_6_BCompleted(Me, New fensavo_get_KPI_overview_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_latest_KPI_date", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_latest_KPI_date(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String) As String
        ' Only three arguments: the latest date is requested per company and group, with no date
        ' input. The answer comes back as text, so parsing it is left to the caller.
        Dim results() As Object = Me.Invoke("fensavo_get_latest_KPI_date", New Object() {company_id, company_key, group_id})
        ' CType of a missing value to String yields Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_latest_KPI_date(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_latest_KPI_date", New Object() {company_id, company_key, group_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_latest_KPI_date(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_latest_KPI_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String)
        Me.fensavo_get_latest_KPI_dateAsync(company_id, company_key, group_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_latest_KPI_dateAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal userState As Object)
        If (Me.fensavo_get_latest_KPI_dateOperationCompleted Is Nothing) Then
            Me.fensavo_get_latest_KPI_dateOperationCompleted = AddressOf Me.Onfensavo_get_latest_KPI_dateOperationCompleted
        End If
        ' Three-element array here; adding or removing a parameter on this operation means
        ' changing the array in the blocking, Begin and Async forms together, since each builds
        ' its own copy.
        Me.InvokeAsync("fensavo_get_latest_KPI_date", New Object() {company_id, company_key, group_id}, Me.fensavo_get_latest_KPI_dateOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_latest_KPI_dateOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_latest_KPI_dateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_latest_KPI_dateCompleted(Me, New fensavo_get_latest_KPI_dateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_get_latest_KPI_date_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_get_latest_KPI_date_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String) As Date
        ' This variant returns a typed Date rather than the text from the older latest-date call,
        ' so no parsing is needed on the client.
        Dim results() As Object = Me.Invoke("fensavo_get_latest_KPI_date_2_6_B", New Object() {company_id, company_key, group_id})
        ' With Option Strict Off this CType goes through the Visual Basic runtime conversion, and
        ' a Nothing element becomes the default Date value instead of throwing.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_get_latest_KPI_date_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_get_latest_KPI_date_2_6_B", New Object() {company_id, company_key, group_id}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_get_latest_KPI_date_2_6_B(ByVal asyncResult As System.IAsyncResult) As Date
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same conversion as the blocking form, so a null result cannot be told apart from a
        ' server that really returned the default Date.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_latest_KPI_date_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String)
        Me.fensavo_get_latest_KPI_date_2_6_BAsync(company_id, company_key, group_id, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_get_latest_KPI_date_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal group_id As String, ByVal userState As Object)
        If (Me.fensavo_get_latest_KPI_date_2_6_BOperationCompleted Is Nothing) Then
            Me.fensavo_get_latest_KPI_date_2_6_BOperationCompleted = AddressOf Me.Onfensavo_get_latest_KPI_date_2_6_BOperationCompleted
        End If
        Me.InvokeAsync("fensavo_get_latest_KPI_date_2_6_B", New Object() {company_id, company_key, group_id}, Me.fensavo_get_latest_KPI_date_2_6_BOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_get_latest_KPI_date_2_6_BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_get_latest_KPI_date_2_6_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_get_latest_KPI_date_2_6_BCompleted(Me, New fensavo_get_latest_KPI_date_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_report_KPI_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_report_KPI_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal KPI_id As String, ByVal KPI_date As Date) As System.Data.DataSet
        ' KPI_id sits in the third position where the overview calls send group_id. Element names
        ' on the wire come from the attributed method's parameter names, so passing the two
        ' strings in the wrong order would not be caught by the compiler.
        Dim results() As Object = Me.Invoke("fensavo_report_KPI_2_6_B", New Object() {company_id, company_key, KPI_id, KPI_date})
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_report_KPI_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal KPI_id As String, ByVal KPI_date As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_report_KPI_2_6_B", New Object() {company_id, company_key, KPI_id, KPI_date}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_report_KPI_2_6_B(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Data.DataSet)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_KPI_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal KPI_id As String, ByVal KPI_date As Date)
        Me.fensavo_report_KPI_2_6_BAsync(company_id, company_key, KPI_id, KPI_date, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_report_KPI_2_6_BAsync(ByVal company_id As String, ByVal company_key As String, ByVal KPI_id As String, ByVal KPI_date As Date, ByVal userState As Object)
        If (Me.fensavo_report_KPI_2_6_BOperationCompleted Is Nothing) Then
            Me.fensavo_report_KPI_2_6_BOperationCompleted = AddressOf Me.Onfensavo_report_KPI_2_6_BOperationCompleted
        End If
        Me.InvokeAsync("fensavo_report_KPI_2_6_B", New Object() {company_id, company_key, KPI_id, KPI_date}, Me.fensavo_report_KPI_2_6_BOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_report_KPI_2_6_BOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_report_KPI_2_6_BCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_report_KPI_2_6_BCompleted(Me, New fensavo_report_KPI_2_6_BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_KPI", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_KPI(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String) As String
        ' Seven values are sent. value and target are Doubles, so fractional figures such as 12.5
        ' against a target of 15 keep their decimals on the wire; the String return is the
        ' server's reply text.
        Dim results() As Object = Me.Invoke("fensavo_save_KPI", New Object() {company_id, company_key, code, trans_date, value, target, symbol})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_KPI(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starting a save this way does not block; if the End method is never called, a fault from
        ' the server is never observed by the caller.
        Return Me.BeginInvoke("fensavo_save_KPI", New Object() {company_id, company_key, code, trans_date, value, target, symbol}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_KPI(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String)
        Me.fensavo_save_KPIAsync(company_id, company_key, code, trans_date, value, target, symbol, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_KPIAsync(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal userState As Object)
        If (Me.fensavo_save_KPIOperationCompleted Is Nothing) Then
            Me.fensavo_save_KPIOperationCompleted = AddressOf Me.Onfensavo_save_KPIOperationCompleted
        End If
        ' Calling this overload twice in a row sends two separate save requests; nothing here
        ' merges or deduplicates them.
        Me.InvokeAsync("fensavo_save_KPI", New Object() {company_id, company_key, code, trans_date, value, target, symbol}, Me.fensavo_save_KPIOperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_KPIOperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_KPICompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_KPICompleted(Me, New fensavo_save_KPICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_KPI_2_6", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_KPI_2_6(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String) As String
        ' This differs from fensavo_save_KPI only by the trailing note and its own action name.
        ' The note is sent as the last element.
        Dim results() As Object = Me.Invoke("fensavo_save_KPI_2_6", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_KPI_2_6(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("fensavo_save_KPI_2_6", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_KPI_2_6(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_KPI_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String)
        ' Forwards all eight values with Nothing as userState.
        Me.fensavo_save_KPI_2_6Async(company_id, company_key, code, trans_date, value, target, symbol, note, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_KPI_2_6Async(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal userState As Object)
        If (Me.fensavo_save_KPI_2_6OperationCompleted Is Nothing) Then
            Me.fensavo_save_KPI_2_6OperationCompleted = AddressOf Me.Onfensavo_save_KPI_2_6OperationCompleted
        End If
        Me.InvokeAsync("fensavo_save_KPI_2_6", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note}, Me.fensavo_save_KPI_2_6OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_KPI_2_6OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_KPI_2_6CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_KPI_2_6Completed(Me, New fensavo_save_KPI_2_6CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_KPI_2_6_2", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_KPI_2_6_2(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double) As String
        ' Twelve values: the eight of the note-taking save followed by formula_value_1 to
        ' formula_value_4, all Doubles. A caller with no formula inputs still has to pass four
        ' numbers, since this operation has no shorter overload.
        Dim results() As Object = Me.Invoke("fensavo_save_KPI_2_6_2", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_KPI_2_6_2(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Fourteen parameters in all: the twelve sent values plus callback and asyncState, which
        ' stay on the client and are not serialized.
        Return Me.BeginInvoke("fensavo_save_KPI_2_6_2", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_KPI_2_6_2(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_KPI_2_6_2Async(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double)
        ' Forwards all twelve values with Nothing as userState.
        Me.fensavo_save_KPI_2_6_2Async(company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub fensavo_save_KPI_2_6_2Async(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal userState As Object)
        If (Me.fensavo_save_KPI_2_6_2OperationCompleted Is Nothing) Then
            Me.fensavo_save_KPI_2_6_2OperationCompleted = AddressOf Me.Onfensavo_save_KPI_2_6_2OperationCompleted
        End If
        ' The array order mirrors the blocking form; a formula value placed in the wrong slot
        ' would still be accepted, since all four share the Double type.
        Me.InvokeAsync("fensavo_save_KPI_2_6_2", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4}, Me.fensavo_save_KPI_2_6_2OperationCompleted, userState)
    End Sub
    
    Private Sub Onfensavo_save_KPI_2_6_2OperationCompleted(ByVal arg As Object)
        If (Not (Me.fensavo_save_KPI_2_6_2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent fensavo_save_KPI_2_6_2Completed(Me, New fensavo_save_KPI_2_6_2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.fensavo.se/ws/Service1/fensavo_save_KPI_2_6_B", RequestNamespace:="http://www.fensavo.se/ws/Service1", ResponseNamespace:="http://www.fensavo.se/ws/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function fensavo_save_KPI_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double) As String
        ' This signature is the same as fensavo_save_KPI_2_6_2. Only the operation name and its
        ' SOAP action separate the two calls, so one cannot stand in for the other.
        Dim results() As Object = Me.Invoke("fensavo_save_KPI_2_6_B", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function Beginfensavo_save_KPI_2_6_B(ByVal company_id As String, ByVal company_key As String, ByVal code As String, ByVal trans_date As Date, ByVal value As Double, ByVal target As Double, ByVal symbol As String, ByVal note As String, ByVal formula_value_1 As Double, ByVal formula_value_2 As Double, ByVal formula_value_3 As Double, ByVal formula_value_4 As Double, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The operation name selects fensavo_save_KPI_2_6_B, not fensavo_save_KPI_2_6_2, even
        ' though the arguments are identical.
        Return Me.BeginInvoke("fensavo_save_KPI_2_6_B", New Object() {company_id, company_key, code, trans_date, value, target, symbol, note, formula_value_1, formula_value_2, formula_value_3, formula_value_4}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function Endfensavo_save_KPI_2_6_B(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Casts the first returned element to String, the same reply type as each save operation
        ' above.
        Return CType(results(0),String)
    End Function
End Class
