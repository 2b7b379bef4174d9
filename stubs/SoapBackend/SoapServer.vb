' Stand-in for the client's back-end web service (Service1 of the proxy assembly dorvario and
' WebServiceAdmin of eltevik), which is not part of this repository. It answers SOAP 1.1 POSTs on
' 127.0.0.1 at any path, finds the operation from SOAPAction among the proxies' methods, answers
' from the data folder (see README.md), else with an empty value of the method's return type, and
' appends every call with its parameter values to journal.txt in the data folder.
Imports System.Data
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Threading
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Public Class SoapServer

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>One proxy method and, once built, the serializers of its request and response.</summary>
    Private Class Operation
        Public ProxyType As Type
        Public Method As MethodInfo
        Public Attribute As SoapDocumentMethodAttribute
        Public RequestParameters As ParameterInfo()
        Public ResponseParameters As ParameterInfo()
        Public RequestSerializer As XmlSerializer
        Public ResponseSerializer As XmlSerializer
    End Class

    Private ReadOnly port As Integer
    Private ReadOnly dataFolder As String
    Private ReadOnly listener As New HttpListener
    Private ReadOnly journalLock As New Object
    ' SOAPAction -> the methods of that action, one per proxy class.
    Private ReadOnly operations As New Dictionary(Of String, List(Of Operation))

    Public Sub New(port As Integer, dataFolder As String)
        Me.port = port
        Me.dataFolder = dataFolder
        ' The classes that the client binds objws and objwsAdmin to.
        AddOperations(Assembly.Load("dorvario").GetType("Service1", True))
        AddOperations(Assembly.Load("eltevik").GetType("WebServiceAdmin", True))
    End Sub

    Private Sub AddOperations(proxyType As Type)
        For Each m As MethodInfo In proxyType.GetMethods(BindingFlags.Public Or BindingFlags.Instance)
            Dim attr As SoapDocumentMethodAttribute = m.GetCustomAttribute(Of SoapDocumentMethodAttribute)()
            If attr Is Nothing Then Continue For
            Dim op As New Operation With {.ProxyType = proxyType, .Method = m, .Attribute = attr}
            op.RequestParameters = m.GetParameters().Where(Function(p) Not p.IsOut).ToArray()
            op.ResponseParameters = m.GetParameters().Where(Function(p) p.ParameterType.IsByRef).ToArray()
            Dim action As String = If(attr.Action, "")
            If Not operations.ContainsKey(action) Then operations(action) = New List(Of Operation)
            operations(action).Add(op)
        Next
    End Sub

    Public Sub Start()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
    End Sub

    ''' <summary>Answers requests until the process ends; each request on a pool thread.</summary>
    Public Sub Run()
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            ThreadPool.QueueUserWorkItem(Sub(state) Handle(context))
        Loop
    End Sub

    Private Sub Handle(context As HttpListenerContext)
        Dim path As String = context.Request.Url.AbsolutePath
        Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim().Trim(""""c)
        Try
            If context.Request.HttpMethod <> "POST" Then
                Journal(path & vbTab & context.Request.HttpMethod & " (not answered)")
                Reply(context, HttpStatusCode.MethodNotAllowed, "text/plain; charset=utf-8", Encoding.UTF8.GetBytes("SOAP 1.1 POST only"))
                Return
            End If

            Dim op As Operation = FindOperation(action, path)
            If op Is Nothing Then
                Journal(path & vbTab & "unknown SOAPAction """ & action & """")
                Reply(context, HttpStatusCode.InternalServerError, "text/xml; charset=utf-8", Fault("soap:Client", "No operation has SOAPAction " & action))
                Return
            End If
            BuildSerializers(op)

            Dim values As Object() = ReadRequest(op, context.Request.InputStream)
            Dim source As String = ""
            Dim result As Object = ResultFor(op, values, source)

            Dim parameters As New List(Of String)
            For i As Integer = 0 To op.RequestParameters.Length - 1
                parameters.Add(op.RequestParameters(i).Name & "=" & Show(values(i)))
            Next
            Journal(path & vbTab & op.ProxyType.Name & "." & op.Method.Name & "(" & String.Join(", ", parameters) & ")" & vbTab & "<- " & source)

            ' The response members are the return value (if any), then the ByRef parameters as sent.
            Dim answer As New List(Of Object)
            If op.Method.ReturnType IsNot GetType(Void) Then answer.Add(result)
            For Each p As ParameterInfo In op.ResponseParameters
                Dim i As Integer = Array.IndexOf(op.RequestParameters, p)
                answer.Add(If(i < 0, Nothing, values(i)))
            Next
            Reply(context, HttpStatusCode.OK, "text/xml; charset=utf-8", Envelope(Sub(w) op.ResponseSerializer.Serialize(w, answer.ToArray())))
        Catch ex As Exception
            Journal(path & vbTab & "ERROR for SOAPAction """ & action & """: " & ex.ToString().Replace(vbCr, "").Replace(vbLf, " | "))
            Try
                Reply(context, HttpStatusCode.InternalServerError, "text/xml; charset=utf-8", Fault("soap:Server", ex.Message))
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>An action found in both proxies goes to WebServiceAdmin when the path names admin.</summary>
    Private Function FindOperation(action As String, path As String) As Operation
        Dim list As List(Of Operation) = Nothing
        If Not operations.TryGetValue(action, list) Then Return Nothing
        Dim preferred As String = If(path.ToLowerInvariant().Contains("admin"), "WebServiceAdmin", "Service1")
        Return If(list.FirstOrDefault(Function(o) o.ProxyType.Name = preferred), list(0))
    End Function

    ''' <summary>
    ''' The same mappings as the proxy's client protocol: literal, wrapped, request element named after
    ''' the method, response element &lt;method&gt;Response holding &lt;method&gt;Result.
    ''' </summary>
    Private Sub BuildSerializers(op As Operation)
        SyncLock op
            If op.RequestSerializer IsNot Nothing Then Return
            Dim attr As SoapDocumentMethodAttribute = op.Attribute
            Dim defaultNs As String = "http://tempuri.org/"
            Dim binding As WebServiceBindingAttribute = op.ProxyType.GetCustomAttribute(Of WebServiceBindingAttribute)()
            If binding IsNot Nothing AndAlso Not String.IsNullOrEmpty(binding.Namespace) Then defaultNs = binding.Namespace
            Dim requestNs As String = If(String.IsNullOrEmpty(attr.RequestNamespace), defaultNs, attr.RequestNamespace)
            Dim responseNs As String = If(String.IsNullOrEmpty(attr.ResponseNamespace), defaultNs, attr.ResponseNamespace)
            Dim requestName As String = If(String.IsNullOrEmpty(attr.RequestElementName), op.Method.Name, attr.RequestElementName)
            Dim responseName As String = If(String.IsNullOrEmpty(attr.ResponseElementName), op.Method.Name & "Response", attr.ResponseElementName)

            Dim requestMembers As New List(Of XmlReflectionMember)
            For Each p As ParameterInfo In op.RequestParameters
                requestMembers.Add(Member(p.Name, p.ParameterType, New XmlAttributes(p)))
            Next
            Dim responseMembers As New List(Of XmlReflectionMember)
            If op.Method.ReturnType IsNot GetType(Void) Then
                responseMembers.Add(Member(op.Method.Name & "Result", op.Method.ReturnType, New XmlAttributes(op.Method.ReturnTypeCustomAttributes)))
            End If
            For Each p As ParameterInfo In op.ResponseParameters
                responseMembers.Add(Member(p.Name, p.ParameterType, New XmlAttributes(p)))
            Next

            ' One mapping per FromMappings call: two mappings with the same member types would clash.
            Dim importer As New XmlReflectionImporter(defaultNs)
            op.ResponseSerializer = XmlSerializer.FromMappings({importer.ImportMembersMapping(responseName, responseNs, responseMembers.ToArray(), True)})(0)
            op.RequestSerializer = XmlSerializer.FromMappings({importer.ImportMembersMapping(requestName, requestNs, requestMembers.ToArray(), True)})(0)
        End SyncLock
    End Sub

    Private Shared Function Member(name As String, memberType As Type, attributes As XmlAttributes) As XmlReflectionMember
        If memberType.IsByRef Then memberType = memberType.GetElementType()
        Return New XmlReflectionMember With {.MemberName = name, .MemberType = memberType, .XmlAttributes = attributes}
    End Function

    Private Shared Function ReadRequest(op As Operation, body As Stream) As Object()
        Using reader As XmlReader = XmlReader.Create(body, New XmlReaderSettings With {.IgnoreWhitespace = True})
            reader.MoveToContent()
            reader.ReadStartElement("Envelope", SoapNs)
            reader.MoveToContent()
            If reader.LocalName = "Header" AndAlso reader.NamespaceURI = SoapNs Then
                reader.Skip()
                reader.MoveToContent()
            End If
            reader.ReadStartElement("Body", SoapNs)
            reader.MoveToContent()
            Return DirectCast(op.RequestSerializer.Deserialize(reader), Object())
        End Using
    End Function

    ''' <summary>
    ''' The data folder's answer for the call: &lt;method&gt;.xml (DataSet with schema) or &lt;method&gt;.txt
    ''' (text of a scalar); with a function_name parameter, &lt;method&gt;.&lt;function_name&gt;.xml/.txt;
    ''' with a system_function parameter, &lt;method&gt;.&lt;system_function&gt;.xml/.txt where it exists.
    ''' Without a file: an empty value of the return type. source tells which.
    ''' </summary>
    Private Function ResultFor(op As Operation, values As Object(), ByRef source As String) As Object
        Dim returnType As Type = op.Method.ReturnType
        Dim baseName As String = op.Method.Name
        For i As Integer = 0 To op.RequestParameters.Length - 1
            If op.RequestParameters(i).Name = "function_name" AndAlso TypeOf values(i) Is String Then
                baseName &= "." & CStr(values(i))
            End If
        Next
        ' A system_function's own file, where there is one, comes before the method's.
        For i As Integer = 0 To op.RequestParameters.Length - 1
            If op.RequestParameters(i).Name = "system_function" AndAlso TypeOf values(i) Is String Then
                Dim own As String = baseName & "." & CStr(values(i))
                If IO.File.Exists(Path.Combine(dataFolder, own & ".xml")) OrElse IO.File.Exists(Path.Combine(dataFolder, own & ".txt")) Then baseName = own
            End If
        Next

        If returnType Is GetType(Void) Then
            source = "(no return value)"
            Return Nothing
        End If

        If GetType(DataSet).IsAssignableFrom(returnType) Then
            Dim ds As DataSet = DirectCast(Activator.CreateInstance(returnType), DataSet)
            Dim file As String = Path.Combine(dataFolder, baseName & ".xml")
            If IO.File.Exists(file) Then
                ds.ReadXml(file, XmlReadMode.ReadSchema)
                ' Rows go out unchanged, as from a filled adapter, not as inserted.
                ds.AcceptChanges()
                source = baseName & ".xml"
            Else
                source = "(no " & baseName & ".xml: empty DataSet)"
            End If
            Return ds
        End If

        Dim scalarType As Type = If(Nullable.GetUnderlyingType(returnType), returnType)
        Dim textFile As String = Path.Combine(dataFolder, baseName & ".txt")
        If IO.File.Exists(textFile) AndAlso (scalarType Is GetType(String) OrElse scalarType.IsEnum OrElse GetType(IConvertible).IsAssignableFrom(scalarType)) Then
            Dim text As String = IO.File.ReadAllText(textFile).TrimEnd(ControlChars.Cr, ControlChars.Lf)
            source = baseName & ".txt"
            If scalarType Is GetType(String) Then Return text
            If scalarType.IsEnum Then Return [Enum].Parse(scalarType, text)
            Return Convert.ChangeType(text, scalarType, CultureInfo.InvariantCulture)
        End If

        source = "(no " & baseName & ".txt: empty " & returnType.Name & ")"
        If returnType Is GetType(String) Then Return ""
        If returnType.IsValueType Then Return Activator.CreateInstance(returnType)
        Return Nothing
    End Function

    ''' <summary>A parameter value as one line of the journal.</summary>
    Private Shared Function Show(value As Object) As String
        Dim text As String
        If value Is Nothing Then
            Return "Nothing"
        ElseIf TypeOf value Is DataSet Then
            text = DirectCast(value, DataSet).GetXml()
        ElseIf TypeOf value Is Date Then
            text = DirectCast(value, Date).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
        ElseIf TypeOf value Is Array AndAlso Not TypeOf value Is Byte() Then
            Dim items As New List(Of String)
            For Each item As Object In DirectCast(value, Array)
                items.Add(Show(item))
            Next
            Return "[" & String.Join(", ", items) & "]"
        ElseIf TypeOf value Is Byte() Then
            text = "bytes(" & DirectCast(value, Byte()).Length & ")"
        Else
            text = Convert.ToString(value, CultureInfo.InvariantCulture)
        End If
        Return """" & text.Replace(vbCr, "\r").Replace(vbLf, "\n") & """"
    End Function

    Private Sub Journal(line As String)
        SyncLock journalLock
            File.AppendAllText(Path.Combine(dataFolder, "journal.txt"), Date.Now.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture) & vbTab & line & Environment.NewLine)
        End SyncLock
    End Sub

    Private Shared Function Envelope(writeBody As Action(Of XmlWriter)) As Byte()
        Using ms As New MemoryStream
            Using w As XmlWriter = XmlWriter.Create(ms, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
                w.WriteStartDocument()
                w.WriteStartElement("soap", "Envelope", SoapNs)
                w.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
                w.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
                w.WriteStartElement("soap", "Body", SoapNs)
                writeBody(w)
                w.WriteEndElement()
                w.WriteEndElement()
                w.WriteEndDocument()
            End Using
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Function Fault(code As String, message As String) As Byte()
        Return Envelope(Sub(w)
                            w.WriteStartElement("soap", "Fault", SoapNs)
                            w.WriteElementString("faultcode", code)
                            w.WriteElementString("faultstring", message)
                            w.WriteEndElement()
                        End Sub)
    End Function

    Private Shared Sub Reply(context As HttpListenerContext, status As Integer, contentType As String, body As Byte())
        context.Response.StatusCode = status
        context.Response.ContentType = contentType
        context.Response.ContentLength64 = body.Length
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.OutputStream.Close()
    End Sub

End Class
