''' <summary>
''' Writes the value, author, status and timestamp for one checklist row of an internal activity,
''' then can lock the row and finish the activity. Execute chains up to three objws calls, each
''' gated on the one before it succeeding, and reports the outcome in Success. ReturnValue carries
''' the finish flag back to the caller. Record_no serves as the key for the row write and as the
''' argument to the lock and finish calls.
''' </summary>
Public Class Internal_activity_commit_checklist_row
    Inherits Webservice_Write
    Dim company_id As String
    Dim company_key As String
    Dim intRecord_no As Integer
    Dim value As String
    Dim who As String
    Dim status As Integer
    Dim timestamp As DateTime
    Dim lock_row As Boolean
    Private finish_activity As Boolean
    Public ReadOnly Property FinishActivity() As Boolean
        Get
            Return finish_activity
        End Get

    End Property
    Public ReadOnly Property Record_no() As Integer
        Get
            Return intRecord_no
        End Get
    End Property
    Public Sub New(company_id As String,
                   company_key As String,
                   record_no As Integer,
                   value As String,
                   who As String,
                   status As Integer,
                   timestamp As DateTime,
                   lock_row As Boolean,
                   finish_activity As Boolean)
        Me.company_id = company_id
        Me.company_key = company_key
        Me.intRecord_no = record_no
        Me.value = value
        Me.who = who
        Me.status = status
        Me.timestamp = timestamp
        Me.lock_row = lock_row
        Me.finish_activity = finish_activity
        Success = False
    End Sub
    Public Overrides Sub Execute()

        ' Kompletterar internal activity enligt action list
        Try
            ' The timestamp is sent as text in yyyy-MM-dd HH:mm:ss form, and only a reply of
            ' exactly "OK" counts; any other reply leaves Success False and skips locking and
            ' finishing.
            If objws.fensavo_update_internal_activity_action_list_checklist_21_8_0(company_id, company_key, intRecord_no, value, who, timestamp.ToString("yyyy-MM-dd HH:mm:ss"), status) = "OK" Then
                ' uppdaterar internal_activity_action_list
                ' Locka checklist
                If lock_row Then
                    If objws.fensavo_internal_activity_lock_checklist_row(company_id, company_key, Record_no) Then
                        Success = True
                    End If
                Else
                    Success = True
                End If
                If finish_activity And Success Then
                    'avsluta aktivitet
                    Success = Success And objws.fensavo_finish_activity(company_id, company_key, Record_no)
                End If
            End If
            ' Set whether or not the writes succeeded, but skipped when an exception is thrown
            ' above.
            ReturnValue = finish_activity
        Catch ex As Exception
            Success = False
        End Try


    End Sub
End Class
