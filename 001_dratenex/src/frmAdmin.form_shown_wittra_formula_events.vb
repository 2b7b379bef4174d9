' Windows Forms event handlers on the admin form cover several tasks: reading a live Wittra device
' value, showing and resetting server-side buffers, setting a user password, testing a formula,
' and asking the server to reload process values and then waiting for it to finish. Three embedded
' user controls are created on the first click of their menu item, cached in form fields and
' reused later. Server work goes through objWS web-service calls or FensavoJsonSendData requests.
' Most handlers catch exceptions and report them through logg, LeaveBreadCrumbs and
' bugsnagClient.Notify.
Imports dratenex.FensavoJsonFunctions
Imports eltevik
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPivotGrid
Imports DevExpress.XtraScheduler.Native
Imports NCalc
Imports OpcLabs.EasyOpc.UA.Engine
Imports OpcLabs.EasyOpc.UA.Service
Imports System.Security.Principal

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Pairs a record number with display text so one object can be a list item that carries its
    ''' key.
    ''' </summary>
    Private Class KeyText

        Public Text As String
        Public Record_no As Integer


        Public Sub New(intRecord_no As Integer, strText As String)
            Text = strText
            Record_no = intRecord_no
        End Sub

        ''' <summary>
        ''' Returning only Text means a list control that draws items through ToString shows the
        ''' text, while Record_no travels with the item unseen.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class


    ''' <summary>
    ''' These three controls start as Nothing and are built the first time their menu item is
    ''' clicked, so each tab page gets exactly one instance.
    ''' </summary>
    Private ucAdminScheduledTargets As ucAdmin_scheduled_targets
    Private ucAdmin_user_specific_stop_reasons As ucAdmin_user_specific_stopreasons
    Private ucInternal_activities_measurement_methods As ucMeasurement_method
    ''' <summary>
    ''' Checks project id, API key, device id, organization id and data location in that order, and
    ''' stops at the first empty one with its own message. Only when all five hold text does it ask
    ''' WittraSubscriptionManager for the value and show it in lblWittra_value.
    ''' </summary>
    Private Sub btnWittra_value_Click(sender As Object, e As EventArgs) Handles btnWittra_value.Click

        Try

            If String.IsNullOrEmpty(teWittra_project_id.Text) Then
                MsgBox(tlFensavo.Tl(6679), MsgBoxStyle.Information, tlFensavo.Tl(6678))
                Exit Sub
            End If

            If String.IsNullOrEmpty(teWittra_api_key.Text) Then
                MsgBox(tlFensavo.Tl(6680), MsgBoxStyle.Information, tlFensavo.Tl(6678))
                Exit Sub
            End If

            If String.IsNullOrEmpty(teWittra_device_id.Text) Then
                MsgBox(tlFensavo.Tl(6681), MsgBoxStyle.Information, tlFensavo.Tl(6678))
                Exit Sub
            End If
            If String.IsNullOrEmpty(teWittra_organization_id.Text) Then
                MsgBox(tlFensavo.Tl(6682), MsgBoxStyle.Information, tlFensavo.Tl(6678))
                Exit Sub
            End If
            If String.IsNullOrEmpty(cbeWittra_data_location.Text) Then
                MsgBox(tlFensavo.Tl(6683), MsgBoxStyle.Information, tlFensavo.Tl(6678))
                Exit Sub
            End If

            Dim value As String

            ' This inner catch shows a failed fetch to the user and does not log it. The outer
            ' catch below logs and notifies without showing anything.
            Try
                value = WittraSubscriptionManager.GetWittraValue(teWittra_organization_id.Text, teWittra_project_id.Text, teWittra_device_id.Text, teWittra_api_key.Text, cbeWittra_data_location.Text)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, tlFensavo.Tl(6678))
            End Try

            lblWittra_value.Text = value

        Catch ex As Exception
            logg("Exception in frmAdmin - btnWittra_value_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnWittra_value_Click")
            bugsnagClient.Notify(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Fetches the age of every server buffer, lists the known ones in minutes, and asks for
    ''' confirmation before resetting all of them. If no valid buffer info comes back, it still
    ''' offers the reset with a different prompt.
    ''' </summary>
    Private Sub tsmiClearAllBuffers_Click(sender As Object, e As EventArgs) Handles tsmiClearAllBuffers.Click
        Dim StrMsg As String
        Dim ds As New DataSet
        Dim StrBUffer As String
        Try
            ds = objWS.fensavo_get_all_buffer_info(StrCompany_id, StrCompany_key)


            If ds_is_valid(ds) Then
                StrMsg = tlFensavo.Tl(6784) & vbCrLf & vbCrLf
                For Each row As DataRow In ds.Tables(0).Rows
                    ' Trimming and upper-casing the name makes the match ignore case and padding;
                    ' buffer names not listed below add nothing to the message.
                    StrBUffer = UCase(Trim(row("buffername")))
                    With StrBUffer
                        Select Case StrBUffer
                            Case "MACHINE"
                                ' A row whose age_seconds equals Integer.MaxValue is left out.
                                ' Otherwise seconds become minutes rounded to two places, e.g. 150
                                ' gives 2.5 and 100 gives 1.67.
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(1) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If


                            Case "COMPANY"
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(274) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If

                            Case "STATUS_VIEW_CLIENT"
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(32) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If
                            Case "RUNNING_ORDER"
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(452) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If
                            Case "MACHINE_STATUS"
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(601) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If
                            Case "INTERNAL_ACTIVITIES"
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(898) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If
                            Case "WORK_ORDER"
                                If row("age_seconds") <> Integer.MaxValue Then
                                    StrMsg &= tlFensavo.Tl(67) & " : " & Math.Round(New TimeSpan(0, 0, row("age_seconds")).TotalMinutes, 2).ToString() & " " & tlFensavo.Tl(1623) & vbCrLf
                                End If

                        End Select
                    End With
                Next
                StrMsg &= vbCrLf & tlFensavo.Tl(6788)

                ' On Yes, the success text appears only when the reset call returns something
                ' other than Nothing; this branch shows nothing when it returns Nothing.
                If MsgBox(StrMsg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.Yes Then
                    If Not IsNothing(objWS.fensavo_reset_all_buffers(StrCompany_id, StrCompany_key)) Then
                        show_three_second_message(tlFensavo.Tl(6787), ParentForm)
                    End If
                End If
            Else
                ' With no usable buffer info, the reset is still offered, and here both the
                ' success and the failure outcome get a message.
                If MsgBox(tlFensavo.Tl(6785), MsgBoxStyle.Question + MsgBoxStyle.YesNo, StrApp) = MsgBoxResult.Yes Then
                    If Not IsNothing(objWS.fensavo_reset_all_buffers(StrCompany_id, StrCompany_key)) Then
                        show_three_second_message(tlFensavo.Tl(6787), ParentForm)
                    Else
                        show_three_second_message(tlFensavo.Tl(6786), ParentForm)
                    End If
                End If

            End If


        Catch ex As Exception
            logg("Exception in frmAdmin - tsmiClearAllBuffers_Click, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiClearAllBuffers_Click")
            bugsnagClient.Notify(ex)
            MsgBox(ex.Message, MsgBoxStyle.Critical, StrApp)
        End Try


    End Sub

    ''' <summary>
    ''' Opens the password dialog modally and, after OK, sends an admin request with source users
    ''' and feature set_password for the username in txtUser_username. If either the password or the
    ''' username is empty, nothing is sent and no message appears.
    ''' </summary>
    Private Sub btnSet_user_password_Click(sender As Object, e As EventArgs) Handles btnSet_user_password.Click
        Dim frm As New frmPassword_input
        Dim StrPassword As String
        Dim StrUsername As String
        Dim fensavo_functions As FensavoJsonSendData


        frm.init_form()

        frm.ShowDialog(Me)

        If frm.Ok Then
            StrPassword = frm.Password
            StrUsername = txtUser_username.Text
            If Not String.IsNullOrEmpty(StrPassword) AndAlso Not String.IsNullOrEmpty(StrUsername) Then
                fensavo_functions = New FensavoJsonSendData(FensavoJsonFunctions.Functions.admin)
                fensavo_functions.AddValue("source", "users")
                fensavo_functions.AddValue("feature", "set_password")
                fensavo_functions.AddValue("username", StrUsername)
                fensavo_functions.AddValue("password", StrPassword)
                ' ValidReturnData decides which of the two result messages the user sees.
                If Not fensavo_functions.Execute.ValidReturnData Then
                    MsgBox(tlFensavo.Tl(6824))
                Else
                    MsgBox(tlFensavo.Tl(6825))
                End If
            End If
        End If
    End Sub
    Private Sub xtabpPerformance_database_transaction_density_Click(sender As Object, e As EventArgs) Handles xtabpPerformance_database_transaction_density.Click

    End Sub
    Private Sub xtabpPerformance_database_transaction_density_GotFocus(sender As Object, e As EventArgs) Handles xtabpPerformance_database_transaction_density.GotFocus

    End Sub

    ''' <summary>
    ''' Builds the scheduled-targets control with the shared DataManager on first use and fills the
    ''' tab page with it; every click then switches to that tab.
    ''' </summary>
    Private Sub ProductionTargetSchedulesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles tsmiProductionTargetSchedules.Click
        If ucAdminScheduledTargets Is Nothing Then
            ucAdminScheduledTargets = New ucAdmin_scheduled_targets(DataManager)
            tabpAdmin_target_schedules.Controls.Add(ucAdminScheduledTargets)
            ucAdminScheduledTargets.Dock = DockStyle.Fill
        End If
        tabAdmin.SelectTab(tabpAdmin_target_schedules)
    End Sub

    Private Sub txtMachine_bar_green_limit_TextChanged(sender As Object, e As EventArgs) Handles txtMachine_bar_green_limit.TextChanged

    End Sub
    Private Sub txtMachine_bar_green_limit_KeyDown(sender As Object, e As KeyEventArgs) Handles txtMachine_bar_green_limit.KeyDown

    End Sub
    Private Sub cbxeTouch_menu_print_CheckedChanged(sender As Object, e As EventArgs) Handles cbxeTouch_menu_print.CheckedChanged

    End Sub

    ''' <summary>
    ''' Creates the stop-reason control only once, and adds it to its tab page after docking and
    ''' showing it; later clicks only select the tab.
    ''' </summary>
    Private Sub tsmiBasic_userspecific_stopreasons_Click(sender As Object, e As EventArgs) Handles tsmiBasic_userspecific_stopreasons.Click
        Try
            If ucAdmin_user_specific_stop_reasons Is Nothing Then
                ucAdmin_user_specific_stop_reasons = New ucAdmin_user_specific_stopreasons
                ucAdmin_user_specific_stop_reasons.Dock = DockStyle.Fill
                ucAdmin_user_specific_stop_reasons.Visible = True
                tabpAdmin_userspecific_stopreasons.Controls.Add(ucAdmin_user_specific_stop_reasons)

            End If
            tabAdmin.SelectTab(tabpAdmin_userspecific_stopreasons)

        Catch ex As Exception
            logg("Errors occurred in tsmiMachine_specific_stopreasons_Click, message : " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - tsmiMachine_specific_stopreasons_Click")
            bugsnagClient.Notify(ex)

        End Try
    End Sub
    ''' <summary>
    ''' Any error while centering is swallowed, so positioning can never stop the form from being
    ''' shown.
    ''' </summary>
    Private Sub frmAdmin_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            center_on_active_screen(Me)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsmiDocuments_Click(sender As Object, e As EventArgs) Handles tsmiDocuments.Click

    End Sub

    ''' <summary>
    ''' Loads machine data synchronously and fills the given checked combo with a leading "-" entry,
    ''' then one entry per machine whose value is the code and whose text is "code: description".
    ''' The items are cleared only when at least one machine row exists, so an empty or missing
    ''' result leaves the earlier items in place.
    ''' </summary>
    Private Sub loadMachineIDToMultiselect(multiselect As DevExpress.XtraEditors.CheckedComboBoxEdit)
        Dim MachineData As clsData
        Dim dsMachine_data As DataSet
        Try
            MachineData = DataManager.loadSynchronusDataClass(New clsDataDescriptor(clsData.enmDataType.Machine, False))

            If Not IsNothing(MachineData) Then
                dsMachine_data = MachineData.loadSynchronusData(False)
                If Not IsNothing(dsMachine_data) AndAlso dsMachine_data.Tables.Count > 0 AndAlso dsMachine_data.Tables(0).Rows.Count > 0 Then
                    ' Times in the loaded rows pass through convertFromLocalToDBTime before the
                    ' rows are read.
                    convertFromLocalToDBTime(dsMachine_data)
                    multiselect.Properties.Items.Clear()
                    multiselect.Properties.Items.Add(New TextToValue("-", "<" & tlFensavo.Tl(580) & ">"))
                    For Each dataRow As DataRow In dsMachine_data.Tables(0).Rows
                        ' Which columns are read comes from MachineData.codeName and
                        ' descriptionName, not from fixed column names.
                        multiselect.Properties.Items.Add(New TextToValue(CStr(dataRow(MachineData.codeName)), dataRow(MachineData.codeName) + ": " + dataRow(MachineData.descriptionName)))
                    Next
                End If
            End If

        Catch ex As Exception
            logg("Exception occured in frmAdmin - loadMachineIDToMultiselect, message: " & ex.Message)
            LeaveBreadCrumbs("Errors occurred in frmAdmin - loadMachineIDToMultiselect")
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    Private Sub lblWidget_template_Click(sender As Object, e As EventArgs) Handles lblWidget_template.Click

    End Sub

    ''' <summary>
    ''' Extracts the parameter keys of the formula text and hands them, with the formula, to a
    ''' ucFormula_test hosted in a fixed-size modal window. The window is disposed once the dialog
    ''' closes.
    ''' </summary>
    Private Sub btnTestFormula_Click(sender As Object, e As EventArgs) Handles btnTestFormula.Click
        Try
            Dim params As New List(Of String)
            params = ExpressionExtension.GetParameterKeys(teProcess_value_data_collection_formula_formula.Text, 0)
            Dim OneForm As New frmEmpty_user_control_form
            Dim ucForm_test As ucFormula_test
            ucForm_test = New ucFormula_test(params, teProcess_value_data_collection_formula_formula.Text)
            OneForm.Controls.Add(ucForm_test)

            ' The form is locked at 668 by 460 through equal minimum and maximum sizes, and the
            ' hosted control at 660 by 440 before it is docked to fill.
            OneForm.Size = New Point(668, 460)
            OneForm.MaximumSize = OneForm.Size
            OneForm.MinimumSize = OneForm.Size
            OneForm.ControlBox = True
            OneForm.Text = ""
            OneForm.WindowState = FormWindowState.Normal
            OneForm.FormBorderStyle = FormBorderStyle.FixedSingle
            OneForm.MaximizeBox = False
            OneForm.MinimizeBox = False
            OneForm.Text = tlFensavo.Tl(7659)
            OneForm.Parent = OneForm.ParentForm
            ucForm_test.Size = New Point(660, 440)
            ucForm_test.Location = New Point(0, 0)
            ucForm_test.MaximumSize = ucForm_test.Size
            ucForm_test.MinimumSize = ucForm_test.Size
            ucForm_test.Visible = True
            ucForm_test.Dock = DockStyle.Fill
            ucForm_test.AutoSize = False
            ucForm_test.Parent = OneForm
            OneForm.StartPosition = FormStartPosition.CenterParent
            OneForm.ShowDialog()
            OneForm.Dispose()
        Catch ex As Exception
            ' Failures here are only written to the log, without breadcrumbs, Bugsnag or a message
            ' to the user.
            logg("Exception in frmAdmin.btnTestFormula_Click, message : " & ex.Message)
        End Try
    End Sub

    Private Sub TableLayoutPanel32_Paint(sender As Object, e As PaintEventArgs) Handles TableLayoutPanel32.Paint

    End Sub

    ''' <summary>
    ''' After confirmation, it creates a ReloadProcessValues event and retries until creation
    ''' succeeds or the user declines. It then polls get_events until a ProcessValuesLoaded event
    ''' appears after startTime, with a splash screen up while it waits.
    ''' </summary>
    Private Sub btnSendToFensavo_Click(sender As Object, e As EventArgs) Handles btnSendToFensavo.Click
        Try
            Dim ReturnValue As MsgBoxResult
            ReturnValue = MsgBox(tlFensavo.Tl(7724), MsgBoxStyle.Question + MsgBoxStyle.YesNo, tlFensavo.Tl(2927))
            Dim blnContinue As Boolean = True
            Dim blnMsgCreated As Boolean = False
            ' startTime is taken before the creation loop, so it serves both as the lower time
            ' bound of the event query and as the start of the ten-second timeout.
            Dim startTime As DateTime = Now()
            If ReturnValue = MsgBoxResult.Yes Then
                While Not blnMsgCreated
                    ' The payload is a small JSON object holding the current username and the
                    ' current time formatted as yyyy-MM-dd HH:mm:ss.
                    blnMsgCreated = objWS.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now, "{""user"":""" & usFensavo.Username & """, ""time"":""" & Format(Now, "yyyy-MM-dd HH:mm:ss") & """}", "N", -1, "", "ReloadProcessValues")
                    If Not blnMsgCreated Then
                        ' Answering No leaves the handler at once; the Finally block still runs on
                        ' this path.
                        If (MsgBox(tlFensavo.Tl(7726), MsgBoxStyle.YesNo, tlFensavo.Tl(7726))) = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If
                End While
                Dim returnVal As New FensavoReturnData
                Dim functions As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_events)
                functions.AddValue("trans_time", startTime)
                functions.AddValue("event_type_exists_after_transtime", "ProcessValuesLoaded")

                DevExpress.XtraSplashScreen.SplashScreenManager.ShowSkinSplashScreen(My.Resources.fensavo_icon, "Fensavo", "Din digitala kollega", "Copyright © 2000 - 2024 Evrovo IT Konsult AB." & Environment.NewLine & "All Rights reserved.", "Jobbar med det ...", Me, True, True, True)

                While blnContinue
                    returnVal = functions.Execute
                    ' Polling ends when the first cell of the first returned row equals "1".
                    If returnVal.GetReturnValue.Tables(0).Rows(0)(0) = "1" Then blnContinue = False
                    ' Elapsed time counts from startTime, so time spent on creation retries counts
                    ' too. If creation took 8 seconds, the first poll asks nothing and the next
                    ' poll, about 13 seconds in, asks whether to keep waiting, and so does each
                    ' poll after it.
                    If DateDiff(DateInterval.Second, startTime, Now()) > 10 Then
                        If (MsgBox(tlFensavo.Tl(7728), MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxSetForeground, "")) = MsgBoxResult.No Then
                            Exit While
                        End If
                    End If
                    ' Waits five seconds on the calling thread between polls.
                    Threading.Thread.Sleep(5000)
                End While

            End If
        Catch ex As Exception
            logg("Exception in frmAdmin.btnSendToFensavo.Click, message : " & ex.Message)
        Finally
            ' Closes the splash screen on every exit path, whether polling finished, the user
            ' stopped it or an exception was thrown.
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm()
        End Try
    End Sub

    ''' <summary>
    ''' Writes a ready-made pattern into the MQTT regex box. When the box already holds text, the
    ''' user must press OK to overwrite it; Cancel leaves it unchanged.
    ''' </summary>
    Private Sub btnCreateDi1Regex_Click(sender As Object, e As EventArgs) Handles btnMqttCreateDi1Regex.Click
        Dim response As MsgBoxResult = vbOK
        If Not String.IsNullOrEmpty(txtMqttRegex.Text) Then
            response = MsgBox("there are already text in the regex window, this will write over that. Do you want to continue", vbOKCancel)
        End If
        If response = MsgBoxResult.Ok Then
            ' The lookbehind and lookahead keep the match to the value alone: the lazy match stops
            ' at the first comma, closing brace or end of text, so {"di1":1,"di2":0} yields 1.
            txtMqttRegex.Text = "(?<=\""di1\"":).*?(?=,|}|$)"

        End If
    End Sub

    ''' <summary>
    ''' Unlike the other menu handlers, this one selects the tab before it creates the control on
    ''' first use, so the page is already showing when the control is added.
    ''' </summary>
    Private Sub tsmiInternal_activities_measurement_methods_Click(sender As Object, e As EventArgs) Handles tsmiInternal_activities_measurement_methods.Click
        tabAdmin.SelectTab(tabpMeasurement_methods)
        If ucInternal_activities_measurement_methods Is Nothing Then
            ucInternal_activities_measurement_methods = New ucMeasurement_method
            tabpMeasurement_methods.Controls.Add(ucInternal_activities_measurement_methods)
            ucInternal_activities_measurement_methods.Dock = DockStyle.Fill
        End If

    End Sub
End Class
