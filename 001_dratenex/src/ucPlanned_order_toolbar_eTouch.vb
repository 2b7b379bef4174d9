''' <summary>
''' Toolbar that raises events for sorting, refresh and view switching, and keeps its icons in step
''' with the current mode and sort state.
''' </summary>
Public Class ucPlanned_order_toolbar_eTouch

    ' ------------------------------------------------------------------------------------------------------------------------
    ' Definition of variables and objects
    ' ------------------------------------------------------------------------------------------------------------------------
    Public Event evtRefreshing_eTouch_orders()

    Public Event evtShow_running_orders_list()
    Public Event evtPlanned_order_default_pressed()

    Public Event evtSF88_planned_order_pressed()
    Public Event evtSF88_show_dashboard_pressed()


    ' sort order clicks
    Public Event evtSort_order_changed(strSort_column As String, asc_desc As String)
    ''' <summary>
    ''' Private event used only to route sf_active changes to setup_SF, which is wired in New.
    ''' </summary>
    Private Event evtSF_set()


    ' images
    Private imgSF88_show_planned_order As Image, imgSF88_show_dashboard As Image
    Private imgShow_default_sort_order As Image, imgRefresh_running_order As Image, imgRefresh_running_order_in_progress As Image
    Private imgShow_all_running_orders As Image


    ' variables

    Private strSort_order As String = "desc"

    ''' <summary>
    ''' At 0 the Case Else branch applies, so the flag, default-sort and refresh boxes start without
    ''' images.
    ''' </summary>
    Private intSF_active As Integer = 0
    Public Property sf_active() As Integer
        Get
            Return intSF_active
        End Get

        Set(ByVal value As Integer)
            intSF_active = value

            ' The setter always raises evtSF_set, even for the value already held, so the icons
            ' are applied again every time.
            RaiseEvent evtSF_set()

        End Set
    End Property

    ' ------------------------------------------------------------------------------------------------------------
    ' Subrutin name: New
    ' Createdate: 
    ' Description: -
    ' ------------------------------------------------------------------------------------------------------------
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' catch events
        AddHandler evtSF_set, AddressOf setup_SF

    End Sub


    ' ------------------------------------------------------------------------------------------------------------
    ' Subrutin name: loading_planned_orders_status
    ' Createdate: 
    ' Description: -
    ' ------------------------------------------------------------------------------------------------------------
    Public Sub loading_planned_orders_status(bolStatus As Boolean)
        Try
            ' True paints the four header labels black, False paints them red.
            If (bolStatus = True) Then
                lblActive_sorting.ForeColor = Color.Black
                lblOrder_coming_torder.ForeColor = Color.Black
                lblOrder_coming_part.ForeColor = Color.Black
                lblOrder_coming_plan_start.ForeColor = Color.Black
            Else
                lblActive_sorting.ForeColor = Color.Red
                lblOrder_coming_torder.ForeColor = Color.Red
                lblOrder_coming_part.ForeColor = Color.Red
                lblOrder_coming_plan_start.ForeColor = Color.Red
            End If
        Catch ex As Exception
        End Try
    End Sub


    ' ------------------------------------------------------------------------------------------------------------
    ' Subrutin name: setup_SF
    ' Createdate: 
    ' Description: -
    ' ------------------------------------------------------------------------------------------------------------
    Private Sub setup_SF()
        Try
            ' START 250225 Added setup
            ' sätter icon
            ' 20250506 sator om till felsökfigur 
            Select Case intSF_active
                ' 88 is the only mode that sets the three icons. Their keys must match the names
                ' given to imgColl in the designer.
                Case 88
                    ' 20250506 Added trigger on planned order if planned orders is clicked

                    set_pb_image(pbSF_planned_orders, "signal_flag_checkered.png")
                    set_pb_image(pbDefault_planned_order_sorting, "tool_status_green.jpg")
                    set_pb_image(pbRefresh_running_orders, "refresh.png")

                Case Else
                    ' Only the flag icon is cleared. The default-sort and refresh icons keep
                    ' whatever they last showed.
                    pbSF_planned_orders.Image = Nothing
            End Select
            ' END 250225
        Catch ex As Exception

        End Try
    End Sub
    ' ------------------------------------------------------------------------------------------------------------
    ' Subrutin name: eTouch_running_order_refreshed
    ' Createdate: 
    ' Description: -
    ' ------------------------------------------------------------------------------------------------------------
    Public Sub eTouch_running_order_refreshed()
        Try
            ' The Tag holds the key of the icon shown. If the busy icon is not shown, the icon is
            ' left as it is.
            If ("selection_replace.png".Equals(pbRefresh_running_orders.Tag)) Then
                set_pb_image(pbRefresh_running_orders, "refresh.png")
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub picShow_all_running_orders_Click(sender As Object, e As EventArgs)
        RaiseEvent evtShow_running_orders_list()
    End Sub

    ' ----------------------------------------------------------------------------------------------------------
    ' Section for handling the sort click events
    ' ----------------------------------------------------------------------------------------------------------

    Private Sub lblOrder_coming_torder_Click(sender As Object, e As EventArgs) Handles lblOrder_coming_torder.Click
        ' flip
        strSort_order = IIf(strSort_order = "asc", "desc", "asc")

        ' raise event
        RaiseEvent evtSort_order_changed("coming_order", strSort_order)

        ' change appeerance on label
        flip_label_style(lblOrder_coming_torder)
    End Sub

    Private Sub flip_label_style(ByRef ctrl As Label)
        Try
            With ctrl
                ' A second tap on the same header removes the bold again but still raises a sort
                ' event and leaves the default-sort icon red.
                If (.Font.Bold = False) Then
                    .Font = New Font(.Font, FontStyle.Bold Or FontStyle.Underline)
                Else
                    .Font = New Font(.Font, FontStyle.Underline)
                End If
            End With

        Catch ex As Exception

        Finally

            ' Runs even if the font change fails: any header tap marks the sorting as non-default.
            set_pb_image(pbDefault_planned_order_sorting, "tool_status_red.jpg")

        End Try

        ' These names must match the designer Name values, or the other headers keep their bold.
        Select Case ctrl.Name
            Case "lblOrder_coming_torder"
                lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
                lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
            Case "lblOrder_coming_part"
                lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Underline)
                lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)
            Case "lblOrder_coming_plan_start"
                lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
                lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Underline)

        End Select
    End Sub
    ''' <summary>
    ''' All three headers share one strSort_order, flipped before the event is raised. Starting from
    ''' "desc", tapping order sends "asc", and tapping part next sends "desc", not a fresh "asc".
    ''' </summary>
    Private Sub lblOrder_coming_part_Click(sender As Object, e As EventArgs) Handles lblOrder_coming_part.Click
        ' flip
        strSort_order = IIf(strSort_order = "asc", "desc", "asc")

        ' raise event
        RaiseEvent evtSort_order_changed("coming_part", strSort_order)

        ' change appeerance on label
        flip_label_style(lblOrder_coming_part)
    End Sub
    Private Sub lblOrder_coming_plan_start_Click(sender As Object, e As EventArgs) Handles lblOrder_coming_plan_start.Click
        ' flip
        strSort_order = IIf(strSort_order = "asc", "desc", "asc")

        ' raise event
        RaiseEvent evtSort_order_changed("coming_planned_start", strSort_order)

        ' change appeerance on label
        flip_label_style(lblOrder_coming_plan_start)
    End Sub

    ''' <summary>
    ''' Resetting to "desc" makes the next header tap send "asc". The icon goes back to green only
    ''' when it is red, and the headers are set to plain underline.
    ''' </summary>
    Private Sub pb_SortOrderDefault_Click(sender As Object, e As EventArgs)
        ' set asc = desc
        strSort_order = "desc"

        ' raise event
        RaiseEvent evtSort_order_changed("default", strSort_order)

        ' change background color on pb
        If ("tool_status_red.jpg".Equals(pbDefault_planned_order_sorting.Tag)) Then
            set_pb_image(pbDefault_planned_order_sorting, "tool_status_green.jpg")
        End If
        ' reset all lables
        lblOrder_coming_part.Font = New Font(lblOrder_coming_part.Font, FontStyle.Underline)
        lblOrder_coming_torder.Font = New Font(lblOrder_coming_torder.Font, FontStyle.Underline)
        lblOrder_coming_plan_start.Font = New Font(lblOrder_coming_plan_start.Font, FontStyle.Underline)

    End Sub

    ''' <summary>
    ''' Texts are translated before images are loaded. Any failure is swallowed, and the designer
    ''' texts then stay in place.
    ''' </summary>
    Private Sub ucPlanned_order_toolbar_eTouch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            translate_control()

            load_images()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub load_images()
        ' start 250118 enh. flytate eTouch från aktiv till planerad (kommande) data

    End Sub
    Private Sub set_pb_image(pb As PictureBox, strKey As String)
        pb.Image = imgColl.Images(strKey)
        pb.Tag = strKey
    End Sub
    Private Sub translate_control()
        Try
            lblActive_sorting.Text = tlFensavo.Tl(4557) ' Aktiv posta
            lblOrder_coming_part.Text = tlFensavo.Tl(604)
            ' The plan start header takes two lines joined by vbCrLf. The order header is two
            ' texts joined with a slash.
            lblOrder_coming_plan_start.Text = tlFensavo.Tl(606) & vbCrLf & tlFensavo.Tl(602)
            lblOrder_coming_torder.Text = tlFensavo.Tl(610) & "/" & tlFensavo.Tl(1278)
        Catch ex As Exception

        End Try
    End Sub
    ' slut 250118

    ' ----------------------------------------------------------------------------------------------------------
    '   Created on: 20250213
    ' Description:
    '           triggered when SC88 data is shown
    '           brings the dashboar 
    ' ----------------------------------------------------------------------------------------------------------
    Private Sub pbSF88_show_dashboard_Click(sender As Object, e As EventArgs)
        Try
            RaiseEvent evtSF88_show_dashboard_pressed()

        Catch ex As Exception
            logg("Errors occurred in ucPlanned_order_toolbar_eTouch, pbSF88_show_dashboard_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ' ----------------------------------------------------------------------------------------------------------
    '   Created on: 20250213
    ' Description:
    '           triggered when SC88 data is shown
    '           brings the planned orders
    ' ----------------------------------------------------------------------------------------------------------
    Private Sub pbSF88_show_planned_order_Click(sender As Object, e As EventArgs)
        Try
            RaiseEvent evtSF88_planned_order_pressed()

        Catch ex As Exception
            logg("Errors occurred in ucPlanned_order_toolbar_eTouch, pbSF88_show_planned_order_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ' ----------------------------------------------------------------------------------------------------------
    '   Created on: 20250213
    ' Description:
    '           triggered when signal flag data (from where the SF is setup) is shown
    '           states the coming planned order
    ' ----------------------------------------------------------------------------------------------------------
    '
    '   START 250225  Added part if planned order mode is activated, too
    Private Sub pbSF_planned_orders_Click(sender As Object, e As EventArgs) Handles pbSF_planned_orders.Click
        Try

            ' Outside mode 88 a tap does nothing but repaint.
            If (intSF_active = 88) Then
                ' document.png means the planned orders are showing, so a tap goes back to the
                ' dashboard. Any other icon means the dashboard is showing, so a tap shows the
                ' planned orders. The event is raised before the icon swaps, so a failing handler
                ' leaves the icon unchanged.
                If ("document.png".Equals(pbSF_planned_orders.Tag)) Then
                    ' tillbaka til dashboard

                    RaiseEvent evtSF88_show_dashboard_pressed()

                    set_pb_image(pbSF_planned_orders, "signal_flag_checkered.png")

                Else
                    ' Visar planerade orders
                    RaiseEvent evtSF88_planned_order_pressed()

                    set_pb_image(pbSF_planned_orders, "document.png")
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in ucPlanned_order_toolbar_eTouch, pbSF_planned_order_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            pbSF_planned_orders.Refresh()

            ' DoEvents pumps the message queue so the new icon shows at once. Any taps already
            ' queued are handled inside this call too.
            Application.DoEvents()

        End Try
    End Sub
    ' ----------------------------------------------------------------------------------------------------------
    '   Created on: 20250213
    ' Description:
    '           triggered when default sorting is triggert
    ' ----------------------------------------------------------------------------------------------------------
    Private Sub pbDefault_planned_order_sorting_Click(sender As Object, e As EventArgs) Handles pbDefault_planned_order_sorting.Click
        pb_SortOrderDefault_Click(Nothing, Nothing)
    End Sub
    ' ----------------------------------------------------------------------------------------------------------
    '   Created on: 20250213
    ' Description:
    '           triggered when refresh icon is pressed
    '           refreshes the order data / runnign order shown in the icon box (not top box)
    ' ----------------------------------------------------------------------------------------------------------
    Private Sub pbRefresh_running_orders_Click(sender As Object, e As EventArgs) Handles pbRefresh_running_orders.Click
        Try
            ' The refresh.png check is the busy guard: while selection_replace.png is shown,
            ' further taps do nothing. Only eTouch_running_order_refreshed puts refresh.png back.
            ' Until sf_active is set to 88 the icon is Nothing, so no refresh event is raised.
            If ("refresh.png".Equals(pbRefresh_running_orders.Tag)) Then
                ' initiate the refresh === > 
                ' change the icon image to the working  icon (wait) 
                set_pb_image(pbRefresh_running_orders, "selection_replace.png")
                ' RaiseEvent runs the handlers synchronously on the UI thread, so the busy icon is
                ' painted now, before a long refresh can hold up the thread.
                pbRefresh_running_orders.Refresh()

                ' raise teh refresh event. It will be consumed in the frmMain where the process is handled. 
                ' the icon (pbRefresh_running_orders.image) will be set back to the coststary below when the refresh is done
                RaiseEvent evtRefreshing_eTouch_orders()
            End If

        Catch ex As Exception
            logg("Errors occurred in ucPlanned_order_toolbar_eTouch, pbRefresh_running_orders_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
