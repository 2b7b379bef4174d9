''' <summary>
''' Shows the outcome of an order import that was uploaded earlier. The constructor stores the
''' record number, empties both list boxes and sets the captions. On Load it sends a
''' "get_result_message" request for that record and reads a JSON string from the reply. It then
''' fills one list with the strings under "parts" and the other with those under "card_no". Errors
''' during loading are only logged, and the lists stay empty.
''' </summary>
Public Class frmImportOrderResult
    Dim recordNo As Integer
    Sub New(recordNo As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.recordNo = recordNo

        ' The lists are emptied before Load fills them, so they hold only this record's entries.
        lbcCardNo.Items.Clear()
        lbcParts.Items.Clear()

        TranslateFrom()

    End Sub

    ''' <summary>
    ''' Labels and window title take texts looked up by number through tlFensavo.Tl.
    ''' </summary>
    Private Sub TranslateFrom()
        lblParts.Text = tlFensavo.Tl(84)
        lblCardno.Text = tlFensavo.Tl(502)
        lblHeader.Text = tlFensavo.Tl(6937)
        Text = tlFensavo.Tl(6936)
    End Sub

    Private Sub frmImpotOrder_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dim callData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.manually_uploaded_order_files)
            Dim dsResult As DataSet
            Dim returnData As FensavoReturnData
            Dim resultMessage As String

            callData.AddValue("feature", "get_result_message")
            callData.AddValue("record_no", Me.recordNo)

            returnData = callData.Execute()

            ' The dataset is read only on a NoError call code; any other code shows a message box.
            If returnData.call_code = FensavoReturnData.Errors.NoError Then
                dsResult = returnData.GetReturnValue()
                If ds_is_valid(dsResult) Then
                    ' Only the first row of the first table is read.
                    resultMessage = dsResult.Tables(0).Rows(0)("result_message")

                End If
            Else
                MsgBox(tlFensavo.Tl(6935))
            End If

            If Not String.IsNullOrEmpty(resultMessage) Then
                ' The JSON must map keys to arrays of strings, e.g.
                ' {"parts":["A","B"],"card_no":["7"]} adds two parts entries and one card entry;
                ' any other shape throws and ends in the catch.
                Dim dict = Newtonsoft.Json.JsonConvert.DeserializeObject(Of Dictionary(Of String, List(Of String)))(resultMessage)
                If dict IsNot Nothing Then
                    If dict.ContainsKey("parts") Then

                        For Each txt As String In dict("parts")
                            lbcParts.Items.Add(txt)
                        Next
                    End If

                    If dict.ContainsKey("card_no") Then
                        For Each txt As String In dict("card_no")
                            lbcCardNo.Items.Add(txt)
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            logg("exception occured in frmImportOrderResult, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
