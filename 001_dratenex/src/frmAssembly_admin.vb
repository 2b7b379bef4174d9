' Windows Forms admin screen that hosts the assembly editor user controls in tab pages and manages
' this workstation's connection settings. On load it decides which tabs stay, translates captions
' and reads local options from text files under assembly_files in the working directory. Logging
' in through objws fills the shared strCompany_id and strCompany_key and the machine list, and
' saving stores them with the chosen machine and the entered credentials, then restarts the
' application. Other buttons delete the stored settings or start-up files, and checkboxes persist
' logging and machine-link choices as plain text files.
Option Explicit On

Imports System.IO
Imports System.Web.Services.Protocols
Public Class frmAssembly_admin
    ''' <summary>
    ''' These instances are created with the form, so the same control objects are the ones later
    ''' placed into the tab pages by load_user_controls.
    ''' </summary>
    Private ttTranslate As New Translate_Tables
    Private settingsManager As New SettingsManager(Nothing, Nothing)
    Private ucInstructions As New ucAssembly_admin_instructions
    Private ucOPC_items As New ucAssembly_instructor_OPC_items
    Private ucParts As New ucAssembly_instructor_parts
    Private ucDivision As New ucAssembly_admin_vision
    ''' <summary>
    ''' The caller sets this before showing the form; Load applies it only in the Smart_guide
    ''' branch, and it indexes the tab order left after any pages were removed.
    ''' </summary>
    Public Property Selected_tab As Integer
        Get
            Return intSelected_tab
        End Get
        Set(value As Integer)
            intSelected_tab = value
        End Set
    End Property
    ''' <summary>
    ''' Docks each user control into its tab page. The division tab is kept only when bolUseDivision
    ''' is already True, so Load must set that flag before calling this. Otherwise the page is
    ''' removed from tcTabControl.
    ''' </summary>
    Private Sub load_user_controls()

        Try
            tpArticles.Controls.Add(ucParts)
            ucParts.Dock = DockStyle.Fill

            tpInstructions.Controls.Add(ucInstructions)
            ucInstructions.Dock = DockStyle.Fill

            tpOpc_items.Controls.Add(ucOPC_items)
            ucOPC_items.Dock = DockStyle.Fill

            If bolUseDivision Then
                tpDivision.Controls.Add(ucDivision)
                ucDivision.Dock = DockStyle.Fill
            Else
                tcTabControl.TabPages.Remove(tpDivision)
            End If

        Catch ex As Exception
            logg("Exception in frmAssembly_admin - load_user_control, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Filled from the login text boxes in btnLogin_Click and kept after those boxes are cleared,
    ''' because btnSave_settings_Click writes them into the stored settings later.
    ''' </summary>
    Private strUser_name As String
    Private strPassword As String
    Private intSelected_tab As Integer = 0
    ''' <summary>
    ''' False by default; Load sets it True only for two fixed strCompany_id values.
    ''' </summary>
    Private bolUseDivision As Boolean = False
    ''' <summary>
    ''' Order matters: the division flag comes before the controls are loaded, and the file-based
    ''' options are read after translation. Without Smart_guide, the form selects index 3 and then
    ''' removes the three editor tabs. With an empty company id, the update button stays disabled,
    ''' because no company is known yet.
    ''' </summary>
    Private Sub frmAssembly_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Owner)
        logg("Assembly Admin: Started", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        If strCompany_id = "1001" Or strCompany_id = "5011" Then
            bolUseDivision = True
        End If
        load_user_controls()
        translate_form()
        load_logging_settings()
        load_machine_link_setting()

        If usFensavo.Smart_guide Then
            load_user_controls()
            tcTabControl.SelectedIndex = Me.intSelected_tab
        Else
            tcTabControl.SelectedIndex = 3
            tcTabControl.TabPages.Remove(tpArticles)
            tcTabControl.TabPages.Remove(tpInstructions)
            tcTabControl.TabPages.Remove(tpOpc_items)
        End If

        If String.IsNullOrEmpty(strCompany_id) Then
            btnUpdate_fensavo.Enabled = False
        Else
            tbxCompany_id.Text = strCompany_id
        End If


    End Sub

    ''' <summary>
    ''' Tab captions come from tlFensavo.Tl by numeric text id. The settings tab prefixes its text
    ''' with a fixed word.
    ''' </summary>
    Private Sub translate_form()
        Try
            tpArticles.Text = tlFensavo.Tl(84)
            tpFensavo_settings.Text = "Fensavo " + tlFensavo.Tl(45)
            tpInstructions.Text = tlFensavo.Tl(2374)
            tpOpc_items.Text = tlFensavo.Tl(2375)
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - translate_form, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnUpdate_fensavoClick(sender As Object, e As EventArgs) Handles btnUpdate_fensavo.Click
        Try
            logg("Assembly Admin: Updateing fensavo", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Any exception from Loader is only logged, so the user gets no message when the
            ' update fails.
            Loader.get_new_version_loader()
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - btnUpdate_fensavo, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Looks for a shared start file and a per-user one named with strWindows_user as prefix, both
    ''' in the working directory. It records whether each exists before deleting, so a missing file
    ''' is skipped rather than raising. The confirmation appears only if no delete threw.
    ''' </summary>
    Private Sub btnRemove_settings_Click(sender As Object, e As EventArgs) Handles btnRemove_settings.Click
        Dim strFile As String
        Dim strSpecialFile As String
        Dim bolFileExists As Boolean = False
        Dim bolSpecialFileExists As Boolean = False
        logg("Assembly Admin: Remove startfile pressed", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Dim strPath As String = IO.Directory.GetCurrentDirectory
        strFile = strPath + "\fensavo_start_ini.txt"
        bolFileExists = IO.File.Exists(strFile)

        strSpecialFile = strPath + "\" + strWindows_user + "_fensavo_start_ini.txt"
        bolSpecialFileExists = IO.File.Exists(strSpecialFile)
        Try
            If bolSpecialFileExists Then
                IO.File.Delete(strSpecialFile)
            End If
            If bolFileExists Then
                IO.File.Delete(strFile)
            End If
            MsgBox(tlFensavo.Tl(2426) + ". " + tlFensavo.Tl(2427) + ".", MsgBoxStyle.OkOnly, tlFensavo.Tl(2426))
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - btnRemove_settings_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Empty user name or password stops with a message before any web call. Both boxes are then
    ''' cleared, while the values stay in strUser_name and strPassword for a later save. The company
    ''' id typed in tbxCompany_id is sent with the login.
    ''' </summary>
    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Dim objData As DataSet
        Dim strCompanyID As String

        Try
            If String.IsNullOrEmpty(tbxUser_name.Text) Then
                MsgBox(tlFensavo.Tl(2425) + ".", vbInformation, tlFensavo.Tl(5))
                Exit Sub
            End If
            If String.IsNullOrEmpty(tbxPassword.Text) Then
                MsgBox(tlFensavo.Tl(2424) + ".", vbInformation, tlFensavo.Tl(5))
                Exit Sub
            End If
            strUser_name = tbxUser_name.Text
            strPassword = tbxPassword.Text
            tbxPassword.Text = ""
            tbxUser_name.Text = ""


            strCompanyID = tbxCompany_id.Text
            objData = New DataSet
            logg("Assembly Admin: Trying to login at " + objws.Url + " on company " + strCompanyID, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            objData = objws.fensavo_verify_login_20_0_19(strUser_name, strPassword, "", strCompanyID)
            If ds_is_valid(objData) Then
                logg("Assembly Admin: Login with username " + strUser_name + " succeded.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' IIf evaluates both branches, but the DBNull test picks "" when the column holds
                ' DBNull, so a NULL company_id becomes an empty string rather than raising.
                strCompany_id = IIf(IsDBNull(objData.Tables(0).Rows(0).Item("company_id")), "", objData.Tables(0).Rows(0).Item("company_id"))
                strCompany_key = IIf(IsDBNull(objData.Tables(0).Rows(0).Item("company_key")), "", objData.Tables(0).Rows(0).Item("company_key"))
                ' Runs only after both shared values are set, because load_machines does nothing
                ' while either is empty.
                load_machines()
            Else
                logg("Assembly Admin: Login with username " + strUser_name + " failed.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                MsgBox(tlFensavo.Tl(2423) + ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(5))
            End If
        Catch ex As Exception
            ' A thrown call, such as an unreachable service, gets a separate message from a
            ' rejected login.
            MsgBox(tlFensavo.Tl(2421) + ". " + tlFensavo.Tl(2422) + ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(5))
            logg("Exception in frmAssembly_admin - btnLogin_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills lbxMachines with the object_no of each returned row. The list is cleared only when
    ''' ds_is_valid accepts the result, so a failed call leaves the previous entries in place.
    ''' </summary>
    Private Sub load_machines()
        Dim objData As DataSet
        Try
            If Not String.IsNullOrEmpty(strCompany_id) And Not String.IsNullOrEmpty(strCompany_key) Then
                objData = New DataSet
                objData = objws.fensavo_get_machine_list_3_0(strCompany_id, strCompany_key)
                If ds_is_valid(objData) Then
                    lbxMachines.Items.Clear()
                    For Each objRow As DataRow In objData.Tables(0).Rows
                        lbxMachines.Items.Add(objRow.Item("object_no"))
                    Next
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - load_machines, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    ''' <summary>
    ''' Checks run in order: company id, company key, then a selected machine; the first failure
    ''' shows a message and exits. Each message falls back to fixed text when the translation for
    ''' its id is empty. On success the five values go to settingsManager, and Application.Restart
    ''' relaunches the program.
    ''' </summary>
    Private Sub btnSave_settings_Click(sender As Object, e As EventArgs) Handles btnSave_settings.Click
        Try

            If String.IsNullOrEmpty(strCompany_id) Then
                If String.IsNullOrEmpty(tlFensavo.Tl(2420)) Then
                    MsgBox("Var god logga in innan du sparar.", vbInformation, "Spara")
                Else
                    MsgBox(tlFensavo.Tl(2420) + ".", vbInformation, tlFensavo.Tl(707))
                End If
                Exit Sub
            End If
            If String.IsNullOrEmpty(strCompany_key) Then
                If String.IsNullOrEmpty(tlFensavo.Tl(2420)) Then
                    MsgBox("Var god logga in innan du sparar.", vbInformation, "Spara")
                Else
                    MsgBox(tlFensavo.Tl(2420) + ".", vbInformation, tlFensavo.Tl(707))
                End If
                Exit Sub
            End If
            ' With a non-strict conversion, a SelectedItem of Nothing counts as empty here, so
            ' having no selection is caught before ToString is called on it.
            If String.IsNullOrEmpty(lbxMachines.SelectedItem) Then
                If String.IsNullOrEmpty(tlFensavo.Tl(2419)) Then
                    MsgBox("Var god välj en maskin innan du sparar.", vbInformation, "Spara")
                Else
                    MsgBox(tlFensavo.Tl(2419) + ".", vbInformation, tlFensavo.Tl(707))
                End If
                Exit Sub
            End If
            Dim objSettings As New Dictionary(Of String, String)
            objSettings.Add("company_id", strCompany_id)
            objSettings.Add("company_key", strCompany_key)
            objSettings.Add("machine_id", lbxMachines.SelectedItem.ToString)
            objSettings.Add("username", strUser_name)
            objSettings.Add("password", strPassword)
            settingsManager.storeSettings(objSettings)
            logg("Assembly Admin: Settings saved", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            If String.IsNullOrEmpty(tlFensavo.Tl(2418)) Then
                MsgBox("Starta om applikationen för att fortsätta.", vbInformation, "Inställningar")
            Else
                MsgBox(tlFensavo.Tl(2418) + ".", vbInformation, tlFensavo.Tl(45))
            End If
            Application.Restart()

        Catch ex As Exception
            logg("Exception in frmAssembly_admin - btnSave_settings_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Clears stored settings and the in-memory company id and key, which returns the form to the
    ''' not-logged-in state checked by btnSave_settings_Click. Saving stays disabled until a machine
    ''' is selected again.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            settingsManager.deleteAllSettings()
            MsgBox(tlFensavo.Tl(2416) + ". " + tlFensavo.Tl(2417) + ".", vbInformation, tlFensavo.Tl(45))
            btnSave_settings.Enabled = False
            lbxMachines.Items.Clear()
            strCompany_id = ""
            strCompany_key = ""
            logg("Assembly Admin: Settings deleted", Nothing, "yyyy-MM-dd HH:mm:ss", "")
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - btnDelete_Click, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Selecting a machine is the only thing shown that turns saving back on after btnDelete_Click
    ''' disabled it.
    ''' </summary>
    Private Sub lbxMachines_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbxMachines.SelectedIndexChanged
        btnSave_settings.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes "True" or "False" and overwrites the file, creating assembly_files first if it is
    ''' missing.
    ''' </summary>
    Private Sub cbTo_file_CheckedChanged(sender As Object, e As EventArgs) Handles cbTo_file.CheckedChanged
        Dim strDir As String = Directory.GetCurrentDirectory + "\assembly_files\"
        Dim strFile As String = strDir + "detailed_file_logging.txt"
        Try
            My.Computer.FileSystem.CreateDirectory(strDir)
            My.Computer.FileSystem.WriteAllText(strFile, cbTo_file.Checked.ToString, False)
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - cbTo_file_CheckedChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub cbTo_database_CheckedChanged(sender As Object, e As EventArgs) Handles cbTo_database.CheckedChanged
        Dim strDir As String = Directory.GetCurrentDirectory + "\assembly_files\"
        Dim strFile As String = strDir + "detailed_database_logging.txt"
        Try
            My.Computer.FileSystem.CreateDirectory(strDir)
            My.Computer.FileSystem.WriteAllText(strFile, cbTo_database.Checked.ToString, False)
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - cbTo_database_CheckedChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Reads both flags back. A missing file or text that Boolean.Parse rejects falls back to
    ''' database logging off and file logging on. Setting Checked here fires the CheckedChanged
    ''' handlers when the value changes, which write the file again.
    ''' </summary>
    Private Sub load_logging_settings()
        Dim strDir As String = Directory.GetCurrentDirectory + "\assembly_files\"
        Dim strDatabaseFile As String = strDir + "detailed_database_logging.txt"
        Dim strFileFile As String = strDir + "detailed_file_logging.txt"
        Try
            cbTo_database.Checked = Boolean.Parse(My.Computer.FileSystem.ReadAllText(strDatabaseFile))
        Catch ex As Exception
            cbTo_database.Checked = False
        End Try
        Try
            cbTo_file.Checked = Boolean.Parse(My.Computer.FileSystem.ReadAllText(strFileFile))
        Catch ex As Exception
            cbTo_file.Checked = True
        End Try
    End Sub

    Private Sub cbxUse_machine_link_CheckedChanged(sender As Object, e As EventArgs) Handles cbxUse_machine_link.CheckedChanged
        tbxLinked_machine.Enabled = cbxUse_machine_link.Checked
    End Sub

    Private Sub btnSave_machine_link_Click(sender As Object, e As EventArgs) Handles btnSave_machine_link.Click
        save_machine_link_setting()
    End Sub


    ''' <summary>
    ''' Stores two lines: the checkbox state as True or False, then the trimmed machine name. For
    ''' example, checked with " M12 " gives "True", a line break, then "M12".
    ''' </summary>
    Private Sub save_machine_link_setting()
        Dim strData As String
        Dim strDir As String
        Dim strFile As String
        strData = cbxUse_machine_link.Checked.ToString + vbCrLf + tbxLinked_machine.Text.Trim
        strDir = Directory.GetCurrentDirectory + "\assembly_files\"
        strFile = strDir + "machine_link.txt"
        Try
            My.Computer.FileSystem.CreateDirectory(strDir)
            My.Computer.FileSystem.WriteAllText(strFile, strData, False)
        Catch ex As Exception
            logg("Exception in frmAssembly_admin - save_machine_link, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Reverses save_machine_link_setting. A missing or unreadable file leaves both controls
    ''' unchanged.
    ''' </summary>
    Private Sub load_machine_link_setting()
        Dim strFile As String = Directory.GetCurrentDirectory + "\assembly_files\" + "machine_link.txt"
        Dim strArray As String()
        Try
            strArray = My.Computer.FileSystem.ReadAllText(strFile).Split(vbCrLf)
        Catch ex As Exception
            strArray = Nothing
        End Try
        If strArray IsNot Nothing Then
            If strArray.Length >= 1 Then
                Try
                    ' A first line that Boolean.Parse rejects unchecks the box instead of
                    ' aborting, so the machine name below is still read.
                    cbxUse_machine_link.Checked = Boolean.Parse(strArray(0))
                Catch ex As Exception
                    cbxUse_machine_link.Checked = False
                End Try
            End If

            If strArray.Length >= 2 Then
                ' Trim strips whitespace, including any line-break character left from the split,
                ' so the box gets "M12" for the example file.
                tbxLinked_machine.Text = strArray(1).Trim
            End If

        End If
    End Sub
End Class
