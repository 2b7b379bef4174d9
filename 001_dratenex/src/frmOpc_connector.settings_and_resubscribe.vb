' Loads and creates the settings files of the OPC connector form: the subscription rate, the
' company identity with an optional web service address, and the CSV source folder. It also
' handles buttons that delete those files and ask for a restart. When the company file is missing
' or its line cannot be parsed, load_company_settings falls back to create_company_settings, which
' shows a dialog, applies the entered values and rewrites the file. One timer starts the OPC-write
' background worker whenever it is idle, and the other pauses both timers around resubscribe.
' Helpers read nullable row columns and match a configuration row to a subscribed item.
Imports System.Data
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.IO
Imports OpcLabs.EasyOpc.DataAccess
Imports System.Collections.Concurrent

Partial Public Class frmOpc_connector
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first line of the subscription-time file is used, as an integer rate. A missing
    ''' file or an unparsable line falls back to create_subscription_rate_settings. Either way, the
    ''' label then shows whatever intSubscription_rate holds.
    ''' </summary>
    Private Sub load_subscription_rate_settings()
        Dim bolDownload_subscription_time As Boolean = False
        bolDownload_subscription_time = System.IO.File.Exists(strSubscription_time_file)

        Try
            If bolDownload_subscription_time Then

                Dim fs As New FileStream(strSubscription_time_file, FileMode.Open, FileAccess.Read)
                Dim fssr As New StreamReader(fs)
                Dim strRead As String
                strRead = fssr.ReadLine()
                ' The reader is closed before parsing, so the file is no longer held open when the
                ' fallback runs.
                fssr.Close()


                Try

                    ' Integer.Parse throws on Nothing (an empty file), on text such as "1000ms"
                    ' and on values outside the Int32 range. Each of these goes to the fallback
                    ' rather than to the outer handler.
                    intSubscription_rate = Integer.Parse(strRead)
                Catch ex As Exception
                    create_subscription_rate_settings()
                End Try

                fssr = Nothing
                fs = Nothing
            Else
                create_subscription_rate_settings()
            End If
            lblSubscription_rate_text.Text = intSubscription_rate.ToString

        Catch ex As Exception
            logg("Exception in frmOpc_connector - load_subscription_rate_settings, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Both start files are looked up in the current working directory, not in
    ''' strOpc_connector_dir, so the result depends on where the process was started.
    ''' </summary>
    Private Sub btnClear_start_file_Click(sender As Object, e As EventArgs) Handles btnClear_start_file.Click
        Dim strFile_path1, strFile_path2 As String

        Dim bolShared_start_file_exists As Boolean = False
        Dim bolWindows_user_start_file_exists As Boolean = False
        Dim strCurrent_directory As String = Directory.GetCurrentDirectory()

        strFile_path1 = strCurrent_directory & "\fensavo_start_ini.txt"
        bolShared_start_file_exists = System.IO.File.Exists(strFile_path1)
        ' For a Windows user name X, this gives "<dir>\X_fensavo_start_ini.txt".
        strFile_path2 = strCurrent_directory & "\" & StrWindows_user & "_fensavo_start_ini.txt"
        bolWindows_user_start_file_exists = System.IO.File.Exists(strFile_path2)
        Try
            If bolWindows_user_start_file_exists Then
                System.IO.File.Delete(strFile_path2)
            End If

            If bolShared_start_file_exists Then
                System.IO.File.Delete(strFile_path1)
            End If
            ' The message appears even when neither file existed, because nothing records whether
            ' a delete happened.
            MsgBox("Start file is removed. Restart fensavo to continue.", MsgBoxStyle.OkOnly, "Start file removed.")
        Catch ex As Exception
            logg("Exception in frmOpc_connector - btnClear_start_file_Click, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The single line is split on '%'. Field 0 is the company id, field 1 is the key, and a
    ''' non-empty field 2 replaces objws.Url. For example, "A%B" sets id A and key B and leaves the
    ''' URL unchanged. A line without '%' makes arrString(1) throw, which routes to
    ''' create_company_settings.
    ''' </summary>
    Private Sub load_company_settings()
        Dim bolDownload_company_settings As Boolean = False
        bolDownload_company_settings = System.IO.File.Exists(strCompany_file)

        Try
            If bolDownload_company_settings Then

                Dim fs As New FileStream(strCompany_file, FileMode.Open, FileAccess.Read)
                Dim fssr As New StreamReader(fs)
                Dim strRead As String
                strRead = fssr.ReadLine()
                fssr.Close()


                Dim arrString() As String
                Try

                    ' An empty file leaves strRead as Nothing, so Split throws and the dialog is
                    ' shown instead.
                    arrString = strRead.Split("%"c)
                    company_id = arrString(0)
                    company_key = arrString(1)
                    If arrString.Length > 2 Then
                        If Not String.IsNullOrEmpty(arrString(2)) Then
                            objws.Url = arrString(2)
                        End If
                    End If
                    StrCompany_id = company_id
                    StrCompany_key = company_key
                    StrCompany_name = "Fake company"
                    tlFensavo.Lang_code = "SWE"
                    ' Lang_code is assigned before translate_texts is called with the id and key
                    ' just read.
                    tlFensavo.translate_texts(company_id, company_key, True)
                Catch ex As Exception
                    create_company_settings()
                End Try

                fssr = Nothing
                fs = Nothing
            Else
                create_company_settings()
            End If
            ' If the dialog was cancelled, company_id keeps whatever value it had before.
            lblCompany_text.Text = company_id
        Catch ex As Exception
            logg("Exception in opc_connector load_company_settings, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try

    End Sub
    Private Sub load_csv_settings()
        Try
            ' ReadAllText reads the whole file; any trailing line break is removed. If the file is
            ' missing, the error is logged and the folder keeps its previous value.
            strCSV_source_folder = My.Computer.FileSystem.ReadAllText(strOpc_connector_dir & IO.Path.DirectorySeparatorChar & "csv_manager_setting.txt").TrimEnd(ControlChars.Cr, ControlChars.Lf)
        Catch ex As Exception
            logg("Exception in opc_connector - load_csv_settings, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' The settings folder is created if needed, then the company dialog is shown modally. On OK,
    ''' the values go into both the local and the Str-prefixed fields, and the URL is taken from the
    ''' dialog. File.Create then truncates or creates the company file. On cancel, the form closes.
    ''' </summary>
    Private Sub create_company_settings()
        Try


        If Not System.IO.Directory.Exists(strOpc_connector_dir) Then
            System.IO.Directory.CreateDirectory(strOpc_connector_dir)
        End If

        Dim frmCompany_settings As New frmCompany_settings
        frmCompany_settings.ShowDialog()
        If frmCompany_settings.ok Then
            Dim sw As StreamWriter
            company_key = frmCompany_settings.company_key
            company_id = frmCompany_settings.company_id

            StrCompany_key = company_key
            StrCompany_id = company_id
            objws.Url = frmCompany_settings.Address
            StrCompany_name = "Fake company"
            tlFensavo.Lang_code = "SWE"
            tlFensavo.translate_texts(company_id, company_key, True)
            Dim fsCompany As FileStream = System.IO.File.Create(strCompany_file)
            sw = New System.IO.StreamWriter(fsCompany)
            ' The URL is written third, which is the position load_company_settings reads as the
            ' optional address.
            sw.WriteLine(company_id & strSplit_constant & company_key & strSplit_constant & objws.Url)
            sw.Close()
            sw = Nothing
            fsCompany = Nothing
        Else
            Me.Close()
        End If
        Catch ex As Exception
            logg("Exception in opc_connector create_company_settings, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Removing both files means load_company_settings and load_subscription_rate_settings, when
    ''' next run, find them missing and fall back to their create routines.
    ''' </summary>
    Private Sub btnClear_settings_Click(sender As Object, e As EventArgs) Handles btnClear_settings.Click
        Try
            If System.IO.File.Exists(strCompany_file) Then
                System.IO.File.Delete(strCompany_file)
            End If
            If System.IO.File.Exists(strSubscription_time_file) Then
                System.IO.File.Delete(strSubscription_time_file)
            End If
            MsgBox("Settings are removed. Restart fensavo to continue.", MsgBoxStyle.OkOnly, "Settings removed.")

        Catch ex As Exception
            logg("Error btnClear_start_file_Click, " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Disposing this form ends the whole application.
    ''' </summary>
    Private Sub frmOpc_connector_Disposed(sender As Object, e As EventArgs)
        Application.Exit()
    End Sub

    Private Sub btwnDownload_new_version_Click(sender As Object, e As EventArgs) Handles btnDownload_new_version.Click
        Loader.get_new_version_loader()
    End Sub

    ''' <summary>
    ''' The IsBusy check stops a tick from calling RunWorkerAsync while the previous run is still
    ''' working; that call would throw InvalidOperationException.
    ''' </summary>
    Private Sub tmrSearch_opc_write_Tick(sender As Object, e As EventArgs) Handles tmrSearch_opc_write.Tick
        Try
            If bgwSearch_opc_write.IsBusy <> True Then
                ' Start the asynchronous operation.
                bgwSearch_opc_write.RunWorkerAsync()
            End If
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrWrite_opc_Tick, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
    End Sub
    ''' <summary>
    ''' The result is Nothing for DBNull and also for any failure, such as an unknown column name or
    ''' a value CStr cannot convert. Callers therefore cannot tell a null apart from an error.
    ''' </summary>
    Private Function get_safe_value(dtRow As DataRow, strColumn As String) As String
        Try


        If IsDBNull(dtRow(strColumn)) Then
            Return Nothing
        Else
            Return CStr(dtRow(strColumn))
        End If
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Private Sub resubscribe()
        If company_id = "5079" Then

        End If
    End Sub

    ''' <summary>
    ''' Both timers are disabled while resubscribe runs, and the Finally block re-enables them even
    ''' after an exception. The label then shows now plus intResubscribe_rate milliseconds; for
    ''' example, 60000 shows a time one minute ahead.
    ''' </summary>
    Private Sub tmrSubscribe_Tick(sender As Object, e As EventArgs) Handles tmrSubscribe.Tick
        Try
            tmrSubscribe.Enabled = False
            tmrSearch_opc_write.Enabled = False
            resubscribe()
        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - tmrSubscribe_Tick, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        Finally
            tmrSubscribe.Enabled = True
            tmrSearch_opc_write.Enabled = True
            lblNext_resubscribe_text.Text = (Now).AddMilliseconds(intResubscribe_rate).ToString
        End Try
    End Sub
    ''' <summary>
    ''' The result is True only when the item's Machine_id and its data item's ItemId equal the
    ''' row's trimmed machine_id and OPC_item. A missing column or a failed cast is logged and
    ''' yields False.
    ''' </summary>
    Private Function row_is_subscribed(row As DataRow, opc As OPC_Item) As Boolean
        Try


            If Not IsDBNull(row("OPC_server")) Then
                Dim strOPC_server As String = row("OPC_server").ToString.Trim
            End If

            Dim strOpc_server_class As String = row("OPC_server_class").ToString.Trim()

            Dim strOpc_item As String = row("OPC_item").ToString.Trim()

            Dim strMachine_id As String = row("machine_id").ToString.Trim()

            ' VB's And does not short-circuit, so the DANodeDescriptor cast runs even when the
            ' machine ids differ. A data item of another type therefore throws and yields False.
            If opc.Machine_id = strMachine_id And CType(opc.dataItem, DANodeDescriptor).ItemId = strOpc_item Then
                Return True
            End If

        Catch ex As Exception
            add_to_logg_queue("Exception in frmOpc_connector - row_is_subsribed, message: " & ex.Message, modOpc_logg_level.LOGG_EXCEPTION, Nothing, "")
        End Try
        Return False
    End Function

End Class
