Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Drawing
Imports System.Runtime.CompilerServices

' The back-end stand-in (stubs/SoapBackend) as the tests start it: on a free port of 127.0.0.1,
' answering from a data folder; and the client pointed at it and logged in.
Public Module StandInBackend

    Private ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)

    Public Function FreePort() As Integer
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim p As Integer = DirectCast(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Return p
    End Function

    Public Function ShippedDataFolder(<CallerFilePath> Optional thisFile As String = "") As String
        Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(thisFile), "..", "..", "stubs", "SoapBackend", "data"))
    End Function

    ''' <summary>
    ''' Starts the stand-in and returns once it answers on the port.
    ''' </summary>
    Public Function Start(port As Integer, dataFolder As String) As Process
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SoapBackend.exe")
        Dim arguments As String = port & " """ & dataFolder & """"
        Dim info As ProcessStartInfo
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            info = New ProcessStartInfo("mono", """" & exe & """ " & arguments)
        Else
            info = New ProcessStartInfo(exe, arguments)
        End If
        info.UseShellExecute = False
        info.RedirectStandardError = True
        Dim server As Process = Process.Start(info)

        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Try
                Using tcp As New TcpClient()
                    tcp.Connect(IPAddress.Loopback, port)
                    Return server
                End Using
            Catch ex As SocketException
                If server.HasExited Then Throw New InvalidOperationException("SoapBackend ended: " & server.StandardError.ReadToEnd())
                If Date.Now > deadline Then Throw New TimeoutException("SoapBackend did not answer on port " & port)
                Threading.Thread.Sleep(200)
            End Try
        Loop
    End Function

    ''' <summary>
    ''' Sets the proxies' addresses as ucLogin does from a line of fensavo_server_addresses.txt
    ''' (address&amp;description&amp;selected&amp;company id); returns the line's company id.
    ''' </summary>
    Public Function PointClientAtServer(port As Integer) As String
        Dim line As String = "http://127.0.0.1:" & port & "&Stand-in back-end&True&1"
        Dim outputs() As String = line.Split(New Char() {Global.dratenex.Server_Item.Separator})
        Dim item As New Global.dratenex.Server_Item(outputs(0), outputs(1), outputs(2), outputs(3))
        modShared.GetField("BolProxy").SetValue(Nothing, False)
        DirectCast(modShared.GetField("objws").GetValue(Nothing), Global.Service1).Url = item.FensavoAddress
        DirectCast(modShared.GetField("objwsAdmin").GetValue(Nothing), Global.WebServiceAdmin).Url = item.FensavoAdminAddress
        Return item.Company_id
    End Function

    ''' <summary>
    ''' Copies the placeholder pictures shipped beside dratenex.exe (images/) into workFolder/images,
    ''' as the README's start recipe does. Under Mono, Image.FromFile looks for a "\" name with "/"
    ''' (MONO_IOMAP) and then opens it by the name as it is, so each is also saved under
    ''' workFolder &amp; "\images\..." (a file beside the folder); returns those names.
    ''' </summary>
    Public Function CopyShippedPictures(workFolder As String) As String()
        Dim shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images")
        Dim literal As New List(Of String)
        For Each picture As String In Directory.GetFiles(shipped, "*", SearchOption.AllDirectories)
            Dim name As String = picture.Substring(shipped.Length + 1)
            Dim mapped As String = Path.Combine(workFolder, "images", name)
            Directory.CreateDirectory(Path.GetDirectoryName(mapped))
            File.Copy(picture, mapped, True)
            ' Saved by the native library: File.Copy would map the "\" name back to the folder's file.
            literal.Add(workFolder & "\images\" & name.Replace("/", "\"))
            Using placeholder As Image = Image.FromFile(mapped)
                placeholder.Save(literal.Last(), placeholder.RawFormat)
            End Using
        Next
        Return literal.ToArray()
    End Function

    ''' <summary>
    ''' Logs in as demo to the stand-in on the port and shows frmClient, as the start does after a
    ''' login. The client opens images from its working folder (Image.FromFile in its controls'
    ''' constructors): workFolder gets the shipped pictures.
    ''' </summary>
    Public Function ShowClientAfterLogin(port As Integer, workFolder As String) As Global.dratenex.frmClient
        Dim company_id As String = PointClientAtServer(port)
        modShared.GetField("StrLogin_result").SetValue(Nothing, "")
        GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modLogin", True).GetMethod("login").Invoke(Nothing, New Object() {"demo", "demo", company_id, "", ""})
        Assert.Equal("OK", modShared.GetField("StrLogin_result").GetValue(Nothing))

        ' The workers hand their completion back through the form thread's message loop.
        UiThread.UseThisThread()
        CopyShippedPictures(workFolder)
        Dim client As New Global.dratenex.frmClient()
        client.Show()
        Return client
    End Function

End Module
