''' <summary>
''' Signs a shift handover report: the signature, the number of operators, other information and
''' security are stored with the shift details (other_info2) the handover form passed in. The form
''' holding the control is closed after a successful signing or on Cancel.
''' </summary>
Public Class ucShiftHandoverSigning
    Private intReport_number As Integer
    Private strOther_info2 As String

    Public Sub New(intReport_number As Integer, strOther_info2 As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.intReport_number = intReport_number
        Me.strOther_info2 = strOther_info2
        txtSignature.Text = usFensavo.Username

        Dim ttTranslate As New Translate_Tables()
        ttTranslate.load_translation()
        lblSignature.Text = ttTranslate.translate("signature")
        lblNr_of_operators.Text = ttTranslate.translate("nr_of_operators")
        lblOther_info.Text = ttTranslate.translate("other_info")
        lblSecurity.Text = ttTranslate.translate("security")
        btnSign.Text = tlFensavo.Tl(5842)
        btnCancel.Text = tlFensavo.Tl(484)
    End Sub

    Private Sub btnSign_Click(sender As Object, e As EventArgs) Handles btnSign.Click
        Try
            If txtSignature.Text.Trim = "" Then Exit Sub
            If objws.fensavo_update_shift_overhand_signature_21_2_0(StrCompany_id, StrCompany_key, intReport_number, txtSignature.Text.Trim,
                                                                    CInt(nudNr_of_operators.Value), txtOther_info.Text, txtSecurity.Text, strOther_info2) Then
                If ParentForm IsNot Nothing Then ParentForm.Close()
            Else
                MsgBox(tlFensavo.Tl(319), MsgBoxStyle.Exclamation, tlFensavo.Tl(5832))
            End If
        Catch ex As Exception
            logg("Exception in ucShiftHandoverSigning - btnSign_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If ParentForm IsNot Nothing Then ParentForm.Close()
    End Sub
End Class
