Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading.Tasks
Imports System.Xml

''' <summary>
''' One call through each client proxy (Service1 of dorvario, WebServiceAdmin of eltevik),
''' answered by a local HTTP listener on 127.0.0.1 that checks what the proxy sent and replies with
''' a SOAP 1.1 envelope. Both operations are ones the client calls.
''' </summary>
Public Class ProxyTests

    Private Class Seen
        Public SoapAction As String
        Public Body As String
        Public Path As String
    End Class

    ''' <summary>Answers one request with the given SOAP body content and records what came in.</summary>
    Private Shared Function ServeOnce(listener As HttpListener, responseBodyXml As String, seen As Seen) As Task
        Return Task.Run(
            Sub()
                Dim ctx = listener.GetContext()
                seen.SoapAction = ctx.Request.Headers("SOAPAction")
                seen.Path = ctx.Request.Url.AbsolutePath
                Using r As New StreamReader(ctx.Request.InputStream, Encoding.UTF8)
                    seen.Body = r.ReadToEnd()
                End Using
                Dim envelope = "<?xml version=""1.0"" encoding=""utf-8""?>" &
                    "<soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" &
                    "<soap:Body>" & responseBodyXml & "</soap:Body></soap:Envelope>"
                Dim bytes = Encoding.UTF8.GetBytes(envelope)
                ctx.Response.StatusCode = 200
                ctx.Response.ContentType = "text/xml; charset=utf-8"
                ctx.Response.ContentLength64 = bytes.Length
                ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
                ctx.Response.OutputStream.Close()
            End Sub)
    End Function

    Private Shared Function StartListener(ByRef url As String) As HttpListener
        Dim port = FreePort()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        url = "http://127.0.0.1:" & port & "/localws/Service1.asmx"
        Return listener
    End Function

    Private Shared Function BodyValue(body As String, ns As String, element As String) As String
        Dim doc As New XmlDocument()
        doc.LoadXml(body)
        Dim nsm As New XmlNamespaceManager(doc.NameTable)
        nsm.AddNamespace("s", "http://schemas.xmlsoap.org/soap/envelope/")
        nsm.AddNamespace("w", ns)
        Dim n = doc.SelectSingleNode("/s:Envelope/s:Body/w:*/w:" & element, nsm)
        Return If(n Is Nothing, Nothing, n.InnerText)
    End Function

    Private Shared Function NoDeclaration(xml As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(xml, "^\s*<\?xml[^>]*\?>", "")
    End Function

    <Fact>
    Public Sub Service1_returns_the_DataSet_the_server_sends()
        Const ns = "http://www.fensavo.se/ws/Service1"
        Const op = "fensavo_get_extended_stop_reason_history_for_specific_stop_number"

        ' The data set the server answers with: written as a .NET web service writes one (schema, then diffgram).
        Dim sent As New DataSet("NewDataSet")
        Dim t = sent.Tables.Add("history")
        t.Columns.Add("stop_number", GetType(Integer))
        t.Columns.Add("stop_reason", GetType(String))
        t.Rows.Add(42, "Tool change")
        t.Rows.Add(42, "Waiting for material")
        sent.AcceptChanges()
        Dim diffgram As New StringWriter()
        sent.WriteXml(diffgram, XmlWriteMode.DiffGram)
        ' As a .NET web service writes it: the data set element leaves the response's default namespace.
        Dim result = NoDeclaration(sent.GetXmlSchema()) & NoDeclaration(diffgram.ToString()).Replace("<NewDataSet>", "<NewDataSet xmlns="""">")
        Dim answer = "<" & op & "Response xmlns=""" & ns & """><" & op & "Result>" & result & "</" & op & "Result></" & op & "Response>"

        Dim url As String = Nothing
        Dim listener = StartListener(url)
        Try
            Dim seen As New Seen()
            Dim server = ServeOnce(listener, answer, seen)
            Dim proxy As New Service1()
            proxy.Url = url
            proxy.Timeout = 20000

            Dim ds = proxy.fensavo_get_extended_stop_reason_history_for_specific_stop_number("C1", "K1", "M7", 42)

            Assert.True(server.Wait(20000))
            Assert.Equal("""" & ns & "/" & op & """", seen.SoapAction)
            Assert.Equal("/localws/Service1.asmx", seen.Path)
            Assert.Equal("M7", BodyValue(seen.Body, ns, "machine_id"))
            Assert.Equal("42", BodyValue(seen.Body, ns, "stop_number"))
            Assert.NotNull(ds)
            Assert.Equal(2, ds.Tables("history").Rows.Count)
            Assert.Equal("Waiting for material", ds.Tables("history").Rows(1)("stop_reason"))
            Assert.Equal(42, ds.Tables("history").Rows(0)("stop_number"))
        Finally
            listener.Close()
        End Try
    End Sub

    <Fact>
    Public Sub WebServiceAdmin_returns_the_string_the_server_sends()
        Const ns = "http://fensavolocal.se/adminws/"
        Const op = "fensavo_delete_recipes"
        Dim answer = "<" & op & "Response xmlns=""" & ns & """><" & op & "Result>deleted 17</" & op & "Result></" & op & "Response>"

        Dim url As String = Nothing
        Dim listener = StartListener(url)
        Try
            Dim seen As New Seen()
            Dim server = ServeOnce(listener, answer, seen)
            Dim proxy As New WebServiceAdmin()
            proxy.Url = url
            proxy.Timeout = 20000

            Dim reply = proxy.fensavo_delete_recipes("C1", "K1", 17)

            Assert.True(server.Wait(20000))
            Assert.Equal("""" & ns & op & """", seen.SoapAction)
            Assert.Equal("C1", BodyValue(seen.Body, ns, "company_id"))
            Assert.Equal("17", BodyValue(seen.Body, ns, "record_no"))
            Assert.Equal("deleted 17", reply)
        Finally
            listener.Close()
        End Try
    End Sub
End Class
