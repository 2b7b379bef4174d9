''' <summary>
''' Shows the live state of the UDPSubscriptionManager passed in at construction and lets the user
''' drive it from the same form. A timer tick copies the manager's counters, timestamps, status,
''' port, last message and queue size into labels, with each read in its own Try so one failing
''' property does not stop the others. A confirmed check on the control-panel checkbox enables the
''' control buttons and inputs, and unchecking it disables them again. Those handlers call
''' StartManager, StopManager, SubscribeValue and RemoveSubscription, or set the logging flag, on
''' that one shared manager.
''' </summary>
Public Class frmUdp_manager_analyzer
    Private udpManager As UDPSubscriptionManager

    ''' <summary>
    ''' The field keeps the object reference received here, so reassigning the caller's variable
    ''' later does not change which manager this form watches.
    ''' </summary>
    Public Sub New(ByRef udpManager As UDPSubscriptionManager)
        InitializeComponent()

        Me.udpManager = udpManager
    End Sub

    ''' <summary>
    ''' With no manager the labels keep their last text, and the outer Try swallows anything the
    ''' per-label handlers let through.
    ''' </summary>
    Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
        Try
            If udpManager IsNot Nothing Then

                'LABEL UPDATER
                'SUBSCRIPTIONS'
                lblSubscriptions.Text = udpManager.SubscriptionCount

                'LATEST RUN'
                Try
                    ' If Latest_run cannot be read or formatted, the label shows "-" instead of a
                    ' stale time.
                    lblLatest_run.Text = udpManager.Latest_run.ToString("yyyy-MM-dd HH:mm:ss")
                Catch ex As Exception
                    lblLatest_run.Text = "-"
                End Try


                'STATUS'
                Try
                    ' Red means either a false IsRunning or an exception while reading it, so the
                    ' two cases look the same.
                    If udpManager.IsRunning Then
                        lblStatus.BackColor = Color.Green
                    Else

                        lblStatus.BackColor = Color.Red
                    End If
                Catch ex As Exception
                    lblStatus.BackColor = Color.Red
                End Try

                'HOST ADDRESS'
                Try
                    ' The host address label is filled from the manager's Port property.
                    lblHost_address.Text = udpManager.Port
                Catch ex As Exception
                    lblHost_address.Text = "-"
                End Try

                'LAST MESSAGE'
                Try
                    lblLast_message.Text = udpManager.Last_message
                Catch ex As Exception
                    lblLast_message.Text = "-"
                End Try

                'LAST MESSAGE TIMESTAMP'
                Try
                    ' Uses the same "yyyy-MM-dd HH:mm:ss" format and "-" fallback as the
                    ' latest-run label.
                    lblLast_message_timestamp.Text = udpManager.Last_message_time.ToString("yyyy-MM-dd HH:mm:ss")
                Catch ex As Exception
                    lblLast_message_timestamp.Text = "-"
                End Try

                'SIZE OF QUEUE
                Try
                    ' The Catch is empty, so on failure the queue size label keeps its previous
                    ' value.
                    lblUdp_packet_queue_size.Text = udpManager.PacketQueueSize
                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub cbxActivate_control_panel_CheckedChanged(sender As Object, e As EventArgs) Handles cbxActivate_control_panel.CheckedChanged
        If cbxActivate_control_panel.Checked = True Then
            Dim result As DialogResult = MessageBox.Show("When using the control panel you can break things. Are you sure you want to activate it?", "Control panel", MessageBoxButtons.YesNo)
            ' Any answer other than Yes resets the box, and that change raises this handler again
            ' through the Else branch, which disables every control.
            If result <> DialogResult.Yes Then
                cbxActivate_control_panel.Checked = False
                Return
            End If
            btnStart.Enabled = True
            btnStop.Enabled = True
            btnAdd_subscription.Enabled = True
            btnRemove_subscription.Enabled = True
            tbxAdd_subscription_ip_address.Enabled = True
            tbxAdd_subscription_parse_type.Enabled = True
            tbxAdd_subscription_record_no.Enabled = True
            tbxRemove_subscription_record_no.Enabled = True
            tbxSubscription_rate.Enabled = True
            tbxUdp_trust_count.Enabled = True
            cbxLog_received_values.Enabled = True
        Else
            btnStart.Enabled = False
            btnStop.Enabled = False
            btnAdd_subscription.Enabled = False
            btnRemove_subscription.Enabled = False
            tbxAdd_subscription_ip_address.Enabled = False
            tbxAdd_subscription_parse_type.Enabled = False
            tbxAdd_subscription_record_no.Enabled = False
            tbxRemove_subscription_record_no.Enabled = False
            tbxSubscription_rate.Enabled = False
            tbxUdp_trust_count.Enabled = False
            cbxLog_received_values.Enabled = False
        End If
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        If udpManager IsNot Nothing Then
            udpManager.StartManager()
        End If
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        If udpManager IsNot Nothing Then
            udpManager.StopManager()
        End If
    End Sub

    Private Sub btnAdd_subscription_Click(sender As Object, e As EventArgs) Handles btnAdd_subscription.Click
        Try

            ' Integer.Parse throws on empty or non-numeric text, and the Catch below shows the
            ' message in a box.
            Dim record_no As Integer = Integer.Parse(tbxAdd_subscription_record_no.Text)
            Dim ip_address As String = tbxAdd_subscription_ip_address.Text
            Dim parse_type As String = tbxAdd_subscription_parse_type.Text
            Dim subscription_rate As Integer = Integer.Parse(tbxSubscription_rate.Text)
            Dim udp_trust_count As Integer = Integer.Parse(tbxUdp_trust_count.Text)
            ' The trust count goes in before the subscription rate, the reverse of the order the
            ' fields are read, and the last three arguments are always the fixed values "default",
            ' 5180 and "".
            udpManager.SubscribeValue(record_no, ip_address, parse_type, udp_trust_count, subscription_rate, "default", 5180, "")
            ' Inputs are cleared only after all three parses succeed, so bad input leaves the
            ' fields as typed and subscribes nothing. They are cleared only after SubscribeValue
            ' returns, so an exception from it keeps them.
            tbxAdd_subscription_record_no.Text = ""
            tbxAdd_subscription_ip_address.Text = ""
            ' The parse type is reset to "ascii" and not cleared, so the next subscription gets
            ' that text unless the user changes it.
            tbxAdd_subscription_parse_type.Text = "ascii"
            tbxSubscription_rate.Text = ""
            tbxUdp_trust_count.Text = ""

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Add subscription")
        End Try
    End Sub

    Private Sub btnRemove_subscription_Click(sender As Object, e As EventArgs) Handles btnRemove_subscription.Click
        Try
            Dim record_no_remove As Integer = Integer.Parse(tbxRemove_subscription_record_no.Text)
            ' A parse failure or an exception from RemoveSubscription is shown to the user, and
            ' the input is left as typed.
            udpManager.RemoveSubscription(record_no_remove)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Remove subscription")
        End Try
    End Sub

    Private Sub cbxLog_received_values_CheckedChanged(sender As Object, e As EventArgs) Handles cbxLog_received_values.CheckedChanged
        Try
            ' A failure here is ignored, so the checkbox can then disagree with the manager's
            ' logging flag.
            udpManager.Logg_received_values = cbxLog_received_values.Checked
        Catch ex As Exception

        End Try
    End Sub
End Class
