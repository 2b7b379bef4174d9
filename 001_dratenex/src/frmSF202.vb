''' <summary>
''' Shows a waiting dialog until a web-service check reports the pallet flag as set for a given card
''' and machine. The constructor stores the card, order and machine and records the start time. Each
''' timer tick polls the service, advances the progress bar and shows the elapsed time. It closes
''' with status "OK" when the flag is set, or "ABORTED" when the user aborts. The request button
''' fires an asynchronous request once, then disables itself.
''' </summary>
Public Class frmSF202
    Dim strCard_no As String
    Dim strWO As String
    Dim strOP As String
    Dim strMachine_id As String
    Dim strRes As String
    Dim strP_order As String
    Dim dtStart_time As DateTime

    Public Property status As String
        Get
            Return strRes
        End Get
        Set(value As String)
            strRes = value
        End Set
    End Property


    Public Sub New(ByVal card_no As String, ByVal WO As String, ByVal OP As String, ByVal p_order As String, ByVal machine_id As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        strCard_no = card_no
        strWO = WO
        strOP = OP
        strMachine_id = machine_id
        strP_order = p_order
        ' The elapsed-time label counts from form construction, not from when the form is shown.
        dtStart_time = Now


        init_form()

    End Sub

    Private Sub init_form()

        Try


            ' A failure here is swallowed, so the form still opens with its designer texts.
            Me.Text = tlFensavo.Tl(4527)
            Me.btnAbort.Text = tlFensavo.Tl(484)
            Me.btnRequest_new_fetch.Text = tlFensavo.Tl(4528)
            Me.lblTrying_for_x_seconds.Text = ""


        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAbort_Click(sender As Object, e As EventArgs) Handles btnAbort.Click
        strRes = "ABORTED"
        Me.Close()
    End Sub

    Private Sub btnRequest_new_fetch_Click(sender As Object, e As EventArgs) Handles btnRequest_new_fetch.Click

        Try

            ' A non-numeric order makes CInt throw before the call. The error is logged, and the
            ' button stays enabled for another try.
            objws.fensavo_set_complementary_pyramid_info_by_card_noAsync(StrCompany_id, StrCompany_key, CInt(strP_order), strCard_no)
            Me.btnRequest_new_fetch.Text = tlFensavo.Tl(4524)
            Me.btnRequest_new_fetch.BackColor = Color.Red
            Me.btnRequest_new_fetch.Enabled = False


        Catch ex As Exception
            logg("Errors occurred in " & "btnRequest_new_fetch_Click" & ", message : " & ex.Message)


        End Try


    End Sub

    Private Sub tmrStatus_check_Tick(sender As Object, e As EventArgs) Handles tmrStatus_check.Tick

        Try

            Dim bCheck_pyramid As Boolean = objws.fensavo_check_pallet_flag_status_Pyramid(StrCompany_id, StrCompany_key, strCard_no, strMachine_id)

            If bCheck_pyramid = False Then

                ' Resetting at 100 makes the bar loop for as long as the wait lasts.
                If pgbProgress.Value = 100 Then
                    pgbProgress.Value = 0
                End If

                pgbProgress.PerformStep()


                Dim tsDiff As New TimeSpan
                Dim strDiff As String = ""


                tsDiff = Now.Subtract(dtStart_time)

                ' This uses the TimeSpan components, not totals. For example, 1 h 0 min 5 s gives
                ' the hours part, a single space for the zero minutes, then the seconds part.
                strDiff = tlFensavo.Tl(4526) & " " &
                    "" & IIf(tsDiff.Hours > 0, tsDiff.Hours.ToString & " " & LCase(tlFensavo.Tl(633)) & ", ", "") &
                    "" & IIf(tsDiff.Minutes > 0, tsDiff.Minutes.ToString & " " & LCase(tlFensavo.Tl(1623)) & " " & tlFensavo.Tl(969) & " ", " ") &
                    "" & IIf(tsDiff.Seconds > 0, tsDiff.Seconds.ToString & " " & LCase(tlFensavo.Tl(927)), "")


                Me.lblTrying_for_x_seconds.Text = strDiff
            Else

                strRes = "OK"
                Me.Close()

            End If


        Catch ex As Exception

            ' A failed poll is only logged, and the next tick simply polls again.
            logg("Errors occurred in frmSF202.vb, tmrStatus_check_Tick, message : " & ex.Message)

        End Try

    End Sub
End Class
