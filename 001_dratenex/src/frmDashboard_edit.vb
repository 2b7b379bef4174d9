' Lets a user list, create, edit, clone, delete and open dashboards held by the objws web service.
' In separate-window mode the constructor first reads a one-line start file; this can prompt for
' company settings, push them into modShared and open a default dashboard before the form is
' shown. On load, a background worker fetches the dashboard list and stored images, and its
' completion fills the grid and combos. Save, delete and clone each re-run that worker and raise
' dashboard_list_updated. Edit copies the selected row into the fields and records its id and
' owner, which Update and Clone depend on later.
Imports dratenex.frmDashboard
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Skins
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors

Public Class frmDashboard_edit
    Dim milliseconds1, milliseconds2, milliseconds3, milliseconds4, milliseconds5, milliseconds6, milliseconds7, milliseconds8 As Long
    ''' <summary>
    ''' Holds the caller's username, but in separate-window mode the constructor replaces it with
    ''' the first network interface's physical address. Ownership checks for delete and show compare
    ''' against this value.
    ''' </summary>
    Private strUsername As String = ""
    Private intUsertype As Integer = -1
    ''' <summary>
    ''' Record number of the row last loaded by Edit, and -1 until then. clear_form does not reset
    ''' it, so after a save or clear, Update and Clone still target that record.
    ''' </summary>
    Private intCurrently_selected As Integer = -1
    ''' <summary>
    ''' Owner of the row last loaded by Edit. Update compares it with usFensavo.Username and refuses
    ''' the save when they differ.
    ''' </summary>
    Private strOwner As String = ""
    Private ttTranslate As Translate_Tables
    Private lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Machine chosen through the select-machine dialog or read from the start file. It is passed
    ''' to every dashboard opened here and written into the start file.
    ''' </summary>
    Private selected_machine As String = ""
    ''' <summary>
    ''' Company id and key as read from the start file or the settings dialog. They only take effect
    ''' once set_global_variable copies them into modShared.
    ''' </summary>
    Private company_id As String
    Private company_key As String
    ''' <summary>
    ''' Cleared when the company-settings dialog is cancelled during construction, so that load_form
    ''' closes the form at once.
    ''' </summary>
    Public open_window As Boolean = True
    Private bolSeparate_window As Boolean
    ''' <summary>
    ''' Built from the working directory at construction. The start file is therefore &lt;current
    ''' dir&gt;\Dashboard\fensavo_dashboard_ini.txt, with the platform's separator character.
    ''' </summary>
    Dim strCurrdir As String = IO.Directory.GetCurrentDirectory()
    Dim strScheduler_dir As String = strCurrdir & System.IO.Path.DirectorySeparatorChar & "Dashboard"
    Dim strCompany_file As String = (strScheduler_dir & System.IO.Path.DirectorySeparatorChar & "fensavo_dashboard_ini.txt")
    ''' <summary>
    ''' Field separator of the start file. Writer and reader must use the same one, or the fields
    ''' are misread on the next launch.
    ''' </summary>
    Dim strSplit_constant As String = "%"
    Dim dsDashboards As DataSet
    Dim dsImages As DataSet
    ''' <summary>
    ''' Makes the grid layout get restored only on the first list load. Later reloads after save,
    ''' delete or clone keep the user's current column arrangement.
    ''' </summary>
    Private bolLoad_settings As Boolean = True

    Public Sub New(ByVal username As String, ByVal usertype As Integer, Optional ByVal separate_window As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        milliseconds1 = DateTime.UtcNow.Subtract(New DateTime(1970, 1, 1)).TotalMilliseconds

        ' The caller's username is stored before load_company_settings runs. A default dashboard
        ' opened from there therefore gets this name, not the physical address assigned further
        ' down.
        strUsername = username
        intUsertype = usertype
        bolSeparate_window = separate_window
        ' Standalone mode hides every editing control, moves Close into the Save slot and reads or
        ' creates the start file. The last step can show modal dialogs before the form itself
        ' appears.
        If bolSeparate_window Then
            load_company_settings()
            btnUpdate.Visible = False
            btnDelete.Visible = False
            btnSave_new.Visible = False
            btnEdit.Visible = False
            txtDescription.Enabled = False
            txtName.Enabled = False
            btnClear_startfile.Visible = True
            btnSelect_machine.Visible = True
            btnClose.Location = btnSave_new.Location
            strUsername = getMacAddress()
        End If
        ' The for-all-users checkbox can only be changed when the user type equals 9.
        cbxFor_all_users.Enabled = intUsertype = 9

        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        ' The layout handler is bound to the dashboard grid and keyed by owner and function name.
        ' In standalone mode the owner is the physical address.
        lhLayout_handler = New Layout_Handler(gcDashboards)
        lhLayout_handler.Owner = strUsername
        lhLayout_handler.function_name = "dashboard_dashboard_editor"
        lhLayout_handler.custom_overview_menu_name = "table"
        ' The skin selector is shown only for this one company id; for others it stays hidden and
        ' keeps its first entry.
        If modShared.StrCompany_id = "1001" Then
            cmbSkin.Visible = True
            lblSkin.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs after the constructor. If company setup was cancelled there, the form closes here
    ''' before any web call is made.
    ''' </summary>
    Private Sub load_form() Handles MyBase.Load
        If Not open_window Then
            Me.Close()
            Exit Sub
        End If

        Me.CenterToParent()
        translate_form()

        ' Fills the background-colour combo with TextToValue items. If that fails, a critical
        ' message is shown and the combo may stay empty.
        If Not modShared.load_KPI_color(cmbBackground_color, True, True, False) Then
            MsgBox(tlFensavo.Tl(2188) & "[cmbBackground_color]." & vbNewLine & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
            'load_KPI_color error, This program needs the program "Tool administration" to run properly.
        Else
            cmbBackground_color.SelectedIndex = 0
        End If

        ' The fetch runs on a worker thread, and clear_form below runs at once. At that point the
        ' image and skin combos may still be empty, which is why clear_form checks item counts.
        If Not bgwLoad_data.IsBusy Then bgwLoad_data.RunWorkerAsync()

        clear_form()

    End Sub

    ''' <summary>
    ''' Runs off the UI thread and only assigns the two datasets. If a call throws, the datasets
    ''' keep their previous values (Nothing on first load) and the error is logged.
    ''' </summary>
    Private Sub load_ws_data() Handles bgwLoad_data.DoWork
        Try
            dsDashboards = objws.fensavo_get_available_dashboard_list(modShared.StrCompany_id, modShared.StrCompany_key, strUsername)
            dsImages = objws.fensavo_get_list_of_stored_images_information(modShared.StrCompany_id, modShared.StrCompany_key)
        Catch ex As Exception
            logg("Error in frmDashboard_edit - load_ws_data, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs when the worker completes. It rebuilds the image combo, the grid and the skin list from
    ''' whatever the worker left in the datasets.
    ''' </summary>
    Private Sub load_tables() Handles bgwLoad_data.RunWorkerCompleted
        load_image_list()
        load_dashboard_list()
        load_skins()
    End Sub
    ''' <summary>
    ''' Index 0 is "&lt;Standard&gt;", followed by every registered skin name. Because SelectedItem
    ''' is saved as the skin, "&lt;Standard&gt;" itself is stored when it is chosen.
    ''' </summary>
    Private Sub load_skins()
        Dim intCount As Integer = 1
        cmbSkin.Properties.Items.Clear()
        cmbSkin.Properties.Items.Add("<Standard>")
        For Each skin As SkinContainer In SkinManager.Default.Skins
            cmbSkin.Properties.Items.Add(skin.SkinName)
            intCount += 1
        Next
        cmbSkin.SelectedIndex = 0
    End Sub
    Private Sub load_image_list()
        'Reads the image list and add the images with a name to the combobox as ComboboxItems
        'Also the ID of the image is added to the combobox item.
        Try

            cmbBackground_image.Properties.Items.Clear()
            ' Index 0 carries ID -1, which update_dashboard sends as "no background image".
            cmbBackground_image.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
            'None selected, 580

            Dim strName As String
            Dim intID As Integer
            If dsImages IsNot Nothing Then
                For Each drwImage As DataRow In dsImages.Tables(0).Rows
                    strName = IIf(IsDBNull(drwImage("name")), "", drwImage("name"))
                    intID = IIf(IsDBNull(drwImage("record_no")), -1, drwImage("record_no"))
                    ' Rows lacking either a name or a record number are skipped. For example, a
                    ' row with record_no 5 and an empty name never appears in the combo.
                    If strName <> "" And intID <> -1 Then
                        cmbBackground_image.Properties.Items.Add(New TextToID(intID, strName))
                    End If
                Next
            End If
            cmbBackground_image.SelectedIndex = 0

        Catch ex As Exception
            logg("Error in frmDashboard_edit - load_image_list, message: " & ex.Message)
        End Try
    End Sub
    Private Sub translate_form()

        ' The same button gets a different caption in each mode, and the machine button is
        ' captioned only in standalone mode, where it is visible.
        If bolSeparate_window Then
            Me.Text = tlFensavo.Tl(3692)
            btnClear_startfile.Text = tlFensavo.Tl(672)
            btnSelect_machine.Text = tlFensavo.Tl(4807)
        Else
            Me.Text = tlFensavo.Tl(3677)
            btnClear_startfile.Text = tlFensavo.Tl(484)
        End If

        lblName.Text = tlFensavo.Tl(37)
        lblDescription.Text = tlFensavo.Tl(19)
        lblBackground_color.Text = tlFensavo.Tl(3154)
        lblBackground_image.Text = tlFensavo.Tl(4147)
        lblSkin.Text = tlFensavo.Tl(4159)
        cbxFor_all_users.Text = tlFensavo.Tl(2196)

        btnShow_dashboard.Text = tlFensavo.Tl(3678)
        btnDelete.Text = tlFensavo.Tl(281)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnEdit.Text = tlFensavo.Tl(506)
        btnUpdate.Text = tlFensavo.Tl(169)
        btnClose.Text = tlFensavo.Tl(792)
        btnClone.Text = tlFensavo.Tl(3287)

    End Sub

    Private Sub load_dashboard_list()

        Try
            If dsDashboards IsNot Nothing Then
                If dsDashboards.Tables.Count > 0 Then
                    ' The grid is bound straight to the first table. Column captions are then
                    ' replaced by their translated field names on every reload.
                    gcDashboards.DataSource = dsDashboards.Tables(0)

                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvDashboards.Columns
                        col.Caption = ttTranslate.translate(col.FieldName)
                    Next

                    If bolLoad_settings Then
                        bolLoad_settings = False
                        ' Restores the saved layout only once. See bolLoad_settings.
                        Call restore_xml_settings(gcDashboards, lhLayout_handler)
                    End If

                End If
            End If

        Catch ex As Exception
            logg("Error in frmDashboard_edit - load_dashboard_list, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the input fields and selects the first item of each combo that has items. It leaves
    ''' intCurrently_selected and strOwner untouched.
    ''' </summary>
    Private Sub clear_form()

        cbxFor_all_users.Checked = False
        txtDescription.Text = ""
        txtName.Text = ""

        If cmbBackground_color.Properties.Items.Count > 0 Then cmbBackground_color.SelectedIndex = 0
        If cmbBackground_image.Properties.Items.Count > 0 Then cmbBackground_image.SelectedIndex = 0
        If cmbSkin.Properties.Items.Count > 0 Then cmbSkin.SelectedIndex = 0

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        update_dashboard(True)
    End Sub
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' strOwner is "" until Edit has loaded a row, so pressing Update first shows the not-owner
        ' message whenever a username is set.
        If strOwner = usFensavo.Username Then
            update_dashboard(False)
        Else
            MsgBox(tlFensavo.Tl(3694) & vbNewLine & tlFensavo.Tl(5123), MsgBoxStyle.Exclamation)
            'You are not the owner of this dashboard, therefore you cannot change the dashboard.
            'Only the owner of the dashboard can save changes to an existing dashboard.
        End If
    End Sub
    ''' <summary>
    ''' With new_dashboard True, id -1 is sent to create a record. Otherwise the id recorded by Edit
    ''' is sent, and with no Edit yet the method returns silently. On success the form is cleared,
    ''' the list reloaded and listeners notified.
    ''' </summary>
    Private Sub update_dashboard(new_dashboard As Boolean)
        Try

            Dim intDashboard_id As Integer = -1
            Dim strDashboard_name As String = txtName.Text
            Dim strDashboard_description As String = txtDescription.Text
            Dim bolFor_all_users As Boolean = cbxFor_all_users.Checked
            ' This local hides the form's strUsername field. Saving always sends
            ' usFensavo.Username, even in standalone mode, where the field holds the network
            ' address.
            Dim strUsername As String = usFensavo.Username
            Dim strBackground_color As String
            Dim intBackground_image As Integer = -1
            Dim strSkin As String = ""

            If new_dashboard Then
                'In this case the new dashboard is added to the list.
                intDashboard_id = -1
            Else
                'In this case an existing dashboard will be updated in the list. The currently selected dashboard will then be updated.
                If intCurrently_selected > 0 Then
                    intDashboard_id = intCurrently_selected
                Else
                    Exit Sub
                End If
            End If
            ' Each combo read falls back on its own default: "Automatic", image -1, or an empty
            ' skin. This happens when the selected item is missing or of another type, and a bad
            ' combo never blocks the save.
            Try
                strBackground_color = DirectCast(cmbBackground_color.SelectedItem, TextToValue).value
            Catch ex As Exception
                strBackground_color = "Automatic"
            End Try
            Try
                intBackground_image = DirectCast(cmbBackground_image.SelectedItem, TextToID).ID
            Catch ex As Exception
                intBackground_image = -1
            End Try
            Try
                strSkin = cmbSkin.SelectedItem
            Catch ex As Exception
                strSkin = ""
            End Try

            ' An empty name or an empty usFensavo.Username sends nothing, and no message is shown.
            If strDashboard_name <> "" And strUsername <> "" Then
                If objws.fensavo_update_dashboard_16_1_39(modShared.StrCompany_id, modShared.StrCompany_key, intDashboard_id, strUsername, strDashboard_name, strDashboard_description, bolFor_all_users, strBackground_color, intBackground_image, strSkin) Then
                    clear_form()
                    If Not bgwLoad_data.IsBusy Then bgwLoad_data.RunWorkerAsync()
                    RaiseEvent dashboard_list_updated()
                Else
                    MsgBox("", MsgBoxStyle.Exclamation, "")
                End If
            End If

        Catch ex As Exception
            logg("Error in frmDashboard_edit - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the first selected row. The third constructor argument is True only when the row's
    ''' username equals this form's strUsername.
    ''' </summary>
    Private Sub btnShow_dashboard_Click(sender As Object, e As EventArgs) Handles btnShow_dashboard.Click
        Try
            If gvDashboards.SelectedRowsCount > 0 Then
                Dim drwDashboard As DataRow
                drwDashboard = gvDashboards.GetDataRow(gvDashboards.GetSelectedRows(0))
                Dim intRecordno As Integer = drwDashboard("record_no")
                Dim strDashboard_name As String = drwDashboard("dashboard_name")
                Try
                    FindWindow(Nothing, "Process data")
                Catch ex As Exception
                    logg("Exception in frmDashboard_edit - btnShow_dashboard_Click, FindWindow, message: " & ex.Message)
                End Try
                Dim f As New frmDashboard(strUsername, intUsertype, strUsername = drwDashboard("username"), intRecordno, False)
                f.strDashboard_name = strDashboard_name
                If selected_machine <> "" Then
                    f.machine = selected_machine
                End If
                ' In standalone mode the start file is rewritten with this dashboard's record
                ' number, so the next launch opens it straight away. The dashboard is then shown
                ' modally. Otherwise it opens modeless, and several can be open at once.
                If bolSeparate_window Then
                    create_standalone_file(modShared.StrCompany_id, modShared.StrCompany_key, intRecordno)
                    f.ShowDialog()
                Else
                    f.Show()
                End If

            End If

        Catch ex As Exception
            logg("Exception in frmDashboard_edit - btnShow_dashboard_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Works on the first selected row only. After a confirmed delete, the list is reloaded and
    ''' listeners are notified without checking the web call's result.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If gvDashboards.SelectedRowsCount > 0 Then
            Try

                Dim drwDashboard As DataRow
                drwDashboard = gvDashboards.GetDataRow(gvDashboards.GetSelectedRows(0))
                'Checks that the selected row is owned by the user,
                'If it is not an error messagebox will be shown.
                If CStr(drwDashboard("username")) = strUsername Then
                    ' Ownership is compared with the form's username field, not with
                    ' usFensavo.Username as Update does.
                    If MsgBox(tlFensavo.Tl(3679), MsgBoxStyle.YesNo, tlFensavo.Tl(3669)) = MsgBoxResult.Yes Then  'Do you really want to delete that dashboard?, Delete dashboard
                        Dim intRecordno As Integer = drwDashboard("record_no")
                        objws.fensavo_delete_dashboard(modShared.StrCompany_id, modShared.StrCompany_key, intRecordno, strUsername)
                        If Not bgwLoad_data.IsBusy Then bgwLoad_data.RunWorkerAsync()
                        RaiseEvent dashboard_list_updated()
                    End If
                Else
                    MsgBox(tlFensavo.Tl(3690), MsgBoxStyle.Exclamation, tlFensavo.Tl(3669)) 'Only the owner of this dashboard can delete it
                End If
            Catch ex As Exception
                logg("Error in frmDashboard_edit - btnDelete_Click, message: " & ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Copies the first selected row into the form and records its id and owner for later Update
    ''' and Clone. A DBNull name, description or flag throws before the id is set, so the outer
    ''' catch logs it and the previous selection stays in force.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If gvDashboards.SelectedRowsCount > 0 Then
            Try

                Dim drwDashboard As DataRow
                drwDashboard = gvDashboards.GetDataRow(gvDashboards.GetSelectedRows(0))
                Dim strDashboard_name As String = drwDashboard("dashboard_name")
                Dim strDescription As String = drwDashboard("dashboard_description")
                Dim forAll As Boolean = drwDashboard("for_all_users")
                intCurrently_selected = drwDashboard("record_no")
                Try
                    ' Each combo assignment has its own Try, so a value that cannot be applied
                    ' falls back to the first item. The remaining fields are still loaded.
                    cmbBackground_color.SelectedItem = IIf(IsDBNull(drwDashboard("background_color")), "Automatic", drwDashboard("background_color"))
                Catch ex As Exception
                    If cmbBackground_color.Properties.Items.Count > 0 Then cmbBackground_color.SelectedIndex = 0
                End Try
                Try
                    cmbBackground_image.SelectedItem = IIf(IsDBNull(drwDashboard("background_image")), -1, drwDashboard("background_image"))
                Catch ex As Exception
                    If cmbBackground_image.Properties.Items.Count > 0 Then cmbBackground_image.SelectedIndex = 0
                End Try
                Try
                    cmbSkin.SelectedItem = IIf(IsDBNull(drwDashboard("skin")), "<Standard>", drwDashboard("skin"))
                Catch ex As Exception
                    If cmbSkin.Properties.Items.Count > 0 Then cmbSkin.SelectedIndex = 0
                End Try

                strOwner = drwDashboard("username")

                txtName.Text = strDashboard_name
                txtDescription.Text = strDescription
                cbxFor_all_users.Checked = forAll

            Catch ex As Exception
                logg("Error in frmDashboard_edit - btnEdit_Click, message: " & ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Tries three sources in order: the layout handler's saved settings, then the XML file named
    ''' by usFensavo.Overview_xml_filename, then a built-in default. The parameters shadow the
    ''' form's grid and handler fields.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Dim booSuccessful_restore As Boolean = False
        Dim gvOverview As GridView

        Try

            'gcTable could be this.gcdatasourcegrid, lhLayout_handler is initiated by the calling class
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                booSuccessful_restore = lhLayout_handler.load_settings()
            End If

            'Backwards-compatibility
            If Not booSuccessful_restore Then
                If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                    gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
                Else
                    ' The built-in default hides every column, then shows name, description,
                    ' username and for-all-users in that order. Auto width is turned off and the
                    ' columns are fitted to their content.
                    gvOverview = gcTable.ViewCollection(0)
                    For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvOverview.Columns
                        col.Visible = False
                    Next
                    gvOverview.Columns("dashboard_name").Visible = True
                    gvOverview.Columns("dashboard_description").Visible = True
                    gvOverview.Columns("for_all_users").Visible = True
                    gvOverview.Columns("username").Visible = True
                    gvOverview.Columns("dashboard_name").VisibleIndex = 0
                    gvOverview.Columns("dashboard_description").VisibleIndex = 1
                    gvOverview.Columns("username").VisibleIndex = 2
                    gvOverview.Columns("for_all_users").VisibleIndex = 3
                    gvOverview.OptionsView.ColumnAutoWidth = False
                    gvOverview.BestFitColumns()
                End If

            End If

        Catch ex As Exception
            logg("Errors occurred in frmDashboard_edit - load_xml_settings message : " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the first line of the start file as company_id%key%url%machine%dashboard. For example,
    ''' "A%B%U%M%7" sets id A, key B, service URL U and machine M, and then opens dashboard 7
    ''' modally. Only the first two fields are required.
    ''' </summary>
    Private Sub load_company_settings()
        Dim bolFile_exists As Boolean = False

        Dim fs As FileStream
        Dim sr As StreamReader
        Dim intDefaultDashboard As Integer = -1
        Dim intCounter As Integer = 0
        bolFile_exists = File.Exists((strCompany_file))

        Try

            If bolFile_exists Then
                'Reads the text in the file
                fs = New FileStream(strCompany_file, FileMode.Open, FileAccess.Read)
                sr = New StreamReader(fs)
                Dim strLine As String = sr.ReadLine
                sr.Close()
                Dim arrSplit() As String
                'Array is zero-based, not one-based.
                arrSplit = If(strLine, "").Split(strSplit_constant)
                ' Any failure in this block falls through to create_company_settings. This covers
                ' too few fields, a non-numeric dashboard field, or an exception from
                ' set_global_variable.
                Try
                    company_id = arrSplit(intCounter)
                    intCounter += 1
                    company_key = arrSplit(intCounter)
                    intCounter += 1
                    If arrSplit.Length > intCounter Then
                        If Not String.IsNullOrEmpty(arrSplit(intCounter)) Then
                            ' An empty URL field keeps the web service's current URL.
                            objws.Url = arrSplit(intCounter)
                        End If
                    End If
                    intCounter += 1
                    If arrSplit.Length > intCounter Then
                        selected_machine = arrSplit(intCounter)
                    End If
                    intCounter += 1
                    If arrSplit.Length > intCounter Then
                        intDefaultDashboard = Convert.ToInt32(arrSplit(intCounter))
                    End If
                    intCounter += 1
                    set_global_variable()

                Catch ex As Exception
                    create_company_settings()
                End Try

                sr.Close()

                ' The default dashboard opens modally while the constructor is still running. This
                ' form appears only after that dashboard is closed.
                If intDefaultDashboard <> -1 Then
                    Dim frmSeparate_dashboard As frmDashboard = New frmDashboard(strUsername, intUsertype, False, intDefaultDashboard, False)
                    If selected_machine <> "" Then
                        frmSeparate_dashboard.machine = selected_machine
                    End If
                    frmSeparate_dashboard.ShowDialog()
                End If

                sr = Nothing
                fs = Nothing
            Else
                create_company_settings()
            End If
        Catch ex As Exception
            logg("Exception in frmDashboard_edit - load_company_settings, message: " & ex.Message & vbNewLine & ex.Source)
        End Try
    End Sub
    ''' <summary>
    ''' Makes sure the Dashboard folder exists so the start file can be written, then asks for
    ''' company settings modally. On OK it writes a start file with no default dashboard and loads
    ''' the globals; on cancel it marks the form to close on load.
    ''' </summary>
    Private Sub create_company_settings()

        Try

            If Not IO.Directory.Exists(strScheduler_dir) Then
                IO.Directory.CreateDirectory(strScheduler_dir)
            End If
            Dim setOptions As frmCompany_settings = New frmCompany_settings()
            setOptions.ShowDialog()

            If setOptions.ok Then
                company_key = setOptions.company_key
                company_id = setOptions.company_id
                If Not String.IsNullOrEmpty(setOptions.Address) Then
                    objws.Url = setOptions.Address
                End If
                create_standalone_file(company_id, company_key, -1)

                set_global_variable()
            Else
                open_window = False
            End If

        Catch ex As Exception
            logg("Exception in frmDashboard_edit - create_company_settings, message: " & ex.Message & vbNewLine & ex.Source)
        End Try

    End Sub

    ''' <summary>
    ''' File.Create overwrites any existing start file. The line holds four fields, or five when
    ''' dashboard_id is not -1; for example, "A%B%U%M" or "A%B%U%M%7". The URL and machine are taken
    ''' from objws.Url and selected_machine at the time of writing.
    ''' </summary>
    Private Sub create_standalone_file(company_id As String, company_key As String, dashboard_id As Integer)
        Try
            'Writes the text to the file
            Dim fs As FileStream = File.Create(strCompany_file)
            Dim sw As StreamWriter
            sw = New StreamWriter(fs)
            If dashboard_id <> -1 Then

                sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url & strSplit_constant & selected_machine _
                             & strSplit_constant & dashboard_id.ToString)
            Else
                sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url & strSplit_constant & selected_machine)
            End If
            sw.Close()
            sw = Nothing
            fs = Nothing
        Catch ex As Exception
            logg("Exception in frmDashboard_edit - create_standalone_file, message: " & ex.Message & vbNewLine & ex.Source)
        End Try
    End Sub
    ''' <summary>
    ''' The form's id and key must be copied into modShared first, because the settings request and
    ''' translation load below read them from there. The company name is updated only when the
    ''' returned dataset is valid and the value is not DBNull.
    ''' </summary>
    Private Sub set_global_variable()
        modShared.StrCompany_key = company_key
        modShared.StrCompany_id = company_id

        Dim dsSettings As New DataSet
        dsSettings = objws.fensavo_get_company_settings(modShared.StrCompany_id, modShared.StrCompany_key)
        If ds_is_valid(dsSettings) Then
            If Not IsDBNull(dsSettings.Tables(0).Rows(0).Item("company_name")) Then
                modShared.StrCompany_name = dsSettings.Tables(0).Rows(0).Item("company_name")
            End If
        End If

        ' The language code is fixed before the translated texts are reloaded for this company.
        tlFensavo.Lang_code = "SWE"
        tlFensavo.translate_texts(company_id, company_key, False)
    End Sub

    Private Sub btnClear_startfile_Click(sender As Object, e As EventArgs) Handles btnClear_startfile.Click
        clear_start_ini(Nothing)
    End Sub
    ''' <summary>
    ''' Shadows hides any same-named member of the base form. Raised after a successful save, and
    ''' after delete and clone, so that listeners can refresh their own dashboard lists.
    ''' </summary>
    Public Shadows Event dashboard_list_updated()

    ''' <summary>
    ''' Returns the physical address of the first interface reported by the system, as an
    ''' undelimited hex string. It throws if there are no interfaces.
    ''' </summary>
    Function getMacAddress()
        Return System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()(0).GetPhysicalAddress().ToString()
    End Function

    ''' <summary>
    ''' The chosen machine is kept in memory only. It reaches the start file the next time
    ''' create_standalone_file runs, for example when a dashboard is shown in standalone mode.
    ''' </summary>
    Private Sub btnSelect_machine_Click(sender As Object, e As EventArgs) Handles btnSelect_machine.Click
        Dim fmSelect_machine As New frmSelect_machine
        fmSelect_machine.ShowDialog()
        selected_machine = fmSelect_machine.machine
    End Sub

    ''' <summary>
    ''' Owner-draws each colour item. Any entry other than "Automatic" gets an 18-pixel swatch
    ''' filled with the colour named by its value.
    ''' </summary>
    Private Sub cmbBackground_color_DrawItem(sender As Object, e As ListBoxDrawItemEventArgs) Handles cmbBackground_color.DrawItem

        Dim intFontsize As Single = 10
        Dim f As System.Drawing.Font
        Dim strColor As String = ""
        Dim intRect_width As Integer = 18
        Dim myFamily = FontFamily.GenericSansSerif


        Dim c As ComboBoxEdit = DirectCast(sender, ComboBoxEdit)

        If Not e.Index = -1 AndAlso Not c.Properties.Items(e.Index) Is Nothing Then

            strColor = DirectCast(c.Properties.Items(e.Index), TextToValue).value
            f = New System.Drawing.Font(myFamily, intFontsize, System.Drawing.FontStyle.Regular)

            If strColor <> "Automatic" Then
                'Set the rectangle render position
                Dim r As New Rectangle()
                r.X = e.Bounds.X + 2
                r.Y = e.Bounds.Y + 2
                r.Width = intRect_width
                r.Height = e.Bounds.Height - 5

                'Draw item background based on selection state
                Using brBackground As New SolidBrush(Color.FromName(strColor))
                    e.Graphics.FillRectangle(brBackground, r)
                End Using

            End If

            ' The text always starts at X+38 (the 18-pixel swatch width plus 20), with or without
            ' a swatch, so all item labels line up.
            e.Graphics.DrawString(DirectCast(c.Properties.Items(e.Index), TextToValue).text, f, Brushes.Black, e.Bounds.X + intRect_width + 20, e.Bounds.Y)
            f.Dispose()
        End If


        ' Set even when there is no valid item, so the default item painting never runs for this
        ' combo.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Clones the record last loaded by Edit and passes usFensavo.Username. Without a prior Edit, a
    ''' hint is shown instead. The list is then cleared, reloaded and listeners notified, without
    ''' checking the web call's result.
    ''' </summary>
    Private Sub btnClone_Click(sender As Object, e As EventArgs) Handles btnClone.Click
        Try
            If intCurrently_selected > 0 Then
                objws.fensavo_clone_dashboard(modShared.StrCompany_id, modShared.StrCompany_key, intCurrently_selected, usFensavo.Username)
                clear_form()
                If Not bgwLoad_data.IsBusy Then bgwLoad_data.RunWorkerAsync()
                RaiseEvent dashboard_list_updated()
            Else
                MsgBox(tlFensavo.Tl(5192))
                'Select the dashboard to clone in the list above.
            End If
        Catch ex As Exception
            logg("Error in frmDashboard_edit - btnClone_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
