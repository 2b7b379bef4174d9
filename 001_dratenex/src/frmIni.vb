' A settings form that reads and writes a three-line settings file in the current working
' directory, holding the company id, the key and the slide show id in that order. It also edits
' proxy values kept in shared variables. On load the file fills the text boxes, then
' read_proxy_settings and fill_proxy_settings show the proxy values. Other buttons save, clear the
' start settings, start a new loader download, or delete cached show xml files.
Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Security.Permissions
Imports System.IO.Compression
Public Class frmIni

    Public StrForm_head As String
    ''' <summary>
    ''' This is appended to the current directory with no separator added, so it must carry its own
    ''' leading one.
    ''' </summary>
    Public StrIni_file As String



    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click


        Dim StrFile_path As String = Directory.GetCurrentDirectory() + StrIni_file

        Try

            Dim writer As StreamWriter

            ' The shared values are set before CInt runs, so an empty or non-numeric slide show id
            ' leaves them changed while the file goes unwritten and the error is logged.
            StrCompany_id = txtCompany_id.Text
            StrCompany_key = txtPassword.Text
            frmAttention.IntSlide_show_id = CInt(txtSlide_show.Text)
            ' The file is overwritten, and the write order must match the read order in
            ' frmIni_Load.
            writer = New StreamWriter(StrFile_path)


            writer.WriteLine(StrCompany_id)
            writer.WriteLine(StrCompany_key)
            writer.WriteLine(frmAttention.IntSlide_show_id)
            writer.Close()

            ' The debug flag is only updated when every step before it succeeded.
            If chkDbg_setting.CheckState = CheckState.Checked Then
                frmAttention.debug_mode = True
            Else
                frmAttention.debug_mode = False
            End If

        Catch ex As FileNotFoundException

            'show nothing

        Catch ex As Exception

            logg("Error Save ini in attention(btnSave_Click), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try


        ' The form closes whether or not the save worked.
        Me.Close()


    End Sub

    Private Sub frmIni_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Text = StrForm_head

        'Read settings and add to form 
        Dim reader As StreamReader
        Dim fs As FileStream

        Dim StrFile_path As String = Directory.GetCurrentDirectory() + StrIni_file


        Dim ini_file_exists As Boolean = File.Exists(StrFile_path)

        Try

            ' With no file, the text boxes keep their current contents, but the proxy values are
            ' still loaded below.
            If ini_file_exists = True Then

                ' FileShare.ReadWrite lets the file be read while another handle has it open for
                ' writing.
                fs = New FileStream(StrFile_path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                reader = New StreamReader(fs)

                ' A short file gives Nothing from ReadLine, which leaves the matching box empty.
                txtCompany_id.Text = reader.ReadLine
                txtPassword.Text = reader.ReadLine
                txtSlide_show.Text = reader.ReadLine

                reader.Close()
                reader = Nothing
                fs.Close()
                fs = Nothing

            Else

                reader = Nothing
                fs = Nothing

            End If

            ' The proxy values must be read before fill_proxy_settings copies them into the
            ' controls.
            read_proxy_settings()
            fill_proxy_settings()

        Catch ex As FileNotFoundException

            'show nothing

        Catch ex As Exception

            logg("Error frmIni_Load(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    Private Sub fill_proxy_settings()

        If BolProxy = True Then
            cbxProxy_settings_on_off.Checked = True
        Else
            cbxProxy_settings_on_off.Checked = False
        End If

        txtProxy_settings_user.Text = StrProxy_user
        txtProxy_settings_password.Text = StrProxy_password
        txtProxy_settings_domain.Text = StrProxy_domain
        txtProxy_settings_IP_address.Text = StrProxy_IP_address
        txtProxy_settings_port.Text = CStr(IntProxy_port)

    End Sub

    Private Sub btnSave_proxy_Click(sender As System.Object, e As System.EventArgs) Handles btnSave_proxy.Click


        If cbxProxy_settings_on_off.Checked = True Then
            BolProxy = True
        Else
            BolProxy = False
        End If

        ' These assignments run before the port check, so a bad port leaves them changed in memory
        ' though not saved.
        StrProxy_user = txtProxy_settings_user.Text
        StrProxy_password = txtProxy_settings_password.Text
        StrProxy_domain = txtProxy_settings_domain.Text
        StrProxy_IP_address = txtProxy_settings_IP_address.Text
        ' An empty or non-numeric port is reported, and save_proxy and Close are not reached.
        Dim IntPort As Integer
        If Not Integer.TryParse(txtProxy_settings_port.Text, IntPort) Then
            MsgBox("The proxy port must be a whole number.", MsgBoxStyle.Exclamation, "Fensavo - Attention")
            Exit Sub
        End If
        IntProxy_port = IntPort


        save_proxy()

        Me.Close()


    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles btnClear_ini.Click

        'reset slideshow settings

        clear_start_ini(Nothing)

    End Sub

    Private Sub btnDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnDownload.Click
        ' The form is disposed right after the loader download is started.
        Loader.get_new_version_loader()
        MyBase.Dispose()
    End Sub

    Private Sub btnIni_clear_xml_files_Click(sender As System.Object, e As System.EventArgs) Handles btnIni_clear_xml_files.Click

        Try

            ' Passing True makes the user confirm the list before anything is deleted.
            clear_sml_files(True)

        Catch ex As Exception

            logg("Errors occurred in btnIni_clear_xml_files_Click, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try


    End Sub


    ''' <summary>
    ''' The default False deletes the matching files without asking.
    ''' </summary>
    Private Sub clear_sml_files(Optional bolAsk_first As Boolean = False)

        Dim StrFiles As String()
        Dim StrFound_files As String = ""

        Try

            'fetch files from user_files dir
            StrFiles = IO.Directory.GetFiles((System.IO.Directory.GetCurrentDirectory() + "\user_files\"), StrCompany_id + "_SHOW_ID_" + txtSlide_show.Text + "*.xml")

            'keep only files where the id is not followed by another digit
            Dim IntPrefix_length As Integer = (StrCompany_id + "_SHOW_ID_" + txtSlide_show.Text).Length
            ' The wildcard also matches longer ids. For company A and show 5, the prefix
            ' A_SHOW_ID_5 has 11 characters. In A_SHOW_ID_5.xml, character 11 is a dot, so the
            ' file is kept. In A_SHOW_ID_51.xml it is 1, so that file is dropped.
            StrFiles = Array.FindAll(StrFiles, Function(StrName) Path.GetFileName(StrName).Length > IntPrefix_length AndAlso Not Char.IsDigit(Path.GetFileName(StrName)(IntPrefix_length)))

            'ask if ok to delete files
            Dim result As MsgBoxResult

            For Each StrFile As String In StrFiles

                StrFound_files = StrFound_files & StrFile & vbCrLf

            Next

            ' When nothing matched, the question still appears with an empty list, and answering
            ' Yes deletes nothing.
            If bolAsk_first = True Then
                result = MsgBox("These files were found : " & StrFound_files & vbCrLf & vbCrLf & "Ok to delete them?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Fensavo - Attention")
            Else
                result = MsgBoxResult.Yes
            End If


            ' Any answer other than Yes leaves every file in place.
            If result = MsgBoxResult.Yes Then

                For Each StrFile As String In StrFiles

                    ' A failed delete skips the remaining files and reaches the caller's handler.
                    IO.File.Delete(StrFile)

                Next

            End If


        Catch ex As DirectoryNotFoundException

            'Directory is removed by some other process
            'do nothing

        End Try


    End Sub


End Class
