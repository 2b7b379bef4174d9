' Shows the input groups configured for one machine and opens the production settings input form
' for the group the user picks. The group list is fetched from the web service on a background
' worker. The worker drops rows whose "input" flag is not set. The completion handler binds the
' remaining rows to the grid and restores a saved column layout. Opening a group needs an employee
' name that the web service confirms. That name is remembered between clicks until the reset timer
' clears it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmSelect_input_group
    Dim part_no As String
    Dim machine_id As String
    Dim tool_id As String
    Dim part_type_record_no As Integer = -1
    Dim touch As Boolean
    Dim ttTranslate As Translate_Tables
    Dim dsInput_groups As DataSet
    Dim strEmployee As String

    Private WithEvents lhLayout As Layout_Handler
    ''' <summary>
    ''' Translation tables are loaded before any caption is set, so the column captions translated
    ''' later have a source. The first load of the list starts here, before the form is shown.
    ''' </summary>
    Public Sub New(ByVal part_no As String, ByVal machine_id As String, ByVal tool_id As String, ByVal touch As Boolean)
        InitializeComponent()
        Me.part_no = part_no
        Me.machine_id = machine_id
        Me.tool_id = tool_id
        Me.touch = touch
        If touch Then
            Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True
        End If
        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()

        translate_form()
        load_input_groups()
    End Sub

    Private Sub translate_form()
        'eTouch - Välj inmatningsgrupp
        Me.Text = tlFensavo.Tl(5008)
        btnCancel.Text = tlFensavo.Tl(86)

    End Sub
    ''' <summary>
    ''' Acts only when exactly one grid row is selected. The reset timer is stopped while this runs,
    ''' so the remembered name cannot be cleared mid-dialog. Finally restarts the timer, so
    ''' inactivity counts from when the dialog closes.
    ''' </summary>
    Private Sub open_selected_input_group()
        Try
            tmrReset_user.Enabled = False
            If gvInput_group.SelectedRowsCount = 1 Then
                'Öppna formen för valda inmatningsgrupp
                Dim input_group As Integer = Me.gvInput_group.GetRowCellValue(gvInput_group.GetSelectedRows(0), "record_no")
                ' A name is asked for only when none is remembered. After the timer tick sets it
                ' to "", IsNullOrEmpty prompts again.
                If String.IsNullOrEmpty(strEmployee) Then
                    Dim usrkb As New frmKeyboard
                    'Namn uppmätt och godkänt av
                    usrkb.show_input_form(
                        strEmployee,
                        "tabpInput_long_text",
                        tlFensavo,
                        Nothing,
                        Nothing,
                        200,
                        tlFensavo.Tl(578),
                        tlFensavo.Tl(5379),
                        0,
                        0,
                        Nothing,
                        "",
                        Nothing,
                        Nothing,
                        strEmployee,
                        False,
                        False,
                        Nothing,
                        Nothing,
                        False,
                        True,
                        True,
                        0,
                        "",
                        False
                    )
                    ' A cancelled prompt and a failed check both leave strEmployee empty. The
                    ' block below then opens nothing, and the next click asks again.
                    If usrkb.Cancelled = False Then
                        Dim employee_exists As Boolean
                        Try
                            employee_exists = objws.fensavo_verify_employee(StrCompany_id, StrCompany_key, machine_id, strEmployee)
                        Catch ex As Exception
                            logg("Exception in frmSelect_input_group - btnOk_Click, message: " + ex.Message)
                            employee_exists = False
                        End Try
                        If employee_exists = False Then
                            'Namn/Signatur: 
                            MsgBox(tlFensavo.Tl(5380) + " " + strEmployee + ".", MsgBoxStyle.Information, tlFensavo.Tl(578))
                            strEmployee = Nothing
                        End If
                    Else
                        strEmployee = Nothing
                    End If
                End If
                ' In touch mode the input form is also set to close on update.
                If String.IsNullOrEmpty(strEmployee) = False Then
                    Dim form As New frmProduction_settings_input_form(strEmployee) With {
                        .Touch = touch,
                        .Close_on_update = touch,
                        .Machine_id = machine_id,
                        .Part_no = part_no,
                        .Tool_id = tool_id,
                        .Input_group = input_group,
                        .PromptForDate = False
                    }
                    form.ShowDialog(Me)
                    ' The dialog is disposed explicitly, because ShowDialog does not dispose the
                    ' form when it closes.
                    form.Dispose()
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmSelect_input_group - open_selected_input_group, message: " + ex.Message)
        Finally
            tmrReset_user.Enabled = True  'Restartera timern som nollställer användarnamnet vid inaktivitet
        End Try
    End Sub
    ''' <summary>
    ''' The grid is disabled until the completion handler re-enables it. If a load is still running,
    ''' the call does nothing, so the Shown call can be skipped when the constructor's load has not
    ''' finished.
    ''' </summary>
    Private Sub load_input_groups()
        Try
            If bgwLoad_input_groups.IsBusy = False Then
                gcInput_group.Enabled = False
                bgwLoad_input_groups.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmSelect_input_group - load_input_groups, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs off the UI thread. It fills the shared field dsInput_groups, which the completion
    ''' handler reads on the UI thread.
    ''' </summary>
    Private Sub bgwLoad_input_groups_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_input_groups.DoWork
        Try
            dsInput_groups = objws.fensavo_get_setting_input_groups_for_machine(StrCompany_id, StrCompany_key, machine_id)

            If ds_is_valid(dsInput_groups) Then
                'Ta bort eventuella rader där inputdialogen inte ska öppnas
                For i = dsInput_groups.Tables(0).Rows.Count - 1 To 0 Step -1
                    ' A DBNull flag is read as False. For rows flagged True, DBNull and False,
                    ' only the first row is kept.
                    If Not IIf(IsDBNull(dsInput_groups.Tables(0).Rows(i).Item("input")), False, dsInput_groups.Tables(0).Rows(i).Item("input")) Then
                        dsInput_groups.Tables(0).Rows.RemoveAt(i)
                    End If
                Next
            End If
        Catch ex As Exception
            logg("Exception in frmSelect_input_group - bgwLoad_input_groups_DoWork, message: " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' If the fetch failed and left no usable table, the exception here is logged. Finally still
    ''' re-enables the grid.
    ''' </summary>
    Private Sub bgwLoad_input_groups_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_input_groups.RunWorkerCompleted
        Try
            gcInput_group.DataSource = dsInput_groups.Tables(0)
            'Translate columns
            Dim col As DevExpress.XtraGrid.Columns.GridColumn
            ' Each column caption is looked up by its field name in the translation tables.
            For Each col In gvInput_group.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next
            'Restore xml settings
            restore_xml_settings(gcInput_group, lhLayout)

        Catch ex As Exception
            logg("Exception in frmSelect_input_group - bgwLoad_input_groups_RunWorkerCompleted, message: " + ex.Message)
        Finally
            gcInput_group.Enabled = True
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The layout handler is tied to this machine. Its two XML file paths are built from the
    ''' current directory and machine_id, so each machine has its own saved layout.
    ''' </summary>
    Private Sub frmSelect_input_group_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me)
        If Not Owner Is Nothing Then
            Me.Height = Owner.Height
        End If

        lhLayout = New Layout_Handler(gcInput_group)
        lhLayout.Owner = machine_id
        lhLayout.function_name = "select_input_group"
        lhLayout.custom_overview_menu_name = "table"
        lhLayout.forced_admin_rights = True
        lhLayout.Functionspecific_settings_file = System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\select_input_groups_" + machine_id + ".xml"
        lhLayout.alternative_standard_settings_file = System.IO.Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\default_select_input_groups_" + machine_id + ".xml"
    End Sub
    ''' <summary>
    ''' The handler's own settings are loaded first. A machine-specific layout file wins over the
    ''' default file. When neither file exists, only the "description" column is shown.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            'Ladda eventuella inställningar
            If Not gcTable Is Nothing AndAlso Not lhLayout_handler Is Nothing Then
                lhLayout_handler.load_settings()
            End If
            'If settings exists for this overview/machine then load this one...
            If My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                logg("frmSelect_input_group - restore_xml_settings, use specific settings.")
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            Else  'otherwise load the default settings
                If My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                    logg("frmSelect_input_group - restore_xml_settings, use default settings.")
                    gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
                Else
                    ' The fallback works on the first view in the view collection.
                    Dim gridview As DevExpress.XtraGrid.Views.Grid.GridView = gcTable.ViewCollection.Item(0)

                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In gridview.Columns
                        If col.FieldName = "description" Then
                            col.Visible = True
                        Else
                            col.Visible = False
                        End If
                    Next
                    ' Columns are best-fitted to their content first; auto width is then turned
                    ' off so those widths are kept instead of being stretched to the grid.
                    gridview.BestFitColumns()
                    'Disable auto column width
                    gridview.OptionsView.ColumnAutoWidth = False
                End If
            End If

        Catch ex As Exception
            'Alert the user
            logg("Errors occurred in frmSelect_input_group - restore_xml_settings message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the remembered employee, so the next row click asks for a name again.
    ''' </summary>
    Private Sub tmrReset_user_Tick(sender As Object, e As EventArgs) Handles tmrReset_user.Tick
        'Töm användare
        strEmployee = ""
    End Sub

    ''' <summary>
    ''' Reloads the list whenever the form is shown, to pick up groups that have changed.
    ''' </summary>
    Private Sub frmSelect_input_group_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        '20241216: Uppdaters när man kommer tillbaka till vyn. Om grupp ändrats
        load_input_groups()
    End Sub

    Private Sub gvInput_group_RowClick(sender As Object, e As RowClickEventArgs) Handles gvInput_group.RowClick
        Try
            ' Only non-negative handles are data rows. DevExpress uses negative handles for group
            ' rows and other special rows, so clicks on those are ignored.
            If e.RowHandle >= 0 Then
                open_selected_input_group()
            End If
        Catch ex As Exception
            logg("Exception in frmSelect_input_group - gvInput_group_RowClick, message: " + ex.Message)
        End Try
    End Sub

    Private Sub gcInput_group_Click(sender As Object, e As EventArgs) Handles gcInput_group.Click

    End Sub
End Class
