' Loads the local server settings for the current company from the web service on a background
' worker, shows them in the form's text boxes, and lets the user save them back or test a SQL
' Server connection with them. The three private string fields are shared state: the worker fills
' them, the completion handler copies them into the text boxes, and the update and test buttons
' overwrite them with the trimmed form text. Saving a change also resets the company buffer and
' then reloads the settings.
Imports DevExpress.XtraEditors

Public Class frmOpc_fensavo_local
    ''' <summary>
    ''' These fields are written on the worker thread in DoWork and read on the UI thread in
    ''' RunWorkerCompleted, so the controls themselves are only touched in the completion handler.
    ''' </summary>
    Private strFensavo_local_server As String
    Private strFensavo_local_login As String
    Private strFensavo_local_password As String
    ''' <summary>
    ''' Disables every input and both buttons before starting the worker; RunWorkerCompleted
    ''' re-enables them. If the worker is already running, the call does nothing.
    ''' </summary>
    Private Sub load_settings()
        If bgwLocal_settings_get_data.IsBusy <> True Then
            txtLocal_server.Enabled = False
            txtLocal_login.Enabled = False
            txtLocal_pw.Enabled = False
            btnUpdate.Enabled = False
            btnTest.Enabled = False
            bgwLocal_settings_get_data.RunWorkerAsync()
        End If
    End Sub
    Private Sub frmOpc_fensavo_local_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_settings()
    End Sub
    ''' <summary>
    ''' Reads only the first row of the first table, and a DBNull column becomes an empty string. If
    ''' the dataset is not valid or an exception is caught, the fields keep their previous values,
    ''' which the completion handler then shows.
    ''' </summary>
    Private Sub bgwLocal_settings_get_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLocal_settings_get_data.DoWork
        Try
            Dim ds As DataSet = objws.fensavo_get_company_settings(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                ' fensavo_local_server
                If IsDBNull(ds.Tables(0).Rows(0)("fensavo_local_server")) Then
                    strFensavo_local_server = ""
                Else
                    strFensavo_local_server = ds.Tables(0).Rows(0)("fensavo_local_server")
                End If
                ' fensavo_local_login
                If IsDBNull(ds.Tables(0).Rows(0)("fensavo_local_login")) Then
                    strFensavo_local_login = ""
                Else
                    strFensavo_local_login = ds.Tables(0).Rows(0)("fensavo_local_login")
                End If
                ' fensavo_local_password
                If IsDBNull(ds.Tables(0).Rows(0)("fensavo_local_password")) Then
                    strFensavo_local_password = ""
                Else
                    strFensavo_local_password = ds.Tables(0).Rows(0)("fensavo_local_password")
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector - get_fensavo_local_settings, message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on the UI thread once DoWork ends, including after a caught exception, so the controls
    ''' are re-enabled in every case.
    ''' </summary>
    Private Sub bgwLocal_settings_get_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLocal_settings_get_data.RunWorkerCompleted
        txtLocal_server.Text = strFensavo_local_server
        txtLocal_login.Text = strFensavo_local_login
        txtLocal_pw.Text = strFensavo_local_password
        txtLocal_server.Enabled = True
        txtLocal_login.Enabled = True
        txtLocal_pw.Enabled = True
        btnUpdate.Enabled = True
        btnTest.Enabled = True
    End Sub
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' While a load is in progress, saving is refused with message 3536.
        If bgwLocal_settings_get_data.IsBusy <> True Then
            strFensavo_local_server = txtLocal_server.Text.Trim
            strFensavo_local_login = txtLocal_login.Text.Trim
            strFensavo_local_password = txtLocal_pw.Text.Trim
            Dim bool As Boolean
            ' If any trimmed field is empty, the service is not called and bool stays False, so
            ' the failure message 5314 is shown; for example, server "srv" with an empty login
            ' gives 5314.
            If strFensavo_local_server = "" Or strFensavo_local_login = "" Or strFensavo_local_password = "" Then
            Else
                bool = objws.fensavo_update_opc_local_settings(StrCompany_id, StrCompany_key, strFensavo_local_server, strFensavo_local_login, strFensavo_local_password)
            End If
            If bool Then
                ' Buffer always reset after change in configuration
                objws.fensavo_reset_company_buffer(StrCompany_id, StrCompany_key)
                ' Reloads from the service so the text boxes show the stored values rather than
                ' only what was typed.
                load_settings()
                MsgBox("Server settings have been updated")
            Else
                MsgBox(tlFensavo.Tl(5314))
            End If
        Else
            MsgBox(tlFensavo.Tl(3536))
        End If
    End Sub
    ''' <summary>
    ''' Builds a SQL Server connection string and runs a constant query. It returns True only when
    ''' the first row's count column compares equal to "1". A Nothing dataset or any exception gives
    ''' False.
    ''' </summary>
    Public Function TestFensavoLocal(strFensavo_local_server As String, strFensavo_local_login As String, strFensavo_local_password As String) As Boolean
        Try
            ' The database name is fixed to fensavo_local; only server, login and password come
            ' from the form.
            Dim connection_string As Object = "Server=" & strFensavo_local_server & "; Database=fensavo_local; User Id=" & strFensavo_local_login & "; Password=" & strFensavo_local_password
            Dim sql_text As String = "Select 1 as count"
            Dim ds As DataSet = fensavo_execsql_ds(sql_text, connection_string)
            If ds_is_valid(ds) Then
                Return (ds.Tables(0).Rows(0)("count") = "1")
            End If
        Catch ex As Exception
            logg("Exception in OPC_Machine - writeToFensavoLocal, message: " + ex.Message, modOpc_logg_level.LOGG_EXCEPTION)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Opens a new connection per call and fills the result into a table named strTableName. On any
    ''' error it logs, closes the connection if it is open, and returns Nothing. caller_name only
    ''' changes the log prefix.
    ''' </summary>
    Private Function fensavo_execsql_ds(sql_text As String, connection_string As String, Optional caller_name As String = "", Optional strTableName As String = "NewDataTable", Optional intTimeout As Integer = 15) As DataSet
        Dim ds As New DataSet
        Dim cmd As New SqlClient.SqlCommand
        Dim connDB As New SqlClient.SqlConnection

        Try
            ' Timeouts at or below 15 seconds become 15; for example, 30 stays 30 and 5 becomes
            ' 15.
            If intTimeout > 15 Then
                cmd.CommandTimeout = intTimeout
            Else
                cmd.CommandTimeout = 15 'set default to 15 seconds
            End If
            connDB.ConnectionString = connection_string
            cmd.Connection = connDB
            cmd.CommandText = sql_text
            connDB.Open()
            Dim da As New SqlClient.SqlDataAdapter(cmd)
            da.Fill(ds, strTableName)
        Catch ex As Exception
            If caller_name <> "" Then
                logg("Calling routine : [" & caller_name & "] *** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & ControlChars.CrLf & "CommandTimeout = " & intTimeout, modOpc_logg_level.LOGG_EXCEPTION)
            Else
                logg("*** error executing query in Fensavo_ExecSql_ds, SQL : " & sql_text & " error : " & ex.Message & ControlChars.CrLf & "CommandTimeout = " & intTimeout, modOpc_logg_level.LOGG_EXCEPTION)
            End If
            If connDB.State = ConnectionState.Open Then
                connDB.Close()
            End If
            Return Nothing
        End Try
        ' The success path also closes the connection before returning the filled dataset.
        If connDB.State = ConnectionState.Open Then
            connDB.Close()
        End If
        Return ds
    End Function
    Private Sub btnTest_Click(sender As Object, e As EventArgs) Handles btnTest.Click

        strFensavo_local_server = txtLocal_server.Text.Trim
        strFensavo_local_login = txtLocal_login.Text.Trim
        strFensavo_local_password = txtLocal_pw.Text.Trim

        ' Empty fields are reported without attempting any connection; the test uses the form's
        ' current text, not the saved settings.
        If strFensavo_local_server = "" Or strFensavo_local_login = "" Or strFensavo_local_password = "" Then
            Dim buttons As MessageBoxButtons = MessageBoxButtons.OK
            Dim result As DialogResult = MessageBox.Show("Please enter all fields for a successfully connection.", "Error", buttons, MessageBoxIcon.Information)
        Else
            If TestFensavoLocal(strFensavo_local_server, strFensavo_local_login, strFensavo_local_password) Then
                Dim buttons As MessageBoxButtons = MessageBoxButtons.OK
                Dim result As DialogResult = MessageBox.Show("Connection established to fensavo server.", "Connected", buttons, MessageBoxIcon.Information)
            Else
                Dim buttons As MessageBoxButtons = MessageBoxButtons.OK
                Dim result As DialogResult = MessageBox.Show("Connection failed!", "No connection", buttons, MessageBoxIcon.Information)
            End If
        End If
    End Sub
End Class
