''' <summary>
''' Read-only diagnostic window that shows the live state of one OPC machine object. The constructor
''' stores the machine, the Load handler starts a timer, and each tick copies the machine's
''' settings, trigger item, last transaction time, eight counter values and eight counter status
''' flags into labels. Each refresh step catches its own exceptions and logs them through logg, so
''' one failing group does not stop the others from updating. The form only reads from the machine
''' and never writes to it.
''' </summary>
Public Class frmOpc_connector_machine_analyzer

    Private opcMachine As OPC_Machine

    Public Sub New(ByRef opcMachine As OPC_Machine)
        InitializeComponent()
        Me.opcMachine = opcMachine
    End Sub

    Private Sub refreshMachineInfo()
        Try
            lblErp_connected.Text = opcMachine.erp_connected
            lblMachine_id.Text = opcMachine.MachineId
            lblInitialized.Text = opcMachine.Initialized.ToString
            lblLogging_enabled.Text = opcMachine.LoggingEnabled.ToString
            lblOpc_trigger_item.Text = opcMachine.OPC_Trigger_Item
            lblOpc_trigger_item_quality.Text = opcMachine.OPC_Trigger_Item_Quality
            lblOpc_trigger_item_value.Text = opcMachine.OPC_Trigger_Item_Value

            lblGood_signal_quality.Text = opcMachine.GoodQuality
            lblCheck_good_quality.Text = opcMachine.CheckQuality
            lblTimeBeforeWrite.Text = opcMachine.TimeBetweenWrite

            ' Date.MinValue is treated as "no transaction recorded yet" and shown as a dash; any
            ' other time is shown with a 24-hour clock, so 14:05:09 stays 14:05:09 rather than
            ' 02:05:09.
            If opcMachine.LastMachineTransactionTimestamp = Date.MinValue Then
                lblLastTransactionTimestamp.Text = "-"
            Else
                lblLastTransactionTimestamp.Text = opcMachine.LastMachineTransactionTimestamp.ToString("yyyy-MM-dd HH:mm:ss")
            End If

        Catch ex As Exception
            logg("Exception in frmOpc_connector_machine_analyzer - refreshMachineInfo, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Expects CounterValues to have at least eight entries, indexed 0 to 7. If an index fails
    ''' partway, labels set on earlier lines keep their new text, and the later ones stay stale
    ''' until a tick succeeds.
    ''' </summary>
    Private Sub refreshCounterValues()
        Try
            lblCounter_0.Text = opcMachine.CounterValues(0).Value.ToString
            lblCounter_1.Text = opcMachine.CounterValues(1).Value.ToString
            lblCounter_2.Text = opcMachine.CounterValues(2).Value.ToString
            lblCounter_3.Text = opcMachine.CounterValues(3).Value.ToString
            lblCounter_4.Text = opcMachine.CounterValues(4).Value.ToString
            lblCounter_5.Text = opcMachine.CounterValues(5).Value.ToString
            lblCounter_6.Text = opcMachine.CounterValues(6).Value.ToString
            lblCounter_7.Text = opcMachine.CounterValues(7).Value.ToString
        Catch ex As Exception
            logg("Exception in frmOpc_connector_machine_analyzer - refreshCounterValues, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub refreshIoValues()
        Try
            ' These labels show each counter's Initialized flag rather than its Value, which is
            ' already shown by refreshCounterValues.
            lblIO_0.Text = opcMachine.CounterValues(0).Initialized.ToString
            lblIO_1.Text = opcMachine.CounterValues(1).Initialized.ToString
            lblIO_2.Text = opcMachine.CounterValues(2).Initialized.ToString
            lblIO_3.Text = opcMachine.CounterValues(3).Initialized.ToString
            lblIO_4.Text = opcMachine.CounterValues(4).Initialized.ToString
            lblIO_5.Text = opcMachine.CounterValues(5).Initialized.ToString
            lblIO_6.Text = opcMachine.CounterValues(6).Initialized.ToString
            lblIO_7.Text = opcMachine.CounterValues(7).Initialized.ToString

            ' The background colour reflects signal quality independently of the text: green only
            ' when GoodQuality is True, red otherwise, so an initialized entry can still show red.
            If opcMachine.CounterValues(0).GoodQuality = True Then
                lblIO_0.BackColor = Color.Green
            Else
                lblIO_0.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(1).GoodQuality = True Then
                lblIO_1.BackColor = Color.Green
            Else
                lblIO_1.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(2).GoodQuality = True Then
                lblIO_2.BackColor = Color.Green
            Else
                lblIO_2.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(3).GoodQuality = True Then
                lblIO_3.BackColor = Color.Green
            Else
                lblIO_3.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(4).GoodQuality = True Then
                lblIO_4.BackColor = Color.Green
            Else
                lblIO_4.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(5).GoodQuality = True Then
                lblIO_5.BackColor = Color.Green
            Else
                lblIO_5.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(6).GoodQuality = True Then
                lblIO_6.BackColor = Color.Green
            Else
                lblIO_6.BackColor = Color.Red
            End If
            If opcMachine.CounterValues(7).GoodQuality = True Then
                lblIO_7.BackColor = Color.Green
            Else
                lblIO_7.BackColor = Color.Red
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector_machine_analyzer - refreshIoValues, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the three refreshes in a fixed order on every tick. Because each helper handles its own
    ''' errors, the outer Catch only sees failures that escape them. The null check skips the whole
    ''' refresh when the form was built with Nothing.
    ''' </summary>
    Private Sub tmrRefresh_machine_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_machine.Tick
        Try
            If opcMachine IsNot Nothing Then
                refreshMachineInfo()
                refreshCounterValues()
                refreshIoValues()
            End If
        Catch ex As Exception
            logg("Exception in frmOpc_connector_machine_analyzer - tmrRefresh_machine_Tick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmOpc_connector_machine_analyzer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The timer is switched on only here, so labels keep their designer text until the form
        ' has loaded and the first tick fires.
        tmrRefresh_machine.Enabled = True
    End Sub
End Class
