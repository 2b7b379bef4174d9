''' <summary>
''' Collects a company id, key and optional server address in a dialog and exposes them through
''' read-only properties. The caller shows the form, then reads ok; only when ok is True have
''' company_id, company_key and Address been filled by the OK handler. The Test button checks
''' connectivity by calling get_compiled_version through a separate Service1 client, so testing
''' never changes the stored values or the shared objws client.
''' </summary>
Public Class frmCompany_settings
    Private strCompany_key As String
    Private strCompany_id As String
    Private strAddress As String
    ''' <summary>
    ''' Stays False unless OK passes validation; Cancel also sets it False explicitly.
    ''' </summary>
    Private bolOk As Boolean

    ReadOnly Property company_key As String
        Get
            Return strCompany_key
        End Get
    End Property

    ReadOnly Property company_id As String
        Get
            Return strCompany_id
        End Get
    End Property

    ReadOnly Property ok As Boolean
        Get
            Return bolOk
        End Get
    End Property

    ReadOnly Property Address As String
        Get
            Return strAddress
        End Get
    End Property

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            ' The id is checked before the key, so only the first empty field is reported and the
            ' form stays open for correction.
            If String.IsNullOrEmpty(txtCompany_id.Text) Then
                MsgBox("Company id is empty.", vbExclamation + vbOKOnly, "Error")
            ElseIf String.IsNullOrEmpty(txtCompany_key.Text) Then
                MsgBox("Company key is empty.", vbExclamation + vbOKOnly, "Error")
            Else
                strCompany_id = txtCompany_id.Text
                strCompany_key = txtCompany_key.Text
                If Not String.IsNullOrEmpty(tbxAddress.Text) Then
                    ' The typed address is a base that gets Server_Item.Address_stub appended, the
                    ' same way btnTest_Click builds its test URL.
                    strAddress = tbxAddress.Text + Server_Item.Address_stub
                Else
                    ' A blank address falls back to the current URL of the shared objws client.
                    strAddress = objws.Url
                End If
                bolOk = True
                ' Closes only after all fields and the flag are set, so the caller reads
                ' consistent values.
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox("Error: " + ex.Message)

            logg("btnOk_click, message: " & ex.Message & " source: " & ex.Source, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        bolOk = False
        Me.Close()
    End Sub

    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click
        Try
            If String.IsNullOrEmpty(tbxAddress.Text) Then
                MsgBox("No address entered. Will use default " + objws.Url + ".", vbInformation, "Address")
            End If
            Dim objws2 As New Service1
            If String.IsNullOrEmpty(tbxAddress.Text) Then
                objws2.Url = objws.Url
            Else
                objws2.Url = tbxAddress.Text + Server_Item.Address_stub
            End If
            Dim json As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_compiled_version)
            Dim retval As New FensavoReturnData
            ' Only the id is checked here; when it is blank, a fixed literal pair replaces both
            ' typed fields.
            If Trim(txtCompany_id.Text) = "" Then
                json.company_id = "<bypass"
                json.company_key = "validation>"
            Else
                json.company_id = txtCompany_id.Text
                json.company_key = txtCompany_key.Text
            End If
            ' The response is wrapped in FensavoReturnData so call_code and the returned tables
            ' can be read.
            retval = New FensavoReturnData(objws2.fensavo_execute_json(json.company_id, json.company_key, usFensavo.SessionID, FensavoJsonFunctions.Functions.get_compiled_version.ToString, json.ToJson))
            ' IIf evaluates both arguments, so the row lookup runs whatever call_code is; any
            ' exception it raises is reported by the Catch below.
            If Not String.IsNullOrEmpty(IIf(retval.call_code = 0, retval.GetReturnValue.Tables(0).Rows(0).Item(0).ToString, tlFensavo.Tl(6960))) Then
                MsgBox("Connection established to fensavo server.", vbInformation + vbOKOnly, "Connected")
            Else
                MsgBox("Failed to establish connection.", vbOKOnly + vbExclamation, "Connection failed")
            End If

        Catch ex As Exception
            logg("Exception in frmServer_items - btnTest_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Connection failed!" & vbNewLine & "Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmCompany_settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
