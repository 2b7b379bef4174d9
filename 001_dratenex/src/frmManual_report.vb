''' <summary>
''' Lets an operator record a good quantity for one machine by hand, stamped with a chosen date and
''' time. The constructor stores the machine id, sets both pickers to the current moment and applies
''' translated captions. The button handler sends a receive_good_qty call and reduces its reply to
''' one result string. It then shows a message that matches that string and, on success, raises
''' ManualReportCreated for listeners.
''' </summary>
Public Class frmManual_report
    Private machine_id As String

    Public Event ManualReportCreated()

    Public Sub New(ByVal machine_id As String)

        InitializeComponent()
        Me.machine_id = machine_id
        ' Date and time are kept in separate editors; the click handler later joins deDate's date
        ' part with teTime's time part.
        deDate.EditValue = Now.Date
        teTime.EditValue = Now
        TranslateForm()

    End Sub

    Private Sub TranslateForm()

        Try
            Me.Text = tlFensavo.Tl(5964)
            lblDate.Text = tlFensavo.Tl(41)
            lblQuantity.Text = tlFensavo.Tl(2709)
            btnManual_report.Text = tlFensavo.Tl(588)
        Catch ex As Exception
            logg("Exception occured in frmManual_report - TranslateForm, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnManual_report_Click(sender As Object, e As EventArgs) Handles btnManual_report.Click

        Try
            ' Produces text shaped like "yyyy-MM-dd HH:mm:ss". It always contains at least the
            ' joining space, so in practice the check below depends only on quantity and employee.
            Dim str_date As String = deDate.DateTime.ToString("yyyy-MM-dd") & " " & teTime.Time.ToString("HH:mm:ss")
            Dim quantity As Double = seQuantity.Value
            Dim employee As String = usFensavo.Username
            Dim res As String = ""

            ' A zero quantity or an empty username skips the call. res then stays "", so the
            ' generic message with text 5966 is shown.
            If str_date <> "" And quantity <> 0 And employee <> "" Then

                Dim msg As New FensavoJsonSendData(FensavoJsonFunctions.Functions.receive_good_qty)
                Dim answer As New FensavoReturnData

                msg.AddValue("machine_id", machine_id)
                ' No card is involved here, so Int32.MinValue is sent as the card_no text and
                ' every order and location field is left blank.
                msg.AddValue("card_no", CStr(Int32.MinValue))
                msg.AddValue("trans_time", str_date)
                msg.AddValue("assign_p_order", False)
                msg.AddValue("manufactorderno", "")
                msg.AddValue("manufactrow", "")
                msg.AddValue("manufactorder_line_no", "")
                msg.AddValue("warehouse_location", "")
                msg.AddValue("employee", employee)
                msg.AddValue("good_qty", quantity)
                answer = msg.Execute

                ' call_code 0 counts as success. Otherwise a nonzero numeric translation id is
                ' preferred over the raw call_message text.
                If answer.call_code = 0 Then
                    res = "OK"
                ElseIf answer.call_message_translation <> 0 AndAlso IsNumeric(answer.call_message_translation) Then
                    res = tlFensavo.Tl(answer.call_message_translation)
                Else
                    res = answer.call_message
                End If

            End If

            If res = "" Then
                MsgBox(tlFensavo.Tl(5966))
            ElseIf res = "error, no card_no found" Then
                MsgBox(tlFensavo.Tl(5966) & Chr(13) & Chr(10) & tlFensavo.Tl(5967))
            ElseIf IsNumeric(res) Then
                MsgBox(tlFensavo.Tl(CInt(res)), MsgBoxStyle.Critical, StrApp)
            ElseIf res <> "OK" Then
                MsgBox(res, MsgBoxStyle.Critical, StrApp)
            ElseIf res = "OK" Then
                Dim f As New frmThree_second_message
                Dim msg As New frmThree_second_message
                msg.message = tlFensavo.Tl(2686)
                msg.Font = New Font("Microsoft Sans Serif", 14.25, FontStyle.Bold)
                msg.text_align = "middlecenter"
                msg.Size = New Point(285, 100)
                ' The confirmation is positioned relative to this form, and its delay is set to
                ' 1500.
                msg.parent_control = Me
                msg.delay = 1500
                msg.Show()
                ' Listeners are notified only on the "OK" path, after the confirmation has been
                ' shown.
                RaiseEvent ManualReportCreated()
            End If
        Catch ex As Exception
            logg("Exception occured in frmManual_report - btnManual_report_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub frmManual_report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToParent()
    End Sub

End Class
