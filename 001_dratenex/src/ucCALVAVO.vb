' Shows two circular gauges, one for time and one for speed, each with three adjoining ranges
' whose bounds come from settings fetched per machine through the web service. On load the control
' hooks the main form's resize event, then setup_gauges reads the settings into the class fields
' and passes control to setup_time_scale and setup_speed_scale, which copy those fields onto the
' gauge scales. Callers then push readings through set_gauge_value and header text through
' set_header_speed. Clicking the time label reloads the settings and rebuilds the ranges.
Imports DevExpress.XtraGauges.Win.Gauges.Circular

Public Class ucCALVAVO
    Public Property isInitialized As Boolean = False
    Public Property last_known_x As Integer

    Public Property last_known_y As Integer
    Dim gaugeLG_Time As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    Dim gaugeRG_Speed As DevExpress.XtraGauges.Win.Gauges.Circular.CircularGauge
    ''' <summary>
    ''' Time bounds filled by setup_gauges; they start at 0 and keep their last loaded value when a
    ''' later load lacks the matching row.
    ''' </summary>
    Dim dblLG_Yellow_limit_time, dblLG_Red_limit_time, dblLG_Min_limit_time, dblLG_Max_limit_time As Double

    ''' <summary>
    ''' setup_gauges stores the "red_limit_speed" row in the yellow-limit field and the
    ''' "yellow_limit_speed" row in the green-limit field; setup_speed_scale uses them as the first
    ''' and second range ends.
    ''' </summary>
    Dim dblRG_Speed_deviation_yellow_limit, dblRG_Speed_deviation_green_limit, dblRG_Min_limit_speed As Double
    Dim dblRG_Max_limit_speed As Double

    Dim bolSpeed_over_100_is_green As Boolean

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Writes the captions without numbers, so the label shows only headings until set_header_speed
    ''' fills in the values; errors are ignored.
    ''' </summary>
    Public Sub translate_form()

        Try

            lblPlanned_real_speed.Text = tlFensavo.Tl(967) & " : " & vbCrLf & tlFensavo.Tl(5251) & " : "

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Loads the limits, logs them and rebuilds both scales. Any exception is logged and skips the
    ''' remaining steps, so the scales keep their previous ranges.
    ''' </summary>
    Private Sub setup_gauges()

        Try

            Dim ds As DataSet
            ds = objws.fensavo_get_calvavo_settings_21_12_0(StrCompany_id, StrCompany_key, strMachine_id)

            If ds_is_valid(ds) Then

                ' Speed rows are read from this same table, so both gauges' limits come from
                ' CALVAVO_time_to_planned.
                If ds.Tables.Contains("CALVAVO_time_to_planned") Then

                    For Each dr As DataRow In ds.Tables("CALVAVO_time_to_planned").Rows

                        ' Each row is tested against every fieldname, so unknown names are skipped
                        ' and a repeated name ends with the last row's value. The value converts
                        ' implicitly to Double, so a non-numeric or null value throws and ends the
                        ' whole load.
                        If dr.Item("fieldname") = "red_limit_time" Then
                            dblLG_Red_limit_time = dr.Item("value")

                        End If

                        If dr.Item("fieldname") = "yellow_limit_time" Then
                            dblLG_Yellow_limit_time = dr.Item("value")

                        End If

                        If dr.Item("fieldname") = "min_value_time" Then
                            dblLG_Min_limit_time = dr.Item("value")
                        End If

                        If dr.Item("fieldname") = "max_value_time" Then
                            dblLG_Max_limit_time = dr.Item("value")

                        End If


                        If dr.Item("fieldname") = "red_limit_speed" Then
                            dblRG_Speed_deviation_yellow_limit = dr.Item("value")

                        End If

                        If dr.Item("fieldname") = "yellow_limit_speed" Then
                            dblRG_Speed_deviation_green_limit = dr.Item("value")
                        End If

                        If dr.Item("fieldname") = "min_value_speed" Then
                            dblRG_Min_limit_speed = dr.Item("value")

                        End If

                        If dr.Item("fieldname") = "max_value_speed" Then
                            dblRG_Max_limit_speed = dr.Item("value")
                        End If


                    Next

                End If

            End If

            ' Checked apart from ds_is_valid; it needs only that the table exists and has rows.
            If ds IsNot Nothing AndAlso ds.Tables.Contains("CALVAVO_speed") AndAlso ds.Tables("CALVAVO_speed").Rows.Count > 0 Then

                ' Only the first row of CALVAVO_speed is read, and a null flag counts as False.
                bolSpeed_over_100_is_green = IIf(IsDBNull(ds.Tables("CALVAVO_speed").Rows(0).Item("speed_over_100")), False, ds.Tables("CALVAVO_speed").Rows(0).Item("speed_over_100"))

            End If

            logg("Export of CALVAVO_values Left gauge: ", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            logg("red_limit_time : " & dblLG_Red_limit_time, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("yellow_limit_time : " & dblLG_Yellow_limit_time, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("min_value_time : " & dblLG_Min_limit_time, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("max_value_time : " & dblLG_Max_limit_time, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            logg("Export of CALVAVO_values Right gauge: ", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            logg("red_limit_speed : " & dblRG_Speed_deviation_yellow_limit, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("yellow_limit_speed : " & dblRG_Speed_deviation_green_limit, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("min_value_time_speed : " & dblRG_Min_limit_speed, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("max_value_time_speed : " & dblRG_Max_limit_speed, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' Scales are set only after every row is read, so all ranges use values from the same
            ' load.
            setup_time_scale()
            setup_speed_scale()


        Catch ex As Exception
            logg("Exception occurred in ucCALVAVO, setup_gauges, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub


    ''' <summary>
    ''' Lays the time limits onto the first scale of cgTime as min to red, red to yellow, yellow to
    ''' max; e.g. min 0, red 10, yellow 20, max 30 gives 0–10, 10–20, 20–30. The gauge needs at
    ''' least three ranges, otherwise the exception is logged and the later ranges keep their old
    ''' bounds.
    ''' </summary>
    Private Sub setup_time_scale()

        Try

            With cgTime

                .Scales(0).MinValue = dblLG_Min_limit_time
                .Scales(0).MaxValue = dblLG_Max_limit_time

                .Scales(0).Ranges(0).StartValue = dblLG_Min_limit_time
                .Scales(0).Ranges(0).EndValue = dblLG_Red_limit_time

                .Scales(0).Ranges(1).StartValue = dblLG_Red_limit_time
                .Scales(0).Ranges(1).EndValue = dblLG_Yellow_limit_time

                .Scales(0).Ranges(2).StartValue = dblLG_Yellow_limit_time
                ' Read back from the MaxValue set above, so it equals dblLG_Max_limit_time.
                .Scales(0).Ranges(2).EndValue = .Scales(0).MaxValue

            End With

            logg("Export of CALVAVO_values Left gauge scales : 0 => " & dblLG_Min_limit_time.ToString & " to " & dblLG_Red_limit_time.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Export of CALVAVO_values Left gauge scales : 1 => " & dblLG_Red_limit_time.ToString & " to " & dblLG_Yellow_limit_time.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            logg("Export of CALVAVO_values Left gauge scales : 2 => " & dblLG_Yellow_limit_time.ToString & " to " & cgTime.Scales(0).MaxValue.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Catch ex As Exception
            logg("Exception occurred in ucCALVAVO, setup_time_scale, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Same three-range layout for cgSpeed: min to the first speed limit, first to second, second
    ''' to max, with the last range ending at the field directly.
    ''' </summary>
    Private Sub setup_speed_scale()

        Try

            With cgSpeed

                .Scales(0).MinValue = dblRG_Min_limit_speed
                .Scales(0).MaxValue = dblRG_Max_limit_speed

                .Scales(0).Ranges(0).StartValue = dblRG_Min_limit_speed
                .Scales(0).Ranges(0).EndValue = dblRG_Speed_deviation_yellow_limit

                .Scales(0).Ranges(1).StartValue = dblRG_Speed_deviation_yellow_limit
                .Scales(0).Ranges(1).EndValue = dblRG_Speed_deviation_green_limit

                .Scales(0).Ranges(2).StartValue = dblRG_Speed_deviation_green_limit
                .Scales(0).Ranges(2).EndValue = dblRG_Max_limit_speed

            End With

            logg("Export of CALVAVO_values Right gauge scales : MinValue : " & dblRG_Min_limit_speed.ToString & ", MaxValue : " & dblRG_Max_limit_speed.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            logg("Export of CALVAVO_values Right gauge scales : 0 => " & dblRG_Min_limit_speed.ToString & " to " & dblRG_Speed_deviation_yellow_limit.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            logg("Export of CALVAVO_values Right gauge scales : 1 => " & dblRG_Speed_deviation_yellow_limit.ToString & " to " & dblRG_Speed_deviation_green_limit.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            logg("Export of CALVAVO_values Right gauge scales : 2 => " & dblRG_Speed_deviation_green_limit.ToString & " to " & dblRG_Max_limit_speed.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Catch ex As Exception
            logg("Exception occurred in ucCALVAVO, setup_speed_scale, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Writes the reading to the first gauge of gcSpeed or gcTime; failures are only logged.
    ''' </summary>
    Public Sub set_gauge_value(strType As String, value As Single)

        ' We want to assign the value to the gauge dependant on the strType

        Try

            Dim cg As CircularGauge

            ' Compared in upper case, so "speed" and "Speed" both match; any other type goes to
            ' the time gauge.
            If UCase(strType) = "SPEED" Then
                cg = gcSpeed.Gauges(0)
            Else
                cg = gcTime.Gauges(0)
            End If

            cg.Scales(0).Value = value


        Catch ex As Exception

            logg("Failed assigning gauge-value in set_gauge_value, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub


    ''' <summary>
    ''' Fetches the settings again, so limits changed on the server show without reloading the
    ''' control.
    ''' </summary>
    Private Sub lblTime_compared_to_planned_Click(sender As Object, e As EventArgs) Handles lblTime_compared_to_planned.Click

        setup_gauges()

    End Sub

    Public Sub set_header_speed(dblPlanned_speed As Double, dblReal_speed As Double)

        Try

            ' Both speeds are rounded to two decimals, e.g. 3.14159 shows as 3.14.
            lblPlanned_real_speed.Text = tlFensavo.Tl(967) & " : " & Math.Round(dblPlanned_speed, 2).ToString & vbCrLf & tlFensavo.Tl(5251) & " : " & Math.Round(dblReal_speed, 2).ToString

            lblTime_compared_to_planned.Text = tlFensavo.Tl(6327)

        Catch ex As Exception
            ' On any failure both speeds show as a dash.
            lblPlanned_real_speed.Text = tlFensavo.Tl(967) & " : - " & vbCrLf & tlFensavo.Tl(5251) & " : - "
        End Try

    End Sub

    ''' <summary>
    ''' Places the control to the right of the header table and stretches it over the width left
    ''' beside the status box.
    ''' </summary>
    Private Sub resize_me()


        Try
            ' Left edge is the header width times 0.7447698744769874; a header 1000 wide gives
            ' 744.77, which becomes 745 when converted to an integer.
            Me.Location = New Point(Parent.Controls("tlpProduction_order_header_1").Size.Width * 0.7447698744769874, Me.Location.Y)
            ' Width is parent width minus status box width minus that same offset, e.g. 1600 −
            ' (300 + 744.77) ≈ 555; height is kept. A missing parent or named control throws and
            ' is ignored, leaving place and size as they were.
            Me.Size = New Point(Parent.Size.Width - (Parent.Controls("gbpOrder_machine_status").Size.Width + Parent.Controls("tlpProduction_order_header_1").Size.Width * 0.7447698744769874), Me.Size.Height)

        Catch ex As Exception

        End Try

        ' Runs even when the resize failed.
        Refresh()

    End Sub

    Private Sub ucCALVAVO_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Resizing only happens on later size changes of the main form, not during load.
        AddHandler frmetouch.SizeChanged, Sub(a, b)


                       resize_me()


                   End Sub

        ' Settings load before the captions, and translate_form then resets the speed label to
        ' headings without values.
        setup_gauges()

        translate_form()


    End Sub

End Class
