' A user control that shows one machine's status panel: four configurable value boxes, a status
' image, the running and selected planned order, and an embedded hourly history graph. The
' constructor builds the graph, then loads per-machine settings (headers, status images, graph
' options and the tag that decides how each value box is coloured), then starts a background fetch
' of the status values. A timer tick re-fetches the values through the background worker and
' reloads the graph, and the worker's completion handler writes and colours the four values on the
' UI thread. Order labels are refreshed from frmetouch when it raises its machine-status event,
' when the machine changes or when the user scrolls the planned orders. The start button stops all
' running orders and starts the selected planned one. Methods share the machine id, the tag array,
' the status dataset and the selected planned-order index.
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.XtraEditors

Public Class ucSF270
    ''' <summary>
    ''' Number of hours back the graph window starts. It is set only in the constructor and used by
    ''' add_graph and reload_graph.
    ''' </summary>
    Private iHours_back As Integer
    Private strMachine_id As String
    ''' <summary>
    ''' Declared WithEvents so CatchCodeStopEvent can handle its codeStop event. It stays Nothing
    ''' until add_graph runs, so members that use it before then fail and log instead.
    ''' </summary>
    Private WithEvents ucGraph_history As ucGraphical_history_by_hour
    Private bolAllow_update As Boolean = True
    ''' <summary>
    ''' One tag per value box: index 0..3 matches lblValue_1..4 and the TAG_1..TAG_4 settings. The
    ''' tags are compared upper-cased in evaluate_value_color and update_values_manually.
    ''' </summary>
    Private strTags(3) As String
    Private strSF270_headers(3) As Object
    ''' <summary>
    ''' Status images by index: 0 green, 1 yellow, 2 red. An entry stays Nothing until load_settings
    ''' finds the matching STATUS_IMAGE_ setting.
    ''' </summary>
    Private imgSF270_status_images(2) As Drawing.Image
    Private objFile_archive As New clsFile_archive
    ''' <summary>
    ''' Current machine status loaded in load_settings. Its first row supplies oee_yellow_limit and
    ''' oee_green_limit for the A_SHIFT colouring.
    ''' </summary>
    Private dsStatus As New DataSet
    Private dsSettings As New DataSet
    ''' <summary>
    ''' Raised when the embedded graph reports a stop to be coded, passing its machine id and stop
    ''' number on unchanged.
    ''' </summary>
    Public Event evtCode_stop_externally(ByVal machine_id As String, ByVal stop_number As Integer)
    Private colText_color As Drawing.Color = Drawing.Color.Black
    ''' <summary>
    ''' Holds Color's default value until Background_color is assigned. This happens only in the
    ''' constructor's special case or from outside.
    ''' </summary>
    Private colBackground_color As Drawing.Color

    Public Property Background_color As Drawing.Color
        Get
            Return colBackground_color
        End Get
        Set(value As Drawing.Color)
            ' The graph is updated only if it exists. When the constructor sets this before
            ' add_graph, add_graph later copies the colour across itself.
            Try
                colBackground_color = value
                If ucGraph_history IsNot Nothing Then
                    ucGraph_history.BackColor = colBackground_color
                End If

                gbValue_1.BackColor = colBackground_color
                lblValue_1.BackColor = colBackground_color
                gbValue_2.BackColor = colBackground_color
                lblValue_2.BackColor = colBackground_color
                gbValue_3.BackColor = colBackground_color
                lblValue_3.BackColor = colBackground_color
                gbValue_4.BackColor = colBackground_color
                lblValue_4.BackColor = colBackground_color

                gcImage.BackColor = colBackground_color
                gcPlanned_order.BackColor = colBackground_color
                gcRunning_order.BackColor = colBackground_color
            Catch ex As Exception
                logg("Exception occurred in ucSF270, text_color, message : " & ex.Message)
            End Try
        End Set
    End Property

    Public Property text_color As Drawing.Color
        Get
            Return colText_color
        End Get
        Set(value As Drawing.Color)
            ' The value labels lblValue_1..4 are not set here, because evaluate_value_color gives
            ' them their colour.
            Try
                colText_color = value
                If ucGraph_history IsNot Nothing Then
                    ucGraph_history.text_color = colText_color
                End If

                gbValue_1.ForeColor = colText_color
                gbValue_2.ForeColor = colText_color
                gbValue_3.ForeColor = colText_color
                gbValue_4.ForeColor = colText_color

                gcImage.ForeColor = colText_color

                lblPlanned_order.ForeColor = colText_color
                lblPlanned_part.ForeColor = colText_color
                lblPlanned_part_description.ForeColor = colText_color
                lblPlanned_quantity.ForeColor = colText_color

                lblRunning_order.ForeColor = colText_color
                lblRunning_part.ForeColor = colText_color
                lblRunning_part_description.ForeColor = colText_color
                lblRunning_quantity.ForeColor = colText_color

            Catch ex As Exception
                logg("Exception occurred in ucSF270, text_color, message : " & ex.Message)
            End Try
        End Set
    End Property

    Public Sub update_chart()
        ' Reloads the graph with its current start and end times. reload_graph, by contrast, moves
        ' the window to end at now.
        Try
            ucGraph_history.load_and_display_data()
        Catch ex As Exception
            logg("Exception occurred in ucSF270, update_chart, message : " & ex.Message)
        End Try
    End Sub

    Public Property ucSF270_minor_ticks As Integer
        Get
            ' The getter is outside any Try, so it throws if the graph has not been created yet.
            Return ucGraph_history.minor_ticks
        End Get
        Set(value As Integer)
            Try
                ucGraph_history.minor_ticks = value
            Catch ex As Exception
                logg("Exception occurred in ucSF270, ucSF270_minor_ticks, message : " & ex.Message)
            End Try
        End Set
    End Property

    Public Property ucSF270_bar_width As Integer
        Get
            Return ucGraph_history.bar_width
        End Get
        Set(value As Integer)
            Try
                ucGraph_history.bar_width = value
            Catch ex As Exception
                logg("Exception occurred in ucSF270, ucSF270_bar_width, message : " & ex.Message)
            End Try
        End Set
    End Property

    Public Property shown_machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            ' The order matters: store the id, clear the order labels and reset the planned index,
            ' point the graph at the machine, enable the timer, reload settings for the new
            ' machine, then refresh the orders. Update_values may switch the timer off again if
            ' the start-page tab is not selected.
            Try

                strMachine_id = value
                empty_orders_data()
                ucGraph_history.machine_id = value
                tmrUpdate_values.Enabled = True

                load_settings()
                Update_values()
            Catch ex As Exception
                logg("Exception occurred in ucSF270, shown_machine_id, message : " & ex.Message)
            End Try
        End Set
    End Property

    Public Sub enable_timer(Optional ByVal bolEnabled As Boolean = True)
        Try
            ' Calling with no argument enables the timer; pass False to stop periodic refreshes.
            tmrUpdate_values.Enabled = bolEnabled
        Catch ex As Exception
            logg("Failed enabling timer for ucSF270, message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_settings()
        Try
            ' Both datasets are fetched for strMachine_id, so it must be set first. dsStatus is
            ' replaced on each call, including calls made when the machine changes.
            dsStatus = objws.fensavo_get_current_machine_status(StrCompany_id, StrCompany_key, strMachine_id)
            dsSettings = objws.fensavo_get_SF270_settings(StrCompany_id, StrCompany_key, strMachine_id)

            ' Each settings row has a fieldname and a value, and the fieldname is matched
            ' upper-cased. Rows are applied in order, so a later duplicate overwrites an earlier
            ' one, and unknown names are ignored. A single Try surrounds the loop, so an exception
            ' on one row skips all the rows after it.
            For Each dr As DataRow In dsSettings.Tables(0).Rows
                Select Case UCase(dr("fieldname"))
                    ' The SQL_1..SQL_4 rows are accepted and deliberately do nothing here.
                    Case "SQL_1"
                    Case "SQL_2"
                    Case "SQL_3"
                    Case "SQL_4"
                    Case "HEADER_1"
                        strSF270_headers(0) = dr("value")
                        gbValue_1.Text = dr("value")
                    Case "HEADER_2"
                        strSF270_headers(1) = dr("value")
                        gbValue_2.Text = dr("value")
                    Case "HEADER_3"
                        strSF270_headers(2) = dr("value")
                        gbValue_3.Text = dr("value")
                    Case "HEADER_4"
                        strSF270_headers(3) = dr("value")
                        gbValue_4.Text = dr("value")
                    Case "STATUS_IMAGE_GREEN"
                        ' The value serves as a path key. The file is first pulled into the
                        ' archive from the database, then its bytes are read back by PATH and
                        ' decoded. The MemoryStream is left open, which Image.FromStream needs for
                        ' as long as the image is used.
                        objFile_archive.add_file_to_file_archive_from_DB(dr("value"))
                        Dim ms As New MemoryStream(objFile_archive.get_file_by_criteria("PATH", dr("value")))
                        imgSF270_status_images(0) = Drawing.Image.FromStream(ms)
                    Case "STATUS_IMAGE_YELLOW"
                        objFile_archive.add_file_to_file_archive_from_DB(dr("value"))
                        Dim ms As New MemoryStream(objFile_archive.get_file_by_criteria("PATH", dr("value")))
                        imgSF270_status_images(1) = Drawing.Image.FromStream(ms)
                    Case "STATUS_IMAGE_RED"
                        objFile_archive.add_file_to_file_archive_from_DB(dr("value"))
                        Dim ms As New MemoryStream(objFile_archive.get_file_by_criteria("PATH", dr("value")))
                        imgSF270_status_images(2) = Drawing.Image.FromStream(ms)
                    Case "BAR_WIDTH"
                        ' Applied only when numeric. Otherwise the graph keeps its current bar
                        ' width.
                        If IsNumeric(dr("value")) Then
                            ucGraph_history.bar_width = dr("value")
                        End If
                    Case "MINOR_TICKS"
                        If IsNumeric(dr("value")) Then
                            ucGraph_history.minor_ticks = dr("value")
                        End If
                    Case "TAG_1"
                        ' DBNull becomes an empty string, which matches no case in
                        ' evaluate_value_color, so that box's colour is left unchanged.
                        strTags(0) = IIf(IsDBNull(dr.Item("value")), "", dr.Item("value").ToString)
                    Case "TAG_2"
                        strTags(1) = IIf(IsDBNull(dr.Item("value")), "", dr.Item("value").ToString)
                    Case "TAG_3"
                        strTags(2) = IIf(IsDBNull(dr.Item("value")), "", dr.Item("value").ToString)
                    Case "TAG_4"
                        strTags(3) = IIf(IsDBNull(dr.Item("value")), "", dr.Item("value").ToString)
                End Select
            Next
        Catch ex As Exception
            logg("Exception occurred in ucSF270, load_settings, message : " & ex.Message)
        End Try
    End Sub

    Public Sub New(ByVal hours_back As Integer, ByVal machine_id As String)

        ' This call is required by the designer.
        Try


            InitializeComponent()

            ' For these two company ids the panel is drawn with white text on black. Both setters
            ' run before the graph exists, so add_graph copies the result later.
            If StrCompany_id = "1001" Or StrCompany_id = "5101" Then
                Background_color = Color.Black
                text_color = Color.White
            End If


            ' Add any initialization after the InitializeComponent() call.
            iHours_back = hours_back
            ' Stored before add_components, because add_graph, AddSQLTags, load_settings and the
            ' background worker all read strMachine_id or shown_machine_id.
            strMachine_id = machine_id

            translate_headers()
            add_components()

        Catch ex As Exception
            logg("Exception occurred in ucSF270, New, message : " & ex.Message)
        End Try

    End Sub

    Private Sub translate_headers()
        Try
            ' Captions come from tlFensavo.Tl looked up by numeric key.
            gcPlanned_order.Text = tlFensavo.Tl(5668)
            gcRunning_order.Text = tlFensavo.Tl(1978)
        Catch ex As Exception
            logg("Exception occurred in ucSF270, translate_headers, message : " & ex.Message)
        End Try
    End Sub

    Public Sub reload_graph()
        Try


            ' Clearing first means the old data is not shown while the new window loads.
            clear_chart()
            'Update data sources and refresh graph
            Dim dtmTimeStamp As DateTime = DateAdd(DateInterval.Minute, -1 * DatePart(DateInterval.Minute, Now()), DateAdd(DateInterval.Hour, -1 * iHours_back, Now()))
            'return a time of x hours, but floored to an hour.
            dtmTimeStamp = dtmTimeStamp.AddSeconds(-dtmTimeStamp.Second)

            ' Start time is now minus iHours_back hours, with the minute and second parts removed.
            ' For example, with now 14:37:25 and iHours_back 8: 14:37:25 becomes 06:37:25, then
            ' 06:00:25, then 06:00:00. Sub-second parts are kept.
            ucGraph_history.start_time = dtmTimeStamp
            ucGraph_history.end_time = Now()

            ucGraph_history.load_and_display_data()

        Catch ex As Exception
            logg("Exception occurred in ucSF270, reload_graph, message : " & ex.Message)
        End Try

    End Sub

    Public Sub clear_chart()
        Try
            ' Only the data source is dropped; start and end times are kept.
            ucGraph_history.data_source = Nothing
        Catch ex As Exception
            logg("Exception occurred in ucSF270, clear_chart, message : " & ex.Message)
        End Try


    End Sub

    Private Sub add_components()
        Try
            ' The graph must exist before load_settings, because the BAR_WIDTH and MINOR_TICKS
            ' settings are written into it.
            add_graph()
            AddSQLTags()
            ' The tag table is rebuilt just before the worker starts. The start is skipped if a
            ' fetch is already running.
            If Not bgwLoadSqlValues.IsBusy Then
                bgwLoadSqlValues.RunWorkerAsync()
            End If


            load_settings()
            ' These subscriptions let frmetouch push OEE changes into the status image and trigger
            ' order refreshes through Update_values.
            AddHandler frmetouch.evteTouch_OEE_value_changed, AddressOf OEE_value_changed
            AddHandler frmetouch.evtVerify_machine_status_triggered, AddressOf Update_values

        Catch ex As Exception
            logg("Exception occurred in ucSF270, add_components, message : " & ex.Message)
        End Try

    End Sub

    Private Sub OEE_value_changed(ByVal intRed As Integer, ByVal intYellow As Integer, ByVal iValue As Integer)
        Try
            ' A value of 0 leaves the current image unchanged. The Finally block still runs on
            ' this early exit.
            If iValue = 0 Then Exit Sub
            pbStatus_image.SuspendLayout()
            ' Thresholds are inclusive at both ends of the yellow band. For example, with red 40
            ' and yellow 60: 75 gives green, 60 and 40 give yellow, 30 gives red. The last branch
            ' is reached only for values below intRed.
            If iValue > intYellow Then
                pbStatus_image.Image = imgSF270_status_images(0)
            ElseIf iValue >= intRed AndAlso iValue <= intYellow Then
                pbStatus_image.Image = imgSF270_status_images(1)
            ElseIf iValue <= intYellow Then
                pbStatus_image.Image = imgSF270_status_images(2)
            End If
        Catch ex As Exception
            logg("Exception occurred in ucSF270, OEE_value_changed, message : " & ex.Message)
        Finally
            pbStatus_image.Refresh()
            pbStatus_image.ResumeLayout()
            ' Processes pending window messages so the new image is painted at once.
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' The tag table holds the machine_id tag. It is rebuilt on each AddSQLTags call and copied
    ''' into dsSQLTags as "SQL_tags".
    ''' </summary>
    Private dtSQLTags As New DataTable
    Private dsSQLTags As New DataSet
    ''' <summary>
    ''' Written by the worker thread in DoWork and read on the UI thread after completion. If a
    ''' later fetch fails, the last successful result remains and is shown again.
    ''' </summary>
    Private dsStatusViewClient As DataSet
    Private Sub AddSQLTags()
        Try

            ' Rows, the dataset contents and its table list are all cleared, so repeated calls
            ' never pile up old tags or duplicate tables.
            dtSQLTags.Clear()
            dsSQLTags.Clear()
            dsSQLTags.Tables.Clear()

            add_or_update_sql_tag("machine_id", strMachine_id, dtSQLTags)

            dtSQLTags.TableName = "SQL_tags"
            ' A copy is added, so the dataset owns a separate table from dtSQLTags, which is
            ' cleared and reused on the next call.
            dsSQLTags.Tables.Add(dtSQLTags.Copy)

        Catch ex As Exception
            logg("Exception occurred in ucSF270, AddSQLTags, message : " & ex.Message)
        End Try
    End Sub

    Private Sub evaluate_value_color(ByRef ctrl As Control, ByVal strValue As String, ByVal tag As Integer)
        Dim bolValid As Boolean
        Try
            ' The tag for the box's slot decides the rule. Tags other than the three below leave
            ' the control's colour unchanged.
            Select Case UCase(strTags(tag))
                Case "A_SHIFT"
                    ' A non-numeric value such as "-" is shown in black under A_SHIFT.
                    If Not IsNumeric(strValue) Then
                        ctrl.ForeColor = Color.Black
                        Exit Sub
                    End If
                    If ds_is_valid(dsStatus) Then
                        bolValid = True
                        ' Select Case on True: the first comparison that is True wins. Limits that
                        ' are missing or non-numeric count as 0. For example, with yellow limit 50
                        ' and green limit 75: 40 gives red, 60 gives yellow, 80 gives green.
                        Select Case bolValid
                            Case CInt(strValue) < CInt(IIf(IsNumeric(dsStatus.Tables(0).Rows(0)("oee_yellow_limit")), dsStatus.Tables(0).Rows(0)("oee_yellow_limit"), 0))
                                ctrl.ForeColor = Color.Red
                            Case CInt(strValue) < CInt(IIf(IsNumeric(dsStatus.Tables(0).Rows(0)("oee_green_limit")), dsStatus.Tables(0).Rows(0)("oee_green_limit"), 0))
                                ctrl.ForeColor = Color.Yellow
                            Case Else
                                ctrl.ForeColor = Color.Green
                        End Select
                    Else
                        ' Without valid status limits, the normal text colour is used.
                        ctrl.ForeColor = text_color
                    End If
                Case "UNCODED_STOPS_SHIFT"
                    ' Exact string match: "0" gives green, "1" gives yellow, and anything else,
                    ' including "2" or "-", gives red.
                    Select Case strValue
                        Case "0"
                            ctrl.ForeColor = Color.Green
                        Case "1"
                            ctrl.ForeColor = Color.Yellow
                        Case Else
                            ctrl.ForeColor = Color.Red
                    End Select
                Case "MANNING_FACTOR"
                    ' Both branches use the normal text colour, so a manning factor is never
                    ' highlighted.
                    Select Case strValue
                        Case "1"
                            ctrl.ForeColor = text_color
                        Case Else
                            ctrl.ForeColor = text_color
                    End Select
            End Select

        Catch ex As Exception
            logg("Exception occurred in ucSF270, evaluate_value_color, message : " & ex.Message)
        End Try
    End Sub

    Private Sub add_graph()
        Try
            ' A new graph instance is created on each call. add_components calls this once, from
            ' the constructor.
            ucGraph_history = New ucGraphical_history_by_hour


            Try
                With ucGraph_history
                    .machine_id = strMachine_id
                    ' The initial window starts at the hour iHours_back hours ago with the seconds
                    ' kept. reload_graph later strips the seconds as well.
                    .start_time = DateAdd(DateInterval.Minute, -1 * DatePart(DateInterval.Minute, Now()), DateAdd(DateInterval.Hour, -1 * iHours_back, Now()))
                    .end_time = Now()
                    .Dock = DockStyle.Fill
                    ' The graph's own timer is switched off, so refreshes come only from this
                    ' control through reload_graph and update_chart.
                    .tmrUpdate_graph.Enabled = False
                    ' The graph spans 7 columns and 2 rows, starting at column 0, row 2 of the
                    ' main layout.
                    tlpSF270_main.SetColumnSpan(ucGraph_history, 7)
                    tlpSF270_main.SetRowSpan(ucGraph_history, 2)
                    ucGraph_history.SuspendLayout()
                    tlpSF270_main.Controls.Add(ucGraph_history, 0, 2)
                    ucGraph_history.Parent = tlpSF270_main
                    ucGraph_history.Visible = True

                    ' The colours are copied here because the constructor may set them before the
                    ' graph existed.
                    ucGraph_history.Background_color = Me.Background_color
                    ucGraph_history.text_color = Me.text_color
                End With
            Catch ex As Exception
                logg("Exception occurred in ucSF270, add_components, message : " & ex.Message)
            Finally
                ucGraph_history.ResumeLayout()

            End Try

        Catch ex As Exception
            logg("exception occured in ucSF270 - add_graph, message :" & ex.Message)
        End Try
    End Sub

#Region "timer tick"

    Private Sub tmrUpdate_values_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_values.Tick
        ' Runs on the UI thread. It starts the background fetch and reloads the graph.
        LoadSqlValues()
    End Sub

    'Needed to add tmrUpdate_values_Tick to avoid an access-error with running this method from a secondary thread.
    Private Sub Update_values()
        Try
            ' Refreshes the order labels first. Its failure is logged separately, so the timer
            ' check below still runs.
            update_SF270_runninng_orders()
        Catch ex As Exception
            logg("Errors occurred in ucSF270, updating running_orders, message : " & ex.Message)
        End Try

        Try

            ' Periodic refresh stays on only while frmetouch shows the alternative start page. On
            ' any other tab the timer is switched off until a later call re-enables it.
            If frmetouch.tabeTouch.SelectedTab.Name = "tabpAlternative_startpage" Then
                tmrUpdate_values.Enabled = True
            Else
                tmrUpdate_values.Enabled = False
            End If

        Catch ex As Exception
            logg("exception occured in ucSF270 - Update_values, message :" & ex.Message)
        Finally
            ' Processes pending window messages before returning, so the label changes are painted
            ' at once.
            Application.DoEvents()
        End Try
    End Sub

    Public Sub LoadSqlValues()
        Try
            ' If a fetch is still running, this tick skips starting another one, but the graph is
            ' reloaded on every tick regardless.
            If Not bgwLoadSqlValues.IsBusy Then
                AddSQLTags()
                bgwLoadSqlValues.RunWorkerAsync()
            End If
            reload_graph()
        Catch ex As Exception
            logg("Errors occurred in ucSF270, updating graph, message : " & ex.Message)
        End Try
    End Sub

#End Region

    Private Sub update_SF270_runninng_orders()

        Try
            ' Only the first running-order row is shown.
            Dim dtRunning_orders As DataTable = frmetouch.get_running_order_table()
            If dtRunning_orders IsNot Nothing AndAlso dtRunning_orders.Rows.Count > 0 Then
                Dim dr As DataRow = dtRunning_orders.Rows(0)

                lblRunning_order.Text = dr("work_order_no")
                lblRunning_part.Text = dr("part_no")
                lblRunning_part_description.Text = dr("part_description")
                Dim workOrderQty = frmetouch.lbl_prod_qty_order.Text
                ' Shows produced over ordered quantity. The produced count is taken from
                ' frmetouch's label text, and the ordered quantity is rounded. For example, "120"
                ' and 500.0 give "120/500".
                lblRunning_quantity.Text = workOrderQty & "/" & Math.Round(dr("work_order_qty"))

            Else
                lblRunning_order.Text = ""
                lblRunning_part.Text = ""
                lblRunning_part_description.Text = ""
                lblRunning_quantity.Text = ""
            End If

            Dim dsPlanned_orders As DataSet = frmetouch.get_planned_orders_ds()

            If dsPlanned_orders IsNot Nothing AndAlso
               dsPlanned_orders.Tables.Count > 0 AndAlso
               dsPlanned_orders.Tables(0).Rows.Count > 0 Then

                ' Clamps an index that is past the end to the last row. For example, with 3 rows
                ' and index 3, the index becomes 2. This is how a down-arrow step past the end is
                ' pulled back.
                If (dsPlanned_orders.Tables(0).Rows.Count <= intCurrentSelectedPlannedOrder) Then
                    intCurrentSelectedPlannedOrder = dsPlanned_orders.Tables(0).Rows.Count - 1
                    If (intCurrentSelectedPlannedOrder < 0) Then
                        intCurrentSelectedPlannedOrder = 0
                    End If
                End If

                Dim dr As DataRow = dsPlanned_orders.Tables(0).Rows(intCurrentSelectedPlannedOrder)

                lblPlanned_order.Text = dr("work_order_no")
                lblPlanned_part.Text = dr("part_no")
                lblPlanned_part_description.Text = dr("part_description")
                ' Only the rounded planned quantity is shown, with no produced count.
                lblPlanned_quantity.Text = Math.Round(dr("planned_op_qty"))

            Else
                lblPlanned_order.Text = ""
                lblPlanned_part.Text = ""
                lblPlanned_part_description.Text = ""
                lblPlanned_quantity.Text = ""
            End If

        Catch ex As Exception
            logg("exception occured in ucSF270 - update_SF270_runninng_orders, message :" & ex.Message)
        End Try
    End Sub

    Private Sub empty_orders_data()
        Try
            lblRunning_order.Text = ""
            lblRunning_part.Text = ""
            lblRunning_part_description.Text = ""
            lblRunning_quantity.Text = ""

            lblPlanned_order.Text = ""
            lblPlanned_part.Text = ""
            lblPlanned_part_description.Text = ""
            lblPlanned_quantity.Text = ""

            ' A newly selected machine starts at its first planned order.
            intCurrentSelectedPlannedOrder = 0

        Catch ex As Exception
            logg("exception occured in ucSF270 - empty_orders_data, message :" & ex.Message)
        End Try
    End Sub

    Private Sub update_values_manually(ByVal sender As Object, ByVal e As EventArgs)
        Try

            ' The sender's name is resolved late-bound to find the clicked value label. Only a
            ' slot tagged UNCODED_STOPS_SHIFT does anything: it switches frmetouch to the
            ' stop-reason history tab.
            Select Case sender.name
                Case "lblValue_1"
                    Select Case UCase(strTags(0))
                        Case "A_SHIFT"
                        Case "UNCODED_STOPS_SHIFT"
                            frmetouch.switch_eTouch_tab("tabpStop_reason_history")
                        Case "MANNING_FACTOR"
                    End Select
                Case "lblValue_2"
                    Select Case UCase(strTags(1))
                        Case "A_SHIFT"
                        Case "UNCODED_STOPS_SHIFT"
                            frmetouch.switch_eTouch_tab("tabpStop_reason_history")
                        Case "MANNING_FACTOR"
                    End Select
                Case "lblValue_3"
                    Select Case UCase(strTags(2))
                        Case "A_SHIFT"
                        Case "UNCODED_STOPS_SHIFT"
                            frmetouch.switch_eTouch_tab("tabpStop_reason_history")
                        Case "MANNING_FACTOR"
                    End Select
                Case "lblValue_4"
                    Select Case UCase(strTags(3))
                        Case "A_SHIFT"
                        Case "UNCODED_STOPS_SHIFT"
                            frmetouch.switch_eTouch_tab("tabpStop_reason_history")
                        Case "MANNING_FACTOR"
                    End Select
            End Select

        Catch ex As Exception
            logg("exception occured in ucSF270 - update_values_manually, message :" & ex.Message)
        End Try
        Try
            ' The orders are refreshed after every click, whatever the tag.
            Update_values()


        Catch ex As Exception
            logg("exception occured in ucSF270 - update_values_manually, message :" & ex.Message)
        End Try

    End Sub


    Private Sub ucSF270_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Try
            ' Font size follows the group box height. For example, a 110-pixel box gives a
            ' 50-point value font.
            lblValue_1.Font = New Drawing.Font(lblValue_1.Font.FontFamily, CSng(gbValue_1.Height / 2.2), Drawing.FontStyle.Bold)
            lblValue_2.Font = New Drawing.Font(lblValue_2.Font.FontFamily, CSng(gbValue_2.Height / 2.2), Drawing.FontStyle.Bold)
            lblValue_3.Font = New Drawing.Font(lblValue_3.Font.FontFamily, CSng(gbValue_3.Height / 2.2), Drawing.FontStyle.Bold)
            lblValue_4.Font = New Drawing.Font(lblValue_4.Font.FontFamily, CSng(gbValue_4.Height / 2.2), Drawing.FontStyle.Bold)

            Dim dblRelation_running As Double = 1.3
            Dim dblRelation_planned As Double = 0.7

            ' Order numbers are scaled by 1.3 and descriptions by 0.7 against height/2.2. For
            ' example, a 44-pixel order label gives 44*1.3/2.2 = 26 points.
            lblRunning_order.Font = New Drawing.Font(lblRunning_order.Font.FontFamily, CSng(lblRunning_order.Height * dblRelation_running / 2.2), Drawing.FontStyle.Bold)
            lblRunning_part.Font = New Drawing.Font(lblRunning_part.Font.FontFamily, CSng(lblRunning_part.Height / 2.2), Drawing.FontStyle.Bold)
            lblRunning_part_description.Font = New Drawing.Font(lblRunning_part_description.Font.FontFamily, CSng(lblRunning_part_description.Height * dblRelation_planned / 2.2), Drawing.FontStyle.Bold)
            ' The running quantity size is computed from the running description label's height,
            ' scaled by 1.3.
            lblRunning_quantity.Font = New Drawing.Font(lblRunning_quantity.Font.FontFamily, CSng(lblRunning_part_description.Height * dblRelation_running / 2.2), Drawing.FontStyle.Bold)

            lblPlanned_order.Font = New Drawing.Font(lblPlanned_order.Font.FontFamily, CSng(lblPlanned_order.Height * dblRelation_running / 2.2), Drawing.FontStyle.Bold)
            lblPlanned_part.Font = New Drawing.Font(lblPlanned_part.Font.FontFamily, CSng(lblPlanned_part.Height / 2.2), Drawing.FontStyle.Bold)
            lblPlanned_part_description.Font = New Drawing.Font(lblPlanned_part_description.Font.FontFamily, CSng(lblPlanned_part_description.Height * dblRelation_planned / 2.2), Drawing.FontStyle.Bold)
            lblPlanned_quantity.Font = New Drawing.Font(lblPlanned_quantity.Font.FontFamily, CSng(lblPlanned_quantity.Height / 2.2), Drawing.FontStyle.Bold)

        Catch ex As Exception
            logg("exception occured in ucSF270 - ucSF270_Resize, message :" & ex.Message)
        End Try

    End Sub

    Private Sub CatchCodeStopEvent(ByVal machine_id As String, ByVal stop_number As Integer) Handles ucGraph_history.codeStop
        Try
            ' Passes the graph's stop-coding request on to whoever hosts this control.
            RaiseEvent evtCode_stop_externally(machine_id, stop_number)
        Catch ex As Exception
            logg("exception occured in ucSF270 - CatchCodeStopEvent, message :" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Index of the planned order shown, counted from 0. The arrows move it, and
    ''' update_SF270_runninng_orders clamps it to the rows available.
    ''' </summary>
    Private intCurrentSelectedPlannedOrder As Integer = 0
    Private Sub PictureEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles peArrowUp.Click
        Try
            ' The up arrow stops at 0.
            If intCurrentSelectedPlannedOrder > 0 Then
                intCurrentSelectedPlannedOrder -= 1
            End If

            update_SF270_runninng_orders()
        Catch ex As Exception
            logg("Exception occured in ucSf270 - PictureEdit1_EditValueChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub PictureEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles peArrowDown.Click
        Try
            ' The bound is checked against frmetouch.dsP_order, and the index may reach
            ' Rows.Count, one past the last row. The refresh below then clamps it back. For
            ' example, with 3 rows, index 2 becomes 3 and is then shown as 2.
            If Not IsNothing(frmetouch.get_planned_orders_ds()) AndAlso intCurrentSelectedPlannedOrder < frmetouch.dsP_order.Tables(0).Rows.Count Then
                intCurrentSelectedPlannedOrder += 1
            End If

            update_SF270_runninng_orders()
        Catch ex As Exception
            logg("Exception occured in ucSf270 - PictureEdit2_EditValueChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub peRefresh_Click(sender As Object, e As EventArgs) Handles peStartSelectedOrder.Click
        Try
            'this function will only run if a planned order is selected. The function will retrieve the card no of the selected order and then start it through the frmetouch function which is called through the start_work_order_by_program function.
            If intCurrentSelectedPlannedOrder >= 0 Then
                Dim dsPlanned_orders As DataSet = frmetouch.get_planned_orders_ds
                ' Nothing happens unless the planned orders exist and the index points at an
                ' existing row.
                If dsPlanned_orders IsNot Nothing AndAlso
                    dsPlanned_orders.Tables.Count > 0 AndAlso
                    dsPlanned_orders.Tables(0).Rows.Count > 0 AndAlso
                    dsPlanned_orders.Tables(0).Rows.Count > intCurrentSelectedPlannedOrder Then

                    If (dsPlanned_orders.Tables(0).Rows.Count <= intCurrentSelectedPlannedOrder) Then
                        intCurrentSelectedPlannedOrder = dsPlanned_orders.Tables(0).Rows.Count - 1
                        If (intCurrentSelectedPlannedOrder < 0) Then
                            intCurrentSelectedPlannedOrder = 0
                        End If
                    End If

                    Dim dr As DataRow = dsPlanned_orders.Tables(0).Rows(intCurrentSelectedPlannedOrder)
                    Dim strCard_no As String = dr.Item("card_no")

                    ' The logs record the running order, the selected order and the row about to
                    ' start. A failure while building the log text is ignored, so it cannot block
                    ' the start.
                    Try
                        logg("ucSF270, attempting to start order, current running order: " & vbNewLine &
                            "work order no = " & lblRunning_order.Text & vbNewLine &
                            "part_no = " & lblRunning_part.Text & vbNewLine &
                            "part_description = " & lblRunning_part_description.Text & vbNewLine &
                            "quantity: " & lblRunning_quantity.Text
                            )

                        logg("ucSF270, attempting to start order, selected planned order: " & vbNewLine &
                            "work order no = " & lblPlanned_order.Text & vbNewLine &
                            "part_no = " & lblPlanned_part.Text & vbNewLine &
                            "part_description = " & lblPlanned_part_description.Text & vbNewLine &
                            "quantity: " & lblPlanned_quantity.Text
                            )

                        logg("ucSF270, attempting to start order, order to start(from row): " & vbNewLine &
                            " card_no = " & strCard_no & vbNewLine &
                            "work order no = " & dr.Item("work_order_no") & vbNewLine &
                            "op_no = " & dr.Item("op_number")
                            )
                    Catch
                    End Try

                    bolAllow_update = False

                    ' An empty card number means nothing is stopped or started.
                    If strCard_no <> "" Then
                        ' All running orders on this machine are stopped first, stamped with the
                        ' local time in yyyy-MM-dd HH:mm:ss and a source of "SF270_" plus the
                        ' machine id. Then frmetouch's running list is emptied and the planned
                        ' order is started by its card number.
                        objws.fensavo_stop_all_running_orders_3_0_S(StrCompany_id, StrCompany_key, strMachine_id, Now.ToString("yyyy-MM-dd HH:mm:ss"), "SF270_" & strMachine_id, "eTouch", "E")
                        frmetouch.empty_running_orders_list_screen()
                        frmetouch.start_planned_work_order_from_card_no(strCard_no)

                        Try
                            logg("ucSF270, attempting to start order, new order: " & vbNewLine &
                                    "work order no = " & lblRunning_order.Text & vbNewLine &
                                    "part_no = " & lblRunning_part.Text & vbNewLine &
                                    "part_description = " & lblRunning_part_description.Text & vbNewLine &
                                    "quantity: " & lblRunning_quantity.Text
                            )

                        Catch
                        End Try
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception occured in ucSf270 - peRefresh_Click")
        End Try
    End Sub

#Region "SQL Async"

    Private Sub bgwLoadSqlValues_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadSqlValues.DoWork
        Try
            ' Runs on a worker thread, so it touches no controls. It only requests the status view
            ' for the shown machine, with force_reset set to False.
            Dim objSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_status_view_client)
            objSend.AddValue("force_reset", False)
            objSend.AddValue("machine_id", shown_machine_id)
            Dim objBack = objSend.Execute()

            ' A call code of 0 means success, and only then is the stored dataset replaced.
            If objBack.call_code = 0 Then
                dsStatusViewClient = objBack.GetReturnValue
            Else
                logg("ucSF270 - bgwLoadSqlValues_DoWork failed to download stop_reason, call_code: " & objBack.call_code & ", call_message: " & objBack.call_message)
            End If
        Catch ex As Exception
            logg("Exception occured ucSF270 when downloading dsStatusViewClient, message: " & ex.Message)
        End Try


    End Sub

    Private Sub bgwLoadSqlValues_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadSqlValues.RunWorkerCompleted
        Try

            ' RunWorkerCompleted is raised on the thread that started the worker, the UI thread
            ' here, so the labels can be written.
            update_numbers_from_status_view_client()

        Catch ex As Exception
            logg("Exception occured in ucSf270 - bgwLoadSqlValues_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub update_numbers_from_status_view_client()
        Try
            If dsStatusViewClient IsNot Nothing Then
                ' Only the first row of the first table is used. An empty result throws here, the
                ' exception is logged and the labels keep their old values.
                Dim dr As DataRow = dsStatusViewClient.Tables(0).Rows(0)

                Dim strManning_factor_run As String
                ' A null manning factor or cycle count is shown as "-". A null EE percent or
                ' uncoded stop count is shown as "0".
                If IsDBNull(dr.Item("man_factor_run")) Then
                    strManning_factor_run = "-"
                Else
                    ' Math.Round to 0 digits rounds half to even, so 84.5 shows as 84 and 84.6 as
                    ' 85.
                    strManning_factor_run = Math.Round(dr.Item("man_factor_run"), 0)
                End If

                Dim strCycles_current_shift As String
                If IsDBNull(dr.Item("current_shift_cycles")) Then
                    strCycles_current_shift = "-"
                Else
                    strCycles_current_shift = Math.Round(dr.Item("current_shift_cycles"), 0)
                End If

                Dim strEE_percent_in_shift As String
                If IsDBNull(dr.Item("ee_percent_shift")) Then
                    strEE_percent_in_shift = 0
                Else
                    strEE_percent_in_shift = Math.Round(dr.Item("ee_percent_shift"), 0)
                End If

                Dim strUncoded_Stops_Shift As String
                If IsDBNull(dr.Item("uncoded_stops_shift24h")) Then
                    strUncoded_Stops_Shift = 0
                Else
                    strUncoded_Stops_Shift = Math.Round(dr.Item("uncoded_stops_shift24h"), 0)
                End If


                ' The slot mapping is fixed: box 1 manning factor, box 2 shift cycles, box 3 EE
                ' percent, box 4 uncoded stops. The colour rule comes from strTags at the same
                ' index, so each TAG_n setting should suit its box.
                lblValue_1.Text = strManning_factor_run
                evaluate_value_color(lblValue_1, strManning_factor_run, 0)

                lblValue_2.Text = strCycles_current_shift
                evaluate_value_color(lblValue_2, strCycles_current_shift, 1)

                lblValue_3.Text = strEE_percent_in_shift
                evaluate_value_color(lblValue_3, strEE_percent_in_shift, 2)

                lblValue_4.Text = strUncoded_Stops_Shift
                evaluate_value_color(lblValue_4, strUncoded_Stops_Shift, 3)

            End If
        Catch ex As Exception
            logg("Exception occured in ucSf270 - update_numbers_from_status_view_client, message: " & ex.Message)
        End Try
    End Sub

#End Region

End Class
