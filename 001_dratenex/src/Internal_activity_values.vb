''' <summary>
''' Tracks the scheduling state of one activity for a machine and part: when it was last scheduled,
''' the amount at that time, the next planned run and the real start time. init_values filters a
''' preloaded DataSet, falls back to a service query, and creates a new service record when neither
''' gives data. The public fields can then be changed, and commit writes them back by record_no.
''' Unset dates are held as #12:00:00 AM# and sent to the service as empty strings.
''' </summary>
Public Class Internal_activity_values
    Public record_no As Integer
    Public company_id As String
    Public machine_id As String
    Public part_no As String
    Public activity_id As Integer
    Public last_scheduled As Date
    Public amount_last_scheduled As Double
    Public next_run_scheduled As Date
    Public real_start_time As Date

    Public Sub New(ByVal company_id As String, ByVal machine_id As String, ByVal part_no As String, ByVal activity_id As Integer)
        Me.company_id = company_id
        Me.machine_id = machine_id
        Me.part_no = part_no
        Me.activity_id = activity_id

    End Sub
    ''' <summary>
    ''' Builds a RowFilter on part_no, machine_id and activity_id, doubling single quotes inside
    ''' values, so a part number AB'1 becomes 'AB''1'. When the caller's set or the filtered result
    ''' fails ds_is_valid, the single record is fetched from objws instead. Returns Nothing only
    ''' after an exception.
    ''' </summary>
    Private Function get_internal_activity_values(ByRef dsInternal_activity_values As DataSet) As DataSet
        Try
            Dim dsInt_act_val As New DataSet
            Dim dvInt_act_val As DataView
            If ds_is_valid(dsInternal_activity_values) Then
                dvInt_act_val = New DataView(dsInternal_activity_values.Tables(0))

                Dim strWhere As String
                strWhere &= "part_no = '" & Replace(part_no, "'", "''") & "'"
                strWhere &= " AND "
                strWhere &= "machine_id = '" & Replace(machine_id, "'", "''") & "'"
                strWhere &= " AND "
                strWhere &= "activity_id = '" & activity_id.ToString() & "'"
                dvInt_act_val.RowFilter = (strWhere)
                dsInt_act_val.Tables.Add(dvInt_act_val.ToTable())
            End If

            If Not ds_is_valid(dsInt_act_val) Then
                dsInt_act_val = objws.fensavo_get_internal_activity_values(StrCompany_id, StrCompany_key, machine_id, part_no, activity_id)
            End If

            Return dsInt_act_val
        Catch ex As Exception
            logg("Exception in Internal_activity_values - get_internal_activity_values, message: " & ex.Message)
        End Try
        Return Nothing
    End Function

    Public Sub init_values(Optional ByRef dsInternal_activity_values As DataSet = Nothing)
        Try
            Dim dsInt_act_val As DataSet
            dsInt_act_val = get_internal_activity_values(dsInternal_activity_values)
            If ds_is_valid(dsInt_act_val) Then

                ' If several rows match, each row overwrites the fields in turn, so the last row
                ' wins.
                For Each row As DataRow In dsInt_act_val.Tables(0).Rows
                    ' A column missing from the result leaves its field at the prior value. A NULL
                    ' value gives -1 or #12:00:00 AM#.
                    If row.Table.Columns.Contains("record_no") Then
                        If IsDBNull(row("record_no")) Then
                            record_no = -1
                        Else
                            record_no = row("record_no")
                        End If
                    End If

                    If row.Table.Columns.Contains("last_scheduled") Then
                        If IsDBNull(row("last_scheduled")) Then
                            last_scheduled = #12:00:00 AM#
                        Else
                            last_scheduled = row("last_scheduled")
                        End If
                    End If

                    If row.Table.Columns.Contains("amount_last_scheduled") Then
                        If IsDBNull(row("amount_last_scheduled")) Then
                            amount_last_scheduled = -1
                        Else
                            amount_last_scheduled = row("amount_last_scheduled")
                        End If
                    End If

                    If row.Table.Columns.Contains("next_run_scheduled") Then
                        If IsDBNull(row("next_run_scheduled")) Then
                            next_run_scheduled = #12:00:00 AM#
                        Else
                            next_run_scheduled = row("next_run_scheduled")
                        End If
                    End If

                    If row.Table.Columns.Contains("real_start_time") Then
                        If IsDBNull(row("real_start_time")) Then
                            real_start_time = #12:00:00 AM#
                        Else
                            real_start_time = row("real_start_time")
                        End If
                    End If
                Next
            Else
                ' No data was found, so the fields are reset to their unset values before a new
                ' record is created on the service.
                last_scheduled = #12:00:00 AM#
                amount_last_scheduled = -1
                next_run_scheduled = #12:00:00 AM#
                real_start_time = #12:00:00 AM#

                create_new()
            End If
        Catch ex As Exception
            logg("Exception in Internal_activity_values - init_values, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The number returned by the service becomes record_no. On failure record_no keeps its
    ''' previous value and the error is only logged.
    ''' </summary>
    Private Sub create_new()
        Try
            record_no = objws.fensavo_create_internal_activity_value(StrCompany_id, StrCompany_key, machine_id, part_no, activity_id)
        Catch ex As Exception
            logg("Exception in Internal_activity_values - create_new, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Dates equal to #12:00:00 AM# are sent as empty strings and others as yyyy-MM-dd HH:mm:ss.
    ''' amount_last_scheduled is sent as is, including -1.
    ''' </summary>
    Public Sub commit()
        Try
            objws.fensavo_update_internal_activity_values_21_8_0(record_no, StrCompany_id, StrCompany_key, machine_id, part_no, activity_id, IIf(last_scheduled = #12:00:00 AM#, "", last_scheduled.ToString("yyyy-MM-dd HH:mm:ss")), amount_last_scheduled, _
                                                             IIf(next_run_scheduled = #12:00:00 AM#, "", next_run_scheduled.ToString("yyyy-MM-dd HH:mm:ss")), IIf(real_start_time = #12:00:00 AM#, "", real_start_time.ToString("yyyy-MM-dd HH:mm:ss")))
        Catch ex As Exception
            logg("Exception in Internal_activity_values - commit, message: " & ex.Message)
        End Try
    End Sub
End Class
