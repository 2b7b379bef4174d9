''' <summary>
''' Lets a user maintain rows of object_document_links, each tying a file path or web address to a
''' set of conditions built from checked machines, departments, zones, categories, part numbers,
''' part types and document groups, plus a tool. The constructor loads the grid of existing links
''' synchronously and then starts one BackgroundWorker per lookup list; each DoWork fills a dataset
''' field and the matching RunWorkerCompleted handler fills the editor on the UI thread. Edit copies
''' the first selected grid row into the editors and rechecks its stored conditions; Create and
''' Update validate, turn the checked items into a conditions table, store it through the web
''' service, then send one SQL insert or update and reload the grid. selected_record and
''' multi_condition_record_link carry the edited row's identity between these steps, with -1 and 0
''' meaning none.
''' </summary>
Public Class ucManually_linked_documents
    ''' <summary>
    ''' Loaded in the constructor before the grid is built, because load_manually_linked_documents
    ''' and add_single_unbound_column caption columns through its translate method by field name.
    ''' </summary>
    Dim ttTranslate As Translate_Tables
    ''' <summary>
    ''' Bound to gcMan_linked_doc in the constructor; its Owner is kept equal to the current user
    ''' name through the user_name property.
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Initialised from usFensavo.Username when the instance is created, before the constructor
    ''' body runs, so the layout handler's first Owner is that value unless user_name is set later.
    ''' </summary>
    Private strUserName As String = usFensavo.Username
    ''' <summary>
    ''' -1 means no grid row is being edited. Edit and Delete set it from the row's record_no,
    ''' clear_info resets it, and create_update_record refuses an update while it is -1.
    ''' </summary>
    Dim selected_record As Integer = -1
    ''' <summary>
    ''' Replaced on every grid load; only its first table is used as the grid data source.
    ''' </summary>
    Dim dsLinked_docs As New DataSet
    ''' <summary>
    ''' Each worker fetches one lookup list away from the UI thread. Because they are started from
    ''' the UI thread, RunWorkerCompleted comes back on it, so only the completed handlers touch
    ''' controls.
    ''' </summary>
    Private WithEvents bgwMachines As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwDepartments As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwZones As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwCategories As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwTools As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwParts As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwPart_types As New System.ComponentModel.BackgroundWorker
    Private WithEvents bgwDocument_groups As New System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Each dataset is written by its worker's DoWork and read by the same worker's
    ''' RunWorkerCompleted; that order is the only hand-off between the threads. A failed fetch
    ''' leaves the previous value, which on the first run is an empty DataSet.
    ''' </summary>
    Dim dsMachines As New DataSet
    Dim dsDepartments As New DataSet
    Dim dsZones As New DataSet
    Dim dsCategories As New DataSet
    Dim dsParts As New DataSet
    Dim dsTools As New DataSet
    Dim dsPart_types As New DataSet
    Dim dsDocument_groups As New DataSet
    ''' <summary>
    ''' Key of the stored condition set for the row being edited; 0 means none yet, which makes an
    ''' update create a new set. Edit reads it from the row and create_update_record assigns it when
    ''' a set is created.
    ''' </summary>
    Dim multi_condition_record_link As Integer = 0

    ''' <summary>
    ''' Setting the name also moves the layout handler's Owner to it when the handler already
    ''' exists, so saved layouts follow the new user.
    ''' </summary>
    Public Property user_name As String
        Get
            Return strUserName
        End Get
        Set(value As String)
            strUserName = value
            If lhLayout_handler IsNot Nothing Then lhLayout_handler.Owner = value
        End Set
    End Property

    ''' <summary>
    ''' load_translation must run before load_manually_linked_documents, which captions columns
    ''' through ttTranslate. The grid load is synchronous, while the eight load_* calls only start
    ''' workers and return at once, so the combos fill later and in no fixed order.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ttTranslate = New Translate_Tables

        ttTranslate.load_translation()
        translate_form()

        lhLayout_handler = New Layout_Handler(gcMan_linked_doc)
        ' Uses the field's starting value; a later assignment through user_name updates this Owner
        ' again.
        lhLayout_handler.Owner = strUserName
        lhLayout_handler.function_name = "client_man_linked_doc_table"
        lhLayout_handler.custom_overview_menu_name = "table"


        load_manually_linked_documents()

        ' These eight workers run at the same time; any code that reads the combos before their
        ' RunWorkerCompleted handlers finish sees empty item lists.
        load_categories()
        load_departments()
        load_zones()
        load_machines()
        load_tools()
        load_parts()
        load_part_type_id()
        load_document_groups()


        ' clear_info calls load_parts again; if bgwParts is still busy from the line above,
        ' RunWorkerAsync throws and load_parts swallows it, so the part list comes from the first
        ' run only.
        clear_info()
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws InvalidOperationException when the worker is already busy; the empty
    ''' Catch turns a repeated request into a no-op instead of an error. The other load_* methods
    ''' below follow the same pattern for their own worker.
    ''' </summary>
    Private Sub load_document_groups()
        Try
            bgwDocument_groups.RunWorkerAsync()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub load_part_type_id()
        Try
            bgwPart_types.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Called from the constructor and again by clear_info, so the busy case above really occurs
    ''' here.
    ''' </summary>
    Private Sub load_parts()
        Try
            bgwParts.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub load_tools()
        Try
            bgwTools.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub load_machines()
        Try
            bgwMachines.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub load_zones()

        Try
            bgwZones.RunWorkerAsync()
        Catch ex As Exception

        End Try


    End Sub
    Private Sub load_departments()

        Try
            bgwDepartments.RunWorkerAsync()
        Catch ex As Exception

        End Try


    End Sub
    Private Sub load_categories()
        Try
            bgwCategories.RunWorkerAsync()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fetches the company's links synchronously, shows the first table or an empty grid when
    ''' ds_is_valid rejects the result, then hides raw key columns, captions every column and adds
    ''' the derived text columns.
    ''' </summary>
    Private Sub load_manually_linked_documents()
        Dim obj_view As DevExpress.XtraGrid.Views.Grid.GridView
        Try
            dsLinked_docs = objwsAdmin.fensavo_get_manually_linked_docs(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsLinked_docs) Then
                gcMan_linked_doc.DataSource = dsLinked_docs.Tables(0)
            Else
                gcMan_linked_doc.DataSource = Nothing
            End If
            ' The first view of the grid control is the one whose columns are configured here and
            ' in add_single_unbound_column.
            obj_view = gcMan_linked_doc.ViewCollection(0)

            ' Raw id columns are hidden because each has an unbound *_text twin, such as
            ' machine_id and machine_id_text, that shows the stored value or its translated form.
            For Each c As DevExpress.XtraGrid.Columns.GridColumn In obj_view.Columns
                If c.Name = "colrecord_no" Then
                    c.Visible = False
                End If
                If c.Name = "colcompany_id" Then
                    c.Visible = False
                End If
                If c.Name = "colpart_no" Then
                    c.Visible = False
                End If
                If c.Name = "coldepartment_id" Then
                    c.Visible = False
                End If
                If c.Name = "colcategory_id" Then
                    c.Visible = False
                End If
                If c.Name = "colzone_id" Then
                    c.Visible = False
                End If
                If c.Name = "colmachine_id" Then
                    c.Visible = False
                End If

                If c.Name = "colmulti_condition_record_link" Then
                    c.Visible = False
                End If
                If c.Name = "coltool_id" Then
                    c.Visible = False
                End If
                If c.Name = "coldocument_description" Then
                    c.Visible = True
                End If
                If c.Name = "coldocument_link" Then
                    c.Visible = True
                End If
                If c.Name = "coltool_id" Then
                    c.Caption = tlFensavo.Tl(4999) & " " & tlFensavo.Tl(496)
                End If
                ' Runs for every column after the checks above, so the caption that stays is
                ' always the one ttTranslate gives for the field name.
                c.Caption = Me.ttTranslate.translate(c.FieldName)

            Next

            ' Must follow the DataSource assignment; the add is skipped for columns that already
            ' exist, so reloading after Create, Update or Delete adds nothing twice.
            add_unbound_columns()

            ' Fitting after the unbound columns are added replaces their fixed width of 32;
            ' turning off ColumnAutoWidth keeps the fitted widths instead of squeezing every
            ' column into the grid's width.
            gvMan_linked_documents.BestFitColumns()
            gvMan_linked_documents.OptionsView.ColumnAutoWidth = False

        Catch ex As Exception
            ' Any failure leaves the grid with whatever data source and column settings were
            ' reached before the exception.
            logg("Errors occurred in ucManually_linked_documents, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The seven names match the FieldName values that
    ''' gvMan_linked_documents_CustomUnboundColumnData checks; a name added here without a case
    ''' there shows empty cells.
    ''' </summary>
    Private Sub add_unbound_columns()
        Try
            add_single_unbound_column("machine_id_text")
            add_single_unbound_column("part_no_text")
            add_single_unbound_column("department_id_text")
            add_single_unbound_column("category_id_text")
            add_single_unbound_column("zone_id_text")
            add_single_unbound_column("tool_id_text")
            add_single_unbound_column("part_type_id_text")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' ColumnByName gives Nothing for a missing name, and Contains(Nothing) is False, so the column
    ''' is created only when no column of that name exists yet.
    ''' </summary>
    Private Sub add_single_unbound_column(strName As String)
        Dim obj_view As DevExpress.XtraGrid.Views.Grid.GridView
        obj_view = gcMan_linked_doc.ViewCollection(0)
        Try
            If Not obj_view.Columns.Contains(obj_view.Columns.ColumnByName(strName)) Then
                Dim column_machine_text As New DevExpress.XtraGrid.Columns.GridColumn()
                ' An Object unbound column holds no data of its own; the grid asks
                ' CustomUnboundColumnData for every cell, which is why editing is switched off
                ' below.
                column_machine_text.UnboundType = DevExpress.Data.UnboundColumnType.Object
                column_machine_text.Caption = Me.ttTranslate.translate(strName)
                column_machine_text.FieldName = strName
                column_machine_text.Name = strName
                With column_machine_text
                    .OptionsColumn.AllowEdit = False
                    .Width = 32
                    .Visible = True
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                End With
                obj_view.Columns.Add(column_machine_text)
            End If
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, add_single_unbound_column, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Sets the static texts of buttons and labels from tlFensavo.Tl by fixed numbers; the group
    ''' box caption is deliberately blank. Called once, from the constructor.
    ''' </summary>
    Private Sub translate_form()
        Try
            groupManually_linked_documents.Text = ""
            btnDelete.Text = tlFensavo.Tl(281)
            btnEdit.Text = tlFensavo.Tl(506)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCreate.Text = tlFensavo.Tl(515)
            btnClear.Text = tlFensavo.Tl(836)

            lblMachine_id.Text = tlFensavo.Tl(1)
            lblDepartment_id.Text = tlFensavo.Tl(2)
            lblCategory.Text = tlFensavo.Tl(332)
            lblZone.Text = tlFensavo.Tl(331)
            lblPart_no.Text = tlFensavo.Tl(107)
            lblDocument_description.Text = tlFensavo.Tl(19)
            lblPath.Text = tlFensavo.Tl(877)

            lblHeader.Text = tlFensavo.Tl(4983)

            lblTool.Text = tlFensavo.Tl(777)

            lblNotify_on_change.Text = tlFensavo.Tl(5051)
            lblFrom_date.Text = tlFensavo.Tl(4009)
            lblTo_date.Text = tlFensavo.Tl(4010)
            lblWeb_adress.Text = tlFensavo.Tl(2536)

            lblPart_type.Text = tlFensavo.Tl(3646)
            lblView_order.Text = tlFensavo.Tl(264)
            lblDocument_group.Text = tlFensavo.Tl(972)

        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, translate_form, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Departments, zones and categories come from the same list call and differ only in its last
    ''' argument: 1 here, 2 for zones, 3 for categories.
    ''' </summary>
    Private Sub bgwDepartments_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDepartments.DoWork
        Try
            dsDepartments = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 1)
        Catch ex As Exception
            logg("Errors occurred in bgwDepartments_DoWork, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the department list from scratch: first the placeholder item with value "0", then
    ''' one item per row with value code and text "code:description", e.g. code "D1" and description
    ''' "Assembly" become value "D1" shown as "D1:Assembly".
    ''' </summary>
    Private Sub bgwDepartments_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwDepartments.RunWorkerCompleted
        Try
            ccbDepartments.Properties.Items.Clear()
            ccbDepartments.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            If ds_is_valid(dsDepartments) Then
                For Each dr As DataRow In dsDepartments.Tables(0).Rows
                    Dim strCode As String = dr("code")
                    Dim strDesc As String = dr("description")
                    ' A row is skipped only when both code and description are empty; a row with
                    ' just one of them is still listed.
                    If String.IsNullOrEmpty(strCode) And String.IsNullOrEmpty(strDesc) Then
                    Else
                        ccbDepartments.Properties.Items.Add(New TextToValue(dr("code"), dr("code") & ":" & dr("description")))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwDepartments_RunWorkerCompleted, load_department, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Machines use object_no and object_description as code and description instead of the code
    ''' and description columns of the other lists.
    ''' </summary>
    Private Sub bgwMachines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwMachines.DoWork
        Try
            dsMachines = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Errors occurred in bgwMachines_DoWork, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same placeholder-then-"code:description" rebuild as the department list, guarded by
    ''' ds_is_valid.
    ''' </summary>
    Private Sub bgwMachines_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwMachines.RunWorkerCompleted
        Try
            ccbMachines.Properties.Items.Clear()
            ccbMachines.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            If ds_is_valid(dsMachines) Then
                For Each dr As DataRow In dsMachines.Tables(0).Rows
                    Dim strCode As String = dr("object_no")
                    Dim strDesc As String = dr("object_description")
                    If String.IsNullOrEmpty(strCode) And String.IsNullOrEmpty(strDesc) Then
                    Else
                        ccbMachines.Properties.Items.Add(New TextToValue(dr("object_no"), dr("object_no") & ":" & dr("object_description")))
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwMachines_RunWorkerCompleted, load_machines, message : " & ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Last argument 2 selects the zone list from the shared list call.
    ''' </summary>
    Private Sub bgwZones_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwZones.DoWork
        Try
            dsZones = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 2)
        Catch ex As Exception
            logg("Errors occurred in bgwZones_DoWork, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' There is no ds_is_valid check here, so a dataset without tables makes Tables(0) throw; the
    ''' Catch logs it and the combo keeps only the placeholder.
    ''' </summary>
    Private Sub bgwZones_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwZones.RunWorkerCompleted
        Try
            ccbZone.Properties.Items.Clear()
            ccbZone.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            For Each dr As DataRow In dsZones.Tables(0).Rows
                Dim categoryCode As String = dr("code")
                Dim categoryDesc As String = dr("description")
                If String.IsNullOrEmpty(categoryCode) And String.IsNullOrEmpty(categoryDesc) Then
                Else
                    ccbZone.Properties.Items.Add(New TextToValue([categoryCode], categoryCode & ":" & categoryDesc))
                End If

            Next
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, bgwZones_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns False, after a short message on the parent form, at the first broken rule; an
    ''' exception also yields False because the flag is set only on the last step.
    ''' </summary>
    Private Function verify_values() As Boolean
        Dim bolSuccess As String = False

        Try
            ' A link needs at least a file path or a web address; Trim makes whitespace-only text
            ' count as empty.
            If Len(Trim(meDocument_link.Text)) = 0 AndAlso Len(Trim(meWeb_adress.Text)) = 0 Then
                show_three_second_message(tlFensavo.Tl(5101), Me.ParentForm)
                Return False
            End If
            ' The date order is checked only when both editors hold dates, and only their date
            ' parts, so an empty end date or the same day on both sides passes.
            If IsDate(dtFrom_date.EditValue) AndAlso IsDate(dtTo_date.EditValue) Then
                If dtFrom_date.DateTime.Date > dtTo_date.DateTime.Date Then
                    show_three_second_message(tlFensavo.Tl(5102), Me.ParentForm)
                    Return False
                End If
            End If
            ' Text without ":" is not one of the "code:description" display texts, so it is taken
            ' as a typed part number and the item with that value gets checked; e.g. typing "P100"
            ' checks the item valued "P100" shown as "P100:Bolt", so getMulti_conditions picks it
            ' up. A typed number with no matching item is handled later in getMulti_conditions.
            If ccbPart_no.Text.Contains(":") = False Then
                For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_no.Properties.Items
                    If DirectCast(item.Value, TextToValue).value = ccbPart_no.Text Then
                        item.CheckState = CheckState.Checked

                    End If
                Next
            End If

            bolSuccess = True
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, verify_values, message : " & ex.Message)
        End Try
        Return bolSuccess
    End Function
    ''' <summary>
    ''' The string result of create_update_record is not used; messages inside it are the only
    ''' feedback.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        Try
            If Not verify_values() Then Exit Sub
            create_update_record(True)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnFile_selection_Click(sender As Object, e As EventArgs) Handles btnFile_selection.Click
        Dim strFileName As String = ""
        Try
            ' Resetting first means a cancelled dialog returns an empty name, so the check below
            ' keeps the current link.
            ofDialog.FileName = ""

            ' A link containing *, %, < or > is never handed to the Path methods and the dialog
            ' opens in the current directory; an empty link leaves InitialDirectory at whatever
            ' the last use set.
            If Not meDocument_link.Text.Contains("*") Then
                If Not meDocument_link.Text.Contains("%") Then
                    If Not meDocument_link.Text.Contains("<") Then
                        If Not meDocument_link.Text.Contains(">") Then
                            If Not String.IsNullOrEmpty(meDocument_link.Text) Then
                                ' Opens where the current link's folder is when that folder
                                ' exists, e.g. "C:\docs\a.pdf" opens in "C:\docs"; otherwise the
                                ' process's current directory. IIf evaluates both branches, so
                                ' GetDirectoryName runs either way.
                                ofDialog.InitialDirectory = IIf(System.IO.Directory.Exists(System.IO.Path.GetDirectoryName(meDocument_link.Text)), Trim(System.IO.Path.GetDirectoryName(meDocument_link.Text)), System.IO.Directory.GetCurrentDirectory())
                            End If
                        Else
                            ofDialog.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
                        End If
                    Else
                        ofDialog.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
                    End If
                Else
                    ofDialog.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
                End If
            Else
                ofDialog.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
            End If

            ofDialog.ShowDialog()
            strFileName = ofDialog.FileName
            If Len(Trim(strFileName)) > 0 Then
                meDocument_link.Text = strFileName
            End If

        Catch ex As Exception
            logg("Errors occurred in btnFile_selection_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the first selected grid row into the editors; with no selection it only shows a short
    ''' message.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Dim drSelected As DataRow = Nothing
        Dim selected_rows As Integer()
        Try
            selected_rows = Me.gvMan_linked_documents.GetSelectedRows()
            If selected_rows IsNot Nothing AndAlso selected_rows.Length > 0 Then
                drSelected = Me.gvMan_linked_documents.GetDataRow(selected_rows(0))
            End If
            If Not IsNothing(drSelected) Then
                ' assign_set_conditions only checks items and never unchecks any, so the previous
                ' record's conditions must be cleared first or they would be saved again with this
                ' one.
                clear_all_conditions()
                meDocument_description.Text = IIf(IsDBNull(drSelected("document_description")), "", drSelected("document_description"))
                meDocument_link.Text = IIf(IsDBNull(drSelected("document_link")), "", drSelected("document_link"))
                gleTool_id.EditValue = IIf(IsDBNull(drSelected("tool_id")), "", drSelected("tool_id"))
                ' These two values decide which row and which condition set an Update later
                ' writes; a missing record_no leaves -1, so Update stays refused.
                selected_record = IIf(IsDBNull(drSelected("record_no")), -1, drSelected("record_no"))
                multi_condition_record_link = IIf(IsDBNull(drSelected("multi_condition_record_link")), 0, drSelected("multi_condition_record_link"))
                ceNotify_on_change.Checked = IIf(IsDBNull(drSelected("notify_on_change")), False, drSelected("notify_on_change"))
                meWeb_adress.Text = IIf(IsDBNull(drSelected("web_address")), "", drSelected("web_address"))
                ' DBNull becomes an empty editor, which create_update_record writes back as NULL.
                dtFrom_date.Text = IIf(IsDBNull(drSelected("from_date")), "", drSelected("from_date"))
                dtTo_date.Text = IIf(IsDBNull(drSelected("to_date")), "", drSelected("to_date"))
                ' Runs after multi_condition_record_link is assigned, since it loads that set. It
                ' can only check items that are already in the combos, so it finds nothing to
                ' check in a list whose worker has not completed.
                assign_set_conditions(multi_condition_record_link)
                ceWildcard.Checked = IIf(IsDBNull(drSelected("wildcard")), False, drSelected("wildcard"))
                ' A missing view order shows "0", the same value create_update_record uses for
                ' non-numeric text.
                txtView_order.Text = IIf(IsDBNull(drSelected("view_order")), "0", drSelected("view_order"))
            Else
                show_three_second_message(tlFensavo.Tl(4980), Me)

            End If
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, btnEdit_click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fetches the rows of one stored condition set and, for each, uses its tag to pick the combo
    ''' and value_1 to pick the item to check; e.g. tag "zone_id" with value_1 "Z2" checks the zone
    ''' valued "Z2". Unknown tags and values with no matching item are skipped, and any error is
    ''' ignored.
    ''' </summary>
    Private Sub assign_set_conditions(intMulti_condition_record_link As Integer)
        Try
            Dim strTag As String
            Dim strValue As String
            Dim dsContent As DataSet = objws.fensavo_get_condition(StrCompany_id, StrCompany_key, intMulti_condition_record_link)
            If ds_is_valid(dsContent) Then
                For Each dr As DataRow In dsContent.Tables(0).Rows

                    strTag = IIf(IsDBNull(dr("tag")), "", dr("tag"))
                    strValue = IIf(IsDBNull(dr("value_1")), "", dr("value_1"))
                    Select Case strTag
                        Case "machine_id"
                            ' The cast relies on each item's Value being the TextToValue added by
                            ' the RunWorkerCompleted handlers.
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachines.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                        Case "category_id"
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                        Case "department_id"
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartments.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                        Case "zone_id"
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                        Case "part_no"
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_no.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                        Case "part_type_id"
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_type.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                        Case "document_group"
                            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDocument_group.Properties.Items
                                If DirectCast(item.Value, TextToValue).value = strValue Then
                                    item.CheckState = CheckState.Checked
                                End If
                            Next
                    End Select
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Unchecks every item in the seven condition combos and empties the tool editor; the items
    ''' themselves stay loaded.
    ''' </summary>
    Private Sub clear_all_conditions()
        Try
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDocument_group.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartments.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachines.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_no.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_type.Properties.Items
                item.CheckState = CheckState.Unchecked
            Next

            gleTool_id.Text = ""

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike Create, this handler logs exceptions from the save.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            If Not verify_values() Then Exit Sub
            create_update_record(False)
        Catch ex As Exception
            logg("Errors occurre din btnUpdate_Click, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds and runs the SQL for a new row (bolCreate_new True) or for selected_record. Returns
    ''' "OK" only when the statement succeeded and the conditions were stored; "" when no row is
    ''' selected for update, Nothing when creating the condition set fails, "Error" when the
    ''' statement fails, and "error" in every other case, including exceptions.
    ''' </summary>
    Private Function create_update_record(bolCreate_new As Boolean) As String
        Dim enableCondition As Boolean = False
        Dim sqlString As String
        Dim document_description As String
        Dim document_link As String
        Dim strTool As String
        Dim bolNotify_on_change As Boolean
        Dim strFrom_date As String
        Dim strTo_date As String
        Dim strWeb_adress As String
        Dim intView_order As String
        Dim strPart_type_id As String

        Try
            ' Update needs a row picked through Edit; Create ignores selected_record entirely.
            If selected_record = -1 And Not bolCreate_new Then
                show_three_second_message(tlFensavo.Tl(5071), Me.ParentForm, New Point(300, 100))
                Return ""
            End If

            ' Values are placed inside single-quoted SQL literals, so each quote is doubled; e.g.
            ' "O'Brien manual" becomes "O''Brien manual".
            document_description = Trim(meDocument_description.Text).Replace("'", "''")
            document_link = Trim(meDocument_link.Text).Replace("'", "''")
            Try
                ' If reading the tool from the selected data row fails, the Catch falls back to
                ' the editor's EditValue as text.
                strTool = CStr(IIf(IsNothing(gleTool_id.GetSelectedDataRow.Item("tool_id")), "", gleTool_id.GetSelectedDataRow.Item("tool_id"))).Replace("'", "''")
            Catch ex As Exception
                strTool = Trim(Convert.ToString(gleTool_id.EditValue)).Replace("'", "''")
            End Try
            bolNotify_on_change = ceNotify_on_change.Checked
            ' An empty date editor gives DateTime.MinValue, formatted "0001-01-01", which is
            ' turned into "" and later written as NULL.
            strFrom_date = Format(dtFrom_date.DateTime, "yyyy-MM-dd")
            strFrom_date = IIf(strFrom_date = "0001-01-01", "", strFrom_date)
            strTo_date = Format(dtTo_date.DateTime, "yyyy-MM-dd")
            strTo_date = IIf(strTo_date = "0001-01-01", "", strTo_date)
            strWeb_adress = Trim(meWeb_adress.Text).Replace("'", "''")
            ' Numeric text is rounded to an integer by CInt: "12.7" becomes "13", while "abc" or
            ' "" becomes "0". A number beyond the Integer range makes CInt throw, and the outer
            ' Catch logs it.
            intView_order = If(IsNumeric(txtView_order.Text), CStr(CInt(txtView_order.Text)), "0")


            If Not bolCreate_new Then
                Dim dsMulti_Conditions As DataSet = getMulti_conditions()
                Dim bolNew As Boolean = False
                ' getMulti_conditions returns one table unless it failed before adding it. A row
                ' that has never had a condition set (link 0) gets a new one here, and bolNew
                ' marks that the row's link column must also be written.
                If dsMulti_Conditions.Tables.Count > 0 And Me.multi_condition_record_link = 0 Then
                    Me.multi_condition_record_link = objwsAdmin.fensavo_create_conditions(StrCompany_id, StrCompany_key, "manual_document_links", dsMulti_Conditions)
                    bolNew = True
                End If
                ' Runs even right after the set was created, with the same table. On failure the
                ' row is still updated, but enableCondition stays False, so the grid is not
                ' reloaded and the result falls through to "error".
                If Not objwsAdmin.fensavo_update_conditions(StrCompany_id, StrCompany_key, Me.multi_condition_record_link, dsMulti_Conditions) Then
                    show_three_second_message(tlFensavo.Tl(4995), Me)
                Else
                    enableCondition = True
                End If

                sqlString = "update object_document_links set document_description = '" & document_description & "', document_link='" & document_link & "', tool_id = '" & strTool & "', notify_on_change = '" & bolNotify_on_change & "', web_address = '" & strWeb_adress & "', " &
                            "from_date = " & IIf(strFrom_date <> "", "'" & strFrom_date & "'", "NULL") & ", to_date = " & IIf(strTo_date <> "", "'" & strTo_date & "'", "NULL") & ", wildcard = " & IIf(ceWildcard.Checked, "1", "0") & ", view_order = " & intView_order
                ' The link column is written only when a new set was just created; an existing
                ' link is left as it is.
                If bolNew Then
                    sqlString = sqlString & " , multi_condition_record_link = " & Me.multi_condition_record_link.ToString
                End If
                ' The WHERE clause matches both the record number and the company id, so only this
                ' company's row can change.
                sqlString = sqlString & " where record_no = " & selected_record & "  and company_id = '" & StrCompany_id & "'"
            Else
                ' The condition set is created first because the insert needs its key; a key of 0
                ' or less stops here, before any row is inserted.
                Dim dsMulti_conditions As DataSet = getMulti_conditions()
                multi_condition_record_link = objwsAdmin.fensavo_create_conditions(StrCompany_id, StrCompany_key, "manual_document_links", dsMulti_conditions)
                If multi_condition_record_link <= 0 Then
                    MsgBox(tlFensavo.Tl(4995), MsgBoxStyle.Exclamation, tlFensavo.Tl(4151))
                    Return Nothing
                End If
                enableCondition = True
                ' Inserts through a SELECT of literal values; unlike the update, an empty web
                ' address is written as NULL instead of an empty string.
                sqlString = "insert into object_document_links (company_id, document_description, document_link, multi_condition_record_link, tool_id, notify_on_change, part_type_id, from_date, to_date, web_address, wildcard, view_order) " &
                            "select '" & StrCompany_id & "', '" & document_description & "', '" & document_link & "', " & Me.multi_condition_record_link & ", '" & strTool & "', '" & bolNotify_on_change & "', '" & strPart_type_id & "', " &
                            IIf(strFrom_date <> "", "'" & strFrom_date & "'", "NULL") & ", " & IIf(strTo_date <> "", "'" & strTo_date & "'", "NULL") & ", " & IIf(strWeb_adress <> "", "'" & strWeb_adress & "'", "NULL") & ", " & IIf(ceWildcard.Checked, "1", "0") & ", " & intView_order
            End If

            ' The statement runs through objws.dratenex_sysadm_3_0 with the session user name;
            ' success is a reply equal to "OK" in any letter case.
            If UCase(objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usFensavo.Username, sqlString)) = "OK" Then
                If enableCondition Then
                    ' Reloads the grid so the new or changed row shows; the editors keep their
                    ' contents.
                    load_manually_linked_documents()

                    Return "OK"
                End If
            Else
                show_three_second_message(tlFensavo.Tl(4981), Me)
                Return "Error"
            End If

        Catch ex As Exception
            logg("Errors occurred in ucMnaually_linked_document, create_update_record, message : " & ex.Message)
        End Try
        Return "error"
    End Function

    ''' <summary>
    ''' Builds the table the condition services take: one row per checked item across the seven
    ''' combos, each with type "equals", inclusive True, value_2 DBNull and a tag naming the combo,
    ''' the same tags assign_set_conditions reads. E.g. machines M1 and M3 plus zone Z2 checked give
    ''' three rows: M1 and M3 tagged machine_id, Z2 tagged zone_id. With nothing checked the table
    ''' is empty but still returned.
    ''' </summary>
    Private Function getMulti_conditions() As DataSet
        Dim conditions_ds As New DataSet
        Dim dr As DataRow
        Dim new_condition As TextToValue
        Try
            Dim conditions_dt As New DataTable()
            conditions_dt.Columns.Add("company_id", GetType(String))
            conditions_dt.Columns.Add("type", GetType(String))
            conditions_dt.Columns.Add("value_1", GetType(String))
            conditions_dt.Columns.Add("value_2", GetType(String))
            conditions_dt.Columns.Add("inclusive", GetType(Boolean))
            conditions_dt.Columns.Add("tag", GetType(String))
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbMachines.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    ' A checked placeholder item is stored like any other, with value "0".
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "machine_id"
                    conditions_dt.Rows.Add(dr)
                End If
            Next

            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbCategory.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "category_id"
                    conditions_dt.Rows.Add(dr)
                End If
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDepartments.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "department_id"
                    conditions_dt.Rows.Add(dr)
                End If
            Next

            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbZone.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "zone_id"
                    conditions_dt.Rows.Add(dr)
                End If
            Next

            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_no.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "part_no"
                    conditions_dt.Rows.Add(dr)
                End If
            Next
            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbPart_type.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "part_type_id"
                    conditions_dt.Rows.Add(dr)
                End If
            Next

            For Each item As DevExpress.XtraEditors.Controls.CheckedListBoxItem In ccbDocument_group.Properties.Items
                If item.CheckState = CheckState.Checked Then
                    new_condition = item.Value
                    dr = conditions_dt.NewRow
                    dr.Item("company_id") = StrCompany_id
                    dr.Item("type") = "equals"
                    dr.Item("value_1") = new_condition.value
                    dr.Item("value_2") = DBNull.Value
                    dr.Item("inclusive") = True
                    dr.Item("tag") = "document_group"
                    conditions_dt.Rows.Add(dr)
                End If
            Next
            Try
                ' A typed part number that is not a "code:description" text, not the placeholder
                ' text and not blank gets its own part_no row, unless the items collection's
                ' Contains reports a match for it.
                If ccbPart_no.Text.Contains(":") = False AndAlso ccbPart_no.Text <> "<" & tlFensavo.Tl(570) & ">" AndAlso Trim(ccbPart_no.Text) <> "" Then
                    Dim temp_item As New TextToValue(ccbPart_no.Text, ccbPart_no.Text)
                    If ccbPart_no.Properties.Items.Contains(temp_item) = False Then
                        dr = conditions_dt.NewRow
                        dr.Item("company_id") = StrCompany_id
                        dr.Item("type") = "equals"
                        dr.Item("value_1") = temp_item.value
                        dr.Item("value_2") = DBNull.Value
                        dr.Item("inclusive") = True
                        dr.Item("tag") = "part_no"
                        conditions_dt.Rows.Add(dr)
                    End If
                End If
            Catch ex As Exception

            End Try


            ' The table is added only at the end, so an exception above returns a dataset with no
            ' tables, which the update path's Tables.Count test sees.
            conditions_ds.Tables.Add(conditions_dt)
        Catch ex As Exception
            logg("Exception in ucManually_linked_documents - getMulti_conditions, message: " & ex.Message)
        End Try

        Return conditions_ds
    End Function

    ''' <summary>
    ''' Empties every editor and unchecks all conditions, then sets selected_record to -1 so Update
    ''' is refused until Edit is used again. multi_condition_record_link is not reset here: Create
    ''' always overwrites it, and Update is only allowed after Edit, which sets it.
    ''' </summary>
    Private Sub clear_info()


        Try
            gleTool_id.Text = " "
            meDocument_link.Text = ""
            meDocument_description.Text = ""
            ceNotify_on_change.Checked = False
            clear_all_conditions()
            ccbPart_no.Text = ""
            ' Requests a fresh part list, which also drops any typed part number; if the parts
            ' worker is busy, load_parts does nothing.
            load_parts()
            meWeb_adress.Text = ""
            dtFrom_date.Text = ""
            dtTo_date.Text = ""
            txtView_order.Text = ""
            ceWildcard.CheckState = CheckState.Unchecked
            selected_record = -1
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the first selected grid row after a Yes/No confirmation; answering No exits before
    ''' anything changes. On an "OK" reply from the service, the editors are cleared and the grid
    ''' reloaded; any other reply shows a message.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim strReturn As String = ""
        Dim drSelected As DataRow = Nothing
        Dim selected_rows As Integer()
        Try
            selected_rows = Me.gvMan_linked_documents.GetSelectedRows()
            If selected_rows IsNot Nothing AndAlso selected_rows.Length > 0 Then
                drSelected = Me.gvMan_linked_documents.GetDataRow(selected_rows(0))
            End If
            If Not IsNothing(drSelected) Then
                ' Overwrites selected_record with the row picked in the grid, not the one last
                ' opened with Edit.
                selected_record = drSelected("record_no")
            Else
                show_three_second_message(tlFensavo.Tl(4552), Me)
                Exit Sub
            End If

            If MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo + MsgBoxStyle.Question, StrApp) = MsgBoxResult.No Then Exit Sub

            ' With no valid record number the service is not called, strReturn stays "" and the
            ' failure message is shown.
            If selected_record <> -1 Then
                strReturn = objwsAdmin.fensavo_delete_manually_linked_docs(StrCompany_id, StrCompany_key, selected_record)
            End If

            If UCase(strReturn) = "OK" Then
                clear_info()
                load_manually_linked_documents()
                selected_record = -1
            Else
                show_three_second_message(tlFensavo.Tl(4981), Me)
            End If
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, btnDelete_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Last argument 3 selects the category list from the shared list call.
    ''' </summary>
    Private Sub bgwCategories_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwCategories.DoWork
        Try
            dsCategories = objws.fensavo_get_dep_list(StrCompany_id, StrCompany_key, 3)
        Catch ex As Exception
            logg("Errors occurred in bgwCategories_DoWork, message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Like the zone handler it has no ds_is_valid check, so a dataset without tables throws into
    ''' the Catch and leaves just the placeholder.
    ''' </summary>
    Private Sub bgwCategories_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwCategories.RunWorkerCompleted
        Try
            ccbCategory.Properties.Items.Clear()
            ccbCategory.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            For Each dr As DataRow In dsCategories.Tables(0).Rows
                Dim categoryCode As String = dr("code")
                Dim categoryDesc As String = dr("description")
                If String.IsNullOrEmpty(categoryCode) And String.IsNullOrEmpty(categoryDesc) Then
                Else
                    ccbCategory.Properties.Items.Add(New TextToValue([categoryCode], categoryCode & ":" & categoryDesc))
                End If

            Next
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, bgwCategories_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The grid calls this for every cell of the unbound *_text columns; each value comes from the
    ''' bound column of the same name without "_text". The stored values "4996", "4997" and "4998"
    ''' are replaced by tlFensavo.Tl of that number, and anything else is shown as stored; e.g.
    ''' machine_id "M7" shows "M7", while "4997" shows tlFensavo.Tl(4997).
    ''' </summary>
    Private Sub gvMan_linked_documents_CustomUnboundColumnData(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles gvMan_linked_documents.CustomUnboundColumnData
        Dim dr As System.Data.DataRowView
        Try
            dr = e.Row
            If e.Column.FieldName = "part_no_text" Then
                If dr("part_no") = "4996" Or dr("part_no") = "4997" Or dr("part_no") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("part_no"))
                Else
                    e.Value = dr("part_no")
                End If
            End If

            If e.Column.FieldName = "machine_id_text" Then
                If dr("machine_id") = "4996" Or dr("machine_id") = "4997" Or dr("machine_id") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("machine_id"))
                Else
                    e.Value = dr("machine_id")
                End If
            End If
            If e.Column.FieldName = "department_id_text" Then
                If dr("department_id") = "4996" Or dr("department_id") = "4997" Or dr("department_id") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("department_id"))
                Else
                    e.Value = dr("department_id")
                End If
            End If
            If e.Column.FieldName = "category_id_text" Then
                If dr("category_id") = "4996" Or dr("category_id") = "4997" Or dr("category_id") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("category_id"))
                Else
                    e.Value = dr("category_id")
                End If
            End If
            If e.Column.FieldName = "zone_id_text" Then
                If dr("zone_id") = "4996" Or dr("zone_id") = "4997" Or dr("zone_id") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("zone_id"))
                Else
                    e.Value = dr("zone_id")
                End If
            End If
            ' For tools and part types the value "0" shows "<" & tlFensavo.Tl(4475) & ">"; "0" is
            ' also the tool_id of the placeholder row bgwTools_DoWork adds.
            If e.Column.FieldName = "tool_id_text" Then
                If dr("tool_id") = "4996" Or dr("tool_id") = "4997" Or dr("tool_id") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("tool_id"))
                Else
                    If dr("tool_id") = "0" Then
                        e.Value = "<" & tlFensavo.Tl(4475) & ">"
                    Else
                        e.Value = dr("tool_id")
                    End If
                End If
            End If
            If e.Column.FieldName = "part_type_id_text" Then
                If dr("part_type_id") = "4996" Or dr("part_type_id") = "4997" Or dr("part_type_id") = "4998" Then
                    e.Value = tlFensavo.Tl(dr("part_type_id"))
                Else
                    If dr("part_type_id") = "0" Then
                        e.Value = "<" & tlFensavo.Tl(4475) & ">"
                    Else
                        e.Value = dr("part_type_id")
                    End If
                End If
            End If


        Catch ex As Exception
            ' The log adds the column's field name and any value already assigned, to tell which
            ' cell failed.
            If e.Value IsNot Nothing Then
                logg("Errors occurred in ucManually_linked_documents, CustomUnboundColumnData, message : " & ex.Message & vbNewLine & "e.value [" & e.Value.ToString & "], e.Column.FieldName [" & e.Column.FieldName.ToString & "]")
            Else
                logg("Errors occurred in ucManually_linked_documents, CustomUnboundColumnData, message : " & ex.Message & vbNewLine & "e.value [null], e.Column.FieldName [" & e.Column.FieldName.ToString & "]")
            End If
        End Try

    End Sub

    Private Sub gvMan_linked_documents_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvMan_linked_documents.SelectionChanged

    End Sub

    ''' <summary>
    ''' Fetches the tools and rebuilds the first table so that a placeholder row with tool_id "0"
    ''' comes first; e.g. fetched tools T1, T2 end up as 0, T1, T2. Errors are ignored and leave
    ''' dsTools as it was.
    ''' </summary>
    Private Sub bgwTools_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwTools.DoWork
        Try
            dsTools = objwsAdmin.fensavo_get_tools_3_0_D(StrCompany_id, StrCompany_key, "none")
            If ds_is_valid(dsTools) Then
                Dim empty_row As DataRow
                ' The copy provides a table with the same columns, so the placeholder row and the
                ' imported rows fit the original table when they are copied back. Only tool_id and
                ' tool_description are set on the placeholder.
                Dim temp_dt As DataTable = dsTools.Tables(0).Copy()
                empty_row = temp_dt.NewRow()
                empty_row("tool_description") = "<" & tlFensavo.Tl(833) & ">"
                empty_row("tool_id") = "0"
                temp_dt.Rows.Clear()
                temp_dt.Rows.Add(empty_row)
                For Each drow As DataRow In dsTools.Tables(0).Rows
                    temp_dt.ImportRow(drow)
                Next
                ' The original table is emptied and refilled from the copy, so the grid editor
                ' bound below sees the placeholder first.
                dsTools.Tables(0).Clear()
                For Each item As DataRow In temp_dt.Rows
                    dsTools.Tables(0).ImportRow(item)
                Next
            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Binds the tool editor to the tool table: tool_description is shown and tool_id is the value,
    ''' which Edit assigns and create_update_record reads. Popup columns are added by hand because
    ''' automatic column creation is switched off.
    ''' </summary>
    Private Sub bgwTools_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwTools.RunWorkerCompleted
        Try

            ' DataSourceUpdateMode.Never means choosing a tool never writes back into the bound
            ' view.
            gleTool_id.DataBindings.Add("EditValue", New DataView(dsTools.Tables(0)), "tool_id", False, DataSourceUpdateMode.Never)
            gleTool_id.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
            gleTool_id.Properties.DataSource = New DataView(dsTools.Tables(0))
            gleTool_id.Properties.DisplayMember = "tool_description"
            gleTool_id.Properties.ValueMember = "tool_id"
            gleTool_id.Text = ""
            Dim column_tool_id As DevExpress.XtraGrid.Columns.GridColumn = gleTool_id.Properties.PopupView.Columns.AddField("tool_id")
            column_tool_id.VisibleIndex = 0
            column_tool_id.Caption = "Id"

            Dim column_tool_description As DevExpress.XtraGrid.Columns.GridColumn = gleTool_id.Properties.PopupView.Columns.AddField("tool_description")
            column_tool_description.VisibleIndex = 1
            column_tool_description.Caption = "Description"

            ' Runs on the UI thread after the constructor's synchronous grid load. If that load
            ' failed and the column is missing, this line throws and the Catch logs it.
            Me.gvMan_linked_documents.Columns("notify_on_change").Visible = False

        Catch ex As Exception
            logg("Exception in ucManually_linked_documents - bgwTools_RunWorkerCompleted, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Parts come from their own service call; errors are ignored and leave dsParts unchanged.
    ''' </summary>
    Private Sub bgwParts_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwParts.DoWork
        Try
            dsParts = objwsAdmin.fensavo_get_part_list_manually_linked_documents(StrCompany_id, StrCompany_key)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the part list with the placeholder first and then "part_no:part_description" items,
    ''' without a ds_is_valid check.
    ''' </summary>
    Private Sub bgwParts_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwParts.RunWorkerCompleted
        Try
            ccbPart_no.Properties.Items.Clear()
            ccbPart_no.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            For Each dr As DataRow In dsParts.Tables(0).Rows
                Dim categoryCode As String = dr("part_no")
                Dim categoryDesc As String = dr("part_description")
                If String.IsNullOrEmpty(categoryCode) And String.IsNullOrEmpty(categoryDesc) Then
                Else
                    ' Rows whose code is "0" or equals the placeholder text are skipped, so the
                    ' placeholder is the only item that carries those values.
                    If categoryCode <> "0" AndAlso categoryCode <> "<" & tlFensavo.Tl(570) & ">" Then
                        ccbPart_no.Properties.Items.Add(New TextToValue([categoryCode], categoryCode & ":" & categoryDesc))
                    End If

                End If

            Next
        Catch ex As Exception
            logg("Errors occurred in ucManually_linked_documents, bgwParts_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    Private Sub ccbPart_no_EditValueChanged(sender As Object, e As EventArgs) Handles ccbPart_no.EditValueChanged


    End Sub

    ''' <summary>
    ''' Errors are ignored and leave dsPart_types unchanged.
    ''' </summary>
    Private Sub bgwPart_types_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwPart_types.DoWork
        Try
            dsPart_types = objwsAdmin.fensavo_get_part_type(StrCompany_id, StrCompany_key)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the part type list with the placeholder first, skipping empty rows and any row that
    ''' would repeat the placeholder's value or text.
    ''' </summary>
    Private Sub bgwPart_types_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwPart_types.RunWorkerCompleted
        Try
            ccbPart_type.Properties.Items.Clear()
            ccbPart_type.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            If ds_is_valid(dsPart_types) Then
                For Each dr As DataRow In dsPart_types.Tables(0).Rows
                    Dim categoryCode As String = dr("part_type_id")
                    Dim categoryDesc As String = dr("part_type_description")
                    If String.IsNullOrEmpty(categoryCode) And String.IsNullOrEmpty(categoryDesc) Then
                    Else
                        If categoryCode <> "0" AndAlso categoryCode <> "<" & tlFensavo.Tl(570) & ">" Then
                            ccbPart_type.Properties.Items.Add(New TextToValue([categoryCode], categoryCode & ":" & categoryDesc))
                        End If

                    End If

                Next
            End If


        Catch ex As Exception
            logg("Errors occurred in bgwPart_types_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        clear_info()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler runs for bgwDocument_groups; errors are ignored and leave
    ''' dsDocument_groups unchanged.
    ''' </summary>
    Private Sub bgwDocument_types_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwDocument_groups.DoWork
        Try
            dsDocument_groups = objwsAdmin.fensavo_get_document_groups(StrCompany_id, StrCompany_key)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the document group list from code and description, with the same skipping rules as
    ''' the part type list.
    ''' </summary>
    Private Sub bgwDocument_types_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwDocument_groups.RunWorkerCompleted
        Try
            ccbDocument_group.Properties.Items.Clear()
            ccbDocument_group.Properties.Items.Add(New TextToValue("0", "<" & tlFensavo.Tl(570) & ">"))
            If ds_is_valid(dsDocument_groups) Then
                For Each dr As DataRow In dsDocument_groups.Tables(0).Rows
                    Dim categoryCode As String = dr("code")
                    Dim categoryDesc As String = dr("description")
                    If String.IsNullOrEmpty(categoryCode) And String.IsNullOrEmpty(categoryDesc) Then
                    Else
                        If categoryCode <> "0" AndAlso categoryCode <> "<" & tlFensavo.Tl(570) & ">" Then
                            ccbDocument_group.Properties.Items.Add(New TextToValue([categoryCode], categoryCode & ":" & categoryDesc))
                        End If

                    End If

                Next
            End If

        Catch ex As Exception
            logg("Errors occurred in bgwDocument_types_RunWorkerCompleted, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Payload of each checked-combo item: value is what conditions store and match, and text is
    ''' what the combo shows, since ToString returns it.
    ''' </summary>
    Public Class TextToValue
        Public value As String
        Public text As String

        Public Sub New(value As String, text As String)
            Me.value = value
            Me.text = text
        End Sub

        Public Overrides Function ToString() As String
            Return text
        End Function

        ''' <summary>
        ''' Compares the other object's ToString with this value. A string is matched directly, so
        ''' TextToValue("P1","P1:Bolt").Equals("P1") is True; for another TextToValue its text is
        ''' used, so that item equals TextToValue("P1","P1"), but the reverse call is False because
        ''' "P1:Bolt" differs from "P1". A Nothing argument throws.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Return obj.ToString.Equals(value)
        End Function
    End Class
End Class
