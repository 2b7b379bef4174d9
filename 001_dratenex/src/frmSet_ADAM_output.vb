''' <summary>
''' Connects over TCP to an Advantech ADAM 6000-series module and polls it on a timer. Picking the
''' box in the combo box shows the address, port and connect controls. The connect button switches
''' between connecting and disconnecting based on its own caption. A successful connect enables the
''' timer and shows the output group. Each tick, while the shared connected flag is set, counts the
''' tick, displays the count and runs the update routine for the selected box.
''' </summary>
Public Class frmSet_ADAM_output
    Private adamModbus As New Advantech.Adam.AdamSocket()
    Private m_Adam6000Type As Advantech.Adam.Adam6000Type
    Private iRefresh_counter As Integer = 0
    ''' <summary>
    ''' Set only by the connect button handler; the timer tick does nothing while it is False.
    ''' </summary>
    Private bolIs_connected As Boolean = False
    Private m_iDoTotal As Integer
    Private m_iDiTotal As Integer

    Private Sub tbpADAM_6052_Click(sender As Object, e As EventArgs) Handles tbpADAM_6052.Click

    End Sub

    Private Sub frmSet_ADAM_output_Load(sender As Object, e As EventArgs) Handles Me.Load
        cbxBox_selection.Items.Add("ADAM 6052")

        'Set communication timeout.
        adamModbus.SetTimeout(1000, 1000, 1000)
    End Sub

    Private Sub cbxBox_selection_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxBox_selection.SelectedIndexChanged
        Dim strSelected_box As String
        strSelected_box = cbxBox_selection.SelectedItem.ToString()

        Select Case strSelected_box
            Case "ADAM 6052"
                lblIP_adress.Visible = True
                txtIP_adress.Visible = True
                lblPort.Visible = True
                txtPort.Visible = True
                btnConnect.Visible = True
            Case Else
                lblIP_adress.Visible = False
                txtIP_adress.Visible = False
                lblPort.Visible = False
                txtPort.Visible = False
                btnConnect.Visible = False
        End Select
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click
        Try
            ' The caption doubles as connection state: "Anslut" means a click connects, and any
            ' other caption means a click disconnects.
            If btnConnect.Text = "Anslut" Then
                Dim iPort As Integer
                Dim bolConnected As Boolean
                ' A parsable port such as "502" connects to that port; blank or non-numeric text
                ' falls back to the overload that takes the ADAM 6000 type and no port.
                If Integer.TryParse(txtPort.Text, iPort) Then
                    bolConnected = adamModbus.Connect(txtIP_adress.Text, Net.Sockets.ProtocolType.Tcp, iPort)
                Else
                    bolConnected = adamModbus.Connect(Advantech.Adam.AdamType.Adam6000, txtIP_adress.Text, Net.Sockets.ProtocolType.Tcp)
                End If
                If bolConnected = True Then
                    tmrState_check.Enabled = True
                    btnConnect.Text = "Avbryt"
                    bolIs_connected = True
                    gpbADAM_output.Visible = True
                Else
                    MsgBox("Kunde inte ansluta ...")
                    bolIs_connected = False
                    gpbADAM_output.Visible = False
                End If
            Else
                ' Clearing the flag makes later ticks skip all work, because the tick handler
                ' checks it first.
                adamModbus.Disconnect()
                bolIs_connected = False
                btnConnect.Text = "Anslut"
            End If
        Catch ex As Exception
            modShared.logg("Errors occurred in btnConnect_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox("Ett fel uppstod: " & ex.Message)
        End Try
    End Sub

    Private Sub tmrState_check_Tick(sender As Object, e As EventArgs) Handles tmrState_check.Tick
        Dim strSelected_box As String

        If bolIs_connected Then
            ' Counts only ticks handled while connected, so the displayed number shows how many
            ' polls have run.
            iRefresh_counter += 1
            strSelected_box = cbxBox_selection.SelectedItem.ToString()

            Select Case strSelected_box
                Case "ADAM 6052"
                    txtState_check_counter.Text = iRefresh_counter
                    update_DO_state_ADAM_6052()
                Case Else

            End Select
        End If
    End Sub

    Private Sub update_DO_state_ADAM_6052()
        Dim iDO_Total As Integer = 8
        Dim iDI_Total As Integer = 8

    End Sub

End Class
