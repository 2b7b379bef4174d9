' A dialog in which the user picks the date and time at which a new internal activity should start
' after a previous one. When the form is shown, the date and time pickers are set to now and a
' background worker fetches two records from the web service: the new activity's record and the
' old activity's action record. When the worker finishes, it fills the info text and enables the
' controls. Create merges the picked date and time and starts the activity through
' Internal_activity. FinishActivty tells the caller whether the flow should continue.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class frmCreate_internal_activity_at_specific_time
    Private Touch As Boolean = False
    Private ActivityRecordNo As Integer
    ''' <summary>
    ''' The caller reads this after the dialog closes. It becomes True on a successful create or on
    ''' Skip, and False on Cancel or a failed create. It stays False if the form is closed any other
    ''' way.
    ''' </summary>
    Public FinishActivty As Boolean = False
    Private dsActivity As DataSet
    Private dsOldActivity As DataSet
    Private OldActivityRecordNo As Integer
    Private Employee As String

    Public Sub New(Employee As String, OldActivityRecordNo As String, ActivityRecordNo As Integer, Optional Touch As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.ActivityRecordNo = ActivityRecordNo
        Me.Touch = Touch
        ' CInt throws if the string is not numeric. The value is turned back into a string for the
        ' web service call.
        Me.OldActivityRecordNo = CInt(OldActivityRecordNo)
        Me.Employee = Employee
    End Sub
    Private Sub frmCreate_internal_activity_at_specific_time_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        modShared.CenterForm(Me, MyBase.Owner)
        If Touch Then
            Me.deDateEdit.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
            Me.teTimeEdit.Properties.TimeEditStyle = DevExpress.XtraEditors.Repository.TimeEditStyle.TouchUI
            ' In touch mode the height is capped at 210, and the form is resized to that height at
            ' the current maximum width.
            MaximumSize = New Size(MaximumSize.Width, 210)
            Me.Size = New Size(MaximumSize.Width, MaximumSize.Height)
        End If
    End Sub

    Private Sub frmCreate_internal_activity_at_specific_time_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.teTimeEdit.Time = Now()
        Me.deDateEdit.DateTime = Now()
        ' The IsBusy check avoids calling RunWorkerAsync while a fetch is still running, which
        ' would throw.
        If Not Me.bgwGet_activity_data.IsBusy Then
            Me.bgwGet_activity_data.RunWorkerAsync()
        End If
        translate()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        FinishActivty = False
        Me.Close()
    End Sub

    Private Sub btnSkip_Click(sender As Object, e As EventArgs) Handles btnSkip.Click
        FinishActivty = True
        Me.Close()
    End Sub
    Private Sub bgwGet_activity_data_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwGet_activity_data.DoWork
        Try
            ' This runs off the UI thread. Results go into fields that the completed handler
            ' reads. If a call throws, the exception is only logged and a field can stay Nothing,
            ' which the completed handler treats as a missing activity.
            dsActivity = objws.fensavo_get_internal_activity_record_no(StrCompany_id, StrCompany_key, ActivityRecordNo)
            dsOldActivity = objws.fensavo_get_internal_activity_action_list_record_no(StrCompany_id, StrCompany_key, CStr(OldActivityRecordNo))
        Catch ex As Exception
            logg("Exception in frmCreate_internal_activity_at_specific_time - bgwGet_activity_data_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwGet_activity_data_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles bgwGet_activity_data.RunWorkerCompleted
        ' Only the first row of each dataset's first table is used. If either dataset is invalid,
        ' only Skip is enabled, so the user can still close the dialog and continue.
        If modShared.ds_is_valid(dsActivity) AndAlso modShared.ds_is_valid(dsOldActivity) Then
            Dim new_activity_description As String = IIf(IsDBNull(dsActivity.Tables(0).Rows(0)("description")), "", dsActivity.Tables(0).Rows(0)("description"))
            Dim prev_activity_description As String = IIf(IsDBNull(dsOldActivity.Tables(0).Rows(0)("action_description")), "", dsOldActivity.Tables(0).Rows(0)("action_description"))
            lblInfo_1.Text = tlFensavo.Tl(4667) & " [" & prev_activity_description & "] " & tlFensavo.Tl(4668) & " [" & new_activity_description & "] " & tlFensavo.Tl(4669) & "."
            Me.btnCreate.Enabled = True
            Me.btnSkip.Enabled = True
            Me.teTimeEdit.Enabled = True
            Me.deDateEdit.Enabled = True
            ' Opening the date popup starts a date-then-time sequence, because deDateEdit_Closed
            ' opens the time popup next.
            If Touch Then Me.deDateEdit.ShowPopup()
        Else
            MsgBox("Aktiviteten som ska skapas hittas inte. Verifiera att aktiviteten finns och försök igen.")
            Me.btnSkip.Enabled = True
        End If
    End Sub

    Private Sub translate()
        Me.btnCreate.Text = tlFensavo.Tl(4895)
        Me.btnCancel.Text = tlFensavo.Tl(484)
        Me.btnSkip.Text = tlFensavo.Tl(4665)
        Me.lblInfo_2.Text = tlFensavo.Tl(4666)
        Me.Text = tlFensavo.Tl(4670)
    End Sub

    ''' <summary>
    ''' Chains the time picker after the date picker in touch mode. This fires whenever the date
    ''' popup closes.
    ''' </summary>
    Private Sub deDateEdit_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles deDateEdit.Closed
        If Touch Then
            Me.teTimeEdit.ShowPopup()
        End If
    End Sub

    ''' <summary>
    ''' In touch mode a tap anywhere on the editor opens its popup, not just the drop-down button.
    ''' </summary>
    Private Sub deDateEdit_MouseUp(sender As Object, e As MouseEventArgs) Handles deDateEdit.MouseUp
        If Touch Then
            Me.deDateEdit.ShowPopup()
        End If
    End Sub

    Private Sub teTimeEdit_MouseUp(sender As Object, e As MouseEventArgs) Handles teTimeEdit.MouseUp
        If Touch Then
            Me.teTimeEdit.ShowPopup()
        End If
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' Checked again because Create does not depend on the worker having succeeded.
            If modShared.ds_is_valid(dsActivity) AndAlso modShared.ds_is_valid(dsOldActivity) Then
                Dim Internal_activity_obj As New Internal_activity(dsActivity.Tables(0).Rows(0))
                ' The machine comes from the previous activity's action record. DBNull becomes an
                ' empty string.
                Internal_activity_obj.Machine_Id = IIf(IsDBNull(dsOldActivity.Tables(0).Rows(0)("machine_id")), "", dsOldActivity.Tables(0).Rows(0)("machine_id"))
                Internal_activity_obj.Schedule = Nothing
                'Add time and date to the same DateTime variable
                Dim activity_start_time As DateTime = New DateTime(deDateEdit.DateTime.Year, deDateEdit.DateTime.Month, deDateEdit.DateTime.Day, teTimeEdit.Time.Hour, teTimeEdit.Time.Minute, teTimeEdit.Time.Second)
                ' A returned record number above zero counts as success. Any other value keeps the
                ' dialog open.
                Dim from_internal_activity_record_number = Internal_activity_obj.start_activity(Employee, True, activity_start_time, 1)
                If from_internal_activity_record_number > 0 Then
                    'New internal activity was successfully created
                    FinishActivty = True
                    Me.Close()
                Else
                    MsgBox("Misslyckades med att skapa aktivitet.")
                    FinishActivty = False
                End If
            Else
                MsgBox("Kan inte skapa aktivitet. Aktiviteten hittas ej.")
            End If

        Catch ex As Exception
            ' Any exception during creation is logged and reported, and the dialog stays open for
            ' another try.
            logg("Exception in frmCreate_internal_activity_at_specific_time - btnCreate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Misslyckades med att skapa aktivitet.")
            FinishActivty = False
        End Try
    End Sub
End Class
