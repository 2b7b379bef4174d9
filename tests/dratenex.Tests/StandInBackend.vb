Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Runtime.CompilerServices

' The back-end stand-in (stubs/SoapBackend) as the tests start it: on a free port of 127.0.0.1,
' answering from a data folder.
Public Module StandInBackend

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

End Module
