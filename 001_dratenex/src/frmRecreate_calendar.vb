''' <summary>
''' Lets the user pick source and target machines, source and target calendars and a date-time
''' window, then asks the web service to recreate the calendar with them. On load, the captions are
''' translated and the four combo boxes are filled from web-service datasets as "id : description"
''' items. The window defaults to the current date from 00:00:00 to 23:59:59. Saving first runs
''' verify_parameters, then splits the ids back out of the combo texts, joins each date text with
''' its picker's time, and calls fensavo_recreate_calendar under a temporary timeout. Loading and
''' saving share the objws service object, and errors are logged through logg rather than raised.
''' </summary>
Public Class frmRecreate_calendar
#Region "INIT FORM"
    ''' <summary>
    ''' Captions are set before the lists are filled; each step catches and logs its own errors, so
    ''' the form still opens if the service fails.
    ''' </summary>
    Private Sub frmRecreate_calendar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            translate_form()
            init_form()
        Catch ex As Exception
            logg("Errors occurred in frmRecreate_calendar_Load, message : " & ex.Message)
        End Try
    End Sub
    Private Sub init_form()
        Try
            ' The From and To combos get the same list, so any machine or calendar can be chosen
            ' on either side.
            get_machine_list_dx(cbxFrom_machine)
            get_machine_list_dx(cbxTo_machine)
            get_calendar_list_dx(cbxFrom_calendar)
            get_calendar_list_dx(cbxTo_calendar)

            dtpFrom_time.Format = DateTimePickerFormat.Time
            dtpFrom_time.ShowUpDown = True
            ' The first 10 characters of the current date-time text are used as the date part, so
            ' the start time defaults to midnight of today.
            dtpFrom_time.Value = CDate(Strings.Left(Now.ToString, 10) & " 00:00:00")

            ' The date combos hold plain text, and btnSave_Click later joins that text with the
            ' picker times.
            cbxFrom_date.Text = Strings.Left(Now.ToString, 10)
            cbxTo_date.Text = Strings.Left(Now.ToString, 10)

            dtpTo_time.Format = DateTimePickerFormat.Time
            dtpTo_time.ShowUpDown = True
            dtpTo_time.Value = CDate(Strings.Left(Now.ToString, 10) & " 23:59:59")
        Catch ex As Exception
            logg("Errors occurred in frmRecreate_calendar, init_form, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each item has the form "calendar_id : calendar_description", which btnSave_Click relies on
    ''' to read the id back as element 0.
    ''' </summary>
    Private Sub get_calendar_list_dx(cmbMachine_calendar As DevExpress.XtraEditors.ComboBoxEdit, Optional bolShow_none As Boolean = False)
        Dim dsCalendars As New DataSet
        Dim intPos As Integer = 0
        Try
            dsCalendars = objwsAdmin.fensavo_get_calendars(StrCompany_id, StrCompany_key)
            convertFromLocalToDBTime(dsCalendars)

            ' Clearing first means a repeated call replaces the items rather than adding them
            ' again.
            cmbMachine_calendar.Properties.Items.Clear()
            For Each row As DataRow In dsCalendars.Tables("object_shift_calendar").Rows
                ' intPos advances in step with the For Each, so it always indexes the current row.
                cmbMachine_calendar.Properties.Items.Add(dsCalendars.Tables("object_shift_calendar").Rows(intPos)("calendar_id") & " : " & dsCalendars.Tables("object_shift_calendar").Rows(intPos)("calendar_description"))
                intPos += 1
            Next
        Catch ex As Exception
            logg("Errors occurred in frmRecreate_calendar, get_calendar_list_dx, message : " & ex.Message)
        End Try
    End Sub
    Public Sub get_machine_list_dx(ByRef chosen_combobox As DevExpress.XtraEditors.ComboBoxEdit, Optional department As String = "", Optional bolAdd_none As Boolean = False, Optional bolIsParent As Boolean = False)
        Dim ds As DataSet
        Dim intPos As Integer = 0

        Try
            ' When BolProxy is set, the shared objws is replaced, and btnSave_Click later uses
            ' that same object.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If

            ' An empty department loads every machine; otherwise only that department's machines
            ' are loaded.
            If department = "" Then
                ds = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
            Else
                ds = objws.fensavo_get_machine_list_dep(StrCompany_id, StrCompany_key, department)
            End If

            ' If the dataset fails ds_is_valid, the combo keeps its old items, and no "none" entry
            ' is added.
            If ds_is_valid(ds) Then
                chosen_combobox.Properties.Items.Clear()
                For Each row As DataRow In ds.Tables("object_machines").Rows
                    chosen_combobox.Properties.Items.Add(ds.Tables("object_machines").Rows(intPos)("object_no").ToString & " : " & ds.Tables("object_machines").Rows(intPos)("object_description").ToString)
                    intPos = intPos + 1
                Next
                ' The optional extra entry is added after all machines, so it is always the last
                ' item.
                If bolAdd_none Then chosen_combobox.Properties.Items.Add(tlFensavo.Tl(833))
            End If
        Catch ex As Exception
            logg("error get_machine_list_dx(), " & ex.Message)
        End Try
    End Sub


    Private Sub translate_form()
        Try
            Me.gcRecreate_calendar.Text = tlFensavo.Tl(4007)
            Me.lblFrom_machine.Text = tlFensavo.Tl(3800)
            Me.lblFrom_calendar.Text = tlFensavo.Tl(4008)
            Me.lblFrom_date.Text = tlFensavo.Tl(4009)
            Me.lblTo_date.Text = tlFensavo.Tl(4010)
            Me.lblTo_machine.Text = tlFensavo.Tl(3801)
            Me.lblTo_calendar.Text = tlFensavo.Tl(4011)
            Me.lblTo_date.Text = tlFensavo.Tl(4010)
            Me.lblTo_time.Text = tlFensavo.Tl(4012)
            Me.btnClose.Text = tlFensavo.Tl(792)
            Me.btnSave.Text = tlFensavo.Tl(707)
            Me.Text = tlFensavo.Tl(4007)
        Catch ex As Exception
            logg("Errors occured in frmRecreate_calendar, translate_form, message : " & ex.Message)
        End Try
    End Sub
#End Region

#Region "BUTTONS"
    ''' <summary>
    ''' The form is closed and then disposed, so it cannot be shown again.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim timeout_backup As Integer
        Dim strFrom_datetime As String
        Dim strTo_datetime As String
        Dim intCalendar_from As Integer
        Dim intCalendar_to As Integer

        Dim strMachine_from As String
        Dim strMachine_to As String
        Dim strResult As String

        Try
            ' Nothing is sent unless every field has text.
            If Not verify_parameters() Then Exit Sub

            ' The button stays disabled while the service call runs, which blocks a second click;
            ' the outer Finally enables it again.
            btnSave.Enabled = False
            timeout_backup = objws.Timeout
            ' Element 0 of the text split on ":" is the object_no part of the "object_no :
            ' object_description" item.
            strMachine_from = divide(cbxFrom_machine.Text, ":")(0)
            strMachine_to = divide(cbxTo_machine.Text, ":")(0)
            ' Characters 11 to 18 of the formatted value are the time, for example "07:30:15",
            ' appended after a space to the date text.
            strFrom_datetime = cbxFrom_date.Text & " " & Format(dtpFrom_time.Value, "yyyy-MM-dd HH:mm:ss").Substring(11, 8)
            strTo_datetime = cbxTo_date.Text & " " & Format(dtpTo_time.Value, "yyyy-MM-dd HH:mm:ss").Substring(11, 8)
            ' The calendar items are built as "id : description", so element 0 is taken as the id;
            ' a non-numeric prefix makes CInt throw, and that is logged and reported below.
            intCalendar_from = CInt(divide(cbxFrom_calendar.Text, ":")(0))
            intCalendar_to = CInt(divide(cbxTo_calendar.Text, ":")(0))

            ' Timeout is in milliseconds, so this call gets 10 seconds; the previous value read
            ' above is put back after the call returns or fails.
            objws.Timeout = 10000
            Try
                strResult = objws.fensavo_recreate_calendar(StrCompany_id, StrCompany_key, strMachine_from, strMachine_to, intCalendar_from, intCalendar_to, strFrom_datetime, strTo_datetime, usFensavo.Username, True)
            Finally
                objws.Timeout = timeout_backup
            End Try

            ' The check ignores case, so "ok" also counts as success; any other reply shows the
            ' failure message.
            If UCase(strResult) = "OK" Then
                MsgBox(tlFensavo.Tl(4016), MsgBoxStyle.Information, StrApp)
                Me.Close()
                Me.Dispose()
            Else
                MsgBox(tlFensavo.Tl(4050), MsgBoxStyle.Critical, StrApp)
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSave_Click in frmRecreate_calendar, message : " & ex.Message)
            MsgBox(tlFensavo.Tl(4050), MsgBoxStyle.Critical, StrApp)
        Finally
            btnSave.Enabled = True
        End Try
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order, and the first blank field shows its label text plus the
    ''' text of entry 4013, then returns False. Only blank or whitespace text is rejected; the
    ''' format of dates and ids is not checked here. An exception inside the checks is logged, and
    ''' the function still returns True.
    ''' </summary>
    Private Function verify_parameters() As Boolean
        Try
            If Trim(cbxFrom_machine.Text) = "" Then
                MsgBox(tlFensavo.Tl(3800) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(cbxTo_machine.Text) = "" Then
                MsgBox(tlFensavo.Tl(3801) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(cbxFrom_calendar.Text) = "" Then
                MsgBox(tlFensavo.Tl(4008) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(cbxTo_calendar.Text) = "" Then
                MsgBox(tlFensavo.Tl(4011) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(cbxFrom_date.Text) = "" Then
                MsgBox(tlFensavo.Tl(4009) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(cbxTo_date.Text) = "" Then
                MsgBox(tlFensavo.Tl(4010) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(dtpFrom_time.Text) = "" Then
                MsgBox(tlFensavo.Tl(4014) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If

            If Trim(dtpTo_time.Text) = "" Then
                MsgBox(tlFensavo.Tl(4015) & " " & tlFensavo.Tl(4013), MsgBoxStyle.Exclamation, StrApp)
                Return False
            End If
        Catch ex As Exception
            logg("Errors occurred in frmRecreate_calendar, verify_parameters, message : " & ex.Message)
        End Try
        Return True
    End Function
#End Region

End Class
