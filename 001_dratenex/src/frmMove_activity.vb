''' <summary>
''' A dialog that moves an activity, identified by the record number passed to its constructor, to a
''' new date, time and type. After the form is shown, a background worker fetches the activity and
''' the list of activity types through the web service, and its completion handler fills the type
''' combobox, the pickers and the info label on the UI thread. The Move button sends the new values
''' back and closes the form only on success, setting Updated so the caller can tell whether
''' anything changed.
''' </summary>
Public Class frmMove_activity

    ''' <summary>
    ''' Record number of the activity being moved, used both when fetching and when moving it.
    ''' </summary>
    Private record_no As Integer
    ''' <summary>
    ''' Written by the worker thread in DoWork and read only afterwards in RunWorkerCompleted.
    ''' </summary>
    Private dsActivity, dsTypes As DataSet
    ''' <summary>
    ''' Becomes True only after the service reports a successful move.
    ''' </summary>
    Private bolUpdated As Boolean


    'public constructor so we can pass on the record_no
    Public Sub New(record_no As Integer)
        InitializeComponent()
        ' Stored before any data is loaded, because DoWork and btnMove_Click both depend on it.
        Me.record_no = record_no
        translate()
    End Sub

    ''' <summary>
    ''' The caller can read this after the dialog closes, for example to decide whether to reload
    ''' its data.
    ''' </summary>
    ReadOnly Property Updated As Boolean
        Get
            Return bolUpdated
        End Get
    End Property

    ''' <summary>
    ''' Sets captions from translation texts; lblInfo_1 keeps the literal "[Activity]" until the
    ''' real description has loaded.
    ''' </summary>
    Sub translate()
        Try
            Me.Text = tlFensavo.Tl(4689)
            btnCancel.Text = tlFensavo.Tl(484)
            btnMove.Text = tlFensavo.Tl(4689)
            lblInfo_1.Text = tlFensavo.Tl(4692) & " [Activity] " & tlFensavo.Tl(4693)
            lblInfo_2.Text = tlFensavo.Tl(4690)
            lblInfo_3.Text = tlFensavo.Tl(4691)
        Catch ex As Exception
            logg("Exception in frmMove_activity - translate, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub frmMove_activity_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Positions the dialog over the form that owns it.
        CenterForm(Me, Owner)
    End Sub

    Private Sub frmMove_activity_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The IsBusy check avoids starting the worker again while it runs, since RunWorkerAsync
        ' throws in that case.
        Try
            ' when form has been shown get the activity data from the agent, populate the types combobox and set the datetimepickers to the current date/time of the activity
            If bgwGet_activity_data.IsBusy <> True Then bgwGet_activity_data.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in frmMove_activity - Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwGet_activity_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_activity_data.DoWork
        Try
            ' Runs off the UI thread, so it only stores results; on failure the error is logged
            ' and the completion handler still runs.
            dsActivity = objws.fensavo_get_internal_activity_action_list_record_no(StrCompany_id, StrCompany_key, CStr(record_no))
            dsTypes = objws.fensavo_get_internal_activity_types(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmMove_activity - bgwGet_activity_data_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwGet_activity_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_activity_data.RunWorkerCompleted
        Try
            If ds_is_valid(dsTypes) Then
                'dsTypes contains all available activity types based on picktypes setup so populate combobox
                ceActivity_type.Properties.Items.Clear()
                ' The placeholder at index 0 has ID -1 and is the fallback selection.
                ceActivity_type.Properties.Items.Add(New TextToID(-1, "<Ingen>"))
                For Each dr As DataRow In dsTypes.Tables(0).Rows
                    Dim id As Integer = dr("record_no")
                    Dim Code As String = IIf(IsDBNull(dr("code")), "", dr("code"))
                    Dim Description As String = IIf(IsDBNull(dr("description")), "", dr("description"))
                    ' Rows missing a code or description are skipped; code "A1" with description
                    ' "Call" shows as "A1: Call".
                    If Not String.IsNullOrEmpty(Code) AndAlso Not String.IsNullOrEmpty(Description) Then
                        ceActivity_type.Properties.Items.Add(New TextToID(id, Code & ": " & Description))
                    End If
                Next
            End If
            ' Only the first row of the activity result is read.
            If ds_is_valid(dsActivity) Then
                'the rows in dsActivity will contain the time of the activity as well as its type and action_description
                Dim actDate As DateTime = IIf(IsDBNull(dsActivity.Tables(0).Rows(0).Item("create_date")), Nothing, dsActivity.Tables(0).Rows(0).Item("create_date"))
                ' A null type falls back to -1.
                Dim actType As Integer = IIf(IsDBNull(dsActivity.Tables(0).Rows(0).Item("type")), "-1", dsActivity.Tables(0).Rows(0).Item("type"))
                Dim actDescription As String = IIf(IsDBNull(dsActivity.Tables(0).Rows(0).Item("action_description")), "", dsActivity.Tables(0).Rows(0).Item("action_description"))
                'populate date and time picker with the current date and time of the activity
                If actDate <> Nothing Then
                    ' Both pickers get the full value; btnMove later takes only the date part of
                    ' one and the time part of the other.
                    teTimeEdit.EditValue = actDate
                    deDateEdit.EditValue = actDate
                Else
                    teTimeEdit.EditValue = Now
                    deDateEdit.EditValue = Now
                End If
                'set the correct activity type in the combobox
                If Not String.IsNullOrEmpty(actType) Then
                    ceActivity_type.SelectedItem = actType
                Else
                    ceActivity_type.SelectedIndex = 0
                End If
                'set the regarding activity on lblinfo_1
                If Not String.IsNullOrEmpty(actDescription) Then
                    ' Replaces the "[Activity]" text set in translate with the activity's own
                    ' description.
                    lblInfo_1.Text = tlFensavo.Tl(4692) & " " & actDescription & " " & tlFensavo.Tl(4693)
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmMove_activity - bgwGet_activity_data_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Finally
            ' Runs in every case, so the controls are enabled even when loading failed.
            btnMove.Enabled = True
            ceActivity_type.Enabled = True
            teTimeEdit.Enabled = True
            deDateEdit.Enabled = True
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancelling leaves Updated False so the caller makes no changes.
        bolUpdated = False
        Me.Close()
    End Sub

    Private Sub btnMove_Click(sender As Object, e As EventArgs) Handles btnMove.Click
        Try
            ' Takes the date from the date picker and the time from the time picker, so a date
            ' picked there combined with 14:30:00 gives that day at 14:30:00.
            Dim newActivityDateTime As New DateTime(deDateEdit.EditValue.year, deDateEdit.EditValue.month, deDateEdit.EditValue.day, teTimeEdit.EditValue.hour, teTimeEdit.EditValue.minute, teTimeEdit.EditValue.second)
            ' If the placeholder is chosen, this is -1.
            Dim newActivityType As String = CType(ceActivity_type.SelectedItem, TextToID).ID

            Dim answer As MsgBoxResult = MsgBox("Är du säker på att du vill ändra aktivitetens tid och typ?", MsgBoxStyle.YesNo, "Flytta aktivitet")
            If answer = MsgBoxResult.Yes Then
                ' When the service returns False, the form stays open and Updated stays False.
                If objws.fensavo_move_internal_activity(StrCompany_id, StrCompany_key, record_no, newActivityDateTime.ToString("yyyy-MM-dd HH:mm:ss"), newActivityType) Then
                    bolUpdated = True
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Errors are only logged and the dialog stays open.
            logg("Exception in frmMove_activity - btnMove_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
