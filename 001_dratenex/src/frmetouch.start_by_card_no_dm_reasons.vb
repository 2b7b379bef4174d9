' Starts work orders through a JSON web-service call, loads machine-specific stop and scrap
' reasons from a data manager, and drives several modal operator dialogs: bundle start, overview,
' first-piece approval, and the shift-code and stop-code pickers. The routines share form state:
' the machine id, the planned-order dataset, the web-service object, and special-function status
' strings that count only when equal to "active". Most failures are logged rather than thrown.
' Each factory-built dialog's user control is fetched before ShowDialog and read after it returns,
' then the form is disposed. The file also caches the CALVAVO control's position across resizes,
' recolors planned-order rows, and writes the active special functions to a reset-script text
' file.
Imports System.Threading
Imports dratenex.ServerAlarm
Imports Newtonsoft.Json
Imports System.Security.Permissions
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports dratenex.FensavoJsonFunctions

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "stopreasons - scrapreasons, machine"
    ''' <summary>
    ''' Returns True only when the service answers with call_code 0. Every other outcome returns
    ''' False: a service error, an empty planned-order table, or an exception. An empty card_no
    ''' means the first planned-order row supplies the card number.
    ''' </summary>
    Function start_work_order_by_card_no(card_no As String) As Boolean
        Dim bolReturn As Boolean = False
        Dim card_to_start As String = ""

        ' The timestamp is shifted back by intTime_diff seconds, so an intTime_diff of 30 gives
        ' the current time minus 30 seconds, formatted by the current culture.
        Dim start_timestamp As String = DateAdd(DateInterval.Second, -intTime_diff, Now()).ToString()

        Try


            If card_no = "" Then ' Indikerar att operatören valt "Start valt jobb" i SF301 och att nästa order från listan skall väljas.

                ' Select() with no filter returns every row in table order, so the first row of
                ' the table is the one started. An empty table returns False before any service
                ' call.
                Dim drfound = dsP_order.Tables(0).Select()
                If drfound.Length = 0 OrElse IsNothing(drfound(0)) Then
                    Return False
                Else
                    Dim dr = drfound(0)
                    ' If card_no holds DBNull, converting it to String throws. The catch below
                    ' then logs the error and the method returns False.
                    card_no = dr("card_no")
                End If
            End If

            Dim JsonToSendData = New FensavoJsonSendData(Functions.start_work_order)
            ' The timeout is set before Execute so that the start call, which may run long on the
            ' server, uses it.
            JsonToSendData.Timeout = 180000
            JsonToSendData.AddValue("machine_id", strMachine_id)

            JsonToSendData.AddValue("card_no", card_no)
            Dim result As FensavoReturnData = JsonToSendData.Execute()

            If result.call_code = 0 Then
                Return True
            Else
                logg("Failed starting card_no [" & card_no & "], check ws-logg for further info. Local error returned from ws : " & vbCrLf & result.call_message)
                ' When SF184 is active, the error text is also kept in strSF184_error_message for
                ' later display. A nonzero translation number takes precedence over the raw
                ' call_message.
                If special_function184_status = "active" Then
                    If result.call_message_translation <> 0 Then
                        strSF184_error_message = tlFensavo.Tl(result.call_message_translation)
                    Else
                        strSF184_error_message = result.call_message
                    End If
                End If
                Return False
            End If
        Catch ex As Exception
            logg("Errors occurred in frmetouch, start_work_order_by_card_no(), " & ex.Message)
        End Try

        Return bolReturn
    End Function

    ''' <summary>
    ''' Produces one semicolon-terminated field for a start string. A missing column or a DBNull
    ''' value yields a bare ";", so the number of fields stays fixed whatever the row holds. A
    ''' numeric value such as 12,5 under a comma-decimal culture becomes "12.5;", while a
    ''' non-numeric text keeps its commas.
    ''' </summary>
    Private Function add_to_start_string(row As DataRow, column As String) As String
        Try

            If row.Table.Columns.Contains(column) Then
                If IsDBNull(row(column)) Then
                    Return ";"
                Else
                    If IsNumeric(row(column)) Then
                        Return row(column).ToString.Replace(",", ".") + ";"
                    Else
                        Return row(column).ToString + ";"
                    End If
                End If
            Else
                Return ";"
            End If
        Catch ex As Exception
            ' The row is exported for diagnosis and ";" is still returned, so the caller's string
            ' keeps its field layout.
            logg("Exception occurred in add_to_start_string trying to process column [" & column & "], (row exported after message) message : " & ex.Message)
            export_row(row, True)
            Return ";"
        End Try

    End Function
    ''' <summary>
    ''' Builds a MachineSpecificStopReason descriptor, registers it with loadData, and records the
    ''' returned ID per machine. It then loads the same descriptor synchronously.
    ''' </summary>
    Private Function dm_load_stopreasons(ByVal machine_id As String)

        Dim dicParameters_to_send As New Dictionary(Of String, String)
        dicParameters_to_send.Add("machine_id", machine_id)
        'machine_id
        Dim mystoprdescriottor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificStopReason, False, dicParameters_to_send)


        Dim dataManagerID = dmDataManager.loadData(mystoprdescriottor)

        ' Only the first data-manager ID per machine is kept. Later calls for the same machine
        ' leave the stored ID unchanged.
        If Not dictDataManagerID.ContainsKey(machine_id) Then
            dictDataManagerID.Add(machine_id, dataManagerID)
        End If

        dmDataManager.loadSynchronusData(mystoprdescriottor)

    End Function


    Private Sub tlpRunning_orders_row_1_Paint(sender As Object, e As PaintEventArgs) Handles tlpRunning_orders_row_1.Paint

    End Sub

    ''' <summary>
    ''' Reuses the pallet-flag reprint button handler with Nothing for sender and e, so that handler
    ''' must not depend on either argument.
    ''' </summary>
    Private Sub print_menu_Reprint_pallet_flag_Click(sender As Object, e As EventArgs) Handles print_menu_Reprint_pallet_flag.Click
        btnPallet_flag_reprint_Click(Nothing, Nothing)

    End Sub

    Private Sub lblSF322_ro_consumed_setup_time_row_1_Click(sender As Object, e As EventArgs) Handles lblSF322_ro_consumed_setup_time_row_1.Click

    End Sub

    ''' <summary>
    ''' Uses the same stop-reason descriptor as dm_load_stopreasons but records no ID. It returns
    ''' the synchronously loaded DataSet straight to the caller.
    ''' </summary>
    Private Function get_dm_stop_reasons(ByVal machine_id As String) As DataSet

        Dim dicParameters_to_send As New Dictionary(Of String, String)
        dicParameters_to_send.Add("machine_id", machine_id)
        'machine_id
        Dim mystoprdescriottor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificStopReason, False, dicParameters_to_send)
        Return dmDataManager.loadSynchronusData(mystoprdescriottor)

    End Function

    Private Function get_dm_scrap_reasons(ByVal machine_id As String, ByVal bolAll As Boolean) As DataSet
        Dim dicParameters_to_send As New Dictionary(Of String, String)
        dicParameters_to_send.Add("machine_id", machine_id)
        ' The dictionary holds strings, so the Boolean is converted to the text "True" or "False"
        ' when it is added.
        dicParameters_to_send.Add("bolAll", bolAll)
        'machine_id
        Dim myscrapreasondescriptor As New clsDataDescriptor(clsData.enmDataType.MachineSpecificScrapReason, False, dicParameters_to_send)
        Return dmDataManager.loadSynchronusData(myscrapreasondescriptor)

    End Function

#End Region

    ''' <summary>
    ''' Rows 1 to 5 each map to a panel and table-layout pair. Any other row number matches no case
    ''' and changes nothing. Orange marks a warning, and WhiteSmoke restores the normal look.
    ''' </summary>
    Private Sub SF306_color_planned_row(row As Integer, bolWarning_active As Boolean)
        Try
            Select Case row
                Case 1
                    If bolWarning_active Then
                        po_panel1.BackColor = Color.Orange
                        tlpPlanned_order_row_1.BackColor = Color.Orange
                    Else
                        po_panel1.BackColor = Color.WhiteSmoke
                        tlpPlanned_order_row_1.BackColor = Color.WhiteSmoke
                    End If
                Case 2
                    If bolWarning_active Then
                        po_Panel2.BackColor = Color.Orange
                        tlpPlanned_order_row_2.BackColor = Color.Orange
                    Else
                        po_Panel2.BackColor = Color.WhiteSmoke
                        tlpPlanned_order_row_2.BackColor = Color.WhiteSmoke
                    End If

                Case 3
                    If bolWarning_active Then
                        po_Panel3.BackColor = Color.Orange
                        tlpPlanned_order_row_3.BackColor = Color.Orange
                    Else
                        po_Panel3.BackColor = Color.WhiteSmoke
                        tlpPlanned_order_row_3.BackColor = Color.WhiteSmoke
                    End If
                Case 4
                    If bolWarning_active Then
                        po_Panel4.BackColor = Color.Orange
                        tlpPlanned_order_row_4.BackColor = Color.Orange
                    Else
                        po_Panel4.BackColor = Color.WhiteSmoke
                        tlpPlanned_order_row_4.BackColor = Color.WhiteSmoke
                    End If

                Case 5
                    If bolWarning_active Then
                        po_panel5.BackColor = Color.Orange
                        tlpPlanned_order_row_5.BackColor = Color.Orange
                    Else
                        po_panel5.BackColor = Color.WhiteSmoke
                        tlpPlanned_order_row_5.BackColor = Color.WhiteSmoke
                    End If

            End Select

        Catch ex As Exception
            logg("Exception occurred in SF306_color_planned_row, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the bundle-start dialog with flags taken from SF309, SF307 and SF354. Only when the
    ''' operator actually started an order are the running and planned orders reloaded, both screens
    ''' refilled, and after_start_work_order run. The reads come before the fills so the screens
    ''' show the fresh data.
    ''' </summary>
    Private Sub tsbtnSF307_Click(sender As Object, e As EventArgs) Handles tsbtnSF307.Click

        Try
            Dim bolSkipEtouchWhenStarting184 As Boolean = special_function309_status = "active" 'Allows operator to start orders with different machine_id (enables setup on other machines, and restricts access on own machine)
            Dim bolEnforce_quantity As Boolean = special_function307_status = "active"
            Dim bolShowBundleNo As Boolean = special_function354_status = "active"


            Dim frmStartBundle As Form = FormFactory.Create(New FensavoFactoryBundleCreator(strMachine_id, dsP_order, bolEnforce_quantity, bolSkipEtouchWhenStarting184, dsOrders, bolShowBundleNo))
            ' The user control is taken from the factory form before the dialog is shown, so
            ' bolStartOrder can be read once ShowDialog returns.
            Dim ucStartBundle As ucStartBundle = CType(frmStartBundle, frmFactory_form).FensavoUserControl

            frmStartBundle.ShowDialog(Me)

            If ucStartBundle.bolStartOrder Then
                Dim status_of_production_orders As Integer = 0
                read_running_orders(status_of_production_orders)
                read_planned_orders()
                fill_running_order_screen()
                fill_planned_order_screen()
                after_start_work_order()
            End If
            frmStartBundle.Dispose()

        Catch ex As Exception
            logg("Exception occured in frmetouc - tsmi307_click, message: " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Sets the global DevExpress skin first, then walks the given control tree to force black text
    ''' on selected control types.
    ''' </summary>
    Public Sub make_devexpress_specific_changes(ctrl As Control)
        Try
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(modLogin.DefaultDevexpressSkin)
            enumcontrols(ctrl)
        Catch ex As Exception
            logg("Errors occurred in make_devexpress_specific_changes, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recurses through child controls and recolors only leaf controls. For example, a GroupBox
    ''' that contains controls is descended into but its own color is not changed.
    ''' </summary>
    Private Sub enumcontrols(ctrl As Control)

        Try
            If ctrl.HasChildren Then
                For Each c As Control In ctrl.Controls
                    enumcontrols(c)
                Next

            Else
                If TypeOf ctrl Is Button Or TypeOf ctrl Is GroupBox Or TypeOf ctrl Is TextBox Then
                    ctrl.ForeColor = Color.Black
                End If

                ' This test compares the exact type, so a class derived from Label is skipped. The
                ' TypeOf tests above also match derived classes of Button, GroupBox and TextBox.
                If ctrl.GetType Is GetType(Label) Then
                    ctrl.ForeColor = Color.Black
                End If


            End If
        Catch ex As Exception
            logg("Exception occurred in enumcontrols, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Enables the bring-to-front timer. Any exception is swallowed, so callers get no signal if it
    ''' fails.
    ''' </summary>
    Public Sub enable_focustimer()
        Try
            tmrBring_to_front.Enabled = True
        Catch ex As Exception
        End Try


    End Sub

    Public Sub show_new_overview()

        ' Overview now sent from outside. 
        Dim strGroupby_department As String = ""
        Dim str_Groupby As String = ""

        Try

            ' Maps the default group-by setting, case-insensitively: "KATEGORI" gives CAT with
            ' strCategory, "ZON" gives ZONE with strZone, and anything else gives DEP with
            ' strDepartment. For example, "zon" yields ZONE and the zone value.
            str_Groupby = IIf(UCase(strDefaultGroupBy) = "KATEGORI", "CAT", IIf((UCase(strDefaultGroupBy) = "ZON"), "ZONE", "DEP"))
            strGroupby_department = IIf(UCase(strDefaultGroupBy) = "KATEGORI", strCategory, IIf((UCase(strDefaultGroupBy) = "ZON"), strZone, strDepartment))

            ' str_Groupby is always one of three non-empty codes, so in practice this fallback to
            ' department grouping fires when the chosen grouping value is empty.
            If str_Groupby = "" Or strGroupby_department = "" Then
                str_Groupby = "DEP"
                strGroupby_department = strDepartment
            End If

            Dim bolConsider_hide_stopped_orders_from_overview As Boolean = False
            ' The option to hide stopped orders is turned on for this one company id only.
            If StrCompany_id = "5054" Then
                bolConsider_hide_stopped_orders_from_overview = True
            End If


            Dim frmOverview As Form = FormFactory.Create(New FensavoFactoryETouchOverviewCreator(str_Groupby, strGroupby_department, strMachine_id, bolConsider_hide_stopped_orders_from_overview))
            ' The overview is sized to 90 percent of this form, so a 1280x1000 form gives an
            ' 1152x900 dialog.
            frmOverview.Size = New Size(Me.Size.Width * 0.9, Me.Size.Height * 0.9)
            frmOverview.StartPosition = FormStartPosition.CenterScreen
            Dim ucOverview As ucEtouchOverview = CType(frmOverview, frmFactory_form).FensavoUserControl

            frmOverview.ShowDialog(Me)

            ' Switches machine only when the operator picked a non-empty machine id that differs
            ' from the current one.
            If strMachine_id <> ucOverview.selected_machine_id AndAlso ucOverview.selected_machine_id <> "" Then
                switch_machine(ucOverview.selected_machine_id)
            End If
            frmOverview.Dispose()
        Catch ex As Exception
            logg("Errors occurred in frmeTouch, show_new_overview, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Fills lstMachines from the get_machine_list service. The list is cleared first, so it stays
    ''' empty when the company id or key is missing or when the call fails.
    ''' </summary>
    Private Sub get_machine_list_from_db()

        Dim ds_machines As New DataSet

        Me.lstMachines.Items.Clear()
        Try

            If StrCompany_id <> "" And StrCompany_key <> "" Then
                If bolProxy Then
                    ' In proxy mode objws is replaced before the request. The list itself is
                    ' fetched through the JSON call below.
                    objws = webservicelocal_proxy()
                End If

                Dim JsonToSendData = New FensavoJsonSendData(Functions.get_machine_list)
                JsonToSendData.AddValue("machine_id", strMachine_id)
                Dim rd As FensavoReturnData = JsonToSendData.Execute()
                If rd.call_code = 0 Then
                    ds_machines = rd.GetReturnValue
                End If

                ' After a failed call ds_machines is still the empty DataSet created above, not
                ' Nothing. Tables(0) then raises an exception, which the catch logs, and the list
                ' stays empty.
                If ds_machines IsNot Nothing Then
                    For Each dr As DataRow In ds_machines.Tables(0).Rows
                        ' With SF36 active the list shows machine descriptions and skips rows
                        ' whose description is null. Otherwise it shows object_no for every row.
                        If special_function36_status = "active" Then
                            If Not IsDBNull(dr("object_description")) Then
                                Me.lstMachines.Items.Add(dr("object_description").ToString)
                            End If
                        Else
                            Me.lstMachines.Items.Add(dr("object_no").ToString)
                        End If

                    Next
                End If
            End If
        Catch ex As Exception
            logg("Error get_machine_list_from_db(), " & Now)
        End Try

    End Sub
    ''' <summary>
    ''' Asks the service for a pending first-piece approval block for this machine. With no valid
    ''' result a short message is shown and nothing opens. Otherwise the activity chooser opens on
    ''' the machine and record number from the first returned row.
    ''' </summary>
    Private Sub btnIA_blocking_first_piece_approval_Click(sender As Object, e As EventArgs) Handles btnIA_blocking_first_piece_approval.Click

        Dim ds_first_piece_approval_question As New DataSet

        Try

            ds_first_piece_approval_question = objws.fensavo_internal_activity_block_first_piece(StrCompany_id, StrCompany_key, strMachine_id)
            Dim dr_first_piece_approval_question As DataRow

            If ds_is_valid(ds_first_piece_approval_question) Then
                dr_first_piece_approval_question = ds_first_piece_approval_question.Tables(0).Rows(0)
            Else
                show_three_second_message(tlFensavo.Tl(6497), ParentForm)
                Exit Sub
            End If
            Dim frmFirst_piece_approval As New frmInternal_activities_chooser("etouch")
            Dim machine_id As String = strMachine_id

            ' SF128 lets the chooser skip operator authentication.
            If special_function128_status = "active" Then
                frmFirst_piece_approval.Ignore_authentication = True
            End If

            frmFirst_piece_approval.Show_others = True
            frmFirst_piece_approval.Machine_Name = dr_first_piece_approval_question("machine_id")
            frmFirst_piece_approval.record_no = dr_first_piece_approval_question("record_no")

            ' The grid layout file is set per company and machine before the dialog opens. Company
            ' 10 with machine M1 gives user_files/10_M1_internal_activity_etouch_grid.xml under
            ' the working directory.
            usFensavo.Overview_xml_filename = Directory.GetCurrentDirectory() & Path.DirectorySeparatorChar & "user_files" & Path.DirectorySeparatorChar & StrCompany_id & "_" & strMachine_id & "_internal_activity_etouch_grid.xml"

            frmFirst_piece_approval.ShowDialog()
            frmFirst_piece_approval.Dispose()

        Catch exb As Exception
            logg("Exception occurred in frmeTouch, btnIA_blocking_first_piece_approval_Click, message : " & exb.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Places the CALVAVO control on the order tab at (375, 50) once. The isInitialized flag
    ''' prevents later calls from moving or relabeling it again.
    ''' </summary>
    Private Sub initialize_objUcsf321()

        Try
            If Not objUcCALVAVO.isInitialized Then
                With objUcCALVAVO
                    .Parent = tabeTouch.TabPages("tabpOrder")
                    .Location = New Point(375, 50)
                    .lblTime_compared_to_planned.Text = tlFensavo.Tl(6327)
                    .isInitialized = True
                End With
            End If
        Catch ex As Exception
            'No harm is done.
        End Try


    End Sub
    ''' <summary>
    ''' With SF321 active, the control is shown and brought forward unless preparation is "on", and
    ''' the gauges are refreshed in both cases. With SF321 inactive, the control is hidden and sent
    ''' to the back.
    ''' </summary>
    Private Sub update_calvavo()

        Try
            If special_function321_status = "active" Then
                ' Gauges are refreshed automatically when .Minimum .Maximum .Value change.
                If strPrepare_status <> "on" Then
                    objUcCALVAVO.Visible = True
                    objUcCALVAVO.BringToFront()
                    ' Restores the cached position only when a position has been cached (X
                    ' nonzero), Y is nonzero, and X has dropped to 0. For example, a location of
                    ' (0, 50) with a cache of (375, 50) is moved back to (375, 50).
                    If Not objUcCALVAVO.last_known_x = 0 Then
                        If Not objUcCALVAVO.Location.Y = 0 Then
                            If objUcCALVAVO.Location.X = 0 Then
                                logg("CALVAVO : *** This should never occur ... Forced new placement of control. Old location X : [" & objUcCALVAVO.Location.X.ToString & "], Y : [" & objUcCALVAVO.Location.Y.ToString & "]. New location : X : [" & objUcCALVAVO.last_known_x.ToString & "], Y : [" & objUcCALVAVO.last_known_y.ToString & "]")
                                objUcCALVAVO.Location = New Point(objUcCALVAVO.last_known_x, objUcCALVAVO.last_known_y)
                            End If
                        End If
                    End If

                End If
                ' The gauges are updated whenever CALVAVO is active, even while preparation is "on"
                ' and the control is not brought forward.
                objUcCALVAVO.set_header_speed(dblPlanned_speed, dblLast_known_cycle_time)
                ' The time gauge shows time spent on the order against the planned time. The speed
                ' gauge shows the last cycle time as a percent.
                objUcCALVAVO.set_gauge_value("time", dblCALVAVO_time_on_order_vs_planned)
                objUcCALVAVO.set_gauge_value("speed", dblLast_known_cycle_time_percent)

            Else
                ' Hide the control behind the other controls.
                With objUcCALVAVO
                    .Visible = False
                    .SendToBack()
                End With

            End If

        Catch ex As Exception
            logg("Exception occurred in frmeTouch, update_calvavo, message : " & ex.Message)
        End Try
    End Sub

    Private Sub frmetouch_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd


    End Sub

    ''' <summary>
    ''' Caches the CALVAVO position after a resize or maximize. The cache is written only when both
    ''' coordinates are nonzero, so a position collapsed to X = 0 never overwrites it, and
    ''' update_calvavo can still restore from it.
    ''' </summary>
    Private Sub frmetouch_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        Try

            If Not IsNothing(objUcCALVAVO) Then
                ' Ensures account for resized window and maximizing it.
                If Not objUcCALVAVO.Location.X = 0 Then
                    If Not objUcCALVAVO.Location.Y = 0 Then
                        objUcCALVAVO.last_known_x = objUcCALVAVO.Location.X
                        objUcCALVAVO.last_known_y = objUcCALVAVO.Location.Y
                    End If
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles pbHD3.Click
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles pbHD4.Click
    End Sub

    Private Sub tlpPlanned_order_row_3_Paint(sender As Object, e As PaintEventArgs) Handles tlpPlanned_order_row_3.Paint

    End Sub


    ''' <summary>
    ''' Fetches the available setup stop reasons and shows them in a grid picker, with stop_code as
    ''' the field to present. If the call fails, the picker still opens with an empty DataSet.
    ''' Exceptions are swallowed, so the return is empty when the failure comes before the picker.
    ''' </summary>
    Private Function get_sf_326_stop_code() As String

        Dim strRESULT As String = ""
        Dim frmT As New frmKeyboard
        Dim arlFields_to_present As New ArrayList
        Dim arlColumn_length_list As New ArrayList
        Try

            Dim RespJson = New FensavoJsonSendData(Functions.get_available_setup_stopreasons)

            Dim dsStopcodes As New DataSet

            Dim JsonResp = RespJson.Execute()
            If JsonResp.call_code = 0 Then
                dsStopcodes = JsonResp.GetReturnValue
            End If

            arlColumn_length_list.Add("stop_code")
            arlColumn_length_list.Add("stop_description")

            arlFields_to_present.Add("stop_code")

            frmT.show_input_form(strRESULT, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(6439), tlFensavo.Tl(5772), 0, 0, dsStopcodes, String.Empty, arlFields_to_present, arlColumn_length_list)


        Catch ex As Exception

        End Try

        Return strRESULT
    End Function


    ''' <summary>
    ''' Lets the operator pick a shift code and sends it as the new current shift for this machine.
    ''' Whatever happens, the machine status is reread at the end.
    ''' </summary>
    Private Sub code_SF330_negative_shift()
        'Function writes a negative shift into db.

        Try

            Dim frmT As New frmKeyboard
            Dim result As String
            Dim ds_shift_codes As New DataSet
            Dim dr As FensavoJsonSendData = New FensavoJsonSendData(Functions.get_available_shift_codes)

            Dim resp As FensavoReturnData = dr.Execute()
            If resp.call_code = 0 Then
                ds_shift_codes = resp.GetReturnValue
            Else
                show_three_second_message(tlFensavo.Tl(6451), ParentForm, Nothing, 6)
                ' Leaving here still runs the Finally block, so the machine status is refreshed
                ' even when the shift codes could not be loaded.
                Exit Sub
            End If

            Dim arlFields_to_present As New ArrayList
            Dim arlFields_to_hide As New ArrayList
            Dim arlColumn_Headertext As New ArrayList
            Dim arlColumn_length_list As New ArrayList
            Dim strRed_if_missing_column_list As String = ""

            ' Rename for hints and tlating grid.
            arlColumn_Headertext.Add("shift_code")

            arlColumn_length_list.Add("shift_code")
            arlColumn_length_list.Add("shift_description")
            arlColumn_length_list.Add("notes")

            Dim formResult As String

            frmT.show_input_form(result, "tabpInput_choose_by_grid", tlFensavo, arlFields_to_present, arlFields_to_hide, 0, "Fensavo eTouch", tlFensavo.Tl(6452), 0, 0, ds_shift_codes, strRed_if_missing_column_list, arlColumn_Headertext, arlColumn_length_list)

            ' An empty result means the operator cancelled. Otherwise call_code 0 shows the
            ' success message, call_code 6 shows its own distinct message, and any other code
            ' shows a general failure message.
            If result <> "" Then

                Dim JsonToSendData = New FensavoJsonSendData(Functions.code_current_shift)
                JsonToSendData.AddValue("machine_id", strMachine_id)
                JsonToSendData.AddValue("new_shift_code", result)
                resp = JsonToSendData.Execute()
                If resp.call_code = 0 Then
                    show_three_second_message(tlFensavo.Tl(6453), ParentForm)
                ElseIf resp.call_code = 6 Then
                    show_three_second_message(tlFensavo.Tl(6460), ParentForm)
                Else
                    show_three_second_message(tlFensavo.Tl(6454), ParentForm)
                End If
            Else
                logg("code_SF330_negative_shift : User selected to abort coding negative shift.")
            End If


        Catch ex As Exception
            logg("frmeTouch, code_SF330_negative_shift, execption occurred trying to code negative shift, message : " & ex.Message)
        Finally
            ' Runs after success, cancel, early exit or exception alike, so the status display
            ' reflects whatever the server now holds.
            update_machine_status(get_machine_status_WS)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a SQL reset script for this machine's active special functions and then opens the
    ''' file with an external program. The script begins a transaction, deletes the machine's rows,
    ''' inserts one select per returned row joined by union all, and commits.
    ''' </summary>
    Private Sub export_sf_settings_to_file()
        Dim filS As IO.FileStream
        Dim filW As IO.StreamWriter

        Dim strFilename As String = ""
        Dim strTotal_write As String = ""

        Dim ds_active_sf As New DataSet

        Try
            strFilename = Directory.GetCurrentDirectory & Path.DirectorySeparatorChar & "fensavo_SF_" & strMachine_id & ".txt"
            ' The old file is deleted first because the stream below opens it in Append mode.
            ' Without the delete, each export would stack onto the previous script.
            If File.Exists(strFilename) Then
                File.Delete(strFilename)
            End If

            ds_active_sf = objws.fensavo_export_active_sf(StrCompany_id, StrCompany_key, strMachine_id)
            If ds_is_valid(ds_active_sf) Then
                strTotal_write = strTotal_write & "-- Start reset-script for machine_id [" & strMachine_id & "]" & vbCrLf
                strTotal_write = strTotal_write & "begin transaction " & vbCrLf
                strTotal_write = strTotal_write & "delete from object_active_sf " & _
                    "where company_id = '" & StrCompany_id & _
                    "' and machine_id = '" & strMachine_id & "'" & vbCrLf

                strTotal_write = strTotal_write & "insert into object_active_sf( company_id, machine_id, sf_no) " & vbCrLf

                For Each dr As DataRow In ds_active_sf.Tables(0).Rows
                    strTotal_write = strTotal_write & "select '" & dr("company_id") & "', '" & dr("machine_id") & "', " & dr("sf_no").ToString() & vbCrLf
                    strTotal_write = strTotal_write & "union all" & vbCrLf
                Next

                ' Each row appends "union all" plus vbCrLf, which is 11 characters. Cutting the
                ' last 11 removes the final separator, so two rows leave exactly one union all
                ' between their selects.
                If strTotal_write.Contains("union all") Then
                    strTotal_write = strTotal_write.Substring(0, Len(strTotal_write) - 11)
                End If

                strTotal_write = strTotal_write & vbCrLf & "commit transaction"
            End If
            ' When the dataset is not valid, strTotal_write is still empty, and the file gets only
            ' a blank line before it is opened.
            filS = New IO.FileStream(strFilename, IO.FileMode.Append, FileAccess.Write)
            filW = New IO.StreamWriter(filS)

            filW.WriteLine(strTotal_write)
            filW.Close()
            filW.Dispose()
            filS.Close()
            filS.Dispose()

            run_external_program_as_process(strFilename)

        Catch ex As System.Security.SecurityException
            logg("Security exception occurred in frmeTouch, export_sf_settings_to_file, message : " & ex.Message)
        Catch ex As Exception
            logg("Exception occurred in frmeTouch, export_sf_settings_to_file, message : " & ex.Message)
        Finally
            ' Disposing streams that were already closed above has no further effect. The checks
            ' cover the case where an exception occurred before the streams were created.
            If Not IsNothing(filW) Then
                filW.Dispose()
            End If
            If Not IsNothing(filS) Then
                filS.Close()
                filS.Dispose()
            End If
        End Try
    End Sub

    Private Sub TableLayoutPanel6_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel6.Paint

    End Sub

    Private Sub tabeTouch_Resize(sender As Object, e As EventArgs) Handles tabeTouch.Resize

    End Sub

    Private Sub scrap_qty_TextChanged(sender As Object, e As EventArgs) Handles scrap_qty.TextChanged


        ' The cast assumes the event comes from a TextBox. allow_only_numbers then applies its
        ' filtering to that box's text.
        Dim This_txt_box = DirectCast(sender, TextBox)
        allow_only_numbers(This_txt_box)
        sender = This_txt_box
    End Sub
End Class
