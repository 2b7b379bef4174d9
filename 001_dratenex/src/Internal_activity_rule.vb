''' <summary>
''' Decides whether an activity may proceed under a stored rule keyword, by asking the objws service
''' for the machine's current state with the company credentials. Each checking branch logs the
''' service answer. An unknown keyword or any exception gives False, and NO_RULE always gives True.
''' </summary>
Public Class Internal_activity_rule
    Private strRule As String

    Public ReadOnly Property Rule() As String
        Get
            Return strRule
        End Get
    End Property

    Public Sub New(ByVal strRule As String)
        Me.strRule = strRule
    End Sub

    ''' <summary>
    ''' The default time #12:00:00 AM# is Date's default value and means "not given"; ORDER_RUNNING
    ''' then uses Now instead. An empty machine_id passes MACHINE_RUNNING and an empty part_no
    ''' passes ORDER_RUNNING, but an empty or Nothing machine_id fails CALENDAR_TIME.
    ''' </summary>
    Public Function isAllowed(Optional ByVal machine_id As String = "", Optional ByVal part_no As String = "", Optional ByVal time As Date = #12:00:00 AM#) As Boolean
        Try
            Select Case strRule
                Case "MACHINE_RUNNING"
                    'machine id
                    If machine_id = "" Then Return True

                    Dim ds_machine_status As DataSet
                    ds_machine_status = objws.fensavo_get_machine_status_3_0_N(StrCompany_id, StrCompany_key, machine_id)
                    If Not ds_is_valid(ds_machine_status) Then Return False

                    ' Logging has its own Try so a logging failure cannot skip the check below,
                    ' which counts the machine as running only when status equals "R"; any other
                    ' status gives False.
                    Try : logg("Internal_activity_rule - isAllowed, machine " & machine_id & " status: " & ds_machine_status.Tables(0).Rows(0)("status").ToString) : Catch ex As Exception : End Try

                    'return
                    Return (ds_machine_status.Tables(0).Rows(0)("status") = "R")
                Case "ORDER_RUNNING"
                    'part no and machine id
                    If part_no = "" Then Return True

                    Dim bRunning_order As Boolean
                    ' The chosen time is sent as yyyy-MM-dd HH:mm:ss text.
                    bRunning_order = objws.fensavo_is_machine_running_order_16_1_33(StrCompany_id, StrCompany_key, machine_id, CDate(IIf(time = #12:00:00 AM#, Now, time)).ToString("yyyy-MM-dd HH:mm:ss"))

                    Try : logg("Internal_activity_rule - isAllowed, machine " & machine_id & " part_running: " & bRunning_order.ToString) : Catch ex As Exception : End Try

                    'return 
                    Return bRunning_order
                Case "CALENDAR_TIME"
                    'machine id
                    If String.IsNullOrEmpty(machine_id) Then Return False

                    Dim bNowCalendar As Boolean
                    bNowCalendar = objws.fensavo_is_now_calendar_time(StrCompany_id, StrCompany_key, machine_id)

                    Try : logg("Internal_activity_rule - isAllowed, machine " & machine_id & " calendar time: " & bNowCalendar.ToString) : Catch ex As Exception : End Try

                    Return bNowCalendar
                Case "NO_RULE"
                    Return True
            End Select
        Catch ex As Exception
            logg("Exception in Internal_activity_rule - isAllowed, message: " & ex.Message)
        End Try

        ' Reached for unrecognised rule strings and after a caught exception, so both deny.
        Return False
    End Function

End Class
