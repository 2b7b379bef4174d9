''' <summary>
''' Edits the address, port and timeout of the vision connection, kept through a SettingsManager in
''' "assembly_files"/"vision.txt". Load reads the stored values into the text boxes. Save checks
''' them, replaces bad values with the defaults after a message box, and writes them back. Reset
''' only refills the boxes, so nothing is stored until Save runs. Save uses the settings manager
''' that Load creates, so Load must have got as far as its constructor first; otherwise the Save
''' failure is only logged.
''' </summary>
Public Class ucAssembly_admin_vision

    ''' <summary>
    ''' Set only in the Load handler and reused by btnSave_Click for storing.
    ''' </summary>
    Dim objSettingsManager As SettingsManager
    ''' <summary>
    ''' These three defaults are shared by the reset button, every Load fallback and every Save
    ''' fallback.
    ''' </summary>
    Dim strStandard_address As String = "127.0.0.1"
    Dim intStandard_port As Integer = 2006
    Dim intStandard_timeout As Integer = 60000

    Private Sub btnReset_default_Click(sender As Object, e As EventArgs) Handles btnReset_default.Click
        Me.tbxAddress.Text = strStandard_address
        Me.tbxPort.Text = intStandard_port.ToString
        Me.tbxTimeout.Text = intStandard_timeout.ToString
    End Sub

    Private Sub translate_form()
        btnReset_default.Text = tlFensavo.Tl(1032)
        btnSave.Text = tlFensavo.Tl(43)
        lblAddress.Text = tlFensavo.Tl(642) & ":"
        lblPort.Text = tlFensavo.Tl(856) & ":"
        lblTimeout.Text = "Timeout (ms):"
    End Sub

    Private Sub ucAssembly_admin_division_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Me.objSettingsManager = New SettingsManager("assembly_files", "vision.txt")
            Dim settings As Dictionary(Of String, String) = Me.objSettingsManager.getSettings()

            ' A key that is missing leaves its text box at whatever it already held, with no
            ' fallback or log.
            If settings.ContainsKey("address") Then
                Try
                    Me.tbxAddress.Text = settings("address")
                Catch ex As Exception
                    logg("Exception in ucAssembly_admin_division - load, invalid address to division server set. Using localhost as standard. Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Me.tbxAddress.Text = Me.strStandard_address
                End Try
            End If

            If settings.ContainsKey("port") Then
                Try
                    ' CInt throws on non-numeric text such as "abc", which drops to the catch
                    ' below and shows the default port.
                    Dim intPort As Integer = CInt(settings("port"))

                    ' An out-of-range number such as 70000 is replaced by 2006 silently, without
                    ' the log entry a parse failure gets.
                    If intPort < 0 Or intPort > 65535 Then
                        intPort = 2006
                    End If
                    Me.tbxPort.Text = intPort.ToString
                Catch ex As Exception
                    logg("Exception in ucAssembly_admin_division - load, invalid port to division server set. Using 2006 as standard. Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Me.tbxPort.Text = intStandard_port.ToString
                End Try
            End If

            If settings.ContainsKey("timeout") Then
                Try
                    Dim intTimeout As Integer = CInt(settings("timeout"))

                    ' Zero passes this check, so a stored timeout of 0 is shown as is.
                    If intTimeout < 0 Then
                        intTimeout = intStandard_timeout
                    End If
                    Me.tbxTimeout.Text = intTimeout.ToString
                Catch ex As Exception
                    logg("Exception in ucAssembly_admin_division - load, invalid timeout to division server set. Using 60000 as standard. Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    Me.tbxTimeout.Text = intStandard_timeout.ToString
                End Try
            End If
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_division - load, could not read settings. Showing standard values. Message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Me.tbxAddress.Text = strStandard_address
            Me.tbxPort.Text = intStandard_port.ToString
            Me.tbxTimeout.Text = intStandard_timeout.ToString
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim strAddress As String
        Dim strPort As String
        Dim strTimeout As String

        Dim intPort As Integer
        Dim intTimeout As Integer

        Dim settings As Dictionary(Of String, String)
        Dim success As Boolean
        Try
            strAddress = Me.tbxAddress.Text.Trim
            If String.IsNullOrEmpty(strAddress) Then
                MsgBox(tlFensavo.Tl(3259) & ". " & tlFensavo.Tl(3257) & " " & Me.strStandard_address & " " & tlFensavo.Tl(3260) & ".")
                strAddress = Me.strStandard_address
            End If

            strPort = Me.tbxPort.Text.Trim
            If String.IsNullOrEmpty(strPort) Then
                MsgBox(tlFensavo.Tl(3258) & ". " & tlFensavo.Tl(3257) & " " & Me.intStandard_port)
                ' The Integer default is turned into the string "2006" by implicit conversion, so
                ' the TryParse below then succeeds on it.
                strPort = Me.intStandard_port
            End If
            If Integer.TryParse(strPort, intPort) = False Then
                MsgBox(tlFensavo.Tl(3258) & ". " & tlFensavo.Tl(3257) & " " & Me.intStandard_port)
                strPort = Me.intStandard_port
                intPort = Me.intStandard_port
            Else
                ' When the number is out of range, only strPort is reset; for example "70000"
                ' parses, fails this check and is saved as "2006". intPort is not used after this
                ' block.
                If intPort < 0 Or intPort > 65535 Then
                    MsgBox(tlFensavo.Tl(3258) & ". " & tlFensavo.Tl(3257) & " " & Me.intStandard_port)
                    strPort = Me.intStandard_port
                End If
            End If

            strTimeout = Me.tbxTimeout.Text.Trim
            If String.IsNullOrEmpty(strTimeout) Then
                MsgBox(tlFensavo.Tl(3256) & ". " & tlFensavo.Tl(3257) & " " & Me.intStandard_timeout.ToString & " ms")
                strTimeout = Me.intStandard_timeout.ToString
            End If
            If Integer.TryParse(strTimeout, intTimeout) = False Then
                MsgBox(tlFensavo.Tl(3256) & ". " & tlFensavo.Tl(3257) & " " & Me.intStandard_timeout.ToString & " ms")
                strTimeout = Me.intStandard_timeout.ToString
                intTimeout = Me.intStandard_timeout
            Else
                ' The same pattern applies to the timeout: "-5" parses, is negative and is saved
                ' as "60000", while "0" is kept.
                If intTimeout < 0 Then
                    MsgBox(tlFensavo.Tl(3256) & ". " & tlFensavo.Tl(3257) & " " & Me.intStandard_timeout.ToString & " ms")
                    strTimeout = Me.intStandard_timeout.ToString
                End If
            End If

            ' A fresh dictionary holds exactly these three keys, the same names the Load handler
            ' looks up.
            settings = New Dictionary(Of String, String)
            settings.Add("address", strAddress)
            settings.Add("port", strPort)
            settings.Add("timeout", strTimeout)

            ' storeSettings reports failure through its Boolean result rather than an exception.
            ' On failure the message names the default address, port and timeout.
            success = Me.objSettingsManager.storeSettings(settings)
            If success = False Then
                MsgBox(tlFensavo.Tl(2059) & ". " & tlFensavo.Tl(3253) & " " & Me.strStandard_address & ":" & Me.intStandard_port & " " & tlFensavo.Tl(3254) & " " & Me.intStandard_timeout.ToString & " ms " & tlFensavo.Tl(3254) & ".")
            Else
                MsgBox(tlFensavo.Tl(1992))
            End If
        Catch ex As Exception
            logg("Exception in ucAssembly_admin_division - btnSave_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
