' Periodically picks the fastest-responding web service address for the shared objws client,
' repoints its Url and raises evtWs_switched on a normal switch. A Timers.Timer drives everything.
' The first tick that finds company credentials runs init, which loads up to two alternate
' addresses and three downtime times from the company settings. Later ticks call select_best_ws,
' which times a status call on the current address and on each list entry. It switches when
' ok_to_switch_ws allows it, or when check_forced_change reports the current server's downtime.
' Balancing stops when the settings hold no alternate address.
Imports System.Net
Imports dorvario

Public Class clsFensavo_ws_load_balancer
    Public Event evtWs_switched(ByVal strOld_server As String, ByVal strNew_server As String, ByVal strJalvonor As String)
    ''' <summary>
    ''' Elapsed fires on a thread-pool thread; the handler disables the timer while working so ticks
    ''' never overlap.
    ''' </summary>
    Private WithEvents tmrCheck_status As New Timers.Timer
    Dim iRefresh_interval As Integer
    ''' <summary>
    ''' Three slots: 0 holds the objws Url at init time, 1 and 2 the alternate addresses from the
    ''' settings; empty slots are skipped.
    ''' </summary>
    Dim strServer_list(2) As String
    Dim strLocal_company_id As String
    Dim strLocal_company_key As String

    Dim bolInit_performed As Boolean = False
    Dim bolStop_balancing As Boolean = False
    ''' <summary>
    ''' Downtimes for slots 0, 1 and 2 in that order; only their time of day is ever compared.
    ''' </summary>
    Dim dtDowntime As DateTime
    Dim dtDowntime_1 As DateTime
    Dim dtDowntime_2 As DateTime

    Private Property downtime As DateTime
        Get
            Return dtDowntime
        End Get
        Set(value As DateTime)
            dtDowntime = value
        End Set
    End Property

    Private Property downtime1 As DateTime
        Get
            Return dtDowntime_1
        End Get
        Set(value As DateTime)
            dtDowntime_1 = value
        End Set
    End Property

    Private Property downtime2 As DateTime
        Get
            Return dtDowntime_2
        End Get
        Set(value As DateTime)
            dtDowntime_2 = value
        End Set
    End Property

    ''' <summary>
    ''' Set True by init when no alternate address exists; the Elapsed handler then stops
    ''' re-enabling the timer.
    ''' </summary>
    Public Property stop_balancing As Boolean
        Get
            Return bolStop_balancing
        End Get
        Set(value As Boolean)
            bolStop_balancing = value
        End Set
    End Property

    Public Property init_performed As Boolean
        Get
            Return bolInit_performed
        End Get
        Set(value As Boolean)
            bolInit_performed = value
        End Set
    End Property
    ''' <summary>
    ''' Applied as the tick interval on every tick outside the init path; 0 leaves the current
    ''' interval in place.
    ''' </summary>
    Public Property refresh_interval As Integer
        Get
            Return iRefresh_interval
        End Get
        Set(value As Integer)
            iRefresh_interval = value
        End Set
    End Property
    Public Property company_id As String
        Get
            Return strLocal_company_id
        End Get
        Set(value As String)
            strLocal_company_id = value
        End Set
    End Property
    Public Property company_key As String
        Get
            Return strLocal_company_key
        End Get
        Set(value As String)
            strLocal_company_key = value
        End Set
    End Property
    Public Sub New()
        MyBase.New()
        Try
            ' A 1 second first tick lets init run soon after the company credentials are set.
            tmrCheck_status.Interval = 1000
            tmrCheck_status.Enabled = True
        Catch ex As Exception
            logg("Errors occurred in clsFensavo_ws, New(), message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Only sets the interval; unlike the parameterless constructor, it does not enable the timer,
    ''' so no tick fires until the timer is enabled.
    ''' </summary>
    Public Sub New(ByVal iRefresh_interval_ms As Integer)
        MyBase.New()
        tmrCheck_status.Interval = iRefresh_interval_ms
    End Sub

    ''' <summary>
    ''' Fills the server list and downtimes from the first settings row. A data set that fails
    ''' ds_is_valid, or an exception, leaves init_performed False, so a later tick retries.
    ''' </summary>
    Private Sub init()
        Dim ds_ws_info As DataSet = New DataSet
        Try
            ds_ws_info = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds_ws_info) Then
                strServer_list(0) = objws.Url
                strServer_list(1) = IIf(IsDBNull(ds_ws_info.Tables(0).Rows(0).Item("ws_adress1")), "", ds_ws_info.Tables(0).Rows(0).Item("ws_adress1"))
                strServer_list(2) = IIf(IsDBNull(ds_ws_info.Tables(0).Rows(0).Item("ws_adress2")), "", ds_ws_info.Tables(0).Rows(0).Item("ws_adress2"))
                ' A null downtime becomes 1900-01-01, whose midnight time of day ok_to_switch_ws
                ' ignores.
                downtime = IIf(IsDBNull(ds_ws_info.Tables(0).Rows(0).Item("ws_downtime")), "1900-01-01", ds_ws_info.Tables(0).Rows(0).Item("ws_downtime"))
                downtime1 = IIf(IsDBNull(ds_ws_info.Tables(0).Rows(0).Item("ws_downtime1")), "1900-01-01", ds_ws_info.Tables(0).Rows(0).Item("ws_downtime1"))
                downtime2 = IIf(IsDBNull(ds_ws_info.Tables(0).Rows(0).Item("ws_downtime2")), "1900-01-01", ds_ws_info.Tables(0).Rows(0).Item("ws_downtime2"))
                ' With no alternates, the timer is disabled and init is not marked done, so
                ' balancing ends here.
                If strServer_list(1) = "" And strServer_list(2) = "" Then
                    tmrCheck_status.Enabled = False
                    bolStop_balancing = True
                    Exit Sub
                End If
                bolInit_performed = True
            End If
        Catch ex As Exception
            bolInit_performed = False
        End Try
    End Sub

    ''' <summary>
    ''' Logs a line for each first-chance WebException whose status is Timeout; all other exceptions
    ''' are ignored.
    ''' </summary>
    Private Sub FirstChanceHandler(ByVal sender As Object, ByVal e As System.Runtime.ExceptionServices.FirstChanceExceptionEventArgs)
        If TypeOf e.Exception Is System.Net.WebException Then
            If DirectCast(e.Exception, System.Net.WebException).Status = WebExceptionStatus.Timeout Then
                logg("Timeout occurred")
            End If
        End If
    End Sub
    Private Sub tmrCheck_status_Elapsed(sender As Object, e As Timers.ElapsedEventArgs) Handles tmrCheck_status.Elapsed
        tmrCheck_status.Enabled = False
        Try
            If bolInit_performed = False And StrCompany_id <> "" And StrCompany_key <> "" Then
                Call init()
                ' Set whether or not init succeeded, so a failed init is retried every 300000 ms
                ' (5 minutes).
                tmrCheck_status.Interval = 300000
            Else
                If iRefresh_interval <> Nothing Then
                    tmrCheck_status.Interval = iRefresh_interval
                End If
                ' Without credentials, init never runs and ticks only adjust the interval.
                If bolInit_performed Then
                    Call select_best_ws()
                End If
            End If
        Catch ex As Exception
            logg("Errors occurred in tmrCheck_status_Elapsed, message : " & ex.Message)
        End Try
        If bolStop_balancing = False Then
            tmrCheck_status.Enabled = True
        End If

    End Sub

    Public Sub select_best_ws()
        Dim sw As Stopwatch = New Stopwatch
        Dim iOriginal_timeout As Integer = objws.Timeout
        Dim tmp_ws As New Service1
        ' 99999 ms stands for a current server that did not answer OK, so any OK entry beats it.
        Dim ws_time As Integer = 99999
        Dim strFastest_server As String = ""
        Dim strStatus_check As String = ""
        Dim iCurrent_load As Integer = 0
        Dim iNr_checks As Integer = 0
        Dim strNew_server_key As String = "WS[]"
        Dim bolWas_forced_change As Boolean = False

        Try
            ' Read before any switch, so it reflects the downtime of the server in use on entry.
            bolWas_forced_change = check_forced_change()
            objws.Timeout = 10000
            sw.Reset()
            sw.Start()
            strStatus_check = objws.fensavo_load_balancing_status
            sw.Stop()
            If UCase(strStatus_check) = "OK" Then
                ws_time = sw.ElapsedMilliseconds
            End If
            sw.Reset()

            'check other ws
            For Each s As String In strServer_list
                ' An entry that throws is skipped and is simply not a candidate.
                Try
                    If s <> "" Then 'ws settings exists
                        ' Counts only non-empty entries, so the key is the 1-based position among
                        ' configured servers: entries {a, "", c} give WS[1] and WS[2].
                        iNr_checks += 1
                        strStatus_check = ""
                        tmp_ws.Url = s
                        sw.Reset()
                        sw.Start()
                        strStatus_check = tmp_ws.fensavo_load_balancing_status
                        sw.Stop()
                        ' Must be strictly faster and OK, so ties keep the earlier candidate.
                        ' Example: current 120 ms with entries at 80 and 60 ms picks the 60 ms
                        ' one. Slot 0 may equal the current Url and is timed again.
                        If sw.ElapsedMilliseconds < ws_time And UCase(strStatus_check) = "OK" Then
                            strFastest_server = s
                            strNew_server_key = "WS[" & iNr_checks.ToString & "]"
                            ws_time = sw.ElapsedMilliseconds
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next

            If strFastest_server <> "" Then
                If strFastest_server <> objws.Url Then ' bytt till en snabbare
                    If ok_to_switch_ws() Then
                        logg("Switched to server [" & strFastest_server & "] from [" & objws.Url.ToString & "]. Original serverloadlevel [" & iCurrent_load.ToString & "], new serverload level [" & ws_time.ToString & "]")
                        ' Raised before Url changes, so handlers still see the old address on
                        ' objws.
                        RaiseEvent evtWs_switched(objws.Url, strFastest_server, strNew_server_key)
                        objws.Url = Trim(strFastest_server)
                        objws.Timeout = iOriginal_timeout
                        Exit Sub
                    End If
                End If
            End If

            ' check if forced to change ws, since the ws is about to go down for upgrade
            If bolWas_forced_change Then
                ' Reached only when no normal switch happened. If the fastest server is empty or
                ' equals the current Url, no branch matches, so this switches only when
                ' ok_to_switch_ws refused, and it raises no event.
                If objws.Url <> strServer_list(0) AndAlso strServer_list(0) <> "" AndAlso strFastest_server = strServer_list(0) Then
                    logg("Forced switch of ws, since used ws [" & objws.Url.ToString & "] was about to go down. Switching to [" & strFastest_server & "]")
                    objws.Url = strServer_list(0)
                ElseIf objws.Url <> strServer_list(1) AndAlso strServer_list(1) <> "" AndAlso strFastest_server = strServer_list(1) Then
                    objws.Url = strServer_list(1)
                ElseIf objws.Url <> strServer_list(2) AndAlso strServer_list(2) <> "" AndAlso strFastest_server = strServer_list(2) Then
                    objws.Url = strServer_list(2)
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in clsFensavo_ws, select_best_ws, message : " & ex.Message)
        End Try

        ' Also runs after an exception, restoring the timeout captured on entry.
        objws.Timeout = iOriginal_timeout
    End Sub

    ''' <summary>
    ''' Returns False while the time of day lies within 20 minutes after any of the three downtimes;
    ''' for example, a 02:00 downtime blocks switching from 02:00 to 02:20. A downtime exactly at
    ''' midnight is skipped, since Today.TimeOfDay is always 00:00:00.
    ''' </summary>
    Private Function ok_to_switch_ws() As Boolean
        Dim bolReturn As Boolean = False
        Try
            If dtDowntime.TimeOfDay.ToString <> Today.TimeOfDay.ToString Then
                If Now.TimeOfDay > dtDowntime.TimeOfDay Then
                    If Now.TimeOfDay < DateAdd(DateInterval.Minute, 20, dtDowntime).TimeOfDay Then
                        Return False
                    End If
                End If
            End If
            If dtDowntime_1.TimeOfDay.ToString <> Today.TimeOfDay.ToString Then
                If Now.TimeOfDay > dtDowntime_1.TimeOfDay Then
                    If Now.TimeOfDay < DateAdd(DateInterval.Minute, 20, dtDowntime_1).TimeOfDay Then
                        Return False
                    End If
                End If
            End If
            If dtDowntime_2.TimeOfDay.ToString <> Today.TimeOfDay.ToString Then
                If Now.TimeOfDay > dtDowntime_2.TimeOfDay Then
                    If Now.TimeOfDay < DateAdd(DateInterval.Minute, 20, dtDowntime_2).TimeOfDay Then
                        Return False
                    End If
                End If
            End If
            Return True
        Catch ex As Exception
            logg("Errors occurred in clsFensavo_ws, ok_to_switch_ws, message : " & ex.Message)
        End Try
        Return bolReturn
    End Function

    ''' <summary>
    ''' Takes the downtime of the slot whose address equals the current Url, using the last match if
    ''' it repeats. Returns True when now is earlier in the day than five minutes before that
    ''' downtime: 02:00 gives True from 00:00 until 01:55. With no matching slot, the time stays
    ''' DateTime.MinValue, subtracting five minutes throws, and the catch logs and returns False.
    ''' </summary>
    Private Function check_forced_change() As Boolean
        Dim forced_change_time As DateTime
        Dim i As Integer = 0
        Try
            For Each s As String In strServer_list
                If s = objws.Url Then
                    forced_change_time = New DateTime() {dtDowntime, dtDowntime_1, dtDowntime_2}(i)
                End If
                i += 1
            Next

            If DateAdd(DateInterval.Minute, -5, forced_change_time).TimeOfDay > Now.TimeOfDay Then
                Return True
            End If
            Return False
        Catch ex As Exception
            logg("Errors occurred in clsFensavo_ws, check_forced_change, message : " & ex.Message)
        End Try
        Return False
    End Function

End Class
