''' <summary>
''' A dialog that either creates a new bundle header for a machine or updates the name and planned
''' start of an existing one. The mode is chosen by the record number given to Initialize: -1 means
''' create, and any other value is the header to update. On Load, the Create button caption is
''' picked from that mode. On Create, the start timestamp is built from separate date and time
''' editors and sent to the matching web service call, and the form closes only when the service
''' replies "ok".
''' </summary>
Public Class frmCreateBundle
    Private strMachineID As String
    ''' <summary>
    ''' -1 selects create mode; any other value is passed to the update call as the record to
    ''' change.
    ''' </summary>
    Private intRecordNo As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Must run before the form loads, since TranslateForm reads intRecordNo to choose the button
    ''' caption. An empty start time defaults both editors to now; otherwise the text is parsed with
    ''' CDate under the current culture, and a parse failure is only logged, leaving the editors as
    ''' they were.
    ''' </summary>
    Public Sub Initialize(intRecordNo As Integer, strMachineID As String, name As String, strStartTime As String)
        Try
            Me.strMachineID = strMachineID
            Me.intRecordNo = intRecordNo
            txtName.Text = name
            If strStartTime = "" Then
                dteStartDate.DateTime = Now
                dteStartTime.Time = Now
            Else
                Dim dtStartTime = CDate(strStartTime)
                dteStartDate.DateTime = dtStartTime
                dteStartTime.Time = dtStartTime
            End If

        Catch ex As Exception
            logg("Exception occured in frmCreateBundle - Initialize, message: " & ex.Message)
        End Try
    End Sub

    Private Sub TranslateForm()
        Try
            If intRecordNo = -1 Then
                btnCreate.Text = tlFensavo.Tl(515)
            Else
                btnCreate.Text = tlFensavo.Tl(169)
            End If

            lblName.Text = tlFensavo.Tl(37)
            btnCancel.Text = tlFensavo.Tl(484)
            lblPlannedStartTime.Text = tlFensavo.Tl(2692)
            Me.Text = tlFensavo.Tl(5518)
        Catch ex As Exception
            logg("Exception occured in frmCreateBundle - TranslateForm, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmCreateBundle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CenterForm(Me, Me.Owner)

            TranslateForm()
        Catch ex As Exception
            logg("Exception occured in frmCreateBundle - frmCreateBundle_Load, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            ' An empty name silently cancels the action and keeps the dialog open.
            If String.IsNullOrEmpty(txtName.Text) Then
                Exit Sub
            End If

            ' The date comes only from the date editor and the time only from the time editor, so
            ' a time of 7:05 pm yields a value ending in " 19:05:00".
            Dim strStartTime = dteStartDate.DateTime.ToString("yyyy-MM-dd") & " " & dteStartTime.Time.ToString("HH:mm:ss")

            If intRecordNo = -1 Then
                ' Any reply other than "ok" keeps the dialog open with no message, and exceptions
                ' are only logged, not shown to the user.
                If objws.fensavo_create_bundle_header(StrCompany_id, StrCompany_key, strMachineID, txtName.Text, Now.ToString("yyyy-MM-dd HH:mm:ss"), strStartTime) = "ok" Then
                    Me.Close()

                End If
            Else
                ' The update identifies the header by its record number, not by machine ID.
                If objws.fensavo_update_bundle_header(StrCompany_id, StrCompany_key, intRecordNo, txtName.Text, Now.ToString("yyyy-MM-dd HH:mm:ss"), strStartTime) = "ok" Then
                    Me.Close()

                End If
            End If


        Catch ex As Exception
            logg("Exception occured in frmCreateBundle - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
