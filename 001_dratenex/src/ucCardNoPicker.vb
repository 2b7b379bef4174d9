Imports DevExpress.XtraEditors


Public Class ucCardNoPicker
    Private dtpStartDate As DevExpress.XtraEditors.DateEdit
    Private dtpStopDate As DevExpress.XtraEditors.DateEdit
    Private dtpStartTime As DevExpress.XtraEditors.TimeEdit
    Private dtpStopTime As DevExpress.XtraEditors.TimeEdit

    Private Sub btnCardNoSelector_Click(sender As Object, e As EventArgs) Handles btnCardNoSelector.Click
        Dim frmSearchJob As New frmSearch
        Dim tmp_ds As New DataSet
        Dim StartDateSelected As DateTime
        Dim StopDateSelected As DateTime
        Dim Criteria As String = ""

        'Se proxy attiva riporto l'url ad un indirizzo raggiungibile dal pc client
        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If

        Try

            ' Takes the day from the date editor and the clock time from the time editor, so a
            ' start day and a start hour become one value.
            StartDateSelected = CDate(StartDate.DateTime.ToString("yyyy-MM-dd") & " " & StartTime.Time.ToString("HH:mm:ss"))
            StopDateSelected = CDate(StopDate.DateTime.ToString("yyyy-MM-dd") & " " & StopTime.Time.ToString("HH:mm:ss"))

            If IsNothing(StartDateSelected) = True Then
                MsgBox(tlFensavo.Tl(457) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Information)
                Exit Sub
            End If

            If IsNothing(StopDateSelected) = True Then
                MsgBox(tlFensavo.Tl(52) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Information)
                Exit Sub
            End If

            ' Equal start and stop values are accepted.
            If StopDateSelected < StartDateSelected Then
                MsgBox(tlFensavo.Tl(1665) & " " & LCase(Trim(tlFensavo.Tl(480))) & vbCrLf & tlFensavo.Tl(52) & " > " & tlFensavo.Tl(457), MsgBoxStyle.Information)
                Exit Sub
            End If

            '' SE ARRIVIAMO QUI, LE DATE INSERITE SONO CORRETTE:

            Criteria = "start_time>='" & StartDateSelected.ToString("yyyy-MM-dd HH:mm:ss") & "'"
            ' Both the chosen dates and times reach the filter. A card with no end_time is compared
            ' as 1900-01-01, so open cards always pass the upper bound.
            Criteria &= " and isnull(end_time, '1900-01-01') <= '" & StopDateSelected.ToString("yyyy-MM-dd HH:mm:ss") & "'"

            tmp_ds = objws.fensavo_search_card(StrCompany_id, StrCompany_key, Criteria)

            'Converto i datetime a locale
            convertFromLocalToDBTime(tmp_ds)

            ' No matching cards means the search dialog is not shown; Finally disposes it.
            If ds_is_valid(tmp_ds) = False Then
                MsgBox(tlFensavo.Tl(1662) & vbCrLf & "(" & tlFensavo.Tl(50) & ">" & StartDateSelected.ToShortDateString & ")", vbInformation)
                Exit Sub
            End If

            frmSearchJob.StrSearch_type = "card_no"
            frmSearchJob.DsSearch = tmp_ds
            frmSearchJob.ShowDialog()
            txtCardNo.Text = frmSearchJob.StrChoosen

        Catch ex As Exception
            ' Any failure here, including editors the host never assigned, is logged and shown to
            ' the user.
            logg("Errors occurred in ucCardNoPicker - btnCardNoSelector_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            frmSearchJob.Dispose()
        End Try
    End Sub

    Property CardNo As String
        Get
            Return txtCardNo.Text
        End Get
        Set(value As String)
            txtCardNo.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The host must assign these four editors before the button is used. The picker only reads
    ''' them.
    ''' </summary>
    Property StartDate As DateEdit
        Get
            Return dtpStartDate
        End Get
        Set(value As DateEdit)
            dtpStartDate = value
        End Set
    End Property

    Property StopDate As DateEdit
        Get
            Return dtpStopDate
        End Get
        Set(value As DateEdit)
            dtpStopDate = value
        End Set
    End Property

    Property StartTime As TimeEdit
        Get
            Return dtpStartTime
        End Get
        Set(value As TimeEdit)
            dtpStartTime = value
        End Set
    End Property

    Property StopTime As TimeEdit
        Get
            Return dtpStopTime
        End Get
        Set(value As TimeEdit)
            dtpStopTime = value
        End Set
    End Property

End Class
