''' <summary>
''' Manages user-defined SQL queries: a grid lists saved queries from the web service, and an editor
''' lets a user load one, insert placeholder tags, test it, save it as new or over the loaded
''' record, or delete it. Edit puts the selected row's record number into Record_no and calls
''' load_overview to fill the editor. The save handlers read the fields back, check the name and
''' company tag, call the web service, reload the grid and clear the editor. A one-second timer
''' recolours the text after TextChanged sets bolEdited. Load must fill the grid and combo boxes
''' before select_start_query opens a preselected record.
''' </summary>
Public Class ucSql_query_admin
    Private strSql_query As String
    Private strName As String
    ''' <summary>
    ''' Set to True by the private Sql_Query setter and read through Saved.
    ''' </summary>
    Private bolSaved As Boolean = False
    ''' <summary>
    ''' Set by TextChanged and cleared by the timer tick after its recolour, so the timer's colour
    ''' pass runs at most once per second and only when the text changed since the last pass.
    ''' </summary>
    Private bolEdited As Boolean = False
    ''' <summary>
    ''' Record number of the query loaded into the editor, where -1 means none is loaded. Assign it
    ''' through Record_no rather than directly, so the update button follows it.
    ''' </summary>
    Private intRecord_no As Integer = -1
    Private ttTranslate As New Translate_Tables()
    ''' <summary>
    ''' Filled once by fill_color_map. Dictionary.Add throws on a repeated key, so filling it a
    ''' second time without clearing it would fail.
    ''' </summary>
    Private dictColor_word_map As New Dictionary(Of String, Color)
    ''' <summary>
    ''' Words that fill_color_map colours red. fill_forbidden_list must run first, or no red entries
    ''' are made.
    ''' </summary>
    Private lstForbidden_words As New List(Of String)
    ''' <summary>
    ''' Caret position saved when the editor loses focus, so a tag added by a button click lands
    ''' where the caret was instead of at the start.
    ''' </summary>
    Private intQuerry_position As Integer = 0
    ''' <summary>
    ''' Record numbers given to the two built-in data-source entries. get_data_source_id falls back
    ''' to FENSAVO_DATASOURCE when nothing is selected.
    ''' </summary>
    Private FENSAVO_DATASOURCE As Integer = -1
    Private ERP_DATASOURCE As Integer = -2
    Public Event evtClose()
    ''' <summary>
    ''' Guards restore_xml_settings in load_sql_queries, so the saved grid layout is applied on the
    ''' first successful load and not again on later reloads.
    ''' </summary>
    Private bolFirst_time As Boolean = True
    ''' <summary>
    ''' Record number passed to the constructor. select_start_query opens it once the grid is
    ''' loaded, while Record_no itself changes as the user edits.
    ''' </summary>
    Private intStart_record_no As Integer = -1

    ''' <summary>
    ''' Entry in the data-source combo box. Record_no identifies it, Description is shown, and
    ''' Source is the name sent to the web service and stored as the query type.
    ''' </summary>
    Private Class DataSource
        Public Record_no As Integer
        Public Description As String
        Public Source As String
        Public Sub New(record_no As Integer, description As String, source As String)
            Me.Record_no = record_no
            Me.Description = description
            Me.Source = source
        End Sub
        ''' <summary>
        ''' The combo box displays this text.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Description
        End Function
        ''' <summary>
        ''' Compares by display text, so a DataSource equals any object whose ToString gives the
        ''' same description. A Nothing argument throws inside the Try and yields False.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return Me.Description.Equals(obj.ToString)
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class

    Private WithEvents lhLayout_handler As Layout_Handler

    '################################################################################### Class properties
    ReadOnly Property Saved As Boolean
        Get
            Return bolSaved
        End Get
    End Property

    ReadOnly Property Overview_Name As String
        Get
            Return strName
        End Get
    End Property

    ''' <summary>
    ''' Reading returns the stored query text. The private setter also copies the current name box
    ''' into strName and marks the control saved, so it should be set only after the name box holds
    ''' the final name.
    ''' </summary>
    Property Sql_Query As String
        Get
            Return strSql_query
        End Get
        Private Set(value As String)
            Me.strSql_query = value
            Me.strName = tbxName.Text
            bolSaved = True
        End Set
    End Property

    ''' <summary>
    ''' Every assignment also enables btnSave_query for a record number of zero or more and disables
    ''' it for a negative one, so the update button follows whether a stored query is loaded.
    ''' </summary>
    Property Record_no As Integer
        Get
            Return Me.intRecord_no
        End Get
        Set(value As Integer)
            Me.intRecord_no = value
            If Me.intRecord_no >= 0 Then
                btnSave_query.Enabled = True
            Else
                btnSave_query.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' A record_no of -1 starts with an empty editor; any other value is kept in intStart_record_no
    ''' and opened after Load. InitializeComponent has to run before the Record_no assignment,
    ''' because the setter enables or disables btnSave_query.
    ''' </summary>
    Public Sub New(Optional record_no As Integer = -1, Optional show_close_button As Boolean = False)
        ' 01 Initialize the component
        InitializeComponent()

        ' 02 Set the record number
        Me.Record_no = record_no
        Me.intStart_record_no = record_no
        ' 02a Adjust button layout
        If show_close_button Then
            btnClose.Visible = True
            btnClose.Enabled = True
            Dim pntPosition As Point = btnClose.Location
            btnClose.Location = btnDelete.Location
            btnDelete.Location = btnEdit.Location
            btnEdit.Location = pntPosition
        End If

        ' 03 Load the translation
        Me.ttTranslate = New Translate_Tables
        Me.ttTranslate.load_translation()

        ' 04 Load the layout handler
        lhLayout_handler = New Layout_Handler(gcSql_queries)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "sql_queries"
        lhLayout_handler.custom_overview_menu_name = "table"

    End Sub

    ''' <summary>
    ''' Does nothing while intRecord_no is -1. Otherwise it fetches the record from the web service
    ''' and copies row 0 into the editor fields. DBNull becomes empty text, Fensavo for the query
    ''' type, or all for the query target. Errors are logged and leave any fields already filled.
    ''' </summary>
    Private Sub load_overview()
        ' 01 check if record is valid
        If Me.intRecord_no > -1 Then
            Try
                ' 02 Create the return DataSet
                Dim dsReturn_Set As New DataSet

                ' 03 Get the DataSet from the WebService
                dsReturn_Set = objws.fensavo_get_user_defined_sql(StrCompany_id, StrCompany_key, Me.Record_no)

                ' 04 initialize overview variebles
                Dim strQuery_type As String = ""
                ' 05 Check the DataSet
                If ds_is_valid(dsReturn_Set) Then
                    ' 06 Load the overview
                    strName = IIf(IsDBNull(dsReturn_Set.Tables(0).Rows(0).Item("description")), "", dsReturn_Set.Tables(0).Rows(0).Item("description"))
                    tbxName.Text = strName
                    strSql_query = IIf(IsDBNull(dsReturn_Set.Tables(0).Rows(0).Item("sql_query")), "", dsReturn_Set.Tables(0).Rows(0).Item("sql_query"))
                    ' strSql_query here is the field, so the loaded text becomes the Sql_Query
                    ' value without going through the setter, and bolSaved stays unchanged.
                    tbxQuery_box.Text = strSql_query
                    strQuery_type = IIf(IsDBNull(dsReturn_Set.Tables(0).Rows(0).Item("query_type")), "Fensavo", dsReturn_Set.Tables(0).Rows(0).Item("query_type"))
                    tbxQuery_information.Text = IIf(IsDBNull(dsReturn_Set.Tables(0).Rows(0).Item("query_information")), "", dsReturn_Set.Tables(0).Rows(0).Item("query_information"))

                    ' 06a query target
                    Try
                        ' If assigning the stored target throws, the first target entry is
                        ' selected instead.
                        cmbQuery_target.SelectedItem = IIf(IsDBNull(dsReturn_Set.Tables(0).Rows(0).Item("query_target")), "all", dsReturn_Set.Tables(0).Rows(0).Item("query_target"))
                    Catch ex As Exception
                        cmbQuery_target.SelectedIndex = 0
                    End Try

                    ' 07 Check the query type
                    If String.IsNullOrEmpty(strQuery_type) Then strQuery_type = "Fensavo"
                    ' The data-source list must already be filled. With no items, the stored type
                    ' is ignored and the current selection stays.
                    If cbxType.Items.Count > 0 Then
                        Try
                            ' This matches the stored type against each source name first, and
                            ' otherwise through DataSource.Equals on the description text. A
                            ' stored type with no matching entry leaves the selection as it was.
                            Dim objSelected As Object = strQuery_type
                            For Each dsItem As DataSource In cbxType.Items
                                If dsItem.Source = strQuery_type Then
                                    objSelected = dsItem
                                    Exit For
                                End If
                            Next
                            cbxType.SelectedItem = objSelected
                        Catch ex As Exception
                            cbxType.SelectedIndex = 0
                        End Try
                    End If


                End If
            Catch ex As Exception
                logg("Exception in ucSql_query_input - load_overview, message: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The words are lower case, and update_text_color searches without MatchCase, so an upper-case
    ''' DROP is coloured as well.
    ''' </summary>
    Private Sub fill_forbidden_list()
        Me.lstForbidden_words.Add("drop")
        Me.lstForbidden_words.Add("delete")
        Me.lstForbidden_words.Add("insert")
        Me.lstForbidden_words.Add("update")
        Me.lstForbidden_words.Add("truncate")
        Me.lstForbidden_words.Add("sp_execute")
        Me.lstForbidden_words.Add("dbcc")
        Me.lstForbidden_words.Add("xp_cmdshell")
    End Sub

    ''' <summary>
    ''' Keywords get blue and placeholder tags get green. The green list holds the nine tags that
    ''' replace_sql substitutes; &lt;%username%&gt; and the parameter tags inserted by
    ''' btnAdd_tag_Click get no colour.
    ''' </summary>
    Private Sub fill_color_map()
        ' Go through the list of reserved words and assign a color for them in the dictionary
        Me.dictColor_word_map.Add("select", Color.Blue)
        Me.dictColor_word_map.Add("where", Color.Blue)
        Me.dictColor_word_map.Add("from", Color.Blue)
        Me.dictColor_word_map.Add("and", Color.Blue)
        Me.dictColor_word_map.Add("or", Color.Blue)
        Me.dictColor_word_map.Add("on", Color.Blue)
        Me.dictColor_word_map.Add("join", Color.Blue)
        Me.dictColor_word_map.Add("left", Color.Blue)
        Me.dictColor_word_map.Add("right", Color.Blue)
        Me.dictColor_word_map.Add("outer", Color.Blue)
        Me.dictColor_word_map.Add("inner", Color.Blue)
        Me.dictColor_word_map.Add("exec", Color.Blue)
        Me.dictColor_word_map.Add("declare", Color.Blue)
        Me.dictColor_word_map.Add("<%company_id%>", Color.Green)
        Me.dictColor_word_map.Add("<%today_start%>", Color.Green)
        Me.dictColor_word_map.Add("<%today_end%>", Color.Green)
        Me.dictColor_word_map.Add("<%yesterday_start%>", Color.Green)
        Me.dictColor_word_map.Add("<%this_week_start%>", Color.Green)
        Me.dictColor_word_map.Add("<%this_week_end%>", Color.Green)
        Me.dictColor_word_map.Add("<%last_week_start%>", Color.Green)
        Me.dictColor_word_map.Add("<%last_week_end%>", Color.Green)
        Me.dictColor_word_map.Add("<%yesterday_end%>", Color.Green)

        ' Forbidden words are added last. A word already in the map would make Add throw, and
        ' Load's handler would then skip all of its remaining steps.
        For Each strWord As String In lstForbidden_words
            Me.dictColor_word_map.Add(strWord, Color.Red)
        Next
    End Sub

    ''' <summary>
    ''' Does nothing when colouring is off. It first paints the whole text black, then for each map
    ''' entry walks the whole-word matches from the start, colouring each one and putting the caret
    ''' back after every match. Example: in 'select a from t', 'select' is found at 0 and coloured
    ''' for 6 characters, and the next search starts at 6; 'from' is found at 9 and coloured for 4.
    ''' </summary>
    Private Sub update_text_color()
        If cbxEnable_color.Checked Then
            Dim intSelect_start = tbxQuery_box.SelectionStart
            ' log the previouse selection start and selection length
            tbxQuery_box.SelectionStart = 0
            tbxQuery_box.SelectionLength = tbxQuery_box.TextLength
            tbxQuery_box.SelectionColor = Color.Black
            ' change the color back to the original
            tbxQuery_box.SelectionStart = intSelect_start
            tbxQuery_box.SelectionLength = 0

            'start the color transformation
            For Each kvpItem As KeyValuePair(Of String, Color) In dictColor_word_map
                Try
                    Dim strKey As String = kvpItem.Key
                    Dim intIndex As Integer = 0
                    ' Find returns -1 when there is no further match, which ends the loop. The
                    ' search ignores case because MatchCase is not among the options.
                    While intIndex <> -1
                        intIndex = tbxQuery_box.Find(strKey, intIndex, RichTextBoxFinds.WholeWord)
                        If intIndex <> -1 Then
                            tbxQuery_box.SelectionStart = intIndex
                            tbxQuery_box.SelectionLength = strKey.Length
                            tbxQuery_box.SelectionColor = kvpItem.Value
                            'Return the selection start and selection length to previous values
                            tbxQuery_box.SelectionStart = intSelect_start
                            tbxQuery_box.SelectionLength = 0
                            tbxQuery_box.SelectionColor = Color.Black
                            intIndex += strKey.Length
                            ' Ends the loop once the next start reaches the end of the text, since
                            ' nothing more can match there.
                            If intIndex >= tbxQuery_box.Text.Length Then
                                intIndex = -1
                            End If
                        End If
                    End While
                Catch ex As Exception
                    ' A failure on one key is shown, and the loop then moves on to the next key.
                    MsgBox(ex.Message)
                End Try
            Next
        End If

    End Sub

    ''' <summary>
    ''' Only flags the change; the recolour happens on the next timer tick instead of on every
    ''' keystroke.
    ''' </summary>
    Private Sub tbxQuery_box_TextChanged(sender As Object, e As EventArgs) Handles tbxQuery_box.TextChanged
        ' IF the text has changed set the update time
        bolEdited = True
    End Sub
    '################################################################################### Validation functions
    Private Function validate_sql(strSql As String) As String

        Dim strReturn_value As String = ""

        Return strReturn_value
    End Function

    ''' <summary>
    ''' Any source other than Fensavo passes without a check. For Fensavo, the editor text has its
    ''' spaces and line breaks removed and is lowered before matching; tabs and lone carriage
    ''' returns stay in. Example: 'SELECT * FROM t WHERE company_id = &lt;%company_id%&gt;' becomes
    ''' 'select*fromtwherecompany_id=&lt;%company_id%&gt;' and passes. Text starting with exec needs
    ''' only the tag itself. Errors are logged and return False.
    ''' </summary>
    Private Function has_company_id(strData_source As String) As Boolean
        Try
            If strData_source <> "Fensavo" Then Return True
            Dim strText As String = tbxQuery_box.Text.Replace(" ", "").Replace(vbCrLf, "").Replace(vbLf, "").ToLower
            If strText.StartsWith("exec") Then
                Return strText.Contains("<%company_id%>")
            ElseIf strText.Contains("company_id=<%company_id%>") Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - gas_company_id, message: " & ex.Message)
        End Try
        Return False
    End Function

    '################################################################################### Query functions
    Private Function replace_sql(strSql As String) As String
        ' Each tag becomes its value wrapped in single quotes. The company tag takes the fixed
        ' value in strCompany_id, and the date tags take the strings from the get_ helpers.
        ' Replace is case-sensitive, and tags not listed stay as typed.
        Dim strSql_return As String = strSql
        Dim strCompany_id = "1001"
        Return strSql_return.Replace("<%company_id%>", "'" & strCompany_id & "'").Replace("<%today_start%>", "'" & get_today_start() & "'").Replace("<%today_end%>", "'" & get_today_stop() & "'").Replace("<%yesterday_start%>", "'" & get_yesterday_start() & "'").Replace("<%yesterday_end%>", "'" & get_yesterday_stop() & "'").Replace("<%this_week_start%>", "'" & get_this_week_start() & "'").Replace("<%this_week_end%>", "'" & get_this_week_stop() & "'").Replace("<%last_week_start%>", "'" & get_last_week_start() & "'").Replace("<%last_week_end%>", "'" & get_last_week_end() & "'")

    End Function


    ''' <summary>
    ''' The date helpers build day boundaries from DateTime.Today and format them with
    ''' DateTime.ToString, so the text follows the current culture. Start values use 00:00:00 and
    ''' end values use 23:59:59.
    ''' </summary>
    Private Function get_today_start() As String
        Return New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, 0, 0, 0).ToString
    End Function

    Private Function get_today_stop() As String
        Return New DateTime(DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day, 23, 59, 59).ToString
    End Function

    ''' <summary>
    ''' Yesterday is DateTime.Today minus one day, so the first of a month gives the last day of the
    ''' previous month.
    ''' </summary>
    Private Function get_yesterday_stop() As String
        Dim dtDay As DateTime = DateTime.Today.AddDays(-1)
        Return New DateTime(dtDay.Year, dtDay.Month, dtDay.Day, 23, 59, 59).ToString
    End Function

    Private Function get_yesterday_start() As String
        Dim dtDay As DateTime = DateTime.Today.AddDays(-1)
        Return New DateTime(dtDay.Year, dtDay.Month, dtDay.Day, 0, 0, 0).ToString
    End Function

    ''' <summary>
    ''' Weekday with Monday as the first day gives 1 for Monday through 7 for Sunday. Example: on a
    ''' Wednesday the value is 3, and the start is today minus 2 days, the Monday of this week.
    ''' </summary>
    Private Function get_this_week_start() As String
        Dim intDayOfWeek = Weekday(Now, FirstDayOfWeek.Monday)
        Dim dtDay As DateTime = DateTime.Today.AddDays(1 - intDayOfWeek)
        Return New DateTime(dtDay.Year, dtDay.Month, dtDay.Day, 0, 0, 0).ToString
    End Function

    Private Function get_this_week_stop() As String
        Dim intDayOfWeek = Weekday(Now, FirstDayOfWeek.Monday)
        ' Example: on a Wednesday, 7 - 3 = 4 days ahead gives the coming Sunday at 23:59:59. On a
        ' Sunday the value is 7, and the result is today.
        Dim dtDay As DateTime = DateTime.Today.AddDays(7 - intDayOfWeek)
        Return New DateTime(dtDay.Year, dtDay.Month, dtDay.Day, 23, 59, 59).ToString
    End Function

    Private Function get_last_week_start() As String
        Dim intDayOfWeek = Weekday(Now, FirstDayOfWeek.Monday)
        ' Example: on a Wednesday, (1 - 3) - 7 = -9 days gives the Monday of the previous week.
        Dim dtDay As DateTime = DateTime.Today.AddDays((1 - intDayOfWeek) - 7)
        Return New DateTime(dtDay.Year, dtDay.Month, dtDay.Day, 0, 0, 0).ToString
    End Function

    Private Function get_last_week_end() As String
        Dim intDayOfWeek = Weekday(Now, FirstDayOfWeek.Monday)
        ' Example: on a Wednesday, -3 days gives the Sunday before this week's Monday. On a Monday
        ' the result is yesterday.
        Dim dtDay As DateTime = DateTime.Today.AddDays(-intDayOfWeek)
        Return New DateTime(dtDay.Year, dtDay.Month, dtDay.Day, 23, 59, 59).ToString
    End Function

    ''' <summary>
    ''' Returns the selected entry's record number, or FENSAVO_DATASOURCE when nothing is selected.
    ''' </summary>
    Private Function get_data_source_id() As Integer
        If cbxType.SelectedItem IsNot Nothing Then
            Dim source As DataSource = cbxType.SelectedItem
            If source IsNot Nothing Then
                Return source.Record_no
            End If
        End If
        Return FENSAVO_DATASOURCE
    End Function

    ''' <summary>
    ''' Returns the Source name of the selected entry, which is sent to the web service and stored
    ''' as the query type. With no selection it falls back to Fensavo, which also turns on the
    ''' company-tag check.
    ''' </summary>
    Private Function get_data_source() As String
        If cbxType.SelectedItem IsNot Nothing Then
            Dim source As DataSource = cbxType.SelectedItem
            If source IsNot Nothing Then
                Return source.Source
            End If
        End If
        Return "Fensavo"
    End Function

    '################################################################################### Form event functions

    Private Sub btnTest_query_Click(sender As Object, e As EventArgs) Handles btnTest_query.Click
        ' Runs the editor text against the chosen data source without saving. The local
        ' strSql_query shadows the field, so nothing here changes Sql_Query. has_company_id reads
        ' the editor box itself, so it checks the text as it was before replaceInput_tags and
        ' frmTag_tester changed it.
        Try
            ' 01 Replace all the input tags

            Dim strSql_query As String = replaceInput_tags(tbxQuery_box.Text, IIf(Not String.IsNullOrEmpty(tbxName.Text), tbxName.Text, ""))
            Dim strData_source As String = get_data_source()

            ' When frmTag_tester reports tags, it is shown modally. Unless it ends with Ok the
            ' test stops; otherwise its Output becomes the query that is run.
            Dim frmTag = New frmTag_tester(strSql_query, tlFensavo.Tl(3283))
            If frmTag.containTags Then
                '   An testwindow is created in frmTag_tester - it takes care of testing queries etc.
                frmTag.ShowDialog()
                If frmTag.Ok Then
                    strSql_query = frmTag.Output
                Else
                    Exit Sub
                End If
            End If

            ' 02 Validate the SQl statement
            Dim strResult As Object = validate_sql(strSql_query)
            ' An empty validate_sql result lets the query run; any other text is shown as the
            ' reason in the error box below.
            If String.IsNullOrEmpty(strResult) Then
                ' 03 Validate the presence of a company tag
                If has_company_id(strData_source) Then
                    ' A query that is empty after replacement runs nothing and shows no message.
                    Dim dsReturn_Set As New DataSet
                    ' 05 Execute the SQL-statement
                    If Not String.IsNullOrEmpty(strSql_query) Then
                        logg("ucSql_query_admin - btnTest_query, data source: " & strData_source)
                        logg("ucSql_query_admin - btnTest_query, Query: " & strSql_query)
                        dsReturn_Set = objws.fensavo_execute_sql_overview_text(StrCompany_id, StrCompany_key, strSql_query, strData_source)
                        ' 06 Check response
                        If dsReturn_Set IsNot Nothing Then
                            ' There are three outcomes. A valid set reports its row count, a set
                            ' that ds_is_valid rejects shows a second message, and a missing
                            ' result or one with no tables shows the error message.
                            If dsReturn_Set.Tables.Count > 0 Then
                                If ds_is_valid(dsReturn_Set) Then
                                    ' 07 Display result
                                    MsgBox(tlFensavo.Tl(2211) & " " & dsReturn_Set.Tables(0).Rows.Count.ToString & " " & tlFensavo.Tl(2212) & ".", vbInformation, tlFensavo.Tl(2209))
                                Else
                                    MsgBox(tlFensavo.Tl(2210) & ".", vbInformation, tlFensavo.Tl(2209))
                                End If
                            Else
                                MsgBox(tlFensavo.Tl(2197) & " " & tlFensavo.Tl(2198) & ". " & tlFensavo.Tl(2208) & ".", vbExclamation, tlFensavo.Tl(2061))
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(2197) & " " & tlFensavo.Tl(2198) & ". " & tlFensavo.Tl(2208) & ".", vbExclamation, tlFensavo.Tl(2061))
                        End If
                    End If
                Else
                    ' 04b handle missing company_id-tag
                    ' Check for exec statement
                    If strSql_query.Contains("exec ") Then
                        ' Chooses the hint by a case-sensitive search for 'exec ' with a trailing
                        ' space. Procedure calls are shown the bare tag, and other queries the
                        ' company_id = form.
                        MsgBox(tlFensavo.Tl(2214) & " [<%company_id%>]", vbExclamation, tlFensavo.Tl(2061))
                    Else
                        MsgBox(tlFensavo.Tl(2214) & " [company_id = <%company_id%>]", vbExclamation, tlFensavo.Tl(2061))
                    End If
                End If
            Else
                MsgBox(tlFensavo.Tl(2200) & "! " & tlFensavo.Tl(2201) & " " & strResult & " " & tlFensavo.Tl(2202) & ".", vbCritical + vbOKOnly, tlFensavo.Tl(2200))
            End If

        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnTest_query_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters here: the forbidden list before the colour map, and the grid, data sources and
    ''' query targets before select_start_query. The first data source is selected before a start
    ''' record can override it. Any exception is logged and skips the remaining steps.
    ''' </summary>
    Private Sub ucSql_query_input_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' 01 start with gathering the needed information: company_id
            '   Most queries needs to contain somehting data identifyng what company the data belongs to
            '   the most common way of doing this is through company_id
            '   however, sometimes it is necessary to deviate from this. Therefore two stings will be allowed for teh company_id tag
            '   <%cid%> which will only allow transformation of the company_id to a sql string in the queries
            '   <%company_id%> will allow for complete exclution of the company_id requirement
            '
            '   All other tags have to be fixed

            '   01 load the translate tables
            Me.ttTranslate.load_translation()

            '   02 set up the lists and directories that contains the allowed/forbidden stets of words
            fill_forbidden_list()
            fill_color_map()

            '   03 translate the text of the form
            translate()

            '   04 Validate the user
            '       Only users of type 9 should be able to add new queries
            validate_user()

            '   05 load the sql queries
            load_sql_queries()

            '   06 Load the data sources
            load_data_sources()

            ' 07 Load the tags
            load_tags()

            ' 08 Load the query types
            load_query_types()

            ' 09 Initialize the timer that updates the text colors
            initialize_timer()


            ' 10 Start the program
            '       Select the data source
            If cbxType.Items.Count > 0 Then cbxType.SelectedIndex = 0

            ' A record passed to the constructor is opened here, after the default data source is
            ' set, so the source stored with that record replaces the default.
            select_start_query()

        Catch ex As Exception
            logg("Exception in ucSql_query_admin_Load, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the start record in the grid by its record_no, scrolls to it, focuses it and clicks
    ''' Edit, which opens it through btnUpdate_Click. A missing row is signalled by
    ''' Integer.MinValue, and then nothing is opened.
    ''' </summary>
    Private Sub select_start_query()
        Try
            If intStart_record_no <> -1 Then
                Dim intRow_handle As Integer = gvSql_queries.LocateByValue("record_no", intStart_record_no)
                If intRow_handle <> Integer.MinValue Then
                    gvSql_queries.FocusedRowHandle = intRow_handle
                    gvSql_queries.TopRowIndex = intRow_handle
                    btnEdit.PerformClick()
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query - select_start_query, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Assigning a new Timer to the WithEvents field moves the Tick handler to it. The 1000 ms
    ''' interval sets how often a flagged edit is recoloured.
    ''' </summary>
    Private Sub initialize_timer()
        Me.tmrUpdate_text = New Timer
        Me.tmrUpdate_text.Interval = 1000
        Me.tmrUpdate_text.Enabled = True
        Me.tmrUpdate_text.Start()
    End Sub

    ''' <summary>
    ''' Saves the focused and top rows, rebinds the grid to a fresh list from the web service, and
    ''' puts both back afterwards, so a reload after a save or delete keeps the user's place. The
    ''' restore runs even when the call fails. If the list is invalid, the old data stays bound.
    ''' </summary>
    Private Sub load_sql_queries()
        ' 01 Refresh the query list
        Dim intFocused_row_handle As Integer
        Dim intTopRowIndex As Integer
        Try
            intFocused_row_handle = gvSql_queries.FocusedRowHandle
            intTopRowIndex = gvSql_queries.TopRowIndex
            Dim dsReturn_Set = New DataSet()
            dsReturn_Set = objws.fensavo_get_sql_query_link_list(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsReturn_Set) Then
                gcSql_queries.DataSource = dsReturn_Set.Tables(0)
                If bolFirst_time Then
                    restore_xml_settings(gcSql_queries, lhLayout_handler, "sql_queries")
                    bolFirst_time = False
                End If

                ' *****************************************************************
                ' 2014-02-12
                ' Translate
                For Each gcColumn As DevExpress.XtraGrid.Columns.GridColumn In gvSql_queries.Columns
                    ' Captions are rebuilt from the field names on every load, after any restored
                    ' layout, so they replace the captions that layout held.
                    gcColumn.Caption = ttTranslate.translate(gcColumn.FieldName)
                Next

            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_admin - load_sql_queries, message: " & ex.Message)
        End Try
        gvSql_queries.TopRowIndex = intTopRowIndex
        gvSql_queries.FocusedRowHandle = intFocused_row_handle

    End Sub

    ''' <summary>
    ''' Each entry pairs a stored value (all, dashboard, report, opc, machine_settings) with its
    ''' translated caption, and the save handlers read back the value. Errors leave the list as far
    ''' as it got, with no log entry.
    ''' </summary>
    Private Sub load_query_types()
        Try
            cmbQuery_target.Items.Clear()
            cmbQuery_target.Items.Add(New TextToValue("all", tlFensavo.Tl(570)))
            cmbQuery_target.Items.Add(New TextToValue("dashboard", tlFensavo.Tl(3669)))
            cmbQuery_target.Items.Add(New TextToValue("report", tlFensavo.Tl(34)))
            cmbQuery_target.Items.Add(New TextToValue("opc", tlFensavo.Tl(4739)))
            cmbQuery_target.Items.Add(New TextToValue("machine_settings", tlFensavo.Tl(4595)))
            cmbQuery_target.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Below Usertype 9, the name and query boxes and the new-save and test buttons are disabled.
    ''' Other buttons are not changed here.
    ''' </summary>
    Private Sub validate_user()
        If usFensavo.Usertype < 9 Then
            btnSave_new_query.Enabled = False
            btnTest_query.Enabled = False
            tbxName.Enabled = False
            tbxQuery_box.Enabled = False
        End If
    End Sub

    Private Sub translate()
        ' 01 form elements
        lblName.Text = tlFensavo.Tl(37)
        lblQuery.Text = tlFensavo.Tl(434) & ":"
        lblType.Text = tlFensavo.Tl(361)
        lblQuery_target.Text = tlFensavo.Tl(4740)
        btnDelete.Text = tlFensavo.Tl(1981)

        btnSave_new_query.Text = tlFensavo.Tl(515)
        btnTest_query.Text = tlFensavo.Tl(2195) & " " & tlFensavo.Tl(434)
        btnSave_query.Text = tlFensavo.Tl(707)
        btnEdit.Text = tlFensavo.Tl(506)
        lblNote.Text = tlFensavo.Tl(115)
        cbxEnable_color.Text = tlFensavo.Tl(4881)
        btnAdd_tag.Text = tlFensavo.Tl(3626)
        btnClose.Text = tlFensavo.Tl(792)
        Me.Text = "SQL " & tlFensavo.Tl(3)
        lblHeader.Text = tlFensavo.Tl(2485)


    End Sub

    ''' <summary>
    ''' Only a plain Ctrl+V recolours at once. Other key combinations and pastes by mouse wait for
    ''' the timer through TextChanged.
    ''' </summary>
    Private Sub tbxQuery_box_KeyDown(sender As Object, e As KeyEventArgs) Handles tbxQuery_box.KeyDown
        If e.Modifiers = Keys.Control AndAlso e.KeyCode = Keys.V Then
            update_text_color()
        End If
    End Sub

    ''' <summary>
    ''' Handles btnSave_new_query and saves the editor contents as a new record. The checks run in
    ''' this order: a name, a data source, a name not used by any existing overview, an empty
    ''' validate_sql result, and the company tag. The first failure shows its message and stops.
    ''' </summary>
    Private Sub btnSave_query_Click(sender As Object, e As EventArgs) Handles btnSave_new_query.Click
        Try
            ' 01 Validate the SQl statement
            Dim strResult As Object = validate_sql(tbxQuery_box.Text)
            Dim strData_source As String = get_data_source()
            ' 02 Validate the name
            If Not String.IsNullOrEmpty(tbxName.Text) Then
                ' 02b Check that the data source has been selected
                If Not String.IsNullOrEmpty(strData_source) Then
                    ' 02a Validate the name
                    Dim strLoaded_name As String = strName
                    ' strName is cleared so validate_name cannot take its shortcut for an
                    ' unchanged name. Example: after loading Daily, saving it as new under the
                    ' name Daily is checked against the server list and refused, while Update
                    ' accepts the same name.
                    strName = Nothing
                    Dim bolName_ok As Boolean = validate_name()
                    strName = strLoaded_name
                    If bolName_ok Then
                        ' 03 Save the query
                        If String.IsNullOrEmpty(strResult) Then
                            ' 03a Validate the presence of a company tag
                            If has_company_id(strData_source) Then
                                ' 05 Execute the SQL-statement
                                Dim dsReturn_Set = New DataSet()

                                ' *****************************************************************
                                ' 2014-02-13
                                ' Procedure call changed to reflect the three new table columns
                                ' To save work in the webservice this call is changed
                                Dim strQuery_target As String
                                ' ***************************************************
                                ' 2016-01-20
                                ' Added error handling for fomrs where the query targetr selector has been removed
                                Try
                                    ' Falls back to all when no target is selected or the item is
                                    ' not a TextToValue.
                                    strQuery_target = CType(cmbQuery_target.SelectedItem, TextToValue).value
                                Catch ex As Exception
                                    strQuery_target = "all"
                                End Try


                                ' The web service result is not checked. The grid reload and the
                                ' clearing below run after any call that returns without throwing.
                                objws.fensavo_create_user_defined_sql_16_1_91(StrCompany_id, StrCompany_key, tbxName.Text, tbxQuery_box.Text, strData_source, tbxQuery_information.Text, strQuery_target)

                                ' 07 Refresh the lists
                                load_sql_queries()
                                ' clear the screen
                                tbxName.Text = ""
                                tbxQuery_box.Text = ""
                                tbxQuery_information.Text = ""
                                ' Setting Record_no to -1 detaches the editor from any loaded
                                ' record and disables the update button.
                                Me.Record_no = -1
                            Else
                                ' 03b Handle missing company_id
                                ' 3rd option

                                MsgBox(tlFensavo.Tl(2214) & " [where company_id = <%company_id%>]", vbExclamation, tlFensavo.Tl(2061))
                            End If
                        Else
                            MsgBox(tlFensavo.Tl(2200) & "! " & tlFensavo.Tl(2201) & strResult & tlFensavo.Tl(2202) & ".", vbCritical + vbOKOnly, tlFensavo.Tl(2200))
                        End If
                    Else
                        MsgBox(tbxName.Text & " " & tlFensavo.Tl(2203) & ". " & tlFensavo.Tl(2204) & ".", vbInformation, tlFensavo.Tl(149))
                    End If
                Else
                    MsgBox("Please select a Query type.", vbInformation, "Query type")
                End If
            Else
                'Name must be set
                MsgBox(tlFensavo.Tl(2105) & " " & tlFensavo.Tl(2205) & ".", vbInformation, tlFensavo.Tl(2206))
            End If

        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnSave_query_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True at once when the name box equals the loaded name with the same case. Otherwise
    ''' it returns False if any of the user's overviews has the same name, ignoring case. A failed
    ''' call, an invalid result or an exception all return True, so the name is accepted.
    ''' </summary>
    Private Function validate_name() As Boolean
        Try
            ' 01 Check if the name has been updated - no need to query the server in theat case
            If Not String.IsNullOrEmpty(strName) AndAlso strName.Equals(tbxName.Text) Then Return True


            ' 02 get the current overviews from the server
            Dim dsReturn_Set As DataSet = objws.fensavo_get_sql_overview(StrCompany_id, StrCompany_key, usFensavo.Username)
            ' 03 lopp through the elements and check if the name is present
            If ds_is_valid(dsReturn_Set) Then
                ' 04 Check if resultset contains any elements
                For Each drRow As DataRow In dsReturn_Set.Tables(0).Rows
                    ' 05 Check the name
                    If Not IsDBNull(drRow.Item("overview_name")) Then
                        ' Lowering both sides makes 'Daily' and 'DAILY' count as the same name.
                        If drRow.Item("overview_name").ToString.ToLower = tbxName.Text.ToLower Then Return False
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_input - validate_name, message: " & ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Handles btnEdit and loads the first selected grid row. A DBNull record_no sets -1, which
    ''' disables update and skips loading. Nothing happens when no row is selected.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvSql_queries.SelectedRowsCount > 0 Then
                Dim gvRow As DataRow = gvSql_queries.GetDataRow(gvSql_queries.GetSelectedRows(0))
                Me.Record_no = IIf(IsDBNull(gvRow.Item("record_no")), -1, gvRow.Item("record_no"))
                If Me.Record_no >= 0 Then
                    load_overview()
                End If


            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_admin - btnUpdate_Click, message: " & ex.Message)
        End Try

    End Sub
    Private Sub gbxQuery_Enter(sender As Object, e As EventArgs) Handles gbxQuery.Enter

    End Sub

    ''' <summary>
    ''' Handles btnSave_query and overwrites the record in Record_no, through objwsAdmin rather than
    ''' objws. Unlike the new-save handler, it keeps strName. An unchanged name therefore passes
    ''' validate_name without a server check, while renaming to another existing name is refused.
    ''' </summary>
    Private Sub btnSave_query_Click_1(sender As Object, e As EventArgs) Handles btnSave_query.Click
        Try
            ' 01 Validate the SQl statement
            Dim strResult As Object = validate_sql(tbxQuery_box.Text)
            Dim strData_source As String = get_data_source()
            ' 02 Validate the name
            If Not String.IsNullOrEmpty(tbxName.Text) Then
                ' 02b Check that the data source has been selected
                If Not String.IsNullOrEmpty(strData_source) Then
                    ' 02a Validate the name
                    If validate_name() Then
                        ' 03 Save the query
                        If String.IsNullOrEmpty(strResult) Then
                            ' 03a Validate the presence of a company tag
                            If has_company_id(strData_source) Then
                                ' 05 Execute the SQL-statement
                                Dim dsReturn_Set = New DataSet()
                                ' *****************************************************************
                                ' 2014-02-12
                                ' Changet to reflect the new data source column
                                Dim strQuery_target As String
                                ' ***************************************************
                                ' 2016-01-20
                                ' Added error handling for fomrs where the query targetr selector has been removed
                                Try
                                    strQuery_target = CType(cmbQuery_target.SelectedItem, TextToValue).value
                                Catch ex As Exception
                                    strQuery_target = "all"
                                End Try

                                objwsAdmin.fensavo_update_user_defined_sql_16_1_91(StrCompany_id, StrCompany_key, Me.Record_no, tbxName.Text, tbxQuery_box.Text, strData_source, tbxQuery_information.Text, strQuery_target)

                                ' 07 Refresh the lists
                                load_sql_queries()
                                ' clear the screen
                                tbxName.Text = ""
                                tbxQuery_box.Text = ""
                                tbxQuery_information.Text = ""
                                Me.Record_no = -1
                            Else
                                ' 03b Handle missing company_id
                                ' 3rd option

                                MsgBox(tlFensavo.Tl(2214) & " [where company_id = <%company_id%>]", vbExclamation, tlFensavo.Tl(2061))

                            End If
                        Else
                            MsgBox(tlFensavo.Tl(2200) & "! " & tlFensavo.Tl(2201) & strResult & tlFensavo.Tl(2202) & ".", vbCritical + vbOKOnly, tlFensavo.Tl(2200))
                        End If
                    Else
                        MsgBox(tbxName.Text & " " & tlFensavo.Tl(2203) & ". " & tlFensavo.Tl(2204) & ".", vbInformation, tlFensavo.Tl(149))
                    End If
                Else
                    MsgBox("Please select a Query type.", vbInformation, "Query type")
                End If
            Else
                'Name must be set
                MsgBox(tlFensavo.Tl(2105) & " " & tlFensavo.Tl(2205) & ".", vbInformation, tlFensavo.Tl(2206))
            End If

        Catch ex As Exception
            logg("Exception in ucSql_query_input - btnSave_query_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the first selected row after a Yes answer and reloads the grid. The editor fields
    ''' and Record_no stay as they are.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvSql_queries.SelectedRowsCount > 0 Then
                ' The record_no cell is converted to Integer implicitly, so a DBNull value throws
                ' and is logged.
                Dim record_no As Integer = CType(gvSql_queries.GetDataRow(gvSql_queries.GetSelectedRows(0)), DataRow).Item("record_no")
                ' 02 Check with the user
                Dim intResponse As Integer = MessageBox.Show("Are you sure you want to delete the selected query?", "Delete", MessageBoxButtons.YesNo)
                If intResponse = DialogResult.No Then
                    Exit Sub
                ElseIf intResponse = DialogResult.Yes Then
                    objwsAdmin.fensavo_delete_user_defined_sql(StrCompany_id, StrCompany_key, record_no)
                    load_sql_queries()
                End If
            Else
                MsgBox("Please select which query to remove.", vbInformation, "Delete")
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_admin - btnDelete, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Turning colouring on recolours at once. Turning it off paints everything black and puts the
    ''' caret back with the selection collapsed.
    ''' </summary>
    Private Sub cbxEnable_color_CheckedChanged(sender As Object, e As EventArgs) Handles cbxEnable_color.CheckedChanged
        Try
            If cbxEnable_color.Checked Then
                update_text_color()
            Else
                Dim intSelect_start = tbxQuery_box.SelectionStart
                tbxQuery_box.SelectionStart = 0
                tbxQuery_box.SelectionLength = tbxQuery_box.TextLength
                tbxQuery_box.SelectionColor = Color.Black
                tbxQuery_box.SelectionStart = intSelect_start
                tbxQuery_box.SelectionLength = 0
            End If
        Catch ex As Exception
            logg("Exception in ucSql_query_admin - cbxEnable_color_CheckedChange, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the data-source list. The Fensavo and ERP entries come first with record numbers -1
    ''' and -2, followed by each ODBC row from the server. The web service is called before the base
    ''' entries are added, so if that call throws, the list stays empty and get_data_source falls
    ''' back to Fensavo.
    ''' </summary>
    Private Sub load_data_sources()
        Try
            Dim ds As DataSet
            Dim intRecord_no As Integer
            Dim strSource_name As String
            Dim strDescription As String
            cbxType.Items.Clear()
            ds = objwsAdmin.fensavo_get_odbc_data_source(StrCompany_id, StrCompany_key)
            ' first add the base types
            cbxType.Items.Add(New DataSource(FENSAVO_DATASOURCE, "Fensavo", "Fensavo"))
            cbxType.Items.Add(New DataSource(ERP_DATASOURCE, "ERP", "ERP"))

            If ds_is_valid(ds) Then
                For Each drRow As DataRow In ds.Tables(0).Rows
                    intRecord_no = CType(drRow.Item("record_no"), Integer)
                    strSource_name = IIf(IsDBNull(drRow.Item("odbc_source_name")), "", drRow.Item("odbc_source_name"))
                    strDescription = IIf(IsDBNull(drRow.Item("odbc_source_description")), "", drRow.Item("odbc_source_description"))
                    ' Rows lacking a source name or a description are skipped, because the
                    ' description is displayed and the name is stored.
                    If Not String.IsNullOrEmpty(strSource_name) And Not String.IsNullOrEmpty(strDescription) Then
                        cbxType.Items.Add(New DataSource(intRecord_no, strDescription, strSource_name))
                    End If
                Next
            End If

        Catch ex As Exception
            logg("Exception in ucSql_query_admin - load_data_sources, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The item texts and their order must match the Case labels in btnAdd_tag_Click, which
    ''' compares the selected text with the same translations. Index 0 is the company tag.
    ''' </summary>
    Private Sub load_tags()
        cbxTags.Items.Clear()
        cbxTags.Items.Add(tlFensavo.Tl(178))
        cbxTags.Items.Add(tlFensavo.Tl(3605))
        cbxTags.Items.Add(tlFensavo.Tl(3604))
        cbxTags.Items.Add(tlFensavo.Tl(3606))
        cbxTags.Items.Add(tlFensavo.Tl(3607))
        cbxTags.Items.Add(tlFensavo.Tl(3608))
        cbxTags.Items.Add(tlFensavo.Tl(3609))
        cbxTags.Items.Add(tlFensavo.Tl(3610))
        cbxTags.Items.Add(tlFensavo.Tl(3611))
        cbxTags.Items.Add(tlFensavo.Tl(117))
        cbxTags.Items.Add(tlFensavo.Tl(41) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(27) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(366) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(3613) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(3614) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(3615) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(3616) & " - " & tlFensavo.Tl(3612))
        cbxTags.Items.Add(tlFensavo.Tl(3617) & " - " & tlFensavo.Tl(3612))

        cbxTags.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Turns the selected tag entry into tag text and inserts it at the remembered caret position.
    ''' Parameter entries ask for a name and wrap it in markers by kind; for example, entering shift
    ''' with the first parameter entry gives '&lt;?d? shift ?d?&gt;'. Cancelling the input box
    ''' returns empty text, so nothing is inserted.
    ''' </summary>
    Private Sub btnAdd_tag_Click(sender As Object, e As EventArgs) Handles btnAdd_tag.Click
        Dim intSelection_start = intQuerry_position
        Dim strTag_to_add As String
        ' Get the description of the current tag
        Select Case cbxTags.SelectedItem
            Case tlFensavo.Tl(178)
                strTag_to_add = "<%company_id%>"
            Case tlFensavo.Tl(3605)
                strTag_to_add = "<%today_start%>"
            Case tlFensavo.Tl(3604)
                strTag_to_add = "<%today_end%>"
            Case tlFensavo.Tl(3606)
                strTag_to_add = "<%yesterday_start%>"
            Case tlFensavo.Tl(3607)
                strTag_to_add = "<%yesterday_end%>"
            Case tlFensavo.Tl(3608)
                strTag_to_add = "<%this_week_start%>"
            Case tlFensavo.Tl(3609)
                strTag_to_add = "<%this_week_end%>"
            Case tlFensavo.Tl(3610)
                strTag_to_add = "<%last_week_start%>"
            Case tlFensavo.Tl(3611)
                strTag_to_add = "<%last_week_end%>"
            Case tlFensavo.Tl(117)
                strTag_to_add = "<%username%>"
            Case tlFensavo.Tl(41) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?d? " & strTag_to_add & " ?d?>"
                End If
            Case tlFensavo.Tl(27) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?t? " & strTag_to_add & " ?t?>"
                End If
            Case tlFensavo.Tl(366) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?s? " & strTag_to_add & " ?s?>"
                End If
            Case tlFensavo.Tl(3613) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?i? " & strTag_to_add & " ?i?>"
                End If
            Case tlFensavo.Tl(3614) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?f? " & strTag_to_add & " ?f?>"
                End If
            Case tlFensavo.Tl(3615) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?b? " & strTag_to_add & " ?b?>"
                End If
            Case tlFensavo.Tl(3616) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?m? " & strTag_to_add & " ?m?>"
                End If
            Case tlFensavo.Tl(3617) & " - " & tlFensavo.Tl(3612)
                strTag_to_add = InputBox(tlFensavo.Tl(3619), tlFensavo.Tl(3618) & tlFensavo.Tl(41), "", Me.Location.X + (Me.Width / 2), Me.Location.Y + (Me.Height / 2))
                If strTag_to_add <> vbNullString Then
                    strTag_to_add = "<?n? " & strTag_to_add & " ?n?>"
                End If
        End Select
        ' The clamp keeps Insert inside the text when the text got shorter after the position was
        ' saved. Example: a saved position of 40 on a 25-character text inserts at 25.
        intQuerry_position = Math.Min(intQuerry_position, tbxQuery_box.Text.Length)
        ' Replacing Text raises TextChanged, so the timer recolours the result.
        tbxQuery_box.Text = tbxQuery_box.Text.Insert(intQuerry_position, strTag_to_add)
        ' The saved position moves past the tag, so a second tag follows the first.
        intQuerry_position += strTag_to_add.Length
        ' Focus raises GotFocus, which puts the caret at the updated position.
        tbxQuery_box.Focus()
    End Sub

    ''' <summary>
    ''' Remembers the caret when focus moves away, for example to the add-tag button.
    ''' </summary>
    Private Sub tbxQuery_box_Leave(sender As Object, e As EventArgs) Handles tbxQuery_box.Leave
        intQuerry_position = tbxQuery_box.SelectionStart
    End Sub

    ''' <summary>
    ''' Handles GotFocus rather than Enter, and puts the caret back where it was when the editor
    ''' last lost focus.
    ''' </summary>
    Private Sub tbxQuery_box_Enter(sender As Object, e As EventArgs) Handles tbxQuery_box.GotFocus
        tbxQuery_box.SelectionStart = intQuerry_position
    End Sub

    ''' <summary>
    ''' The timer is stopped during the pass, so no tick fires while it runs, including while its
    ''' error box is open. bolEdited is cleared after the pass, so change events raised by the
    ''' recolour itself do not queue another one.
    ''' </summary>
    Private Sub tmrUpdate_text_Tick(sender As Object, e As EventArgs) Handles tmrUpdate_text.Tick
        If cbxEnable_color.Checked AndAlso bolEdited Then
            tmrUpdate_text.Enabled = False
            update_text_color()
            bolEdited = False
            tmrUpdate_text.Enabled = True
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' In case the control has been loaded as a card, there will be a need for clears and close
        RaiseEvent evtClose()
    End Sub

    ''' <summary>
    ''' Resets the editor and reloads the grid, the data sources and the tag list. If colouring was
    ''' on, unchecking it runs CheckedChanged, which paints the now empty text black.
    ''' </summary>
    Public Sub clear_form()
        tbxName.Text = ""
        tbxQuery_box.Text = ""
        tbxQuery_information.Text = ""
        cbxEnable_color.Checked = False
        load_sql_queries()
        load_data_sources()
        load_tags()
    End Sub


End Class
