Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module TCPServer

    ''' <summary>
    ''' Echoes every chunk back in upper case. The loop never ends, so this blocks the calling
    ''' thread until the listener fails. Clients are served one at a time.
    ''' </summary>
    Public Sub TCPListen(ByVal localAddr As System.Net.IPAddress, portNumber As Integer)

        Dim server As System.Net.Sockets.TcpListener = Nothing

        Try


            server = New TcpListener(localAddr, portNumber)

            ' Starta lyssnaren
            server.Start()

            ' Buffer receeive
            Dim bytes As [Byte]() = New [Byte](1024) {}
            Dim data As String = Nothing

            ' Loop lyssnaren
            While True
                Call logg("Waiting for a connection... ")

                ' Perform a blocking call to accept requests.
                Dim client As TcpClient = server.AcceptTcpClient()
                Call logg("Connected!")

                data = Nothing

                ' Get a stream object for reading and writing
                Try
                Dim stream As NetworkStream = client.GetStream()

                Dim i As Integer

                ' Readloop  the bytes sent.
                i = stream.Read(bytes, 0, bytes.Length)

                ' Read returns 0 when the peer closes. That ends this client, and the listener
                ' waits for the next one.
                While (i <> 0)

                    ' Transalate data into ASCII
                    data = System.Text.Encoding.ASCII.GetString(bytes, 0, i)
                    Call logg("Received: {0}" + data.ToString())

                    ' Convert string to uppercase
                    data = data.ToUpper()

                    Dim jalvonor As [Byte]() = System.Text.Encoding.ASCII.GetBytes(data)

                    ' Send the uppercased message back.
                    stream.Write(jalvonor, 0, jalvonor.Length)
                    Call logg("Sent: {0}" + data.ToString())

                    ' Readloop for new bytes received.
                    i = stream.Read(bytes, 0, bytes.Length)
                End While

                Catch ex As System.IO.IOException
                ' A client whose connection fails ends only its own session; the listener waits
                ' for the next one.
                Call logg("Error TCPListen(), " + ex.Message)
                Finally
                ' Close connection
                client.Close()
                End Try
            End While

            Catch ex As System.Net.Sockets.SocketException
                Call logg("Error TCPListen(), " + ex.Message)
                Return
            Catch ex As Exception
                Call logg("Error TCPListen(), " + ex.Message)
                Return
            Finally
                ' Alltid close conection
                server.Stop()
            End Try

    End Sub

    ''' <summary>
    ''' The connect and GetStream run before the Try. A refused connection or an unresolved host
    ''' therefore raises to the caller instead of returning False.
    ''' </summary>
    Public Function TCPSend(ByVal server As String, ByVal mess As String, Optional receive_timeout As Integer = 5000, Optional send_timeout As Integer = 5000) As Boolean

        ' Send message in parameter $mess over port 13000 to server $server
        ' Server run a server listener class

        Dim returnvalue As Boolean = False

        ' Port Number
        Dim portNumber As Integer = 13000

        ' Setup network client
        Dim client As New System.Net.Sockets.TcpClient(server, portNumber)
        Dim networkStream As System.Net.Sockets.NetworkStream = client.GetStream()

        Try

            ' Careful with special characters, ocvert whatever is of value
            mess = Replace(mess, "å", "%1%")
            ' ASCII encoding turns non-ASCII letters into "?", so the Swedish letters are replaced
            ' by placeholders first. The receiving side must use the same placeholders.
            mess = Replace(mess, "ä", "%2%")
            mess = Replace(mess, "ö", "%3%")
            mess = Replace(mess, "Å", "%4%")
            mess = Replace(mess, "Ä", "%5%")
            mess = Replace(mess, "Ö", "%6%")

            ' Setup timeouts
            client.ReceiveTimeout = receive_timeout         ' If no message is received in time, rise exception
            client.SendTimeout = send_timeout

            ' Translate the message and send it
            Dim byData As [Byte]() = System.Text.Encoding.ASCII.GetBytes(mess)
            networkStream.Write(byData, 0, byData.Length)

            Call logg("Sent: " + mess)

            ' Set up a buffer for the incomming message and list as chr strings
            ReDim byData(256)
            Dim responseData As [String] = [String].Empty

            ' Read the first bytes in the network stream into the buffer.
            Dim bytes As Int32 = networkStream.Read(byData, 0, byData.Length)

            ' Translate data into an ascii string and save it for the responsedata.
            responseData = System.Text.Encoding.ASCII.GetString(byData, 0, bytes)

            Call logg("Received: " + responseData.ToString())

            ' HELLo 2012-07-20 13:16:27 Check if login

            If Left(responseData.ToString, 5) = "HELLO" Then

                ' We've got a time stamp in the reply, compensata for any time differences
                Dim login_time As DateTime
                ' The last 19 characters are read as a "yyyy-MM-dd HH:mm:ss" stamp and parsed with
                ' the current culture. For example, a stamp of 10:00:00 with a local clock of
                ' 10:00:05 gives intTime_diff = 5, which is positive when the local clock is
                ' ahead.
                Dim timestamp As String = Right(responseData.ToString, 19)
                If IsDate(timestamp) Then
                    login_time = timestamp
                    intTime_diff = DateDiff(DateInterval.Second, login_time, Now)
                Else
                    ' A HELLO reply without a parsable stamp resets the offset. Any other reply
                    ' leaves intTime_diff unchanged.
                    intTime_diff = 0
                End If

            End If
            ' Close stream
            networkStream.Close()

            ' Close the tcpconnection to the service
            client.Close()

            Return True


        Catch ex As System.Net.Sockets.SocketException
            Call logg("Error TCPSend(), " + ex.Message)
            Return False
        Catch ex As Exception
            Call logg("Error TCPSend(), " + ex.Message)
            Return False
        Finally
            ' Close stream
            networkStream.Close()

            ' Close the tcpconnection to the service
            client.Close()
        End Try

    End Function

    ''' <summary>
    ''' IPAddress.Parse accepts only a literal IP address, not a host name. It runs before the Try,
    ''' so a bad address raises to the caller.
    ''' </summary>
    Public Function UDPSend(ByVal server As String, ByVal mess As String) As Boolean

        ' Send message in parameter $mess over UDP port 5175 to server $server
        ' Server run a server listener class

        Dim returnvalue As Boolean = False

        ' Port Number
        Dim portNumber As Integer = 5175

        ' Setup network client
        Dim groupEP As New IPEndPoint(System.Net.IPAddress.Parse(server), portNumber)

        Dim client As New System.Net.Sockets.UdpClient

        Try

            ' Careful with special characters, convert whatever is of value
            mess = Replace(mess, "å", "%1%")
            mess = Replace(mess, "ä", "%2%")
            mess = Replace(mess, "ö", "%3%")
            mess = Replace(mess, "Å", "%4%")
            mess = Replace(mess, "Ä", "%5%")
            mess = Replace(mess, "Ö", "%6%")
            Dim a As Integer

            ' Translate the message and send it
            Dim datagram As Byte()
            ' This encodes as UTF8, unlike the TCP senders. The placeholders above still apply, so
            ' the receiver sees the same text either way.
            datagram = System.Text.Encoding.UTF8.GetBytes(mess)

            ' UDP gives no delivery confirmation. "a" is only the byte count handed to the socket.
            a = client.Send(datagram, datagram.Length, groupEP)

            Call logg("Sent: " + mess + ", verified sent datalenght : " & a)

            UDPSend = True
            Exit Function

        Catch ex As System.Net.Sockets.SocketException
            Call logg("Error TCPSend(), " + ex.Message)
            UDPSend = False
            Exit Function
        Catch ex As Exception
            Call logg("Error TCPSend(), " + ex.Message)
            UDPSend = False
            Exit Function
        Finally

            ' Close the conection to the service
            client.Close()
        End Try

    End Function

    ' The function sends a message and returns the reply from the machine service.
    ' At an error, the function returns "error".
    Public Function TCPStatus(ByVal server As String, ByVal mess As String) As String

        ' Send message in parameter $mess over port 13000 to server $server
        ' Server run a server listener class

        Dim returnvalue As String = ""
        ' Returns the raw reply, or "error" after a caught exception. If the peer sends nothing
        ' and closes, the result is an empty string.
        Dim data As String

        ' Port Number for brodcasted messages
        Dim portNumber As Integer = 13000

        ' Setup network client
        Dim client As New System.Net.Sockets.TcpClient(server, portNumber)

        ' Setup timeouts
        client.ReceiveTimeout = 5000
        client.SendTimeout = 5000

        ' Translate the message
        Dim byData As [Byte]() = System.Text.Encoding.ASCII.GetBytes(mess)
        ' The connect happens before the Try, so connection failures raise to the caller instead
        ' of returning "error".
        Dim networkStream As System.Net.Sockets.NetworkStream = client.GetStream()

        Try

            ' Send incomming message
            networkStream.Write(byData, 0, byData.Length)
            Call logg("Sent: " + mess)

            ' Set up a buffer for the incomming message
            ReDim byData(256)
            Dim responseData As [String] = [String].Empty

            ' Read the first bytes in the network stream into the buffer.
            Dim bytes As Int32 = networkStream.Read(byData, 0, byData.Length)

            ' Translate data into an ascii string and save it for the responsedata.
            responseData = System.Text.Encoding.ASCII.GetString(byData, 0, bytes)
            Call logg("Received: " + responseData.ToString())

            ' Save the reply
            returnvalue = responseData.ToString()

            ' Close connection to the tcp port
            networkStream.Close()

            ' Close the tcpconnection to the service
            client.Close()


        Catch ex As System.Net.Sockets.SocketException
            Call logg("Error TCPStatus(), " + ex.Message)
            returnvalue = "error"
        Catch ex As Exception
            Call logg("Error TCPStatus(), " + ex.Message)
            returnvalue = "error"
        Finally

            ' Close stream
            networkStream.Close()

            ' Close the tcpconnection to the service
            client.Close()
        End Try

        Return returnvalue

    End Function

    ''' <summary>
    ''' Returns the reader's reply without its last two characters. Special results: "read error"
    ''' when the reply has no CR, "none" for "N", and "err" after an exception, because "error" is
    ''' trimmed as well.
    ''' </summary>
    Public Function TCP_RFID(ByVal server As String, ByVal mess As String, Optional receive_timeout As Integer = 5000, Optional send_timeout As Integer = 5000) As String

        ' Send message in parameter $mess over port 4001 to server $server
        ' Server run a server listener class

        Dim returnvalue As String = "none"
        Dim client As System.Net.Sockets.TcpClient = Nothing

        Try
            ' Port Number for brodcasted messages
            Dim portNumber As Integer = 4001

            ' Setup network client
            client = New System.Net.Sockets.TcpClient(server, portNumber)

            ' Setup timeouts
            client.ReceiveTimeout = 2000
            client.SendTimeout = 3000

            ' Translate the message
            Dim byData As Byte() = System.Text.Encoding.ASCII.GetBytes(mess)
            Dim networkStream As System.Net.Sockets.NetworkStream = client.GetStream()

            ' Send incomming message
            networkStream.Write(byData, 0, byData.Length)

            ' Set up a buffer for the incomming message
            ReDim byData(256)
            Dim responseData As [String] = [String].Empty
            Dim total_responseData As [String] = [String].Empty

            ' Read  bytes in the network stream into the buffer.
            Dim bytes As Int32
            While (networkStream.CanRead)

                ' Keeps reading until a chunk ends with LF. Each pass reads up to 257 bytes, and
                ' the 2000 ms receive timeout ends a silent wait with an exception.
                bytes = networkStream.Read(byData, 0, byData.Length)

                ' Translate data into an ascii string and save it for the responsedata.
                responseData = System.Text.Encoding.ASCII.GetString(byData, 0, bytes)
                total_responseData = total_responseData + responseData

                ' Finalt
                If Mid(responseData, Len(responseData), 1) = vbLf Then
                    Exit While
                End If


            End While

            ' HELLo 2012-07-20 13:16:27 Check if login

            If Left(total_responseData.ToString, 5) = "HELLO" Then

                ' We've got a time stamp in the reply, compensata for any time differences
                Dim login_time As DateTime
                Dim timestamp As String = Right(total_responseData.ToString(), 19)
                If IsDate(timestamp) Then
                    login_time = timestamp
                    intTime_diff = DateDiff(DateInterval.Second, login_time, Now)
                Else
                    intTime_diff = 0
                End If

            End If

            ' Close stream
            networkStream.Close()

            ' Close the tcpconnection to the service
            client.Close()
            returnvalue = total_responseData.ToString()

            ' A reply without a CR is replaced by "read error  ". Its two trailing spaces are what
            ' the trim below removes, giving "read error".
            If InStr(returnvalue, vbCr, CompareMethod.Text) = 0 Then
                returnvalue = "read error  "
            End If

        Catch ex As System.Net.Sockets.SocketException
            Call logg("Error TCPSend(), " + ex.Message)
            returnvalue = "error"
        Catch ex As Exception
            Call logg("Error TCPSend(), " + ex.Message)
            returnvalue = "error"
        Finally
            If client IsNot Nothing Then client.Close()
        End Try

        ' Remove any trailing white spaces and CR/LF chars
        If Len(returnvalue) > 2 Then
            ' This drops the last two characters without checking what they are. For example,
            ' "ABC123" followed by CR LF becomes "ABC123".
            returnvalue = Mid(returnvalue, 1, Len(returnvalue) - 2)
        End If


        ' Change to one none
        If returnvalue = "N" Then
            returnvalue = "none"
        End If

        Return returnvalue

    End Function

    ''' <summary>
    ''' Unlike TCPSend, the connect is inside the Try, so every failure returns False. The reply is
    ''' only logged. True means a read completed, not that the reply had any particular content.
    ''' </summary>
    Public Function TCPSend_generic(ByVal server As String, ByVal mess As String, ByVal tcp_port As Integer, Optional receive_timeout As Integer = 5000, Optional send_timeout As Integer = 5000) As Boolean

        ' Send message in parameter $mess over port $tcp_port to server $server
        ' Server run a server listener class

        Dim returnvalue As Boolean = False
        Dim client As System.Net.Sockets.TcpClient = Nothing

        Try

            ' Setup network client
            client = New System.Net.Sockets.TcpClient(server, tcp_port)

            ' Setup timeouts
            client.ReceiveTimeout = receive_timeout         ' If no message is received in time, rise exception
            client.SendTimeout = send_timeout

            ' Translate the message and send it
            Dim byData As [Byte]() = System.Text.Encoding.ASCII.GetBytes(mess)
            Dim networkStream As System.Net.Sockets.NetworkStream = client.GetStream()
            networkStream.Write(byData, 0, byData.Length)


            Call logg("Sent: " + mess)

            ' Set up a buffer for the incomming message and list as chr strings
            ReDim byData(256)
            Dim responseData As [String] = [String].Empty

            ' Read the first bytes in the network stream into the buffer.
            Dim bytes As Int32 = networkStream.Read(byData, 0, byData.Length)

            ' Translate data into an ascii string and save it for the responsedata.
            responseData = System.Text.Encoding.ASCII.GetString(byData, 0, bytes)

            Call logg("Received: " + responseData.ToString())

            ' Close stream
            networkStream.Close()

            ' Close the tcpconnection to the service
            client.Close()

            returnvalue = True


        Catch ex As System.Net.Sockets.SocketException
            Call logg("Error TCPSend(), " + ex.Message)
            returnvalue = False
        Catch ex As Exception
            Call logg("Error TCPSend(), " + ex.Message)
            returnvalue = False
        Finally
            If client IsNot Nothing Then client.Close()
        End Try

        Return returnvalue

    End Function

End Module
