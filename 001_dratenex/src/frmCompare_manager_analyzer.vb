''' <summary>
''' Monitors and controls a CompareSubscriptionManager handed in at construction. A timer polls the
''' manager and shows its subscription count, latest run time, dictionary size and value-changed
''' queue size, and colours a status label by how stale the last run is. A checkbox, confirmed
''' through a Yes/No prompt, unlocks the start, stop and add/remove-subscription controls. Those
''' buttons parse the text boxes as integers and call the manager. Each handler returns early when
''' no manager was supplied.
''' </summary>
Public Class frmCompare_manager_analyzer
    ''' <summary>
    ''' Set once in the constructor; it may be Nothing, so every handler checks it before use.
    ''' </summary>
    Dim compareManager As CompareSubscriptionManager

    Sub New(ByRef compareManager As CompareSubscriptionManager)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.compareManager = compareManager

    End Sub

    Private Sub tmrRefresh_Tick(sender As Object, e As EventArgs) Handles tmrRefresh.Tick
        ' The outer Try swallows anything the inner blocks do not catch, so a failing tick never
        ' raises out of the timer.
        Try
            If compareManager Is Nothing Then
                Return

            End If

            Me.lblSubscriptions.Text = compareManager.SubscriptionCount

            ' Each reading has its own Try, so one failing property shows "-" without stopping the
            ' labels after it.
            Try
                Me.lblLatest_run.Text = compareManager.Latest_run.ToString("yyyy-MM-dd HH:mm:ss")

            Catch ex As Exception
                Me.lblLatest_run.Text = "-"

            End Try

            Try
                Me.lblSubscription_dictionary_size.Text = compareManager.SubscriptionDictionarySize.ToString()

            Catch ex As Exception
                Me.lblSubscription_dictionary_size.Text = "-"

            End Try

            Try
                ' The status turns red once the last run is older than ten subscription intervals
                ' in milliseconds. For example, a rate of 500 gives 5000 ms, so a run more than
                ' five seconds ago shows red. An exception here also shows red.
                If compareManager.Latest_run().AddMilliseconds(10 * compareManager.Subscription_rate()) < Now() Then
                    Me.lblStatus.BackColor = Color.Red

                Else
                    Me.lblStatus.BackColor = Color.Green

                End If

            Catch ex As Exception
                Me.lblStatus.BackColor = Color.Red

            End Try

            Try
                Me.lblProcess_value_changed_queue_size.Text = compareManager.ProcessValueChangedQueueSize()

            Catch ex As Exception
                Me.lblProcess_value_changed_queue_size.Text = "-"

            End Try

        Catch ex As Exception

        End Try
    End Sub

    Private Sub cbxActivate_control_panel_CheckedChanged(sender As Object, e As EventArgs) Handles cbxActivate_control_panel.CheckedChanged
        If Me.cbxActivate_control_panel.Checked = True Then
            If MessageBox.Show("When using the control panel you can break things. Are you sure you want to activate it?", "Control panel", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
                ' Unchecking raises CheckedChanged again with Checked False, which runs the Else
                ' branch and leaves every control disabled.
                Me.cbxActivate_control_panel.Checked = False
                Return

            End If

            Me.btnStart.Enabled = True
            Me.btnStop.Enabled = True
            Me.btnAdd_subscription.Enabled = True
            Me.btnRemove_subscription.Enabled = True
            Me.tbxAdd_subscription_process_value_1.Enabled = True
            Me.tbxAdd_subscription_process_value_2.Enabled = True
            Me.tbxAdd_subscription_record_no.Enabled = True
            Me.tbxRemove_subscription_record_no.Enabled = True

        Else
            Me.btnStart.Enabled = False
            Me.btnStop.Enabled = False
            Me.btnAdd_subscription.Enabled = False
            Me.btnRemove_subscription.Enabled = False
            Me.tbxAdd_subscription_process_value_1.Enabled = False
            Me.tbxAdd_subscription_process_value_2.Enabled = False
            Me.tbxAdd_subscription_record_no.Enabled = False
            Me.tbxRemove_subscription_record_no.Enabled = False

        End If
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        If compareManager Is Nothing Then
            Return

        End If

        compareManager.StartManager()
    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        If compareManager Is Nothing Then
            Return

        End If

        compareManager.StopManager()
    End Sub

    Private Sub btnRemove_subscription_Click(sender As Object, e As EventArgs) Handles btnRemove_subscription.Click
        If compareManager Is Nothing Then
            Return

        End If

        Try
            ' Integer.Parse throws on empty or non-numeric text. The empty Catch then drops the
            ' request, and nothing is removed.
            compareManager.RemoveSubscription(Integer.Parse(Me.tbxRemove_subscription_record_no.Text))

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAdd_subscription_Click(sender As Object, e As EventArgs) Handles btnAdd_subscription.Click
        If compareManager Is Nothing Then
            Return

        End If

        Try
            ' Only the record number and the two process values come from the user. The compare
            ' type EQUALS, 1, 0 and "default" are fixed. A parse failure in any box skips the
            ' whole call.
            compareManager.SubscribeValue(Integer.Parse(Me.tbxAdd_subscription_record_no.Text),
                                          Integer.Parse(Me.tbxAdd_subscription_process_value_1.Text),
                                          Integer.Parse(Me.tbxAdd_subscription_process_value_2.Text),
                                          CompareSubscriptionManager.CompareType.EQUALS,
                                          1,
                                          0,
                                          "default")

        Catch ex As Exception

        End Try

    End Sub
End Class
