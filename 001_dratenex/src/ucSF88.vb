''' <summary>
''' Dashboard control that shows the good, target and difference quantities and the difference time,
''' stamps the update time, and sets a traffic-light picture from the sign of the quantity
''' difference. values_updated fills the labels, refreshes the group box, and then calls
''' show_status_image, so the picture always follows the label text; errors in values_updated are
''' logged, while errors in show_status_image are caught without logging.
''' </summary>
Public Class ucSF88

    Public Sub New()

        InitializeComponent()

    End Sub

    Public Sub values_updated(ByVal StrCompany_id As String, ByVal good_qty As String, ByVal target_qty As String, ByVal diff_qty As String,
                              ByVal current_target_time As String, ByVal dashboard_difference_time_value As String)

        Try
            lblDashboard_good_qty_value.Text = good_qty
            lblDashboard_target_value_value.Text = target_qty
            lblDashboard_difference_qty_value.Text = diff_qty
            lblDashboard_difference_time_value.Text = dashboard_difference_time_value

            ' The label shows the text from tlFensavo.Tl(2162) followed by the current local date
            ' and time.
            lblDashboard_last_update.Text = tlFensavo.Tl(2162) & Now.ToString

            ' Refresh groupbox
            gpbDashboard.Refresh()

            ' Show image
            Call show_status_image(good_qty, target_qty, diff_qty, current_target_time)

        Catch ex As Exception

            ' Labels assigned before the failure keep their new text.
            logg("Errors occurred in ucSF88, values_updated, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    Private Sub show_status_image(ByVal good_qty As String, ByVal target_qty As String, ByVal diff_qty As String, ByVal current_target_time As String)

        Dim traffic_color As String = ""

        ' A difference that is not numeric, including empty text, leaves the colour empty, so Case
        ' Else shows the off image.
        If IsNumeric(diff_qty) = False Then

            traffic_color = ""

        Else
            ' Get qty diff
            Dim diff As Double
            diff = CDbl(diff_qty)

            ' Only the sign counts: "5" gives green, "0" yellow, "-2.5" red.
            If diff > 0 Then
                traffic_color = "green"
            ElseIf diff = 0 Then
                traffic_color = "yellow"
            ElseIf diff < 0 Then
                traffic_color = "red"
            End If

        End If

        ' Any exception while setting the image is caught without logging, so the picture box
        ' keeps its previous image.
        Try
            Select Case LCase(traffic_color)
                Case "red"

                    pbDashboard_trafficlight.Image = imgColl.Images("trafficlight_red_256_256.png")

                Case "yellow"

                    pbDashboard_trafficlight.Image = imgColl.Images("trafficlight_yellow_256_256.png")

                Case "green"

                    pbDashboard_trafficlight.Image = imgColl.Images("trafficlight_green_256_256.png")

                Case Else

                    pbDashboard_trafficlight.Image = imgColl.Images("trafficlight_off.png")

            End Select
        Catch ex As Exception

        End Try

    End Sub

    Private Sub gpbDashboard_Enter(sender As Object, e As EventArgs) Handles gpbDashboard.Enter

    End Sub

End Class
