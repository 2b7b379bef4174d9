' Stand-in for the client's back-end web service (Service1 of the proxy assembly dorvario and
' WebServiceAdmin of eltevik), which is not part of this repository: start and command line.
'
'   mono SoapBackend.exe <port> <data folder>
'
' It listens on http://127.0.0.1:<port>/ until the process is ended.
Imports System.IO

Module Program

    Function Main(args As String()) As Integer
        Dim port As Integer
        If args.Length < 2 OrElse Not Integer.TryParse(args(0), port) Then
            Console.Error.WriteLine("usage: SoapBackend.exe <port> <data folder>")
            Return 2
        End If
        Dim dataFolder As String = Path.GetFullPath(args(1))
        If Not Directory.Exists(dataFolder) Then
            Console.Error.WriteLine("data folder not found: " & dataFolder)
            Return 2
        End If

        Dim server As New SoapServer(port, dataFolder)
        server.Start()
        Console.WriteLine("SoapBackend listening on http://127.0.0.1:" & port & "/ , data folder " & dataFolder)
        server.Run()
        Return 0
    End Function

End Module
