''' <summary>
''' Makes the user pick one of two card counters before the form can close. Each counter button
''' turns itself green, resets the other button, passes "0" or "1" to frmetouch.set_SF89_counter and
''' records that value in strChoice. The save button and the FormClosing handler both refuse while
''' strChoice is empty and show translated message 2456. The closing check cancels the close itself.
''' </summary>
Public Class frmSF89

    ''' <summary>
    ''' Empty until a counter button is clicked, then "0" or "1", matching the value sent to
    ''' set_SF89_counter.
    ''' </summary>
    Dim strChoice As String = ""

    Private Sub btnSF89_card_counter_1_Click(sender As Object, e As EventArgs) Handles btnSF89_card_counter_1.Click

        Try

            ' Restoring UseVisualStyleBackColor as well as the colour returns the other button to
            ' its themed default look.
            If btnSF89_card_counter_2.BackColor = Color.Green Then
                btnSF89_card_counter_2.BackColor = Control.DefaultBackColor
                btnSF89_card_counter_2.UseVisualStyleBackColor = True
            End If

            btnSF89_card_counter_1.BackColor = Color.Green
            frmetouch.set_SF89_counter("0")

            strChoice = "0"

        Catch ex As Exception
            logg("Errors occurred in btnSF89_card_counter_1_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnSF89_card_counter_2_Click(sender As Object, e As EventArgs) Handles btnSF89_card_counter_2.Click

        Try

            If btnSF89_card_counter_1.BackColor = Color.Green Then
                btnSF89_card_counter_1.BackColor = Control.DefaultBackColor
                btnSF89_card_counter_1.UseVisualStyleBackColor = True
            End If

            btnSF89_card_counter_2.BackColor = Color.Green
            frmetouch.set_SF89_counter("1")

            strChoice = "1"

        Catch ex As Exception
            logg("Errors occurred in btnSF89_card_counter_2_Click, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnSF89_save_Click(sender As Object, e As EventArgs) Handles btnSF89_save.Click

        Try

            ' Reaching Close below re-runs the same check in frmSF89_FormClosing.
            If Trim(strChoice) = "" Then
                MsgBox(tlFensavo.Tl(2456), vbExclamation, "Fensavo - eTouch")
                Exit Sub
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSF89_save_Click, message : " & ex.Message)
        End Try

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub frmSF89_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        Try

            If strChoice = "" Then
                MsgBox(tlFensavo.Tl(2456), vbExclamation, "Fensavo - eTouch")
                ' Cancelling keeps the form open, so the title-bar close button is blocked too.
                e.Cancel = True
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmSF89_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            lblCounter_header.Text = tlFensavo.Tl(2457)
        Catch ex As Exception

        End Try

    End Sub

End Class
