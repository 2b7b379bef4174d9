' Admin screen for message groups: a top grid lists the groups, two text boxes edit the chosen
' group's id and description, and two lower grids show the users inside the group (gcRight) and
' the users outside it (gcLeft). The constructor registers gcGroup in a container dictionary and
' asks DataManager to load message group data; the dataLoaded event then routes the result through
' DataManagerDataLoaded to LoadGridControl, which binds and formats the group grid. Selecting a
' group fills the text boxes and selection fields and calls update_views, which fetches both user
' lists from objwsAdmin. The move buttons and the cell edit handler call the service and then
' refresh through update_views, while create, update and delete force a reload of the group data
' and clear the text boxes. The intSelected_record_no and strSelected_group_id fields carry the
' chosen group from selection or Edit to the Update and Delete calls.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucAdmin_message_group
    ''' <summary>
    ''' Turns column field names into captions for all three grids; its table is loaded in the
    ''' constructor before any grid is formatted.
    ''' </summary>
    Private ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Shared manager taken from usFensavo; it is declared WithEvents so that its dataLoaded event
    ''' reaches DataManagerDataLoaded.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by control name, so each grid has at most one container; DataManagerDataLoaded walks
    ''' this map to decide which grid receives a loaded data set.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' One layout handler per grid, created in the constructor and passed to restore_xml_settings
    ''' once that grid's columns are set.
    ''' </summary>
    Private WithEvents lhMessage_group_layout_handler As Layout_Handler
    Private WithEvents lhMessage_group_with_group_layout_handler As Layout_Handler
    Private WithEvents lhMessage_group_no_group_layout_handler As Layout_Handler
    ''' <summary>
    ''' -1 means no group record is chosen; btnCreate puts it back to -1 after a successful save.
    ''' </summary>
    Private intSelected_record_no As Integer = -1
    ''' <summary>
    ''' Group id as it was when the group was chosen; btnUpdate compares the text box against it, so
    ''' the id itself can't be renamed through Update.
    ''' </summary>
    Private strSelected_group_id As String = ""
    Private strSelected_group_description As String = ""
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' The translation table must be filled before LoadGridControl or update_views ask it for
        ' captions.
        ttTranslate.load_translation()
        translate_message_groups()

        ' Add any initialization after the InitializeComponent() call.
        Dim c1 As clsDataObjectContainer
        ' Guard against adding the same grid name twice, since Dictionary.Add throws on a
        ' duplicate key.
        If Not dictDataManagerObjects.ContainsKey(gcGroup.Name) Then
            ' The container is tagged with the MessageGroup data type, so only loads of that type
            ' are bound to gcGroup.
            c1 = New clsDataObjectContainer(gcGroup.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.MessageGroup)
            c1.setContainer(gcGroup)
            dictDataManagerObjects.Add(gcGroup.Name, c1)
        End If

        'Load the data
        DataManager.loadData(clsData.enmDataType.MessageGroup)

        'Create Layout_handler
        lhMessage_group_layout_handler = New Layout_Handler(gcGroup)
        ' Each handler gets the current user as Owner and its own function_name, which keeps the
        ' three grids' layouts apart.
        lhMessage_group_layout_handler.Owner = usFensavo.Username
        lhMessage_group_layout_handler.function_name = "admin_message_group"
        lhMessage_group_layout_handler.custom_overview_menu_name = "table"

        lhMessage_group_with_group_layout_handler = New Layout_Handler(gcRight)
        lhMessage_group_with_group_layout_handler.Owner = usFensavo.Username
        lhMessage_group_with_group_layout_handler.function_name = "admin_message_group_with_group"
        lhMessage_group_with_group_layout_handler.custom_overview_menu_name = "table"

        lhMessage_group_no_group_layout_handler = New Layout_Handler(gcLeft)
        lhMessage_group_no_group_layout_handler.Owner = usFensavo.Username
        lhMessage_group_no_group_layout_handler.function_name = "admin_message_group_no_group"
        lhMessage_group_no_group_layout_handler.custom_overview_menu_name = "table"

    End Sub
    Public Sub translate_message_groups()
        ' Any failure while setting captions is swallowed, and the affected controls keep their
        ' designer text.
        Try
            lblHeader_message_groups.Text = tlFensavo.Tl(5365)
            lblGroup_id.Text = tlFensavo.Tl(199)
            lblGroup_description.Text = tlFensavo.Tl(3964)
            lblGroup_members.Text = tlFensavo.Tl(5371)
            lblNo_group.Text = tlFensavo.Tl(5372)

            btnDelete.Text = tlFensavo.Tl(5206)
            btnEdit.Text = tlFensavo.Tl(506)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCreate.Text = tlFensavo.Tl(4895)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clears only the two text boxes; the selection fields keep their values.
    ''' </summary>
    Public Sub empty_message_groups()
        txtGroup_id.Text = ""
        txtGroup_description.Text = ""
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            Dim success As Boolean = False
            ' Delete acts on the focused row, while Edit reads the first selected row.
            Dim dr As DataRow = gvGroup.GetFocusedDataRow
            If dr IsNot Nothing Then
                intSelected_record_no = dr.Item("record_no")
                Dim strGroup_id As String = dr.Item("group_id")
                Dim ANSWER As MsgBoxResult
                ' Only a Yes answer sends the delete; No leaves everything unchanged.
                ANSWER = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, StrApp)
                If ANSWER = MsgBoxResult.Yes Then
                    success = objwsAdmin.fensavo_delete_message_group_20_0_19(StrCompany_id, StrCompany_key, intSelected_record_no, strGroup_id)
                    ' The reload is forced and runs whether or not the delete succeeded, so the
                    ' grid shows the server's state before any failure message appears.
                    DataManager.loadData(clsData.enmDataType.MessageGroup, True)
                    empty_message_groups()
                    If Not success Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp)
                    End If

                End If
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' GetSelectedRows(0) needs at least one selected row; with none, the index throws and
            ' the catch logs it.
            Dim dr As DataRow = gvGroup.GetDataRow(gvGroup.GetSelectedRows(0))
            If dr IsNot Nothing Then
                intSelected_record_no = dr.Item("record_no")
                strSelected_group_id = dr.Item("group_id")
                strSelected_group_description = dr.Item("group_description")
                txtGroup_id.Text = strSelected_group_id
                txtGroup_description.Text = strSelected_group_description
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' The trimmed id must equal the one chosen earlier, for example chosen "A" with "B"
            ' typed shows the message and stops, so only the description can change here.
            If Not strSelected_group_id = txtGroup_id.Text.Trim Then
                MsgBox(tlFensavo.Tl(6337), MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            strSelected_group_id = txtGroup_id.Text.Trim
            strSelected_group_description = txtGroup_description.Text.Trim

            ' An empty id shows a message and skips the service call.
            If Not strSelected_group_id = "" Then
                If objwsAdmin.fensavo_update_message_group_v23_6_0(StrCompany_id, StrCompany_key, intSelected_record_no, strSelected_group_id, strSelected_group_description) Then
                    ' After the group itself is saved, every member row bound to the right grid is
                    ' saved again with its three channel flags, which sends any flag edits made in
                    ' gvRight.
                    For Each dr As DataRowView In gvRight.DataSource
                        objwsAdmin.fensavo_save_message_group_users_24_1_0(StrCompany_id, StrCompany_key, strSelected_group_id, dr.Item("username"), dr.Item("use_email"), dr.Item("use_sms"), dr.Item("use_push_notice"))
                    Next
                    DataManager.loadData(clsData.enmDataType.MessageGroup, True)
                    empty_message_groups()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                    Exit Sub
                End If

            Else
                MsgBox(tlFensavo.Tl(5283), MsgBoxStyle.Exclamation, StrApp)
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            strSelected_group_id = txtGroup_id.Text.Trim
            strSelected_group_description = txtGroup_description.Text.Trim
            If Not strSelected_group_id = "" Then
                ' On success the selection is cleared to -1 and "", so a following Update can't
                ' target a group picked before the create.
                If objwsAdmin.fensavo_save_message_group(StrCompany_id, StrCompany_key, strSelected_group_id, strSelected_group_description) Then
                    intSelected_record_no = -1
                    strSelected_group_id = ""
                    DataManager.loadData(clsData.enmDataType.MessageGroup, True)
                    empty_message_groups()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                End If

            Else
                MsgBox(tlFensavo.Tl(5374), MsgBoxStyle.Exclamation, StrApp)
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Receives every load from the shared manager and forwards it only to containers of the same
    ''' data type that don't yet hold this load.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded
        Try
            For Each kvp In dictDataManagerObjects
                ' A container whose stamp already equals the data's tmsLastUpdate is skipped, so a
                ' repeated event doesn't bind the same data again.
                If Not kvp.Value.DataTimeStamp = data.tmsLastUpdate Then
                    If kvp.Value.dataType = data.getDataType Then
                        Dim ctrTemp As clsDataObjectContainer.enmContainerType = kvp.Value.getContainerType
                        If ctrTemp = clsDataObjectContainer.enmContainerType.GridControl Then
                            LoadGridControl(data, kvp.Value)
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub
    Private Sub LoadGridControl(data As clsData, ContainerObject As clsDataObjectContainer)
        Try
            Dim ds As DataSet = data.getData
            If Not ds Is Nothing Then
                If ds.Tables.Count > 0 Then
                    ' The table is picked by the data's own table name for the first binding; the
                    ' grid is later bound again to the first table of the set.
                    Dim dt As DataTable = ds.Tables(data.dataTableName)
                    If TypeOf ContainerObject.getContainer Is GridControl Then
                        Dim grid As GridControl = ContainerObject.getContainer
                        Dim view As GridView = grid.Views(0)
                        grid.DataSource = dt


                        ' The find panel is always opened on gvGroup, whichever grid is being
                        ' loaded.
                        gvGroup.ShowFindPanel()

                        ' Storing the stamp is what lets the check in DataManagerDataLoaded skip
                        ' this data on later events.
                        ContainerObject.DataTimeStamp = data.tmsLastUpdate
                        If Not ds Is Nothing And ds.Tables.Count > 0 Then
                            grid.DataSource = ds.Tables(0)
                            For Each c As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                                ' The key columns record_no and companyId are hidden, while every
                                ' column gets a translated caption.
                                If c.FieldName = "record_no" Then c.Visible = False
                                If c.FieldName = "companyId" Then c.Visible = False
                                c.Caption = ttTranslate.translate(c.FieldName)
                            Next

                            ' Columns are fitted to their content first; turning off auto width
                            ' afterwards keeps those widths instead of squeezing all columns into
                            ' the grid's width.
                            view.BestFitColumns()
                            view.OptionsView.ColumnAutoWidth = False
                            ' The saved layout is applied last, and only for the group grid, so it
                            ' overrides the defaults set above.
                            If ContainerObject.name = gcGroup.Name Then
                                restore_xml_settings(gcGroup, lhMessage_group_layout_handler, "message_group")
                            End If
                        Else
                            grid.DataSource = Nothing
                        End If
                    End If
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gvGroup_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvGroup.SelectionChanged
        Try
            Dim strGroup_id As String
            Dim strGroup_description As String
            ' All three values come from the focused row, not from the selection list, so the
            ' focused group drives the member grids.
            strGroup_id = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "group_id")
            strGroup_description = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "group_description")
            intSelected_record_no = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "record_no")
            txtGroup_id.Text = strGroup_id
            txtGroup_description.Text = strGroup_description
            ' The stored id is taken from the trimmed text box, so the check in btnUpdate starts
            ' out equal.
            strSelected_group_id = txtGroup_id.Text.Trim

            update_views(strGroup_id)

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - gvGroup_SelectionChanged, message: " & ex.Message)
        End Try
    End Sub

    Private Sub update_views(groupId As String)
        Try
            ' The right grid holds the current members of groupId, replacing its previous data
            ' source.
            Dim dsRight As DataSet = objwsAdmin.fensavo_get_message_group_users(StrCompany_id, StrCompany_key, groupId)
            gcRight.DataSource = dsRight.Tables(0)
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvRight.Columns
                c.Caption = ttTranslate.translate(c.FieldName)
                ' Only the three channel flags stay editable; every other column is read-only and
                ' can't be edited.
                If Not c.FieldName = "use_email" And Not c.FieldName = "use_sms" And Not c.FieldName = "use_push_notice" Then
                    c.OptionsColumn.ReadOnly = True
                    c.OptionsColumn.AllowEdit = False
                End If
                ' The key columns record_no, username and group_id stay bound but are hidden; the
                ' move and edit handlers still read record_no and username from them.
                If c.FieldName = "record_no" Then c.Visible = False
                If c.FieldName = "username" Then c.Visible = False
                If c.FieldName = "group_id" Then c.Visible = False
            Next

            ' The left grid holds the users who are not in groupId.
            Dim dsLeft As DataSet = objwsAdmin.fensavo_get_message_group_users_nogroup(StrCompany_id, StrCompany_key, groupId)
            gcLeft.DataSource = dsLeft.Tables(0)

            For Each c As DevExpress.XtraGrid.Columns.GridColumn In gvLeft.Columns
                c.Caption = ttTranslate.translate(c.FieldName)
                If c.FieldName = "username" Then c.Visible = False
            Next

            'Add find search
            gvLeft.ShowFindPanel()
            gvRight.ShowFindPanel()

            ' Saved layouts are restored after the columns are configured, so saved settings take
            ' precedence over the defaults above.
            restore_xml_settings(gcLeft, lhMessage_group_no_group_layout_handler, "message_group")
            restore_xml_settings(gcRight, lhMessage_group_with_group_layout_handler, "message_group")

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - update_views, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRight_selected_Click(sender As Object, e As EventArgs) Handles btnRight_selected.Click
        Try
            Dim ints As Integer()

            ' Row handles of all selected rows in the left grid; nothing happens if none are
            ' selected.
            ints = gvLeft.GetSelectedRows
            If ints.Length > 0 Then

                Dim strGroupId As String
                ' The target group is read from the focused group row, not from
                ' strSelected_group_id.
                strGroupId = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "group_id")


                ' Users are added with every channel switched off; the flags can then be turned on
                ' in the right grid.
                Dim u_email As Boolean = 0
                Dim u_sms As Boolean = 0
                Dim u_push As Boolean = 0


                For Each i As Integer In ints
                    Dim dr As DataRow = gvLeft.GetDataRow(i)
                    Dim username As String = dr.Item("username")
                    ' The result of each save is not checked; the refresh below shows which users
                    ' actually moved.
                    Dim success As Boolean = objwsAdmin.fensavo_save_message_group_users_24_1_0(StrCompany_id, StrCompany_key, strGroupId, username, u_email, u_sms, u_push)
                Next

                update_views(strGroupId)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnRight_selected_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLeft_selected_Click(sender As Object, e As EventArgs) Handles btnLeft_selected.Click
        Try
            Dim ints As Integer()

            ints = gvRight.GetSelectedRows
            If ints.Length > 0 Then

                Dim strGroupId As String
                strGroupId = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "group_id")

                For Each i As Integer In ints
                    Dim dr As DataRow = gvRight.GetDataRow(i)
                    ' Removal goes by the membership record_no, not by username.
                    Dim record_no As Integer = dr.Item("record_no")
                    Dim success As Boolean = objwsAdmin.fensavo_delete_message_group_users(StrCompany_id, StrCompany_key, record_no)
                Next

                update_views(strGroupId)
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnLeft_selected_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLeft_all_Click(sender As Object, e As EventArgs) Handles btnLeft_all.Click
        Try
            Dim strGroupId As String
            strGroupId = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "group_id")
            ' Removes every member of the focused group in a single call and then refreshes both
            ' lists.
            objwsAdmin.fensavo_delete_message_group_users_all(StrCompany_id, StrCompany_key, strGroupId)
            update_views(strGroupId)
        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - btnLeft_all_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This runs while the cell is being edited, before the new value is in the row, so e.Value
    ''' supplies the edited flag and the other flag is read from the row. For example, with use_sms
    ''' True, unticking use_email sends use_email False and use_sms True.
    ''' </summary>
    Private Sub gvRight_CellValueChanging(sender As Object, e As CellValueChangedEventArgs) Handles gvRight.CellValueChanging
        Try
            ' Only email and SMS changes are sent from here; use_push_notice reaches the service
            ' when btnUpdate saves every member again.
            If e.Column.FieldName = "use_email" Or e.Column.FieldName = "use_sms" Then

                Dim use_email As Boolean = gvRight.GetFocusedRowCellValue("use_email")
                Dim use_sms As Boolean = gvRight.GetFocusedRowCellValue("use_sms")
                Dim strGroupId As String
                strGroupId = gvGroup.GetRowCellValue(gvGroup.FocusedRowHandle, "group_id")

                Dim record_no As String = gvRight.GetRowCellValue(gvRight.FocusedRowHandle, "record_no")
                Dim username As String = gvRight.GetRowCellValue(gvRight.FocusedRowHandle, "username")

                If e.Column.FieldName = "use_email" Then
                    use_email = e.Value
                End If
                If e.Column.FieldName = "use_sms" Then
                    use_sms = e.Value
                End If

                objwsAdmin.fensavo_update_message_group_users(StrCompany_id, StrCompany_key, record_no, username, use_email, use_sms, strGroupId)
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_message_group - gvRight_CellValueChanging, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gcGroup_Click(sender As Object, e As EventArgs) Handles gcGroup.Click

    End Sub
End Class
