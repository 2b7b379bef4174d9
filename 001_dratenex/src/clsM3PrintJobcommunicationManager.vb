' Sends JSON POST requests to a remote label service in two steps: GetLabelInfo posts the user and
' part number to Address & "LabelInfo" and turns the reply into an M3LabelInfo, whose labelInfoOut
' carries printer names, per-label quantities and layouts. PrintLabel calls GetLabelInfo first,
' then builds an M3PrintLabel from that reply with GetPrintLabel or GetPrintPalletFlag, and posts
' it to Address & "PrintLabel". Before sending, both requests set the process-wide
' ServicePointManager certificate callback to ValidateServerCertificate. GetLabelInfo signals
' failure by returning Nothing, and PrintLabel signals it by returning False.
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports Newtonsoft.Json

Public Class clsM3PrintJobcommunicationManager
    ''' <summary>
    ''' Base address that the endpoint names are joined straight onto with no separator added, so it
    ''' must already end with the path separator the service expects.
    ''' </summary>
    Dim Address As String
    ''' <summary>
    ''' Accepts the server certificate only when the platform reported no SSL policy errors, so a
    ''' name mismatch or an untrusted chain rejects the connection and the request throws.
    ''' </summary>
    Private Function ValidateServerCertificate(sender As Object, certificate As X509Certificate, chain As X509Chain, policyErrors As SslPolicyErrors) As Boolean
        Return policyErrors = SslPolicyErrors.None
    End Function
    Public Sub New(address As String)
        Me.Address = address
    End Sub

    ''' <summary>
    ''' Deserialization target for the LabelInfo reply, where the JSON property labelInfoOut maps to
    ''' this field by name; if the reply lacks that object the field stays Nothing and ToString
    ''' throws.
    ''' </summary>
    Public Class M3LabelInfo
        Public labelInfoOut As clsLabelInfoOut

        Public Overrides Function ToString() As String
            Return labelInfoOut.ToString()
        End Function
    End Class

    ''' <summary>
    ''' Printer names, quantities and layout names from the LabelInfo reply; the quantities are
    ''' Double here but strings in M3PrintLabelInside, so they are converted implicitly when the
    ''' builders copy them across.
    ''' </summary>
    Public Class clsLabelInfoOut
        Public printer_Pcs As String
        Public pcs_Qty As Double
        Public printer_Cardboard As String
        Public printer_Bundle As String
        Public cardboard_qty As Double
        Public bundle_Qty As Double
        Public layout_Pcs As String
        Public layout_Cardboard As String
        Public layout_Bundle As String
        ''' <summary>
        ''' One line per field, used when GetLabelInfo logs the parsed reply.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return vbCrLf & "printer_Pcs: " & printer_Pcs & vbCrLf & "pcs_Qty: " & pcs_Qty & vbCrLf & "printer_Cardboard: " & printer_Cardboard & vbCrLf & "printer_Bundle: " & printer_Bundle & vbCrLf & "cardboard_qty: " & cardboard_qty & vbCrLf & "bundle_Qty: " & bundle_Qty & vbCrLf & "layout_Pcs: " & layout_Pcs & vbCrLf & "layout_Cardboard: " & layout_Cardboard & vbCrLf & "layout_Bundle: " & layout_Bundle & vbCrLf
        End Function
    End Class


    ''' <summary>
    ''' Request body for LabelInfo, serialized whole so the JSON holds apiKey and a nested
    ''' labelInfoIn object; labelInfoIn starts as Nothing and is written as null unless assigned
    ''' first.
    ''' </summary>
    Public Class clsGetLabelInfo
        Public apiKey As String = "YOUR_M3_API_KEY"
        Public labelInfoIn As clsLabelInfoIn

        ''' <summary>
        ''' Every field defaults to an empty string, so unset fields serialize as "" rather than
        ''' null.
        ''' </summary>
        Public Class clsLabelInfoIn
            Public user As String = ""
            Public labelCode As String = ""
            Public poNbr As String = ""
            Public poLineNbr As String = ""
            Public poSubLineNr As String = ""
            Public itemNbr As String = ""
        End Class
    End Class


    ''' <summary>
    ''' Fills the request with the given user and part, the fixed label code "SE" and empty PO
    ''' fields, posts it, and returns the parsed reply; any exception while building, sending,
    ''' reading or parsing is logged, sent to bugsnagClient and turned into Nothing, which
    ''' PrintLabel treats as a failed lookup.
    ''' </summary>
    Public Function GetLabelInfo(Username As String, partNo As String) As M3LabelInfo
        Try
            Dim getlabel As New clsGetLabelInfo
            getlabel.labelInfoIn = New clsGetLabelInfo.clsLabelInfoIn
            getlabel.labelInfoIn.user = Username
            getlabel.labelInfoIn.labelCode = "SE"
            getlabel.labelInfoIn.poNbr = ""
            getlabel.labelInfoIn.poLineNbr = ""
            getlabel.labelInfoIn.poSubLineNr = ""
            getlabel.labelInfoIn.itemNbr = partNo

            Dim encoding As New System.Text.UTF8Encoding
            ' The callback is set for every HttpWebRequest in the process, not just this one, and
            ' has to be in place before GetRequestStream opens the connection.
            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
            Dim fulladdress = Address & "LabelInfo"
            LeaveBreadCrumbs("M3 full DownloadMaterials address: " & fulladdress, Bugsnag.BreadcrumbType.Log, Nothing)
            Dim request As HttpWebRequest = WebRequest.Create(fulladdress)
            ' The whole wrapper including apiKey is sent, while the log line below serializes only
            ' labelInfoIn.
            Dim body As String = JsonConvert.SerializeObject(getlabel)
            logg("body: " & JsonConvert.SerializeObject(getlabel.labelInfoIn), Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Dim convertedbody() As Byte = encoding.GetBytes(body)
            request.Method = "POST"
            request.UserAgent = "fensavo"
            request.ContentType = "application/json"
            request.Accept = "application/json"
            ' ContentLength is the UTF-8 byte count, not the string length: a user name containing
            ' one "ø" adds one extra byte over its character count, and a wrong length would make
            ' the body write fail.
            request.ContentLength = convertedbody.Length

            Dim dstream As Stream = request.GetRequestStream()
            dstream.Write(convertedbody, 0, convertedbody.Length)
            ' Closing the stream completes the body before readResponse asks for the reply.
            dstream.Close()

            Dim result As String = readResponse(request)
            Dim settings As New JsonSerializerSettings()
            settings.NullValueHandling = NullValueHandling.Ignore ' Ignore null values
            settings.MissingMemberHandling = MissingMemberHandling.Ignore ' Ignore missing properties
            ' Extra properties in the reply are skipped and absent ones leave their defaults,
            ' which are Nothing for strings and 0 for the Double quantities.
            Dim M3LabelInfoL As M3LabelInfo = JsonConvert.DeserializeObject(Of M3LabelInfo)(result, settings)
            ' ToString dereferences labelInfoOut, so an empty reply or one without that object
            ' throws here and ends in the Catch, giving the caller Nothing.
            logg(M3LabelInfoL.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return M3LabelInfoL
        Catch ex As Exception
            logg("Exception occured in clsMonitorG5 - CreateSessionId, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            bugsnagClient.Notify(ex)
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Request body for PrintLabel; unlike labelInfoIn, printLabel is created together with the
    ''' instance, so the builders fill it in directly, and numbers they assign to its string
    ''' quantities are converted with the current culture.
    ''' </summary>
    Public Class M3PrintLabel
        Public apiKey As String = "YOUR_M3_API_KEY"
        Public printLabel As New M3PrintLabelInside
        Public Class M3PrintLabelInside
            ''' <summary>
            ''' No builder overrides company, so every print request built here carries "001".
            ''' </summary>
            Public company As String = "001"
            Public user As String
            Public labelCode As String
            Public poNbr As String
            Public poLineNbr As String
            Public poSubLineNbr As String
            Public itemNbr As String
            Public printer_Pcs As String
            Public pcs_Qty As String
            Public printer_Cardboard As String
            Public cardboard_qty As String
            Public printer_Bundle As String
            Public bundle_Qty As String
            Public freeText1 As String
            Public freeText2 As String
            Public freeText3 As String
            Public manufactOrderNbr As String
            Public operationNbr As String
            Public custOrdNbr As String
            Public custOrdLineNbr As String
            Public custOrdLineSubNbr As String
            ''' <summary>
            ''' Lists every field except company, for logging.
            ''' </summary>
            Public Overrides Function ToString() As String
                Return vbCrLf &
                "user: " & user & vbCrLf &
           "labelCode: " & labelCode & vbCrLf &
           "poNbr: " & poNbr & vbCrLf &
           "poLineNbr: " & poLineNbr & vbCrLf &
           "poSubLineNbr: " & poSubLineNbr & vbCrLf &
           "itemNbr: " & itemNbr & vbCrLf &
           "printer_Pcs: " & printer_Pcs & vbCrLf &
           "pcs_Qty: " & pcs_Qty & vbCrLf &
           "printer_Cardboard: " & printer_Cardboard & vbCrLf &
           "cardboard_qty: " & cardboard_qty & vbCrLf &
           "printer_Bundle: " & printer_Bundle & vbCrLf &
           "bundle_Qty: " & bundle_Qty & vbCrLf &
           "freeText1: " & freeText1 & vbCrLf &
           "freeText2: " & freeText2 & vbCrLf &
           "freeText3: " & freeText3 & vbCrLf &
           "manufactOrderNbr: " & manufactOrderNbr & vbCrLf &
           "operationNbr: " & operationNbr & vbCrLf &
           "custOrdNbr: " & custOrdNbr & vbCrLf &
           "custOrdLineNbr: " & custOrdLineNbr & vbCrLf &
           "custOrdLineSubNbr: " & custOrdLineSubNbr & vbCrLf
            End Function
        End Class
        Public Overrides Function ToString() As String
            Return printLabel.ToString
        End Function
    End Class

    ''' <summary>
    ''' Builds a normal label request: printer names come from the lookup, the piece and cardboard
    ''' quantities are scaled by print_copies, and the bundle quantity is copied unchanged. For
    ''' example, pcs_Qty 50, cardboard_qty 2 and bundle_Qty 1 with print_copies 3 give "150", "6"
    ''' and "1". PrintLabel calls this only with a non-Nothing reply, and such a reply always has
    ''' labelInfoOut set because GetLabelInfo's logging would otherwise have thrown.
    ''' </summary>
    Public Function GetPrintLabel(LabelInfo As M3LabelInfo, username As String, partNo As String, workOrder As String, opNo As String, print_copies As Integer) As M3PrintLabel
        Dim PLabel As New M3PrintLabel
        PLabel.printLabel.user = username
        PLabel.printLabel.labelCode = "SE"
        PLabel.printLabel.poNbr = ""
        PLabel.printLabel.poLineNbr = ""
        PLabel.printLabel.poSubLineNbr = ""
        PLabel.printLabel.itemNbr = partNo
        PLabel.printLabel.printer_Pcs = LabelInfo.labelInfoOut.printer_Pcs
        PLabel.printLabel.pcs_Qty = LabelInfo.labelInfoOut.pcs_Qty * print_copies
        PLabel.printLabel.printer_Cardboard = LabelInfo.labelInfoOut.printer_Cardboard
        PLabel.printLabel.cardboard_qty = LabelInfo.labelInfoOut.cardboard_qty * print_copies
        PLabel.printLabel.printer_Bundle = LabelInfo.labelInfoOut.printer_Bundle
        PLabel.printLabel.bundle_Qty = LabelInfo.labelInfoOut.bundle_Qty
        PLabel.printLabel.freeText1 = ""
        PLabel.printLabel.freeText2 = ""
        PLabel.printLabel.freeText3 = ""
        PLabel.printLabel.manufactOrderNbr = workOrder
        PLabel.printLabel.operationNbr = opNo
        PLabel.printLabel.custOrdNbr = ""
        PLabel.printLabel.custOrdLineNbr = ""
        PLabel.printLabel.custOrdLineSubNbr = ""
        logg(PLabel.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Return PLabel
    End Function
    ''' <summary>
    ''' Same request as GetPrintLabel, but pieces and cardboard are set to 0 and print_copies
    ''' becomes the bundle quantity, so print_copies 2 sends pcs "0", cardboard "0" and bundle "2".
    ''' </summary>
    Public Function GetPrintPalletFlag(LabelInfo As M3LabelInfo, username As String, partNo As String, workOrder As String, opNo As String, print_copies As Integer) As M3PrintLabel
        Dim PLabel As New M3PrintLabel
        PLabel.printLabel.user = username
        PLabel.printLabel.labelCode = "SE"
        PLabel.printLabel.poNbr = ""
        PLabel.printLabel.poLineNbr = ""
        PLabel.printLabel.poSubLineNbr = ""
        PLabel.printLabel.itemNbr = partNo
        PLabel.printLabel.printer_Pcs = LabelInfo.labelInfoOut.printer_Pcs
        PLabel.printLabel.pcs_Qty = 0
        PLabel.printLabel.printer_Cardboard = LabelInfo.labelInfoOut.printer_Cardboard
        PLabel.printLabel.cardboard_qty = 0
        PLabel.printLabel.printer_Bundle = LabelInfo.labelInfoOut.printer_Bundle
        PLabel.printLabel.bundle_Qty = print_copies
        PLabel.printLabel.freeText1 = ""
        PLabel.printLabel.freeText2 = ""
        PLabel.printLabel.freeText3 = ""
        PLabel.printLabel.manufactOrderNbr = workOrder
        PLabel.printLabel.operationNbr = opNo
        PLabel.printLabel.custOrdNbr = ""
        PLabel.printLabel.custOrdLineNbr = ""
        PLabel.printLabel.custOrdLineSubNbr = ""
        logg(PLabel.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Return PLabel
    End Function

    ''' <summary>
    ''' Runs the lookup and then the print request in that order, because the print request reuses
    ''' the printer names from the lookup; returns False when the lookup gives Nothing.
    ''' </summary>
    Public Function PrintLabel(username As String, partNo As String, workOrder As String, opNo As String, print_copies As Integer, isPalletFlag As Boolean) As Boolean
        Dim LabelInfo As M3LabelInfo = GetLabelInfo(username, partNo)
        If LabelInfo IsNot Nothing Then
            Dim labelToPrint As M3PrintLabel
            If isPalletFlag Then
                labelToPrint = GetPrintPalletFlag(LabelInfo, username, partNo, workOrder, opNo, print_copies)
            Else
                labelToPrint = GetPrintLabel(LabelInfo, username, partNo, workOrder, opNo, print_copies)
            End If

            If labelToPrint IsNot Nothing Then
                Dim encoding As New System.Text.UTF8Encoding
                ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateServerCertificate
                Dim fulladdress = Address & "PrintLabel"
                LeaveBreadCrumbs("M3 full DownloadMaterials address: " & fulladdress, Bugsnag.BreadcrumbType.Log, Nothing)
                logg("M3 PrintLabel full address: " & fulladdress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim request As HttpWebRequest = WebRequest.Create(fulladdress)
                Dim body As String = JsonConvert.SerializeObject(labelToPrint)
                logg("body: " & JsonConvert.SerializeObject(labelToPrint.printLabel), Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim convertedbody() As Byte = encoding.GetBytes(body)
                request.Method = "POST"
                request.UserAgent = "fensavo"
                request.ContentType = "application/json"
                request.Accept = "application/json"
                request.ContentLength = convertedbody.Length

                Dim dstream As Stream = request.GetRequestStream()
                dstream.Write(convertedbody, 0, convertedbody.Length)
                dstream.Close()

                ' Unlike in GetLabelInfo, this request is not inside a Try, so network or HTTP
                ' errors from the request and from readResponse reach PrintLabel's caller.
                Dim result As String = readResponse(request)
                logg("result: " & result, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Dim settings As New JsonSerializerSettings()
                settings.NullValueHandling = NullValueHandling.Ignore ' Ignore null values
                settings.MissingMemberHandling = MissingMemberHandling.Ignore ' Ignore missing properties
                ' Plain substring test on the raw reply text: {"transactionStatus":"Unsuccessful"}
                ' returns False, while a space after the colon or any other status text returns
                ' True.
                If result.Contains("transactionStatus"":""Unsuccessful") Then
                    Return False
                End If
                Return True
            Else
                logg("clsM3PrintJobcommunicationManager - Print, PrintLabel is nothing", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Else
            logg("clsM3PrintJobcommunicationManager - Print, labelInfo is nothing", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End If
        Return False
    End Function

End Class
