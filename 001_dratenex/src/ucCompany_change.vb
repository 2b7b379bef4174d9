' A DevExpress-based user control that collects an old and a new company id and, once the user
' confirms, sends the change to the admin web service together with the signature given at
' construction. The constructors prefill the fields and translate the captions. Save checks the
' input, asks for confirmation, submits the change and closes the host form, while Cancel only
' closes it.
Imports DevExpress.XtraEditors

Public Class ucCompany_change

    Dim strOld_company As String
    Dim strNew_company As String
    Dim strSignature As String

    Public Property old_company() As String
        Get
            Return strOld_company
        End Get
        Set(ByVal value As String)
            strOld_company = value
        End Set
    End Property
    Public Property new_company() As String
        Get
            Return strNew_company
        End Get
        Set(ByVal value As String)
            strNew_company = value
        End Set
    End Property
    Public Property signature() As String
        Get
            Return strSignature
        End Get
        Set(ByVal value As String)
            strSignature = value
        End Set
    End Property

    Public Sub New(pold_company As String, pNew_company As String, pSignature As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtOld_company_id.Text = pold_company
        txtNew_company_id.Text = pNew_company
        ' The signature comes only from a constructor and is never read from the screen, so a
        ' blank one makes every save fail validation.
        signature = pSignature

        translate_form()
    End Sub

    Public Sub New(psignature As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        signature = psignature
        translate_form()
    End Sub

    Private Sub translate_form()
        ' If any translation lookup throws, the exception is discarded and the remaining captions
        ' keep their designer text.
        Try
            btnCancel.Text = tlFensavo.Tl(484)
            btnSave.Text = tlFensavo.Tl(43)

            lblOld_company_ID.Text = tlFensavo.Tl(6062)
            lblNew_company_id.Text = tlFensavo.Tl(6063)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        Try
            ' Trimmed values go into the backing fields through the properties, so " 42 " becomes
            ' "42" and a caller can read it afterwards.
            old_company = Trim(txtOld_company_id.Text)
            new_company = Trim(txtNew_company_id.Text)

            If Not String.IsNullOrWhiteSpace(old_company) AndAlso Not String.IsNullOrWhiteSpace(new_company) AndAlso Not String.IsNullOrWhiteSpace(signature) Then
                If MsgBox(tlFensavo.Tl(6059), vbYesNo + vbCritical, StrApp) = vbYes Then

                    ' The service call is not awaited, so the success message and the closing of
                    ' the form follow at once, whatever the call's outcome.
                    objwsAdmin.fensavo_perform_company_id_changeAsync(StrCompany_id, StrCompany_key, strOld_company, strNew_company, strSignature)
                    MsgBox(tlFensavo.Tl(6061).Replace("[X]", vbCrLf), vbInformation, tlFensavo.Tl(6005))
                    ' Any failure here, including a missing host form, is swallowed by the empty
                    ' Catch.
                    ParentForm.Close()
                    ParentForm.Dispose()

                Else
                    show_three_second_message(tlFensavo.Tl(1715), Me.ParentForm, Nothing, 3)

                End If
            Else
                show_three_second_message(tlFensavo.Tl(6060), Me.ParentForm, Nothing, 3)
            End If


        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            ParentForm.Close()
            ParentForm.Dispose()


        Catch ex As Exception

        End Try

    End Sub

End Class
