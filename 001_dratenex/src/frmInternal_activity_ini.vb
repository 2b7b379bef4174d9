''' <summary>
''' Shows a small form that can remove the program's start files or fetch a newer loader. The clear
''' button looks in the process's current working directory, which need not be the executable's
''' folder, for three files: a shared start file, a per-Windows-user start file and
''' internal_activities/company_settings.txt. It deletes whichever of them exist and then asks for a
''' restart. If a delete throws, the error is logged, the restart message is skipped and later files
''' stay in place. On load, the captions are replaced with numbered translation texts.
''' </summary>
Public Class frmInternal_activity_ini
    Private Sub btnClear_start_file_Click(sender As Object, e As EventArgs) Handles btnClear_start_file.Click

        Dim strStartFile_windows_user As String
        Dim strStartFile_current_exe As String

        Dim blnStartFile_windows_user_exists As Boolean = False
        Dim blnStartFile_current_exe_exists As Boolean = False

        Dim strCurDir As String = IO.Directory.GetCurrentDirectory()

        strStartFile_current_exe = strCurDir + "\fensavo_start_ini.txt"
        blnStartFile_current_exe_exists = System.IO.File.Exists(strStartFile_current_exe)

        ' The per-user name puts the Windows user name in front of the shared base name, so user
        ' name abc gives abc_fensavo_start_ini.txt in the same folder.
        strStartFile_windows_user = strCurDir + "\" + StrWindows_user + "_fensavo_start_ini.txt"
        blnStartFile_windows_user_exists = System.IO.File.Exists(strStartFile_windows_user)

        Dim strCompanySettingsFile As String = System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "internal_activities" & System.IO.Path.DirectorySeparatorChar & "company_settings.txt"

        Try

            ' Existence was checked before the Try, so a file removed in between would make Delete
            ' run on a missing path.
            If blnStartFile_windows_user_exists = True Then
                System.IO.File.Delete(strStartFile_windows_user)
            End If

            If blnStartFile_current_exe_exists = True Then
                System.IO.File.Delete(strStartFile_current_exe)
            End If

            If System.IO.File.Exists(strCompanySettingsFile) Then
                System.IO.File.Delete(strCompanySettingsFile)
            End If

            MsgBox("Start file is removed. Restart fensavo to continue.", MsgBoxStyle.OkOnly, "Start file removed.")

        Catch ex As Exception
            logg("Error frmInternal_activity_ini - btnClear_start_file_Click, " & ex.Message)
        End Try
    End Sub

    Private Sub translate_form()
        Try
            btnDownload.Text = tlFensavo.Tl(169)
            btnClear_start_file.Text = tlFensavo.Tl(672)
            Text = tlFensavo.Tl(898)

        Catch ex As Exception
            logg("Exception in frmInternal_activity_ini - translate_form, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        Loader.get_new_version_loader()
    End Sub

    Private Sub frmInternal_activity_ini_Load(sender As Object, e As EventArgs) Handles Me.Load
        translate_form()
    End Sub
End Class
