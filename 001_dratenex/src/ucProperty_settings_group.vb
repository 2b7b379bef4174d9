Imports System.ComponentModel

''' <summary>
''' Settings panel for property groups. Groups load in a background worker, and the grid reloads
''' after every create, update or delete, keeping its scroll position.
''' </summary>
Public Class ucProperty_settings_group

    ' Set the inrum variables.
    Private dsProperty_group As DataSet
    ''' <summary>
    ''' Nothing until the first reload, so the initial load does not restore a position.
    ''' </summary>
    Private gScroll_position As GridScrollPosition
    ''' <summary>
    ''' -1 means no existing group is loaded for editing. Only the property setter keeps btnUpdate
    ''' in step with this field.
    ''' </summary>
    Private intProperty_group_record_no As Integer
    ' Set when a reload is requested while the worker is busy.
    Private blnReload_pending As Boolean

    ' Class used to store the scroll position for the gird.
    Private Class GridScrollPosition
        Public topRowIndex As Integer
        Public focusedRowHandle As Integer

        Public Sub New(topRowIndex As Integer, focusedRowHandle As Integer)
            Me.topRowIndex = topRowIndex
            Me.focusedRowHandle = focusedRowHandle
        End Sub
    End Class

    'Declare property group record no.
    Public Property Property_group_record_no As Integer

        Get
            Return intProperty_group_record_no
        End Get

        Set(value As Integer)

            ' Set the values.
            intProperty_group_record_no = value

            ' Set property group update button.
            If intProperty_group_record_no = -1 Then
                btnUpdate.Enabled = False
            Else
                btnUpdate.Enabled = True
            End If

        End Set

    End Property

    ''' <summary>
    ''' The load only starts the worker here. Grid captions are set later, when the worker
    ''' completes. MyBase.OnLoad is in Finally so the Load event still fires if loading or
    ''' translation throws.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As EventArgs)

        Try

            ' Start to load the property group.
            start_load_property_group()

            ' Translate the form.
            translate_form()

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - OnLoad, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        Finally

            ' Trigger standard OnLoad.
            MyBase.OnLoad(e)

        End Try

    End Sub

    ' Translate form.
    Private Sub translate_form()

        ' Translate strings.
        btnClear.Text = tlFensavo.Tl(836)
        btnDelete.Text = tlFensavo.Tl(281)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnUpdate.Text = tlFensavo.Tl(169)
        lblGroup_description.Text = tlFensavo.Tl(19)
        lblGroup_order.Text = tlFensavo.Tl(24)
        grpGrid.Text = tlFensavo.Tl(4576)
        grpNew_group.Text = tlFensavo.Tl(4575)

    End Sub

    ' Load the property group in the DoWork method.
    Private Sub bgwLoad_property_group_DoWork(sender As Object, e As DoWorkEventArgs) Handles _
        bgwLoad_property_group.DoWork

        ' This runs on the worker thread, so it only assigns the field and never touches controls.
        ' If the call throws, dsProperty_group keeps its previous value and the grid shows the
        ' last loaded data again.
        Try

            ' Get the property group.
            dsProperty_group = objwsAdmin.fensavo_get_setting_property_group(StrCompany_id,
                                                                              StrCompany_key)
        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - bgwLoad_property_group_DoWork, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Finished loading the property group.
    Private Sub bgwLoad_property_group_RunWorkerCompleted(sender As Object,
                                                          e As RunWorkerCompletedEventArgs) Handles _
        bgwLoad_property_group.RunWorkerCompleted

        ' This runs after DoWork. Columns exist only once the data source is bound, so binding
        ' must come before adjusting columns, and the scroll position is restored last.
        Try

            ' Load the property groups to the grid.
            load_property_group_to_grid()

            ' Adjust the property group columns.
            adjust_property_group_columns()

            ' Load the scroll position.
            loadScrollPosition()

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - " &
                 "bgwLoad_property_group_RunWorkerCompleted, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

        ' Run the reload that was requested while the worker was busy.
        If blnReload_pending Then
            blnReload_pending = False
            bgwLoad_property_group.RunWorkerAsync()
        End If

    End Sub

    ' Load the property group to the grid.
    Private Sub load_property_group_to_grid()

        Try

            ' Load the property group in the grid.
            If ds_is_valid(dsProperty_group) Then
                ' Only the first table of the returned DataSet is shown.
                gcProperty_group.DataSource = dsProperty_group.Tables(0)
            Else
                ' An invalid or missing DataSet empties the grid rather than keeping old rows.
                gcProperty_group.DataSource = Nothing
            End If

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - load_property_group, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Adjust the grid columns.
    Private Sub adjust_property_group_columns()

        ' Columns are matched by the field names the service returns. Any other field keeps its
        ' default caption and position.
        Try

            ' Adjust the columns.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvProperty_group.Columns

                ' Set the column properties.
                If column.FieldName = "record_no" Then
                    ' Hidden columns stay in the bound row, so edit and delete can still read
                    ' record_no from the DataRowView.
                    column.Visible = False
                End If

                If column.FieldName = "company_id" Then
                    column.Visible = False
                End If

                If column.FieldName = "description" Then
                    column.Caption = tlFensavo.Tl(19)
                    column.VisibleIndex = 0
                End If

                If column.FieldName = "group_order" Then
                    column.Caption = tlFensavo.Tl(2254)
                    column.VisibleIndex = 1
                End If

            Next

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - " &
                 "adjust_property_group_columns, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Load the scroll position.
    Private Sub loadScrollPosition()

        Try

            ' Load the scroll position.
            If gScroll_position IsNot Nothing Then
                ' Top row is set before focus, because focusing a row can scroll it back into
                ' view.
                gvProperty_group.TopRowIndex = gScroll_position.topRowIndex
                gvProperty_group.FocusedRowHandle = gScroll_position.focusedRowHandle
            End If

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - loadScrollPosition, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Store the scroll position.
    Private Sub storeScrollPosition()

        ' Called before each reload so the user stays near the row they worked on.
        Try

            ' Store the scroll position.
            gScroll_position = New GridScrollPosition(gvProperty_group.TopRowIndex,
                                                      gvProperty_group.FocusedRowHandle)
        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - storeScrollPosition, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Save a eventually updated tasks on left mouse click.
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        ' The grid reloads after both success and failure, so it reflects what the service stored.
        ' If the worker is still busy, that reload runs once the worker completes.
        Try

            ' Validate the property group fields.
            If Not validate_property_group_fields() Then Return

            ' Get values.
            Dim strDescription As String = teGroup_description.Text

            ' SpinEdit.Value is Decimal and converts to Integer with VB rounding. For example, 2.5
            ' becomes 2 and 3.5 becomes 4. A value outside the Integer range throws, which the
            ' inner Catch turns into 0.
            Dim intGroup_order As Integer

            Try

                ' Get the group order.
                intGroup_order = seGroup_order.Value

            Catch ex As Exception

                intGroup_order = 0

            End Try

            ' Update the data.
            If Not objws.fensavo_update_setting_property_group(StrCompany_id,
                                                                StrCompany_key,
                                                                Property_group_record_no,
                                                                teGroup_description.Text,
                                                                intGroup_order) Then

                ' Failed to save data.
                MsgBox(tlFensavo.Tl(5057) & ". " & tlFensavo.Tl(5058) & ".",
                       MsgBoxStyle.Exclamation,
                       tlFensavo.Tl(905))

            Else

                ' Insertion of data successfull.
                clear_property_group_fields()

            End If

            ' Load the property group.
            load_property_group()

        Catch ex As Exception

            ' Exception.
            MsgBox(tlFensavo.Tl(5057) & ". " & tlFensavo.Tl(2060) & ".",
                   MsgBoxStyle.Critical,
                   tlFensavo.Tl(905))
            logg("Exception in ucProperty_settings_group - btnProperty_group_update_Click, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Load the property group.
    Private Sub load_property_group()

        ' Get the scroll position for the grid.
        storeScrollPosition()

        ' Start the loading of the property group.
        start_load_property_group()

    End Sub

    ' Loading of the data async.
    Private Sub start_load_property_group()

        ' Start the worker if it is not busy, else reload when it completes.
        If Not bgwLoad_property_group.IsBusy Then
            bgwLoad_property_group.RunWorkerAsync()
        Else
            blnReload_pending = True
        End If

    End Sub

    ' Clear the property group fields.
    Private Sub clear_property_group_fields()

        ' Setting Property_group_record_no through the property also disables btnUpdate.
        teGroup_description.Text = ""

        seGroup_order.Value = 0

        Property_group_record_no = -1

    End Sub

    ' Validate the property group fields.
    Private Function validate_property_group_fields() As Boolean

        ' Only an empty or Nothing description is rejected. Whitespace-only text passes.
        Try

            ' Validate that the description is not empty.
            If String.IsNullOrEmpty(teGroup_description.Text) Then

                ' Nothing to save.
                MsgBox(tlFensavo.Tl(5059) & ".",
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(905))

                Return False

            End If

            ' Validate the description.
            If teGroup_description.Text.Length > 400 Then

                ' To long string.
                MsgBox(tlFensavo.Tl(5060) & ".",
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(905))

                Return False

            End If

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - " &
                 "validate_property_group, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Any exception during validation counts as invalid, so nothing is sent.
            Return False

        End Try

        ' OK.
        Return True

    End Function

    ' Save new property group on left mouse click.
    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click

        ' Create sends no record number. After success the fields clear, leaving the record number
        ' at -1.
        Try

            ' Validate the property group fields.
            If Not validate_property_group_fields() Then Return

            ' Get values.
            Dim strDescription As String = teGroup_description.Text

            Dim intGroup_order As Integer

            Try

                ' Get the group order.
                intGroup_order = seGroup_order.Value

            Catch ex As Exception

                intGroup_order = 0

            End Try

            ' Save the data.
            If Not objws.fensavo_create_setting_property_group(StrCompany_id,
                                                                StrCompany_key,
                                                                teGroup_description.Text,
                                                                intGroup_order) Then

                ' Failed to save data.
                MsgBox(tlFensavo.Tl(5061) & ". " & tlFensavo.Tl(5058) & ".",
                       MsgBoxStyle.Exclamation,
                       tlFensavo.Tl(905))

            Else

                ' Insertion of data successfull.
                clear_property_group_fields()

            End If

            ' Start the loading of the property group.
            load_property_group()

        Catch ex As Exception

            ' Exception.
            MsgBox(tlFensavo.Tl(5061) & ". " & tlFensavo.Tl(2060) & ".",
                   MsgBoxStyle.Critical,
                   tlFensavo.Tl(905))
            logg("Exception in ucProperty_settings_group - btnProperty_group_save_Click, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' ---------------------------------------------------------
    ' Clear edit group on left mouse click.
    ' ---------------------------------------------------------
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click

        ' Clear the property group field.
        clear_property_group_fields()

    End Sub

    ' Edit property group on left mouse click.
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click

        Try

            ' Edit and delete act only when exactly one row is selected. Zero or several rows show
            ' a message instead.
            If gvProperty_group.SelectedRowsCount = 1 Then

                Dim intRow As Integer = gvProperty_group.GetSelectedRows()(0)

                ' The grid is bound to a DataTable, so each row comes back as a DataRowView.
                Dim dvTask As DataRowView = gvProperty_group.GetRow(intRow)

                ' Set the key.
                Property_group_record_no = dvTask("record_no")

                ' Description.
                teGroup_description.Text = IIf(
                    IsDBNull(dvTask("description")),
                    "",
                    dvTask("description")
                )

                ' Order.
                Try

                    ' Set the value.
                    seGroup_order.Value = dvTask("group_order")

                Catch ex As Exception

                    ' Set to zero.
                    seGroup_order.Value = 0

                End Try

            Else

                ' No or to many records are chosen.
                MsgBox(tlFensavo.Tl(2407) & ".",
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(905))

            End If

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - btnProperty_group_edit_Click, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    ' Delete a property group.
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Try

            If gvProperty_group.SelectedRowsCount = 1 Then

                Dim intRow As Integer = gvProperty_group.GetSelectedRows()(0)

                Dim dvProperty_group As DataRowView = gvProperty_group.GetRow(intRow)

                ' The key is read before the confirmation dialog, so the deleted record is the one
                ' selected when the button was clicked.
                Dim intKey As Integer = dvProperty_group("record_no")

                ' Description.
                Dim strDescription As String

                strDescription = IIf(
                    IsDBNull(dvProperty_group("description")),
                    "",
                    dvProperty_group("description")
                )

                ' Answering No returns without reloading the grid.
                If MessageBox.Show(tlFensavo.Tl(2380) & " " & strDescription,
                                   tlFensavo.Tl(1981),
                                   MessageBoxButtons.YesNo) = DialogResult.No Then Return

                ' Delete group.
                If Not objws.fensavo_delete_setting_property_group(StrCompany_id,
                                                                    StrCompany_key,
                                                                    intKey) Then

                    ' Failed to delete property group.
                    MsgBox(tlFensavo.Tl(5062) & ".",
                           MsgBoxStyle.Exclamation,
                           tlFensavo.Tl(905))

                End If

                ' Load the property group.
                load_property_group()

            Else

                ' No or to many records are chosen.
                MsgBox(tlFensavo.Tl(4926) & ".",
                       MsgBoxStyle.Information,
                       tlFensavo.Tl(905))

            End If

        Catch ex As Exception

            ' Exception.
            logg("Exception in ucProperty_settings_group - btnProperty_group_delete_Click, message: " & ex.Message,
                 Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

End Class
