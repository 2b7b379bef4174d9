' Builds a side toolstrip on the cavity maintenance form and switches between the cavity reduction
' panel and a history panel that takes its place. show_menu creates a vertical strip with a back
' item and a history item; only one of the two is visible at a time. The history click hides the
' reduction group box, disables its four buttons and fills the grid from a JSON request; the back
' click undoes each of those steps. The watch and cancel handlers share the flags BolWatch and
' bolCavity. Together the flags decide whether cancel shows a message, stops and restarts the work
' order through objws, or closes the form.
Partial Public Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form


    Private Sub show_menu()
        Dim tsbtnTemp As New ToolStripButton
        Dim tssep1 As New ToolStripSeparator
        Dim tssep2 As New ToolStripSeparator
        ' Because this is declared As Object, members such as width, backcolor and items.add are
        ' resolved by late binding, so their names are checked only when each line runs.
        Dim tsOverview_dep As Object = New ToolStrip


        ' Sets the step between the four reduction buttons in the touch layout. With the group box
        ' at X=200, the buttons land at 200, 300, 400 and 500. Each button is 90 wide, which
        ' leaves a 10-pixel gap between them.
        Dim intSize As Integer = 100
        Dim fontf As FontFamily = FontFamily.GenericSansSerif
        Dim buttonmenu As Font

        ' The touch layout uses a bold 12-point font and the size of frmetouch, and it repositions
        ' and enlarges the reduction buttons.
        If strApp_starting_me = "eTouch" Then
            buttonmenu = New Font(fontf, 12, FontStyle.Bold)
            Size = frmetouch.Size


            ' Clears anchoring before the group box's X is fixed at 200; its Y is kept as
            ' designed.
            gpbfrmCavities_maintenance_cavity_reduction.Anchor = AnchorStyles.None
            gpbfrmCavities_maintenance_cavity_reduction.Location = New Point(200, gpbfrmCavities_maintenance_cavity_reduction.Location.Y)

            btnCavity_reduction_close.Location = New Point(gpbfrmCavities_maintenance_cavity_reduction.Location.X, btnCavity_reduction_close.Location.Y)
            btnCavity_reduction_open.Location = New Point(btnCavity_reduction_close.Location.X + intSize, btnCavity_reduction_open.Location.Y)
            btnCavity_reduction_watch.Location = New Point(btnCavity_reduction_open.Location.X + intSize, btnCavity_reduction_watch.Location.Y)
            btnCavity_reduction_cancel.Location = New Point(btnCavity_reduction_watch.Location.X + intSize, btnCavity_reduction_cancel.Location.Y)
            btnCavity_reduction_close.Size = New Size(90, 50)
            btnCavity_reduction_open.Size = New Size(90, 50)
            btnCavity_reduction_watch.Size = New Size(90, 50)
            btnCavity_reduction_cancel.Size = New Size(90, 50)
            ' The buttons reuse the header label's font so their text matches the header's size.
            btnCavity_reduction_close.Font = lblCavity_reduction_head.Font
            btnCavity_reduction_open.Font = lblCavity_reduction_head.Font
            btnCavity_reduction_watch.Font = lblCavity_reduction_head.Font
            btnCavity_reduction_cancel.Font = lblCavity_reduction_head.Font
            ' Widens the strip by intSize over its width as a new instance, and makes it as tall
            ' as the form.
            tsOverview_dep.Size = New Size(tsOverview_dep.width + intSize, Height)

        Else
            buttonmenu = New Font(fontf, 10, FontStyle.Regular)
            ' The other layout uses a fixed 160-pixel-wide strip as tall as the form.
            tsOverview_dep.Size = New Size(160, Size.Height)

        End If

        Try
            tsOverview_dep.Name = "tsOverview_dep"
            tsOverview_dep.Dock = DockStyle.None
            ' Places the strip directly below gpbCavity_reduction_head. For example, a head at
            ' Y=10 with height 60 puts the strip at Y=70.
            tsOverview_dep.Location = New Point(0, 0 + gpbCavity_reduction_head.Height + gpbCavity_reduction_head.Location.Y)
            ' AutoSize is turned off so the size set above is kept instead of being recomputed
            ' from the items.
            tsOverview_dep.AutoSize = False
            tsOverview_dep.backcolor = Color.White
            tsOverview_dep.imagescalingsize = New Size(40, 40)
            tsOverview_dep.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow
            tsOverview_dep.Font = buttonmenu
            tsOverview_dep.BringToFront()


            ' The two items are form-level fields wired through Handles clauses; this method only
            ' configures them and adds them to the strip.
            tsbtnCavity_history.Name = "tsbtnCavity_history"
            tsbtnCavity_history.Text = tlFensavo.Tl(612) & " - " & tlFensavo.Tl(824)
            tsbtnCavity_history.ImageAlign = ContentAlignment.MiddleLeft
            tsbtnCavity_history.Image = imgCavity_history
            tsbtnCavity_history.Margin = New Padding(0, 4, 0, 4)
            tsbtnCavity_history.ImageAlign = ContentAlignment.MiddleLeft
            tsbtnCavity_history.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            tsbtnCavity_history.ImageScaling = ToolStripItemImageScaling.SizeToFit
            ' In the touch layout each item gets a fixed 158 by 44 size.
            If prpApp_starting_me = "eTouch" Then
                tsbtnCavity_history.Size = New Size(158, 44)

            End If

            tsbtnCavity_history.Font = buttonmenu

            tsbtnCavity_back.Name = "tsbtnCavity_history_back"
            tsbtnCavity_back.Text = tlFensavo.Tl(1517)
            If prpApp_starting_me = "eTouch" Then
                tsbtnCavity_back.Size = New Size(158, 44)

            End If

            tsbtnCavity_back.Margin = New Padding(0, 1, 0, 2)
            tsbtnCavity_back.ImageAlign = ContentAlignment.MiddleLeft
            tsbtnCavity_back.Image = imgCavity_history
            tsbtnCavity_back.Font = buttonmenu
            tsbtnCavity_back.ImageAlign = ContentAlignment.MiddleLeft
            tsbtnCavity_back.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText
            tsbtnCavity_back.ImageScaling = ToolStripItemImageScaling.SizeToFit

            ' Back is added first, so it sits above the history item in the vertical stack.
            tsOverview_dep.items.add(tsbtnCavity_back)
            tsOverview_dep.items.add(tsbtnCavity_history)

            Me.Controls.AddRange(New ToolStrip() {tsOverview_dep})

            ' Starting state is history shown and back hidden; the two click handlers swap these.
            tsbtnCavity_history.Visible = True
            tsbtnCavity_back.Visible = False


        Catch ex As Exception
            ' Failures are only logged, and the form stays open with whatever part of the strip
            ' had been built.
            logg("errors occurred in frmCavities_maintenance, show_menu, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the watch dialog for the AlCavity_reduction entry at intChoose, passing its tool,
    ''' insert and location plus the order's P_order. BolWatch is set so the cancel handler knows a
    ''' watch took place.
    ''' </summary>
    Private Sub btnCavity_reduction_watch_Click(sender As Object, e As EventArgs) Handles btnCavity_reduction_watch.Click
        Dim intStatus As Integer = AlCavity_reduction(intChoose).Status
        Dim intCount_old As Integer
        Dim frmTemp As New frmCavity_reduction_watch()


        frmTemp.strTool_id = AlCavity_reduction(intChoose).Tool_id
        frmTemp.strInsert_id = AlCavity_reduction(intChoose).Insert_id
        frmTemp.intLocation = AlCavity_reduction(intChoose).Location
        frmTemp.strApp_starting_me = prpApp_starting_me
        frmTemp.intP_order = Detail_order.P_order
        BolWatch = True
        frmTemp.lblHead.Text = tlFensavo.Tl(388) & " " & tlFensavo.Tl(785) & ": " & AlCavity_reduction(intChoose).Location

        frmTemp.ShowDialog()
        ' When the dialog reports a new cavity, the entry's status becomes 2 and the list is
        ' rebuilt. The count is taken before empty_cavity_reduction runs and is then handed to
        ' fill_cavity_reduction.
        If frmTemp.bolNew_cavity = True Then
            AlCavity_reduction(intChoose).Status = 2
            intCount_old = AlCavity_reduction.Count

            empty_cavity_reduction()
            fill_cavity_reduction(intCount_old)
            If bolCavity = True Then
                bolCavity = True
            Else
                bolCavity = False

            End If
            ' With menu controls hidden and the cancel text changed, the next cancel click runs
            ' one of the first two branches of the cancel handler instead of closing, since
            ' BolWatch is now True.
            hide_menu_controls()
            btnCavity_reduction_cancel.Text = tlFensavo.Tl(795)

        End If

        ' The dialog is disposed only after its bolNew_cavity flag has been read.
        frmTemp.Dispose()

    End Sub

    ''' <summary>
    ''' Chooses among three paths. A watch with no cavity change gives a message, resets the flags
    ''' and restores the menu. A cavity change stops and restarts the work order. Anything else
    ''' closes and disposes the form.
    ''' </summary>
    Private Sub btnCavity_reduction_cancel_Click(sender As Object, e As EventArgs) Handles btnCavity_reduction_cancel.Click

        Try
            If BolWatch = True And bolCavity = False Then
                MsgBox(tlFensavo.Tl(796), MsgBoxStyle.Information, tlFensavo.Tl(388))
                BolWatch = False
                bolCavity = False
                show_menu_controls()
                btnCavity_reduction_cancel.Text = tlFensavo.Tl(1517)
            ElseIf bolCavity = True Then
                ' A 24-hour timestamp in yyyy-MM-dd HH:mm:ss form, used as one field of the stop
                ' string.
                Dim datenow As String = Format(Now, "yyyy-MM-dd HH:mm:ss")
                Dim strResult_stop_wo_2 As String
                Dim strQrcode_stop_wo As String
                ' Semicolon-joined fields: company id, key, machine id, timestamp, card number and
                ' work order number, each followed by a semicolon, including the last.
                strQrcode_stop_wo = StrCompany_id & ";" & StrCompany_key & ";" & strMachine_id & ";" & datenow & ";" & Detail_order.Card_no & ";" & Detail_order.Work_order_no & ";"

                ' The restart runs only when the stop call returns exactly "OK". A start message
                ' is then created for P_order, and only a non-empty one is sent to the start call.
                ' The start call's raw result passes through handle_ws_start_order_result before
                ' it is compared.
                If objws.fensavo_stop_work_order_16_1_123(StrCompany_id, StrCompany_key, strQrcode_stop_wo, strMachine_id, "fensavo_etouch", "A", True) = "OK" Then

                    Dim strResult_create_order As String = objws.fensavo_create_wo_start_msg(StrCompany_id, StrCompany_key, Detail_order.P_order)
                    If strResult_create_order <> "" Then
                        strResult_stop_wo_2 = objws.fensavo_start_work_order_21_4_0(StrCompany_id, StrCompany_key, strResult_create_order, strMachine_id, "fensavo_etouch", False, "", False, True, True)
                        strResult_stop_wo_2 = handle_ws_start_order_result(strResult_stop_wo_2, Me)
                    End If
                End If

                ' Any outcome other than "OK" shows the exclamation message with "[X]" turned into
                ' a line break. bolCavity stays True, so a later click tries the stop and restart
                ' again.
                If strResult_stop_wo_2 = "OK" Then
                    MsgBox(tlFensavo.Tl(796), MsgBoxStyle.Information, tlFensavo.Tl(388))
                    show_menu_controls()
                    btnCavity_reduction_cancel.Text = tlFensavo.Tl(1517)
                    bolCavity = False
                Else
                    MsgBox(tlFensavo.Tl(6130).Replace("[X]", vbCrLf), MsgBoxStyle.Exclamation, tlFensavo.Tl(6129))
                End If
            Else
                ' Close and then Dispose end the form when no watch or cavity change is pending.
                Close()
                Dispose()
            End If

        Catch ex As Exception
            logg("Errors occurred in btnCavity_reduction_cancel, message : " & ex.Message)
        End Try

    End Sub

    Public Sub tsbtnCavity_history_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnCavity_history.Click
        Try
            ' The reduction buttons stay disabled while history is shown; tsbtnCavity_back_Click
            ' enables them again.
            disable_buttons()
            lblCavity_reduction_head.Text = tlFensavo.Tl(470)

            ' DoEvents lets the new header text paint before the blocking history request.
            Application.DoEvents()
            gpbfrmCavities_maintenance_cavity_reduction.SendToBack()
            gpbfrmCavities_maintenance_cavity_reduction.Visible = False
            load_cavity_history()
            gpbCavity_history.Visible = True
            gpbCavity_history.BringToFront()
            ' The history box takes the hidden reduction box's size, location and anchor so it
            ' fills the same area.
            gpbCavity_history.Size = gpbfrmCavities_maintenance_cavity_reduction.Size
            gpbCavity_history.Location = gpbfrmCavities_maintenance_cavity_reduction.Location
            gpbCavity_history.Anchor = gpbfrmCavities_maintenance_cavity_reduction.Anchor
            tsbtnCavity_back.Visible = True
            tsbtnCavity_history.Visible = False
        Catch ex As Exception
            logg("Error tsbtnCavity_history_Click(), " & ex.Message)
        End Try
    End Sub

    Private Sub load_cavity_history()
        Try
            Dim dsCavity As DataSet
            gpbCavity_history.Location = gpbfrmCavities_maintenance_cavity_reduction.Location
            gpbCavity_history.Size = gpbfrmCavities_maintenance_cavity_reduction.Size
            Dim tool_id As String
            tool_id = Detail_order.Tool_id

            ' When BolProxy is set, objws is replaced by the result of webservicelocal_proxy
            ' before the request.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If


            ' The request uses get_tool_insert_log_history with a single tool_id value taken from
            ' Detail_order.
            Dim json_get_tool_history As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_tool_insert_log_history)
            json_get_tool_history.AddValue("tool_id", tool_id)

            Dim result = json_get_tool_history.Execute()

            ' A call_code of 0 counts as success, and the return value is used as the DataSet.
            ' Other codes are logged with their message, and the grid keeps its previous data.
            If result.call_code = 0 Then
                Dim data = result.GetReturnValue

                dsCavity = data
            Else
                logg("frmCavities_maintenance - load_cavity_history, call_code: " & result.call_code & ", call_message: " & result.call_message)
                dsCavity = Nothing
            End If

            If dsCavity IsNot Nothing Then
                ' Binds the first table. Each column name below must exist in it, because a
                ' missing one makes the Columns lookup fail and the catch logs the error.
                dgvCavity_history.DataSource = dsCavity.Tables(0)
                dgvCavity_history.Columns("record_no").Visible = False
                dgvCavity_history.Columns("company_id").Visible = False
                dgvCavity_history.Columns("tool_id").HeaderText = tlFensavo.Tl(777)
                dgvCavity_history.Columns("insert_location").HeaderText = tlFensavo.Tl(785)
                dgvCavity_history.Columns("insert_id").HeaderText = tlFensavo.Tl(784)
                dgvCavity_history.Columns("log_date").HeaderText = tlFensavo.Tl(41)
                dgvCavity_history.Columns("reason").HeaderText = tlFensavo.Tl(631)
                dgvCavity_history.Columns("employee").HeaderText = tlFensavo.Tl(578)
                dgvCavity_history.Columns("activity").HeaderText = tlFensavo.Tl(28)
                ' Clearing CurrentCell leaves no row shown as selected after binding.
                dgvCavity_history.CurrentCell = Nothing
            End If



            ' The header is set even when the request failed, naming the tool id that was asked
            ' for.
            lblCavity_reduction_head.Text = tlFensavo.Tl(68) & " " & tlFensavo.Tl(612) & ", " & tlFensavo.Tl(704) & " " & tool_id

        Catch ex As Exception
            logg("Error load_cavity_history, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reverses each step of tsbtnCavity_history_Click and restores the header key 571 that
    ''' translate_form also uses.
    ''' </summary>
    Public Sub tsbtnCavity_back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbtnCavity_back.Click
        enable_buttons()
        lblCavity_reduction_head.Text = tlFensavo.Tl(571)
        gpbCavity_history.Visible = False
        gpbCavity_history.SendToBack()
        gpbfrmCavities_maintenance_cavity_reduction.Visible = True
        gpbfrmCavities_maintenance_cavity_reduction.BringToFront()
        tsbtnCavity_back.Visible = False
        tsbtnCavity_history.Visible = True

    End Sub

    ''' <summary>
    ''' disable_buttons and enable_buttons act on the same four reduction buttons and are used as a
    ''' pair by the history and back clicks.
    ''' </summary>
    Private Sub disable_buttons()
        btnCavity_reduction_cancel.Enabled = False
        btnCavity_reduction_close.Enabled = False
        btnCavity_reduction_open.Enabled = False
        btnCavity_reduction_watch.Enabled = False

    End Sub

    Private Sub enable_buttons()
        btnCavity_reduction_cancel.Enabled = True
        btnCavity_reduction_close.Enabled = True
        btnCavity_reduction_open.Enabled = True
        btnCavity_reduction_watch.Enabled = True

    End Sub

    Private Sub translate_form()
        btnCavity_reduction_close.Text = tlFensavo.Tl(792)
        btnCavity_reduction_open.Text = tlFensavo.Tl(691)
        btnCavity_reduction_watch.Text = tlFensavo.Tl(821)
        ' Key 1517 is also the text the cancel handler restores once a watch or restart is
        ' finished.
        btnCavity_reduction_cancel.Text = tlFensavo.Tl(1517)
        lblCavity_reduction_head.Text = tlFensavo.Tl(571)
    End Sub

    Private Sub gpbCavity_reduction1_Enter(sender As Object, e As EventArgs) Handles gpbCavity_reduction1.Enter

    End Sub


End Class
