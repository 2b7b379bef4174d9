''' <summary>
''' A form for choosing a date range (by default seven days ago through today) and submitting a web
''' service event tagged "CalculateHistoryPerDay". The constructor sets translated captions and the
''' default dates. The create button checks the range, loads the machine data synchronously and
''' reduces it to the lowest and highest object numbers. It then sends those numbers, the dates and
''' the username as JSON, and confirms the submitted range to the user. Failures are written to the
''' log instead of being shown.
''' </summary>
Public Class frmCalculateHistoryPerDay
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translateForm()
    End Sub

    Private Sub translateForm()
        Try
            Me.Text = ""
            Me.lblTitle.Text = tlFensavo.Tl(6463)
            Me.lblFromDate.Text = tlFensavo.Tl(4009)
            Me.lblToDate.Text = tlFensavo.Tl(4010)
            Me.btnCancel.Text = tlFensavo.Tl(484)
            Me.btnCreateEvent.Text = tlFensavo.Tl(6465)
            Me.deFromDate.EditValue = Today.AddDays(-7)
            Me.deToDate.EditValue = Today

        Catch ex As Exception
            logg("Exception occured in frmCalculateHistoryPerDay - translateForm, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            logg("Exception occured in frmCalculateHistoryPerDay - btnCancel_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreateEvent_Click(sender As Object, e As EventArgs) Handles btnCreateEvent.Click
        Try
            Dim param As String = ""
            Dim from_date_time As DateTime = CDate(deFromDate.EditValue)
            Dim to_date_time As DateTime = CDate(deToDate.EditValue)
            ' The chosen To date arrives at midnight, so adding 23:59:59 makes the whole final day
            ' part of the range; picking the same day for both dates therefore passes the check
            ' below.
            to_date_time = to_date_time.AddHours(23)
            to_date_time = to_date_time.AddMinutes(59)
            to_date_time = to_date_time.AddSeconds(59)

            If from_date_time > to_date_time Then
                MsgBox(tlFensavo.Tl(6668))
                Exit Sub
            End If

            Dim ds As DataSet = usFensavo.dataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Machine))

            ' When no machine rows are found, the failure is only logged and the user sees no
            ' message.
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                ' Building parameter for the Event.

                Dim machine_from As String = ""
                Dim machine_to As String = ""

                ' The numbers are compared as lowercase strings, and the empty string marks "not
                ' set yet". For example, "B2", "a1" and "C3" give a range from "a1" to "c3".
                For Each row As DataRow In ds.Tables(0).Rows
                    Dim object_no As String = CStr(row("object_no"))
                    object_no = object_no.ToLower
                    If object_no < machine_from OrElse machine_from = "" Then machine_from = object_no
                    If object_no > machine_to OrElse machine_to = "" Then machine_to = object_no
                Next

                Dim jo As New GenericJsonDictionary From {
                    {"machine_from", machine_from},
                    {"machine_to", machine_to},
                    {"from_date", CDate(deFromDate.EditValue).ToString("yyyy-MM-dd HH:mm:ss")},
                    {"to_date", CDate(deToDate.EditValue).AddHours(23).AddMinutes(59).AddSeconds(59).ToString("yyyy-MM-dd HH:mm:ss")},
                    {"signature", usFensavo.Username}
                }
                param = jo.ToJson

                ' Formatting Now and parsing it back with CDate drops the fractional seconds from
                ' the event timestamp.
                objws.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, CDate(Now.ToString("yyyy-MM-dd HH:mm:ss")), param, "N", -1, "", "CalculateHistoryPerDay")
                ' The [x] and [y] placeholders in the translated message are replaced with the
                ' submitted start and end times.
                MsgBox(tlFensavo.Tl(6667).Replace("[x]", CDate(deFromDate.EditValue).ToString("yyyy-MM-dd HH:mm:ss")).Replace("[y]", CDate(deToDate.EditValue).AddHours(23).AddMinutes(59).AddSeconds(59).ToString("yyyy-MM-dd HH:mm:ss")))

            Else
                logg("Exception occured in frmCalculateHistoryPerDay - btnCreateEvent_Click, No machines found, can not continue.")
            End If

        Catch ex As Exception
            logg("Exception occured in frmCalculateHistoryPerDay - btnCancel_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
