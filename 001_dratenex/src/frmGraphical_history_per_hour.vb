' Shows an hourly history graph for one machine by hosting a ucGraphical_history_by_hour control
' inside the form's layout panel. On Load the form copies its machine, hours_back, start_date and
' end_date properties into the control once, so callers must set them before showing the form. A
' refresh comes from a picRefresh click or a tmrReload tick. It asks the web service for the
' current time window chosen by load_type_used, caps the window's end at the present moment,
' rewrites the header and title, and reloads the graph. Stop-code events raised by the graph are
' passed on to whoever listens on forwardCodeStop.
Imports dratenex.modLogin
Imports dratenex.modShared

Public Class frmGraphical_history_per_hour
    Private strHeader As String
    Private strMachine As String
    Private strStart_date As String
    Private strEnd_date As String
    Private intHours_back As Integer = 0
    ''' <summary>
    ''' Kept as an Integer behind the enum-typed property, so its default of 0 matches no load_type
    ''' member until load_type_used is set.
    ''' </summary>
    Private objLoad_type As Integer
    Friend WithEvents objGraph As New ucGraphical_history_by_hour
    Public Event forwardCodeStop(machine_id As String, stop_no As Integer)

    Public Enum load_type
        CURRENT_SHIFT = 1
        PREVIOUS_SHIFT = 2
        TODAY = 3
        YESTERDAY = 4
    End Enum

    Public Property load_type_used() As load_type
        Get
            Return objLoad_type
        End Get
        Set(ByVal Value As load_type)
            objLoad_type = Value
        End Set
    End Property

    Public Property header() As String
        Get
            Return strHeader
        End Get
        Set(ByVal Value As String)
            strHeader = Value
        End Set
    End Property

    Public Property machine() As String
        Get
            Return strMachine
        End Get
        Set(ByVal Value As String)
            strMachine = Value
        End Set
    End Property

    Public Property start_date() As String
        Get
            Return strStart_date
        End Get
        Set(ByVal Value As String)
            strStart_date = Value
        End Set
    End Property

    Public Property end_date() As String
        Get
            Return strEnd_date
        End Get
        Set(ByVal Value As String)
            strEnd_date = Value
        End Set
    End Property

    Public Property hours_back() As Integer
        Get
            Return intHours_back
        End Get
        Set(ByVal Value As Integer)
            intHours_back = Value
        End Set
    End Property

    ''' <summary>
    ''' Only reads the properties here; changing them after Load does not reach the graph control.
    ''' </summary>
    Private Sub frmGraphical_history_per_hour_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = tlFensavo.Tl(3593) 'Graphical history by hour
            btnCancel.Text = tlFensavo.Tl(484) 'Cancel
            lblGraphical_history_per_hour_header.Text = strHeader
            objGraph.machine_id = machine
            objGraph.number_of_hours = hours_back
            objGraph.start_time = start_date
            objGraph.end_time = end_date
            tlpGraphical_history_per_hour.Controls.Add(objGraph, 0, 0)
            objGraph.Dock = DockStyle.Fill
            objGraph.Visible = True
            ' Refresh icons are shown only for the two windows that are still open (the current
            ' shift and today); a closed shift or day cannot change.
            If objLoad_type = load_type.CURRENT_SHIFT Or objLoad_type = load_type.TODAY Then
                picRefresh.Visible = True
                picRefresh_in_progress.Visible = True
            Else
                picRefresh.Visible = False
                picRefresh_in_progress.Visible = False
            End If
        Catch ex As Exception
            logg("Errors occurred in frmGraphical_history_per_hour_load, message : " + ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Reloading runs on the UI thread, so the busy picture is raised and repainted at once with
    ''' Refresh, and DoEvents lets pending paints finish before it is lowered.
    ''' </summary>
    Private Sub picRefresh_Click(sender As Object, e As EventArgs) Handles picRefresh.Click
        Try
            picRefresh_in_progress.BringToFront()
            picRefresh_in_progress.Refresh()
            update_start_and_end_times(objGraph)
            ' Layout is suspended so the control's rebuild does not re-lay itself out at every
            ' intermediate change.
            objGraph.SuspendLayout()
            objGraph.load_and_display_data()
            objGraph.ResumeLayout()
            Application.DoEvents()
            picRefresh_in_progress.SendToBack()
            picRefresh_in_progress.Refresh()
        Catch ex As Exception
            logg("Errors occurred in picRefresh_Click, message : " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The ByRef parameter hides the objGraph field; the only caller passes that field, so both
    ''' name the same control.
    ''' </summary>
    Private Sub update_start_and_end_times(ByRef objGraph As dratenex.ucGraphical_history_by_hour)
        Dim objDs As New DataSet
        Try
            Select Case load_type_used
                Case load_type.CURRENT_SHIFT
                    ' Shift offset 0 selects the current shift and -1 the previous one; the query
                    ' uses usFensavo.Chosen_machine_id rather than the machine property.
                    objDs = objws.fensavo_get_shift_interval_shifts_back(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.Chosen_machine_id, 0)
                    ' The displayed end is the earlier of the shift end and now. For example, a
                    ' shift ending at 14:00 viewed at 11:30 shows "-- 11:30:00". IIf evaluates
                    ' both formatted branches before choosing one.
                    lblGraphical_history_per_hour_header.Text = tlFensavo.Tl(3593) + " : " + tlFensavo.Tl(1) + usFensavo.Chosen_machine_id + ", " + Format(objDs.Tables(0).Rows(0).Item("start_time"), "yyyy-MM-dd HH:mm:ss") + " -- " + IIf(objDs.Tables(0).Rows(0).Item("end_time") < Now, Format(objDs.Tables(0).Rows(0).Item("end_time"), "yyyy-MM-dd HH:mm:ss"), Format(Now, "yyyy-MM-dd HH:mm:ss"))
                Case load_type.PREVIOUS_SHIFT
                    objDs = objws.fensavo_get_shift_interval_shifts_back(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.Chosen_machine_id, -1)
                    lblGraphical_history_per_hour_header.Text = tlFensavo.Tl(3593) + " : " + tlFensavo.Tl(1) + usFensavo.Chosen_machine_id + ", " + Format(objDs.Tables(0).Rows(0).Item("start_time"), "yyyy-MM-dd HH:mm:ss") + " -- " + Format(objDs.Tables(0).Rows(0).Item("end_time"), "yyyy-MM-dd HH:mm:ss")
                Case load_type.TODAY
                    ' Day offset 0 selects today and 1 selects yesterday, the opposite sign
                    ' convention to the shift call.
                    objDs = objws.fensavo_get_day_start_and_end(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.Chosen_machine_id, 0)
                    lblGraphical_history_per_hour_header.Text = tlFensavo.Tl(3593) + " : " + tlFensavo.Tl(1) + usFensavo.Chosen_machine_id + ", " + tlFensavo.Tl(447) + " " + Format(objDs.Tables(0).Rows(0).Item("start_time"), "yyyy-MM-dd HH:mm:ss") + " -- " + IIf(objDs.Tables(0).Rows(0).Item("end_time") < Now, Format(objDs.Tables(0).Rows(0).Item("end_time"), "yyyy-MM-dd HH:mm:ss"), Format(Now, "yyyy-MM-dd HH:mm:ss"))
                Case load_type.YESTERDAY
                    objDs = objws.fensavo_get_day_start_and_end(modShared.StrCompany_id, modShared.StrCompany_key, usFensavo.Chosen_machine_id, 1)
                    lblGraphical_history_per_hour_header.Text = tlFensavo.Tl(3593) + " : " + tlFensavo.Tl(1) + usFensavo.Chosen_machine_id + ", " + tlFensavo.Tl(2134) + " " + Format(objDs.Tables(0).Rows(0).Item("start_time"), "yyyy-MM-dd HH:mm:ss") + " -- " + Format(objDs.Tables(0).Rows(0).Item("end_time"), "yyyy-MM-dd HH:mm:ss")
            End Select
            ' If no case matched (load_type_used still 0), objDs is an empty DataSet and Tables(0)
            ' throws. The catch only logs the error, so the graph keeps its old times.
            objGraph.start_time = objDs.Tables(0).Rows(0).Item("start_time")
            ' The same cap applies to the graph: the end time becomes Now whenever the service's
            ' end_time lies in the future.
            objGraph.end_time = IIf(objDs.Tables(0).Rows(0).Item("end_time") > Now, Now, objDs.Tables(0).Rows(0).Item("end_time"))
            ' The title records when the last refresh happened.
            Me.Text = tlFensavo.Tl(3593) + " " + tlFensavo.Tl(2162) + " : " + Format(Now, "yyyy-MM-dd HH:mm:ss")
        Catch ex As Exception
            logg("Errors occurred in update_start_and_end_times, message : " + ex.Message)
        End Try
    End Sub

    Private Sub tmrReload_Tick(sender As Object, e As EventArgs) Handles tmrReload.Tick
        Try
            ' Passes Nothing for both arguments, which picRefresh_Click never reads. Any exception
            ' is swallowed here, and the handler already logs its own errors.
            picRefresh_Click(Nothing, Nothing)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub codeStopEvent(machine_id As String, stop_no As Integer) Handles objGraph.codeStop
        RaiseEvent forwardCodeStop(machine_id, stop_no)
    End Sub

    ''' <summary>
    ''' Shown fires after the form is first displayed, when the docked graph has its final size for
    ''' measuring label text.
    ''' </summary>
    Private Sub frmGraphical_history_per_hour_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If objGraph IsNot Nothing Then
            objGraph.calculateLabelTextSize()
        End If
    End Sub
End Class
