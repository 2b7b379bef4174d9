''' <summary>
''' Manages saved overview records through a grid and an edit form. Each record ties a name to one
''' stored SQL query, or to two queries for the pivot-plus-pivot-graph type. The constructor sets
''' the query type, and that type picks the web service methods used by every load, save, update,
''' delete and copy. On Load, translation and permission checks run first. Then load_queries builds
''' dictQuery_map, which load_overview and btnEdit_Click use to turn stored query ids back into
''' combo selections. Edit copies the selected row into the form and remembers its record number for
''' Update. Saving, updating and copying reload the grid and clear the form; deleting only reloads.
''' </summary>
Public Class ucSql_query_input
    Private strSql_query As String
    Private strName As String
    ''' <summary>
    ''' Record number of the overview being edited; -1 means none. It is set by the constructor, by
    ''' btnEdit_Click and by clear_selection, and btnUpdate_Click only acts when it is above 0.
    ''' </summary>
    Private intRecord_no As Integer = -1
    ''' <summary>
    ''' One of "custom_overview", "pivot_graph" or "pivot_pivot_graph". Any other value matches no
    ''' Select Case branch, so no service call is made.
    ''' </summary>
    Private strQuery_type As String
    ''' <summary>
    ''' Maps each query description to its record number, with the first record kept per
    ''' description. After load_queries it also holds the angle-bracket entry mapped to -1, so combo
    ''' text can always be looked up here.
    ''' </summary>
    Private dictQuery_map As New Dictionary(Of String, Integer)
    Private bolShow_copy As Boolean = False

    ''' <summary>
    ''' Read only in the Load handler to show or hide btnCopy, so it must be set before the control
    ''' loads.
    ''' </summary>
    Public Property show_copy As Boolean
        Get
            Return bolShow_copy
        End Get
        Set(value As Boolean)
            bolShow_copy = value
        End Set
    End Property

    Public ReadOnly Property All_users As Boolean
        Get
            Return cbxGlobal.Checked
        End Get
    End Property

    Public ReadOnly Property Overview_Name() As String
        Get
            Return Me.strName
        End Get
    End Property

    ''' <summary>
    ''' The private setter also captures the current name box text into strName. validate_name
    ''' treats that text as the unchanged name.
    ''' </summary>
    Public Property Sql_Query() As String
        Get
            Return strSql_query
        End Get
        Private Set(ByVal value As String)
            strSql_query = value
            strName = tbxName.Text
        End Set
    End Property

    ''' <summary>
    ''' A record_no of -1 means no overview is preloaded or focused.
    ''' </summary>
    Public Sub New(Optional ByVal record_no As Integer = -1, Optional Query_type As String = "custom_overview")
        InitializeComponent()
        intRecord_no = record_no
        strQuery_type = Query_type
    End Sub

    ''' <summary>
    ''' Fills the name, query 1 and global flag from the record given to the constructor. The query
    ''' id is matched against dictQuery_map values, so load_queries must already have run. The
    ''' global box is only ticked when the row has a query id, and only when its username is "ALL"
    ''' or null.
    ''' </summary>
    Private Sub load_overview()
        Try

            ' The default of -1 skips the lookup, leaving the form blank for a new entry.
            If (intRecord_no > -1) Then
                Dim ds As New DataSet
                Select Case strQuery_type
                    Case "custom_overview"
                        ds = objwsAdmin.fensavo_get_sql_overview_record_no(StrCompany_id, StrCompany_key, usFensavo.Username, intRecord_no)
                    Case "pivot_graph"
                        ds = objwsAdmin.fensavo_get_pivot_graph_overview_record_no(StrCompany_id, StrCompany_key, usFensavo.Username, intRecord_no)
                    Case "pivot_pivot_graph"
                        ds = objws.fensavo_get_pivot_plus_pivot_graph_overview_record_no(StrCompany_id, StrCompany_key, usFensavo.Username, intRecord_no)
                End Select
                If ds_is_valid(ds) Then
                    Me.tbxName.Text = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("overview_name")), "", ds.Tables(0).Rows(0).Item("overview_name"))
                    Dim intQueryId As Object = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("sql_query_id")), -1, ds.Tables(0).Rows(0).Item("sql_query_id"))
                    Dim strUsername As String = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("username")), "ALL", ds.Tables(0).Rows(0).Item("username"))
                    ' intQueryId is an Object, so this comparison is late-bound. A null id becomes
                    ' -1 and skips both the combo match and the global flag.
                    If intQueryId > -1 Then
                        ' Every entry is checked, so if two descriptions shared an id the later
                        ' one would end up selected.
                        For Each itm As KeyValuePair(Of String, Integer) In dictQuery_map
                            If itm.Value = intQueryId Then
                                Me.cbxQuery.SelectedItem = itm.Key
                            End If
                        Next
                        If (strUsername = "ALL") Then
                            Me.cbxGlobal.Checked = True
                        End If
                    End If

                End If
            End If

        Catch ex As Exception
            logg("Exception in ucSQl_query_input - load_overview, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds the grid to the list of overviews for the current type, hides its id columns and
    ''' sets translated captions. It then focuses the preloaded record if present. For the
    ''' pivot-plus-pivot-graph type it also enables the second-query and percentage controls.
    ''' </summary>
    Private Sub load_overview_list()
        Try
            Dim ds As New DataSet
            Select Case strQuery_type
                Case "custom_overview"
                    ds = objwsAdmin.fensavo_get_sql_overview_16_1_0(StrCompany_id, StrCompany_key, usFensavo.Username)
                Case "pivot_graph"
                    ds = objwsAdmin.fensavo_get_pivot_graph_overview_16_1_0(StrCompany_id, StrCompany_key, usFensavo.Username)
                Case "pivot_pivot_graph"
                    ds = objwsAdmin.fensavo_get_pivot_plus_pivot_graph_overview(StrCompany_id, StrCompany_key, usFensavo.Username)
                    Me.lblQuerry2.Enabled = True
                    Me.cbxQuery2.Enabled = True
                    Me.lblShowpercentage.Enabled = True
                    Me.seShowPercentage.Enabled = True
                    Me.btnCreate_query2.Enabled = True
            End Select

            ' The data source and columns are cleared first so columns from an earlier table are
            ' not reused when the new table is bound.
            Me.gcOverview.DataSource = Nothing
            Me.gvOverview.Columns.Clear()
            If (ds IsNot Nothing) AndAlso (ds.Tables.Count > 0) Then
                Me.gcOverview.DataSource = ds.Tables(0)

                ' These lookups assume the service always returns these columns. Only
                ' update_frequency and the layout columns are checked for Nothing before use.
                Me.gvOverview.Columns("record_no").Visible = False
                Me.gvOverview.Columns("company_id").Visible = False
                Me.gvOverview.Columns("username").Visible = False
                Me.gvOverview.Columns("sql_query_id").Visible = False
                Me.gvOverview.Columns("query_type").Visible = False

                Me.gvOverview.Columns("record_no").Caption = tlFensavo.Tl(2239)
                Me.gvOverview.Columns("company_id").Caption = tlFensavo.Tl(1877)
                Me.gvOverview.Columns("username").Caption = tlFensavo.Tl(3561)
                Me.gvOverview.Columns("sql_query_id").Caption = tlFensavo.Tl(3562)
                Me.gvOverview.Columns("query_type").Caption = tlFensavo.Tl(1858)
                Me.gvOverview.Columns("overview_name").Caption = tlFensavo.Tl(19)
                Me.gvOverview.Columns("sql_query").Caption = tlFensavo.Tl(434)

                Me.gvOverview.Columns("overview_name").VisibleIndex = 0
                Me.gvOverview.Columns("sql_query").VisibleIndex = 1

                If Me.gvOverview.Columns("update_frequency") IsNot Nothing Then
                    Me.gvOverview.Columns("update_frequency").Caption = tlFensavo.Tl(3663)
                End If


                If (strQuery_type = "pivot_pivot_graph") Then
                    Me.gvOverview.Columns("sql_query_id2").Visible = False
                    Me.gvOverview.Columns("query_type2").Visible = False

                    Me.gvOverview.Columns("sql_query2").Caption = tlFensavo.Tl(434) & " 2"
                    Me.gvOverview.Columns("show_percentage").Caption = tlFensavo.Tl(6204)

                    If (Me.gvOverview.Columns("layout_pivot_grid") IsNot Nothing) Then
                        Me.gvOverview.Columns("layout_pivot_grid").Visible = False
                        Me.gvOverview.Columns("layout_graph_index").Visible = False
                    End If

                End If

                ' LocateByValue returns DataController.InvalidRow when no row has this record_no,
                ' for example after that record was deleted. In that case focus is left unchanged.
                If (intRecord_no <> -1) Then
                    Dim rowHandle As Integer = Me.gvOverview.LocateByValue("record_no", intRecord_no)
                    If rowHandle <> DevExpress.Data.DataController.InvalidRow Then
                        Me.gvOverview.FocusedRowHandle = rowHandle
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_inpu - load_overview, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The order matters. Permissions are applied before data loads, and load_queries must fill
    ''' dictQuery_map before load_overview maps the stored query id to a combo item.
    ''' </summary>
    Private Sub ucSql_query_input_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate()
        validate_user()
        load_queries()
        load_overview()
        load_overview_list()

        If (bolShow_copy) Then
            Me.btnCopy.Visible = True
        Else
            Me.btnCopy.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds dictQuery_map and both query combos from the query link list. Example: rows
    ''' (5,"Sales"), (7,"Sales"), (-1,"X") and (3,"") give the map {"Sales":5}. The angle-bracket
    ''' entry is then added with -1. cbxQuery holds ["Sales"], and cbxQuery2 holds the angle-bracket
    ''' entry followed by "Sales".
    ''' </summary>
    Private Sub load_queries()
        Try
            ' The map is reset before the service call, so if the returned data set is not valid
            ' the map is left empty while the combos keep their old items.
            Me.dictQuery_map = New Dictionary(Of String, Integer)
            Dim ds As New DataSet
            Dim intId As Integer = -9
            Dim strDescription As String = ""
            ds = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each rw As DataRow In ds.Tables(0).Rows
                    intId = rw.Item("record_no")
                    strDescription = rw.Item("description")
                    ' Rows with a negative record number or an empty description never reach the
                    ' map or either combo.
                    If ((intId >= 0) And (Not String.IsNullOrEmpty(strDescription))) Then
                        If Not Me.dictQuery_map.ContainsKey(strDescription) Then
                            Me.dictQuery_map.Add(strDescription, intId)
                        End If
                    End If
                Next

                Me.cbxQuery.Items.Clear()
                Me.cbxQuery2.Items.Clear()
                ' Only the second combo gets the angle-bracket entry. Because it maps to -1,
                ' choosing it sends -1 as query 2.
                Me.cbxQuery2.Items.Add("<" & tlFensavo.Tl(580) & ">")
                For Each itm As KeyValuePair(Of String, Integer) In dictQuery_map
                    Me.cbxQuery.Items.Add(itm.Key)
                    Me.cbxQuery2.Items.Add(itm.Key)
                Next

                ' The entry is added after the combos are filled so it does not also appear in
                ' cbxQuery. If a real description has the same text, its id is overwritten with
                ' -1.
                If Me.dictQuery_map.ContainsKey("<" & tlFensavo.Tl(580) & ">") Then
                    dictQuery_map.Item("<" & tlFensavo.Tl(580) & ">") = -1
                Else
                    dictQuery_map.Add("<" & tlFensavo.Tl(580) & ">", -1)
                End If


                ' Reselecting index 0 means any earlier choice is lost on every reload, including
                ' after a query is created.
                If (Me.cbxQuery.Items.Count > 0) Then
                    Me.cbxQuery.SelectedIndex = 0
                End If
                If (Me.cbxQuery2.Items.Count > 0) Then
                    Me.cbxQuery2.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - load_queries, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Usertype is parsed as a Double. Users below 9 cannot change the name, the global flag, query
    ''' 1 or create queries, but they can still pick rows and use the other buttons.
    ''' </summary>
    Private Sub validate_user()
        If CDbl(usFensavo.Usertype) < 9.0 Then
            Me.tbxName.Enabled = False
            Me.cbxGlobal.Enabled = False
            Me.cbxQuery.Enabled = False
            Me.btnCreate_query.Enabled = False
        End If
    End Sub

    Private Sub translate()
        Me.lblName.Text = tlFensavo.Tl(37)
        Me.lblQuery_checkbox.Text = tlFensavo.Tl(434) & " 1:"
        Me.lblQuerry2.Text = tlFensavo.Tl(434) & " 2:"
        Me.btnCancel.Text = tlFensavo.Tl(792)
        Me.btnDelete.Text = tlFensavo.Tl(281)
        Me.btnEdit.Text = tlFensavo.Tl(506)
        Me.btnUpdate.Text = tlFensavo.Tl(169)
        Me.btnSave_new.Text = tlFensavo.Tl(515)
        Me.btnCreate_query.Text = tlFensavo.Tl(6180)
        Me.btnCreate_query2.Text = tlFensavo.Tl(6180)
        Me.Text = "SQL " & tlFensavo.Tl(3)

        Me.cbxGlobal.Text = tlFensavo.Tl(2196)
        Me.lblUpdate_timer.Text = tlFensavo.Tl(3663) & " (m)"
        Me.lblShowpercentage.Text = tlFensavo.Tl(6203)
        Me.btnCopy.Text = tlFensavo.Tl(3287)
    End Sub

    ''' <summary>
    ''' Returns False only when another overview of the current type already has the typed name,
    ''' compared case-insensitively. An unchanged name, an invalid data set or any exception all
    ''' return True.
    ''' </summary>
    Private Function validate_name() As Boolean
        Dim ds As DataSet = Nothing
        Try
            ' strName is only assigned by the Sql_Query setter. It holds the name captured there,
            ' so keeping that name passes without a service call.
            If Me.strName.Equals(Me.tbxName.Text) Then
                Return True
            End If
            Select Case strQuery_type
                Case "custom_overview"
                    ds = objws.fensavo_get_sql_overview(StrCompany_id, StrCompany_key, usFensavo.Username)
                Case "pivot_graph"
                    ds = objws.fensavo_get_pivot_graph_overview(StrCompany_id, StrCompany_key, usFensavo.Username)
                Case "pivot_pivot_graph"
                    ds = objwsAdmin.fensavo_get_pivot_plus_pivot_graph_overview(StrCompany_id, StrCompany_key, usFensavo.Username)
            End Select

            If ds_is_valid(ds) Then
                For Each rw As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(rw.Item("overview_name")) AndAlso rw.Item("overview_name").ToString.ToLower = Me.tbxName.Text.ToLower Then
                        Return False
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - validate_name, message: " & ex.Message)
        End Try
        Return True
    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the record number of the selected query 1 and opens the query dialog for it.
    ''' Afterwards it reloads the query list so new or renamed queries appear.
    ''' </summary>
    Private Sub btnCreate_query_Click(sender As Object, e As EventArgs) Handles btnCreate_query.Click
        Try
            Dim intRecord_no As Integer = -1
            ' If nothing is selected, or the text is not in the map, the lookup throws here and
            ' the dialog opens with -1.
            Try
                Dim str As String = Me.cbxQuery.SelectedItem
                intRecord_no = dictQuery_map.Item(str)
            Catch ex As Exception

            End Try

            Dim new_query As New frmNew_sql_query()
            new_query.record_no = intRecord_no
            new_query.ShowDialog()
            load_queries()
        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnCreate_query_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the query 1 button but reads cbxQuery2. Choosing the angle-bracket entry passes -1
    ''' to the dialog.
    ''' </summary>
    Private Sub btnCreate_query2_Click(sender As Object, e As EventArgs) Handles btnCreate_query2.Click
        Try
            Dim intRecord_no As Integer = -1
            Try
                Dim str As String = Me.cbxQuery2.SelectedItem
                intRecord_no = dictQuery_map.Item(str)
            Catch ex As Exception

            End Try

            Dim new_query As New frmNew_sql_query()
            new_query.record_no = intRecord_no
            new_query.ShowDialog()
            load_queries()
        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnCreate_query_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first selected grid row into the form. Each optional cell read falls back to a
    ''' default when the value is missing or cannot be converted: -1 for query ids, empty for the
    ''' name, false for global, 0 for frequency and 50 for percentage.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If (Me.gvOverview.SelectedRowsCount > 0) Then
                Dim intRecord_no_edit As Integer = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "record_no")
                Dim strOverview_name As String
                Try
                    strOverview_name = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "overview_name")
                Catch ex As Exception
                    strOverview_name = ""
                End Try
                Dim intSql_query_id As Integer
                Try
                    intSql_query_id = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "sql_query_id")
                Catch ex As Exception
                    intSql_query_id = -1
                End Try
                Dim intSql_query_id2 As Integer
                Try
                    intSql_query_id2 = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "sql_query_id2")
                Catch ex As Exception
                    intSql_query_id2 = -1
                End Try
                Dim bolGlobal As Boolean
                Try
                    bolGlobal = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "username").ToString.ToLower.Equals("all")
                Catch ex As Exception
                    bolGlobal = False
                End Try

                ' This record number is what btnUpdate_Click later sends to the service, so Edit
                ' must run before Update.
                Me.intRecord_no = intRecord_no_edit

                'load values
                Me.tbxName.Text = strOverview_name
                ' A missing or null second query gives -1. ContainsValue finds the angle-bracket
                ' entry, so cbxQuery2 shows it.
                If Me.dictQuery_map.ContainsValue(intSql_query_id) Then
                    For Each itm As KeyValuePair(Of String, Integer) In dictQuery_map
                        If (itm.Value = intSql_query_id) Then
                            Me.cbxQuery.SelectedItem = itm.Key
                        End If
                    Next
                End If
                If Me.dictQuery_map.ContainsValue(intSql_query_id2) Then
                    For Each itm As KeyValuePair(Of String, Integer) In dictQuery_map
                        If (itm.Value = intSql_query_id2) Then
                            Me.cbxQuery2.SelectedItem = itm.Key
                        End If
                    Next
                End If
                ' Global is true when the username cell equals "all" in any letter case, matching
                ' the "ALL" written on save.
                Me.cbxGlobal.Checked = bolGlobal

                'frequency
                Try
                    Dim intUpdate_frequency As Integer = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "update_frequency")
                    Me.seUpdate_frequency.Value = intUpdate_frequency
                Catch ex As Exception
                    Me.seUpdate_frequency.Value = 0
                End Try

                Try
                    Dim intShow_percentage As Integer = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "show_percentage")
                    Me.seShowPercentage.Value = intShow_percentage
                Catch ex As Exception
                    Me.seShowPercentage.Value = 50
                End Try

            Else
                MsgBox("Please select a row to edit.", MsgBoxStyle.Information, "Edit")
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the first selected overview and reloads the grid. Only the custom_overview call
    ''' sends the row's username, which falls back to "all" if the cell cannot be read. The form is
    ''' not cleared, so intRecord_no may still hold the deleted record.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If (Me.gvOverview.SelectedRowsCount > 0) Then
                Dim intRecord_no_delete As Integer = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "record_no")
                Dim strUsername As String
                Try
                    strUsername = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "username")
                Catch ex As Exception
                    strUsername = "all"
                End Try
                Select Case strQuery_type
                    Case "custom_overview"
                        objws.fensavo_delete_sql_overview(StrCompany_id, StrCompany_key, strUsername, intRecord_no_delete)
                    Case "pivot_graph"
                        objwsAdmin.fensavo_delete_pivot_graph_overview(StrCompany_id, StrCompany_key, intRecord_no_delete)
                    Case "pivot_pivot_graph"
                        objwsAdmin.fensavo_delete_pivot_pivot_graph_overview(StrCompany_id, StrCompany_key, intRecord_no_delete)
                End Select
                load_overview_list()
            Else
                MsgBox("Please select a row to delete.", MsgBoxStyle.Information, "Delete")
            End If

        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a new overview from the form. It needs a name and a query 1 that maps to a record
    ''' number of 0 or more. Query 2 becomes -1 when cbxQuery2 has no selection or holds the
    ''' angle-bracket entry.
    ''' </summary>
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If Not String.IsNullOrEmpty(Me.tbxName.Text) Then
                Dim strSelected_query As String = Me.cbxQuery.SelectedItem
                If Not String.IsNullOrEmpty(strSelected_query) Then
                    Dim intRecord_no_Query1 As Integer = dictQuery_map.Item(strSelected_query)
                    Dim intRecord_no_Query2 As Integer
                    Dim strSelected_query2 As String
                    If Me.cbxQuery2.SelectedIndex <> -1 Then
                        strSelected_query2 = Me.cbxQuery2.SelectedItem
                        intRecord_no_Query2 = dictQuery_map.Item(strSelected_query2)
                    Else
                        intRecord_no_Query2 = -1
                    End If


                    If intRecord_no_Query1 >= 0 Then
                        ' A ticked global box stores the overview under "ALL" rather than the
                        ' current user. load_overview and btnEdit_Click read that value back as
                        ' global.
                        Dim strGlobal_user As String = IIf(Me.cbxGlobal.Checked, "ALL", usFensavo.Username)
                        Select Case strQuery_type
                            Case "custom_overview"
                                ' The spin edit values are converted to Int32 before sending. Only
                                ' the pivot-plus-pivot-graph call also passes query 2 and the
                                ' percentage.
                                objwsAdmin.fensavo_save_sql_overview_20_0_27(StrCompany_id, StrCompany_key, strGlobal_user, intRecord_no_Query1, tbxName.Text, Convert.ToInt32(Me.seUpdate_frequency.Value))
                            Case "pivot_graph"
                                objwsAdmin.fensavo_save_pivot_graph_overview_20_0_27(StrCompany_id, StrCompany_key, strGlobal_user, intRecord_no_Query1, tbxName.Text, Convert.ToInt32(Me.seUpdate_frequency.Value))
                            Case "pivot_pivot_graph"
                                objwsAdmin.fensavo_save_pivot_pivot_graph_overview(StrCompany_id, StrCompany_key, strGlobal_user, intRecord_no_Query1, tbxName.Text, Convert.ToInt32(Me.seUpdate_frequency.Value), intRecord_no_Query2, Convert.ToInt32(Me.seShowPercentage.Value))
                        End Select
                        load_overview_list()
                        clear_selection()
                    End If
                End If
            Else
                MsgBox("Please enter a name for the new custom overview.", MsgBoxStyle.Information, "Name")
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to its blank state. Resetting intRecord_no to -1 keeps Update from sending
    ''' any record until another row is edited. If a combo is empty, setting index 0 throws and the
    ''' remaining resets are skipped.
    ''' </summary>
    Private Sub clear_selection()
        Try
            Me.intRecord_no = -1
            Me.tbxName.Text = ""
            Me.cbxGlobal.Checked = False
            Me.cbxQuery.SelectedIndex = 0
            Me.cbxQuery2.SelectedIndex = 0
            Me.seUpdate_frequency.Value = 0
            Me.seShowPercentage.Value = 50
        Catch ex As Exception
            logg("Exception in ucSQl_query_input - clear_selection, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves form changes to the record chosen by Edit or given to the constructor. Query 2 is
    ''' looked up directly from its combo text, so it must name an entry in dictQuery_map.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If Me.intRecord_no > 0 Then
                If Not String.IsNullOrEmpty(Me.tbxName.Text) Then
                    Dim strSelected_query As String = Me.cbxQuery.SelectedItem
                    Dim strSelected_query2 As String = Me.cbxQuery2.SelectedItem
                    If Not String.IsNullOrEmpty(strSelected_query) Then
                        Dim intRecord_no_Query1 As Integer = dictQuery_map.Item(strSelected_query)
                        Dim intRecord_no_Query2 As Integer = dictQuery_map.Item(strSelected_query2)
                        If intRecord_no_Query1 >= 0 Then
                            Dim strGlobal_user As String = IIf(Me.cbxGlobal.Checked, "ALL", usFensavo.Username)
                            Select Case strQuery_type
                                Case "custom_overview"
                                    ' The record number goes in a different argument position for
                                    ' custom_overview than for the two pivot calls. Each call's
                                    ' order must match its own service method.
                                    objwsAdmin.fensavo_update_sql_overview_20_0_27(StrCompany_id, StrCompany_key, strGlobal_user, intRecord_no_Query1, Me.tbxName.Text, Me.intRecord_no, Convert.ToInt32(Me.seUpdate_frequency.Value))
                                Case "pivot_graph"
                                    objwsAdmin.fensavo_update_pivot_graph_overview_20_0_27(StrCompany_id, StrCompany_key, Me.intRecord_no, strGlobal_user, intRecord_no_Query1, Me.tbxName.Text, Convert.ToInt32(Me.seUpdate_frequency.Value))
                                Case "pivot_pivot_graph"
                                    objwsAdmin.fensavo_update_pivot_pivot_graph_overview(StrCompany_id, StrCompany_key, Me.intRecord_no, strGlobal_user, intRecord_no_Query1, Me.tbxName.Text, Convert.ToInt32(Me.seUpdate_frequency.Value), intRecord_no_Query2, Convert.ToInt32(Me.seShowPercentage.Value))
                            End Select
                            load_overview_list()
                            clear_selection()
                        End If
                    End If
                Else
                    MsgBox("Please enter a name for the new custom overview.", MsgBoxStyle.Information, "Name")
                End If
            End If

        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a copy of the first selected overview by sending that row's queries, name, username
    ''' and settings to the copy service of the current type. It then reloads the grid and clears
    ''' the form.
    ''' </summary>
    Private Sub btnCopy_Click(sender As Object, e As EventArgs) Handles btnCopy.Click
        Try
            If (Me.gvOverview.SelectedRowsCount > 0) Then
                Dim intRecord_no_query1 As Integer
                Try
                    intRecord_no_query1 = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "sql_query_id")
                Catch ex As Exception
                    intRecord_no_query1 = -1
                End Try
                Dim strUsername As String
                Try
                    ' A missing username falls back to the current user.
                    strUsername = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "username")
                Catch ex As Exception
                    strUsername = usFensavo.Username
                End Try
                Dim strName As String
                Try
                    strName = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "overview_name")
                Catch ex As Exception
                    strName = ""
                End Try
                Dim intRecord_no_name As Integer
                Try
                    ' The update_frequency cell is read into intRecord_no_name, which each copy
                    ' call receives as its last shared argument.
                    intRecord_no_name = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "update_frequency")
                Catch ex As Exception
                    Me.seUpdate_frequency.Value = 0
                End Try

                Dim intRecord_no_query2 As Integer
                Try
                    intRecord_no_query2 = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "sql_query_id2")
                Catch ex As Exception
                    intRecord_no_query2 = -1
                End Try
                Dim intShow_percentage As Integer
                Try
                    ' A missing or null percentage falls back to 50, the same default used by Edit
                    ' and clear_selection.
                    intShow_percentage = Me.gvOverview.GetRowCellValue(Me.gvOverview.GetSelectedRows(0), "show_percentage")
                Catch ex As Exception
                    intShow_percentage = 50
                End Try

                Select Case strQuery_type
                    Case "custom_overview"
                        objwsAdmin.fensavo_copy_own_sql_overview_22_4_0(StrCompany_id, StrCompany_key, strUsername, intRecord_no_query1, strName, intRecord_no_name)
                    Case "pivot_graph"
                        objwsAdmin.fensavo_copy_pivot_graph_overview_22_4_0(StrCompany_id, StrCompany_key, strUsername, intRecord_no_query1, strName, intRecord_no_name)
                    Case "pivot_pivot_graph"
                        objwsAdmin.fensavo_copy_pivot_pivot_graph_overview(StrCompany_id, StrCompany_key, strUsername, intRecord_no_query1, strName, intRecord_no_name, intRecord_no_query2, intShow_percentage)

                End Select
                load_overview_list()
                clear_selection()
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnCopy_Click, message: " & ex.Message)
        End Try
    End Sub


End Class
