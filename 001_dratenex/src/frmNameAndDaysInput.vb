' Shows a dialog where the user lists, creates, edits and deletes named overview entries for one
' of four overview kinds, each entry optionally carrying a day count. Every server exchange is a
' FensavoJsonSendData request on overview_information. The request's "feature" is get, save_new,
' update or delete, and its "system_function" comes from the query type given to the constructor.
' On load the form sets captions, restricts editing by user type and fills the grid. Edit copies
' the selected row into the editor fields and keeps its record numbers and owner for Update. Each
' successful save, update or delete reloads the grid and then clears that state through
' ClearSelection.
Imports eltevik.eltevik.FensavoJsonFunctions

Public Class frmNameAndDaysInput
    Private strSql_query As String
    Private strName As String
    ''' <summary>
    ''' Record number of the row being worked on, with -1 meaning none. The constructor's value
    ''' picks the row to focus after loading, Edit overwrites it, and Update sends it.
    ''' </summary>
    Private intRecordNo As Integer = -1
    ''' <summary>
    ''' Set by Edit to the row's linked days record, or -1 when the row has none (DBNull). Update
    ''' sends it unchanged.
    ''' </summary>
    Private intDaysRecordNo As Integer = -1
    ''' <summary>
    ''' Owner of the row loaded by Edit. Update compares it with the current user before sending
    ''' anything.
    ''' </summary>
    Private strUsername As String
    ''' <summary>
    ''' Chooses the system_function sent with every request and which day controls and captions are
    ''' shown. Only four values are recognised; any other leaves those Select Case blocks without
    ''' effect.
    ''' </summary>
    Private strQuery_type As String
    Private dictQuery_map As New Dictionary(Of String, Integer)
    Public ReadOnly Property All_users As Boolean
        Get
            Return cbxGlobal.Checked
        End Get
    End Property
    Public ReadOnly Property Overview_Name As String
        Get
            Return strName
        End Get
    End Property
    ''' <summary>
    ''' With the default "custom_overview", no Select Case branch matches, so requests carry no
    ''' system_function, the title is not set and the days editor stays visible.
    ''' </summary>
    Public Sub New(Optional record_no As Integer = -1, Optional Query_type As String = "custom_overview")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        intRecordNo = record_no
        strQuery_type = Query_type

    End Sub
    ''' <summary>
    ''' Fetches the overview rows from the server. It returns an empty DataSet rather than Nothing
    ''' on a non-zero call_code or an exception, so the grid then binds nothing.
    ''' </summary>
    Private Function LoadData() As DataSet
        Dim dsRet As New DataSet
        Try
            Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.overview_information)

            js.AddValue("username", usFensavo.Username)
            js.AddValue("feature", "get")

            Select Case strQuery_type
                Case "machine_overview"
                    js.AddValue("system_function", "machine_overview")
                    js.AddValue("function_variable", "user_overview_menu")
                Case "finished_orders_overview"
                    js.AddValue("system_function", "finished_orders_overview")
                    js.AddValue("function_variable", "user_overview_menu")
                Case "running_orders_overview"
                    js.AddValue("system_function", "running_orders_overview")
                    js.AddValue("function_variable", "user_overview_menu")
                Case "scrap_overview"
                    js.AddValue("system_function", "scrap_overview")
                    js.AddValue("function_variable", "user_overview_menu")
            End Select

            Dim rd As FensavoReturnData = js.Execute

            ' A call_code of 0 means success; any other code leaves dsRet empty without a message.
            If rd.call_code = 0 Then
                dsRet = rd.GetReturnValue
            End If


        Catch ex As Exception
            logg("Exception in ucSQl_query_input - load_overview, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return dsRet

    End Function
    Private Sub load_overview_list()
        Try
            Dim ds As DataSet = LoadData()

            ' Unbinds and drops the old columns so they are rebuilt from the new table before
            ' captions and visibility are applied.
            gcOverview.DataSource = Nothing
            gvOverview.Columns.Clear()

            If ds IsNot Nothing Then
                If ds.Tables.Count > 0 Then
                    gcOverview.DataSource = ds.Tables(0)

                    ' All of these columns are expected in the first table. Any exception during
                    ' setup is caught and logged below, and the remaining steps are skipped.
                    gvOverview.Columns("record_no").Visible = False
                    gvOverview.Columns("company_id").Visible = False
                    gvOverview.Columns("days").Visible = False
                    gvOverview.Columns("days_record_no").Visible = False
                    ' Days are shown only for the two kinds whose editor keeps the days control,
                    ' matching what translate hides.
                    If strQuery_type = "scrap_overview" OrElse strQuery_type = "finished_orders_overview" Then
                        gvOverview.Columns("days").Visible = True
                    End If

                    gvOverview.Columns("record_no").Caption = tlFensavo.Tl(2239)
                    gvOverview.Columns("company_id").Caption = tlFensavo.Tl(1877)
                    gvOverview.Columns("username").Caption = tlFensavo.Tl(3561)
                    gvOverview.Columns("string_value").Caption = tlFensavo.Tl(37)
                    gvOverview.Columns("available_for_all").Caption = tlFensavo.Tl(3870)

                    ' Orders the visible columns as name, days (when shown), owner, then the
                    ' shared flag.
                    gvOverview.Columns("string_value").VisibleIndex = 0
                    If gvOverview.Columns("days").Visible Then gvOverview.Columns("days").VisibleIndex = 1
                    gvOverview.Columns("username").VisibleIndex = 2
                    gvOverview.Columns("available_for_all").VisibleIndex = 3

                    ' Refocuses the remembered record. Save, update and delete reload before
                    ' ClearSelection, so the row last picked with Edit is focused again when it
                    ' still exists.
                    If intRecordNo <> -1 Then
                        Dim intIdx As Integer = gvOverview.LocateByValue("record_no", intRecordNo)
                        ' Integer.MinValue is treated as "not found", leaving the focus where
                        ' binding put it.
                        If intIdx <> Integer.MinValue Then
                            gvOverview.FocusedRowHandle = intIdx
                        End If
                    End If

                End If
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_inpu - load_overview, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' translate runs first so captions and the days controls are set before the grid loads, and
    ''' validate_user locks fields before the user can type.
    ''' </summary>
    Private Sub ucSql_query_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate()
        validate_user()
        load_overview_list()

    End Sub
    Private Sub validate_user()
        ' Users with a type below 9 cannot change the name or the shared flag. The buttons and the
        ' days editor stay enabled.
        If usFensavo.Usertype < 9 Then
            tbxName.Enabled = False
            cbxGlobal.Enabled = False
        End If
    End Sub
    Private Sub translate()
        lblName.Text = tlFensavo.Tl(37)

        btnCancel.Text = tlFensavo.Tl(792)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnSave_new.Text = tlFensavo.Tl(515)

        cbxGlobal.Text = tlFensavo.Tl(2196)
        lblDays.Text = tlFensavo.Tl(632)

        ' Sets the title per kind and hides the days label and editor for the machine and running
        ' order kinds, which never check a day count.
        Select Case strQuery_type
            Case "machine_overview"
                Me.Text = tlFensavo.Tl(1977)
                lblDays.Visible = False
                seDays.Visible = False

            Case "finished_orders_overview"
                Me.Text = tlFensavo.Tl(1976)

            Case "running_orders_overview"
                Me.Text = tlFensavo.Tl(1978)
                lblDays.Visible = False
                seDays.Visible = False

            Case "scrap_overview"
                Me.Text = tlFensavo.Tl(1979)
        End Select

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads only the first selected row into the editor. record_no and username are read without a
    ''' DBNull check, while the other fields fall back to "", False and 0.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvOverview.SelectedRowsCount > 0 Then
                Dim drRow As DataRow = gvOverview.GetDataRow(gvOverview.GetSelectedRows(0))
                intRecordNo = drRow("record_no")
                ' Keeps -1 for a missing days record, the same value ClearSelection uses.
                intDaysRecordNo = IIf(IsDBNull(drRow("days_record_no")), -1, drRow("days_record_no"))
                strUsername = drRow("username")

                Dim _name As String
                ' Each field has its own Try so one unreadable value becomes its default without
                ' losing the others.
                Try
                    _name = IIf(IsDBNull(drRow("string_value")), "", drRow("string_value"))
                Catch ex As Exception
                    _name = ""
                End Try

                Dim _avail_for_all As Boolean
                Try
                    _avail_for_all = IIf(IsDBNull(drRow("available_for_all")), False, drRow("available_for_all"))
                Catch ex As Exception
                    _avail_for_all = False
                End Try

                Dim _days As Integer
                Try
                    _days = IIf(IsDBNull(drRow("days")), 0, drRow("days"))
                Catch ex As Exception
                    _days = 0
                End Try

                tbxName.Text = _name
                cbxGlobal.Checked = _avail_for_all
                seDays.Value = _days
            Else
                MsgBox("Please select a row to edit.", vbInformation, "Edit")
            End If

        Catch ex As Exception
            logg("Exception in frmNameAndDaysInput - btnEdit_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected row only when its owner matches the current user; otherwise message
    ''' 6649 is shown and nothing is sent.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvOverview.SelectedRowsCount > 0 Then
                Dim drRow As DataRow = gvOverview.GetDataRow(gvOverview.GetSelectedRows(0))
                Dim un As String = drRow("Username")
                If un <> usFensavo.Username Then
                    MsgBox(tlFensavo.Tl(6649), vbInformation)
                    Exit Sub
                End If

                Dim lRecNo As Integer = drRow("record_no")
                ' Both record numbers are sent, with -1 when the row has no days record.
                Dim lDaysRecNo As Integer = IIf(IsDBNull(drRow("days_record_no")), -1, drRow("days_record_no"))

                Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.overview_information)
                js.AddValue("username", usFensavo.Username)
                js.AddValue("feature", "delete")
                js.AddValue("record_no", lRecNo)
                js.AddValue("days_record_no", lDaysRecNo)
                Select Case strQuery_type
                    Case "machine_overview"
                        js.AddValue("system_function", "machine_overview")
                    Case "finished_orders_overview"
                        js.AddValue("system_function", "finished_orders_overview")
                    Case "running_orders_overview"
                        js.AddValue("system_function", "running_orders_overview")
                    Case "scrap_overview"
                        js.AddValue("system_function", "scrap_overview")
                End Select

                Dim rd As FensavoReturnData = js.Execute

                ' On success the grid is reloaded before the editor is cleared; on failure the
                ' message and the server's call_message are logged.
                If rd.call_code = 0 Then
                    load_overview_list()

                    ClearSelection()
                Else
                    MsgBox(tlFensavo.Tl(6652), vbInformation, "Delete")
                    logg("frmNameAndDaysInput - Failed to delete row, call_code: " & rd.call_code & ", message: " & rd.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Else
                MsgBox("Please select a row to delete.", vbInformation, "Delete")
            End If
        Catch ex As Exception
            logg("Exception in frmNameAndDaysInput - btnDelete_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new entry from the editor fields. No record_no is sent, so state left by Edit does
    ''' not affect it.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            Try
                If strQuery_type = "finished_orders_overview" Or strQuery_type = "scrap_overview" Then
                    ' Finished and scrap kinds need a positive day count. For example, a value of
                    ' 0 on scrap shows message 6651 and sends nothing. Other kinds skip the check
                    ' and send the hidden editor's value.
                    If seDays.Value <= 0 Then
                        MsgBox(tlFensavo.Tl(6651), vbInformation)
                        Exit Sub

                    End If
                End If

                Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.overview_information)
                js.AddValue("feature", "save_new")


                js.AddValue("name", tbxName.Text)
                js.AddValue("days", seDays.Value)
                js.AddValue("username", usFensavo.Username)
                js.AddValue("available_for_all", cbxGlobal.Checked)

                Select Case strQuery_type
                    Case "machine_overview"
                        js.AddValue("system_function", "machine_overview")
                        js.AddValue("function_variable", "user_overview_menu")
                    Case "finished_orders_overview"
                        js.AddValue("system_function", "finished_orders_overview")
                        js.AddValue("function_variable", "user_overview_menu")
                    Case "running_orders_overview"
                        js.AddValue("system_function", "running_orders_overview")
                        js.AddValue("function_variable", "user_overview_menu")
                    Case "scrap_overview"
                        js.AddValue("system_function", "scrap_overview")
                        js.AddValue("function_variable", "user_overview_menu")
                End Select

                Dim rd As FensavoReturnData = js.Execute

                If rd.call_code = 0 Then
                    load_overview_list()

                    ClearSelection()
                Else
                    MsgBox(tlFensavo.Tl(5651), vbInformation, "Save new")
                    logg("frmNameAndDaysInput - Failed to save new row, call_code: " & rd.call_code & ", message: " & rd.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                End If
            Catch ex As Exception
                logg("Exception in ucSql_query_input - btnSave_new_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        Catch ex As Exception
            logg("Exception in frmNameAndDaysInput - btnSave_new_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Resets the record numbers to -1, clears the owner and empties the editor. After this, Update
    ''' fails its owner check until Edit is used again.
    ''' </summary>
    Private Sub ClearSelection()
        Try
            intRecordNo = -1
            intDaysRecordNo = -1
            strUsername = ""

            tbxName.Text = ""
            seDays.Value = 0
            cbxGlobal.Checked = False

        Catch ex As Exception
            logg("Exception in frmNameAndDaysInput - clear_selection, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the editor's values for the record captured by Edit. Changing the grid selection after
    ''' Edit does not change which record is updated.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Without a prior Edit, strUsername is Nothing or "", which VB compares as an empty
            ' string, so the check fails and message 6650 is shown.
            If strUsername <> usFensavo.Username Then
                MsgBox(tlFensavo.Tl(6650), vbInformation)
                Exit Sub
            End If

            ' Applies the same positive day count rule as saving a new entry.
            If strQuery_type = "finished_orders_overview" Or strQuery_type = "scrap_overview" Then
                If seDays.Value <= 0 Then
                    MsgBox(tlFensavo.Tl(6651), vbInformation)
                    Exit Sub

                End If
            End If

            Dim js As New FensavoJsonSendData(FensavoJsonFunctions.Functions.overview_information)

            js.AddValue("feature", "update")

            ' Uses the record numbers captured by Edit rather than reading the current grid
            ' selection.
            js.AddValue("record_no", intRecordNo)
            js.AddValue("days_record_no", intDaysRecordNo)
            js.AddValue("name", tbxName.Text)
            js.AddValue("days", seDays.Value)
            js.AddValue("available_for_all", cbxGlobal.Checked)

            Select Case strQuery_type
                Case "machine_overview"
                    js.AddValue("system_function", "machine_overview")
                Case "finished_orders_overview"
                    js.AddValue("system_function", "finished_orders_overview")
                Case "running_orders_overview"
                    js.AddValue("system_function", "running_orders_overview")
                Case "scrap_overview"
                    js.AddValue("system_function", "scrap_overview")
            End Select

            Dim rd As FensavoReturnData = js.Execute

            ' On success the grid is reloaded first, which refocuses the updated row, and then the
            ' editor is cleared.
            If rd.call_code = 0 Then
                load_overview_list()

                ClearSelection()
            Else
                MsgBox(tlFensavo.Tl(5651), vbInformation, "Update")
                logg("frmNameAndDaysInput - Failed to update row, call_code: " & rd.call_code & ", message: " & rd.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If



        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnSave_new_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
