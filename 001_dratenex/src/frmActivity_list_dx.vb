' Shows a grid of activities fetched with the current category, department, zone and user filters,
' and forwards row selections as one of four public events. On load it reads a setting that picks
' one of two modes. In single-click mode a selection is passed on at once. Otherwise the selection
' is stored and passed on only when the action button is pressed. The grid reloads on a timer, on
' the refresh picture, when another form asks for it, and when a shared flag is found set.
Imports dratenex.ucOverviewTable
Imports dratenex.modShared
Imports DevExpress.Data

Public Class frmActivity_list_dx
  Dim dsData_source As DataSet
  ''' <summary>
  ''' Created with the form, so it exists before Load; the property setters can pass values to it
  ''' early.
  ''' </summary>
  Private WithEvents ucActivity_list As New ucOverviewTable(0, "activity_list")
  Dim strAlternative_standard_settings_file As String
  Dim bolSingle_click_enabled As Boolean = False
  ''' <summary>
  ''' Sender and arguments of the latest selection, kept so the action button can raise the event
  ''' later with the same values.
  ''' </summary>
  Dim objLast_object_selected As Object
  Dim eargLast_event_args As EventArgs
  ''' <summary>
  ''' Holds "internal_activity", "order_finished", "uncoded_stop" or "machine_stopped"; any other
  ''' value, including the initial empty string, makes the action button do nothing.
  ''' </summary>
  Dim strActivity_type_selected As String = ""

  Public Event ActivityList_InternalActivitySelected(sender As Object, e As System.EventArgs)
  Public Event ActivityList_OrderFinished(sender As Object, e As System.EventArgs)
  Public Event ActivityList_UncodedStops(sender As Object, e As System.EventArgs)
  Public Event ActivityList_MachineStopped(sender As Object, e As System.EventArgs)

  Dim strFunctionspecific_settings_file As String = ""

  Private strCategory As String = ""
  Private strDepartment As String = ""
  Private strZone As String = ""
  Private strUser As String = ""

  ''' <summary>
  ''' Scroll position saved at the latest selection; values of 0 or below are not restored by
  ''' load_grid.
  ''' </summary>
  Dim intLast_top_row As Integer = -1

  Dim strHeader As String = ""

  Dim strApp_starting_me As String = ""


  Public Property header_text As String
    Get
      Return strHeader
    End Get
    Set(value As String)
      strHeader = value
    End Set
  End Property

  ''' <summary>
  ''' Also copied into the grid control right away, so a later change still reaches it.
  ''' </summary>
  Public Property functionspecific_settings_file As String
    Get
      Return strFunctionspecific_settings_file
    End Get
    Set(value As String)
      strFunctionspecific_settings_file = value
      ucActivity_list.functionspecific_settings_file = strFunctionspecific_settings_file
    End Set
  End Property

  ''' <summary>
  ''' Set to restrict the list to activities performed by a specific user
  ''' </summary>
  Public Property user As String
    Get
      Return strUser
    End Get
    Set(value As String)
      strUser = value
    End Set
  End Property


  ''' <summary>
  ''' Set to restrict the list to this zone, no restrictions if empty
  ''' </summary>
  Public Property zone As String
    Get
      Return strZone
    End Get
    Set(value As String)
      strZone = value
    End Set
  End Property


  ''' <summary>
  ''' Set to restrict the list to this department, no restrictions if empty
  ''' </summary>
  Public Property department As String
    Get
      Return strDepartment
    End Get
    Set(value As String)
      strDepartment = value
    End Set
  End Property


  ''' <summary>
  ''' Set to restrict the list to this category, no restrictions if empty
  ''' </summary>
  Public Property category As String
    Get
      Return strCategory
    End Get
    Set(value As String)
      strCategory = value
    End Set
  End Property

  ''' <summary>
  ''' Copied to the grid control only in Load, so it must be set before the form is shown.
  ''' </summary>
  Public Property alternative_standard_settings_file As String
    Get
      Return strAlternative_standard_settings_file
    End Get
    Set(value As String)
      strAlternative_standard_settings_file = value
    End Set
  End Property

  Public Property app_starting_me As String
    Get
      Return strApp_starting_me
    End Get
    Set(value As String)
      strApp_starting_me = value
    End Set
  End Property

  ''' <summary>
  ''' Scrolling the grid restarts the reload countdown, so an automatic reload does not jump while
  ''' the user is scrolling.
  ''' </summary>
  Private Sub top_row_changed(sender As Object, e As EventArgs) Handles ucActivity_list.top_row_changed
    Try
      reset_update_timer()
    Catch ex As Exception

    End Try
  End Sub

  Private Sub frmActivity_list_dx_Load(sender As Object, e As EventArgs) Handles Me.Load
    Try
      ' The frmetouch reload event is joined only when app_starting_me is not "client"; the
      ' frmClient event is always joined. FormClosing detaches both.
      If strApp_starting_me <> "client" Then
        AddHandler frmetouch.Activitylist_reload_needed, AddressOf activity_list_reload_initiated_externally
      End If

      AddHandler frmClient.Activitylist_reload_needed, AddressOf activity_list_reload_initiated_externally


      ' Any value other than "1" keeps the two-step mode with a visible action button.
      If get_multitable_value("Activity_list", "Activity_list_singleclick") = "1" Then
        bolSingle_click_enabled = True
        btnActivity_list_perform_action.Visible = False
      Else
        bolSingle_click_enabled = False
        btnActivity_list_perform_action.Visible = True
      End If

      ' The settings file is handed over before load_grid, because load_grid ends by restoring the
      ' grid's XML settings.
      ucActivity_list.alternative_standard_settings_file = alternative_standard_settings_file
      translate_form()
      load_grid()
      ucActivity_list.Anchor = AnchorStyles.Left + AnchorStyles.Top + AnchorStyles.Right + AnchorStyles.Bottom
      ucActivity_list.gvGrid_view.OptionsView.ColumnAutoWidth = True


      Me.tlpActivitylist.Controls.Add(Me.ucActivity_list, 0, 0)
      ucActivity_list.Visible = True
    Catch ex As Exception

    End Try
  End Sub

  Private Sub frmActivity_list_dx_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    RemoveHandler frmetouch.Activitylist_reload_needed, AddressOf activity_list_reload_initiated_externally
    RemoveHandler frmClient.Activitylist_reload_needed, AddressOf activity_list_reload_initiated_externally
  End Sub

  Public Sub activity_list_reload_initiated_externally()
    load_grid()
  End Sub

  ''' <summary>
  ''' In two-step mode the reload timer restarts, so the grid does not refresh while a choice is
  ''' waiting for the button.
  ''' </summary>
  Private Sub ActivityList_InternalActivitySelected_event(sender As Object, e As EventArgs) Handles ucActivity_list.ActivityList_InternalActivitySelected
    btnActivity_list_perform_action.Enabled = True
    intLast_top_row = sender.toprowindex
    If bolSingle_click_enabled Then
      RaiseEvent ActivityList_InternalActivitySelected(sender, e)
    Else
      reset_update_timer()
      strActivity_type_selected = "internal_activity"
      objLast_object_selected = sender
      eargLast_event_args = e
    End If
  End Sub

  Private Sub ActivityList_OrderFinished_event(sender As Object, e As EventArgs) Handles ucActivity_list.ActivityList_OrderFinished
    ' An order-finished selection disables the action button, while the other three kinds enable
    ' it.
    btnActivity_list_perform_action.Enabled = False
    intLast_top_row = sender.toprowindex
    If bolSingle_click_enabled Then
      RaiseEvent ActivityList_OrderFinished(sender, e)
    Else
      reset_update_timer()
      strActivity_type_selected = "order_finished"
      objLast_object_selected = sender
      eargLast_event_args = e
    End If
  End Sub

  Private Sub ActivityList_UncodedStops_event(sender As Object, e As EventArgs) Handles ucActivity_list.ActivityList_UncodedStops
    intLast_top_row = sender.toprowindex
    btnActivity_list_perform_action.Enabled = True
    ' Unlike the first two handlers, this one records the type in both modes.
    strActivity_type_selected = "uncoded_stop"
    If bolSingle_click_enabled Then
      RaiseEvent ActivityList_UncodedStops(sender, e)
    Else
      reset_update_timer()
      objLast_object_selected = sender
      eargLast_event_args = e
    End If
  End Sub

  Private Sub ActivityList_MachineStopped_event(sender As Object, e As EventArgs) Handles ucActivity_list.ActivityList_MachineStopped
    intLast_top_row = sender.toprowindex
    btnActivity_list_perform_action.Enabled = True
    strActivity_type_selected = "machine_stopped"
    If bolSingle_click_enabled Then
      RaiseEvent ActivityList_MachineStopped(sender, e)
    Else
      reset_update_timer()
      objLast_object_selected = sender
      eargLast_event_args = e
    End If
  End Sub

  Private Sub translate_form()
    Try
      Me.Text = tlFensavo.Tl(3290)
      btnActivity_list_close.Text = tlFensavo.Tl(792)
      lblActivity_list_header.Text = tlFensavo.Tl(3290)
      btnActivity_list_perform_action.Text = tlFensavo.Tl(3293)

      ' A non-empty header_text replaces the label; it must be set before Load, because
      ' translate_form runs only then.
      If strHeader <> "" Then
        lblActivity_list_header.Text = strHeader
      End If

    Catch ex As Exception

    End Try
  End Sub

  ''' <summary>
  ''' The filter properties are read again on every call, so a changed filter takes effect at the
  ''' next reload. An invalid DataSet leaves the grid without a data source instead of showing stale
  ''' rows.
  ''' </summary>
  Public Sub load_grid()
    Try

      ucActivity_list.SuspendLayout()
      ucActivity_list.data_source = Nothing
      dsData_source = objws.fensavo_get_activity_list(StrCompany_id, StrCompany_key, department, category, zone, user)

      If ds_is_valid(dsData_source) Then
        ucActivity_list.data_source = dsData_source.Tables(0)
      End If

      ' An unbound, read-only column bound to "translated_transaction_type" is added on each load.
      Dim grd_desc_column As New DevExpress.XtraGrid.Columns.GridColumn
      grd_desc_column.UnboundType = UnboundColumnType.Object
      grd_desc_column.Caption = tlFensavo.Tl(3534)
      grd_desc_column.FieldName = "translated_transaction_type"
      grd_desc_column.OptionsColumn.AllowEdit = False
      grd_desc_column.Visible = True
      grd_desc_column.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
      ucActivity_list.gvGrid_view.Columns.Add(grd_desc_column)

      ' Example: a selection with toprowindex 12 makes the next reload scroll to row 12, then the
      ' value becomes 0, so later timer reloads leave the position alone until the next selection.
      If intLast_top_row > 0 Then
        ucActivity_list.gvGrid_view.TopRowIndex = intLast_top_row
        intLast_top_row = 0
      End If

      ucActivity_list.restore_xml_settings(True)

    Catch ex As Exception
      logg("Errors occurred in frmActivity_list_dx, load_grid, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try

    ' Outside the Try, so layout always resumes after SuspendLayout, even when the load fails and
    ' is logged.
    ucActivity_list.ResumeLayout()
    Application.DoEvents()


  End Sub

  Private Sub btnActivity_list_close_Click(sender As Object, e As EventArgs) Handles btnActivity_list_close.Click
    Me.Close()
    Me.Dispose()
  End Sub


  ''' <summary>
  ''' Hidden forms skip the reload, which saves a fetch while the form is behind others.
  ''' </summary>
  Private Sub tmrReload_grid_Tick(sender As System.Object, e As System.EventArgs) Handles tmrReload_grid.Tick
    If Me.Visible = True Then
      load_grid()
    End If
  End Sub

  ''' <summary>
  ''' Replays the stored selection with the original sender and arguments, so subscribers see the
  ''' same values as in single-click mode.
  ''' </summary>
  Private Sub btnActivity_list_perform_action_Click(sender As Object, e As EventArgs) Handles btnActivity_list_perform_action.Click
    Try
      Select Case strActivity_type_selected
        Case "internal_activity"
          RaiseEvent ActivityList_InternalActivitySelected(objLast_object_selected, eargLast_event_args)
        Case "order_finished"
          RaiseEvent ActivityList_OrderFinished(objLast_object_selected, eargLast_event_args)
        Case "uncoded_stop"
          ' Only the uncoded-stop case sends this form to the back before raising its event.
          Me.SendToBack()
          RaiseEvent ActivityList_UncodedStops(objLast_object_selected, eargLast_event_args)
        Case "machine_stopped"
          RaiseEvent ActivityList_MachineStopped(objLast_object_selected, eargLast_event_args)
      End Select


    Catch ex As Exception

      logg("Errors occurred in frmActivity_list_dx, btnActivity_list_perform_action_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
    End Try
  End Sub

  Private Sub reset_update_timer()
    Try
      ' Turning the timer off and on restarts its full interval, which postpones the next
      ' automatic reload.
      tmrReload_grid.Enabled = 0
      tmrReload_grid.Enabled = 1

    Catch ex As Exception

    End Try
  End Sub

  Private Sub picRefresh_all_running_orders_Click(sender As Object, e As EventArgs) Handles picRefresh.Click
    Try
      ' DoEvents lets the busy picture paint before the blocking load_grid call; the second
      ' DoEvents repaints after the pictures are swapped back.
      picRefresh_in_progress.Visible = True
      picRefresh_in_progress.BringToFront()
      Application.DoEvents()
      load_grid()
      picRefresh_in_progress.Visible = False
      picRefresh.BringToFront()
      Application.DoEvents()
    Catch ex As Exception

    End Try
  End Sub

  Private Sub tmrExternal_reload_timer_Tick(sender As Object, e As EventArgs) Handles tmrExternal_reload_timer.Tick
    Try
      ' The flag is cleared before loading, so one request gives one reload even if load_grid
      ' fails.
      If bolActivity_list_reload_needed = True Then
        bolActivity_list_reload_needed = False
        load_grid()
      End If
    Catch ex As Exception

    End Try
  End Sub
End Class
