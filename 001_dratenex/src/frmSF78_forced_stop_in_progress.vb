''' <summary>
''' Confirmation form for a forced stop. Its button runs frmetouch's btnOrder_function_Click and
''' verify_orders_Tick handlers in that order, then clears frmetouch.sf78_form_is_showing and closes
''' itself.
''' </summary>
Public Class frmSF78_forced_stop_in_progress

    Dim back_color As Color
    Dim back_color_R As Integer
    Dim back_color_G As Integer
    Dim back_color_B As Integer
    Dim bolBrighten As Boolean = False

    Private Sub tmrBack_color_Tick(sender As Object, e As EventArgs) Handles tmrBack_color.Tick


    End Sub

    Private Sub btnSF78_forced_stop_in_progress_Click(sender As Object, e As EventArgs) Handles btnSF78_forced_stop_in_progress.Click

        Try

            Call frmetouch.btnOrder_function_Click(Nothing, Nothing)
            Call frmetouch.verify_orders_Tick(Nothing, Nothing)

            frmetouch.sf78_form_is_showing = False

        Catch ex As Exception
            logg("Errors occurred in btnSF78_forced_stop_in_progress_Click, message : " & ex.Message)
        End Try

        ' Close sits outside the Try, so the form closes even if a call above throws; in that case
        ' sf78_form_is_showing stays unchanged.
        Me.Close()

    End Sub

    Private Sub frmSF78_forced_stop_in_progress_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        back_color = Color.Red

    End Sub
End Class
