''' <summary>
''' Shows the state of three queues that the caller supplies through the properties. The OPC write
''' queue is shown as the text from PrintQueue, and each SQL queue is shown as the query at its
''' front. After the form loads, tmrRefresh_form redraws all three on every tick and logs any
''' exception, so a failure does not stop the refreshing.
''' </summary>
Public Class frmOpc_connector_queue_analyzer
    Private opcQueue As SingleQueue(Of OPC_Write_Value)
    Private sqlHigh_priority_queue As SingleQueue(Of SQL_Write)
    Private sqlLow_priority_queue As SingleQueue(Of SQL_Write)

    Public Property OPC_Queue As SingleQueue(Of OPC_Write_Value)
        Get
            Return Me.opcQueue
        End Get
        Set(value As SingleQueue(Of OPC_Write_Value))
            Me.opcQueue = value
        End Set
    End Property
    Public Property High_Priority_SQL_Queue As SingleQueue(Of SQL_Write)
        Get
            Return sqlHigh_priority_queue
        End Get
        Set(value As SingleQueue(Of SQL_Write))
            sqlHigh_priority_queue = value
        End Set
    End Property
    Public Property Low_Priority_SQL_Queue As SingleQueue(Of SQL_Write)
        Get
            Return sqlLow_priority_queue
        End Get
        Set(value As SingleQueue(Of SQL_Write))
            sqlLow_priority_queue = value
        End Set
    End Property

    Private Sub refreshOpc_queue()
        ' An unset queue leaves the label as it was instead of clearing it.
        If Not Me.opcQueue Is Nothing Then
            Me.lblOpc_queue.Text = Me.opcQueue.PrintQueue()
        End If
    End Sub

    Private Sub refreshHigh_priority_sql_queue()
        If Not Me.sqlHigh_priority_queue Is Nothing Then
            ' An empty queue, where Peak returns Nothing, shows "-", and so does a front entry
            ' whose query is Nothing or empty. Only the front entry is displayed.
            If Not Me.sqlHigh_priority_queue.Peak() Is Nothing Then
                Dim strQuery As String = Me.sqlHigh_priority_queue.Peak().Query

                If Not String.IsNullOrEmpty(strQuery) Then
                    Me.rtbHigh_priority_queue.Text = strQuery
                Else
                    Me.rtbHigh_priority_queue.Text = "-"
                End If
            Else
                Me.rtbHigh_priority_queue.Text = "-"
            End If
        End If
    End Sub

    Private Sub refreshLow_priority_sql_queue()
        If Not Me.sqlLow_priority_queue Is Nothing Then
            If Not Me.sqlLow_priority_queue.Peak() Is Nothing Then
                Dim strQuery As String = Me.sqlLow_priority_queue.Peak().Query

                If Not String.IsNullOrEmpty(strQuery) Then
                    Me.rtbLow_priority_queue.Text = strQuery
                Else
                    Me.rtbLow_priority_queue.Text = "-"
                End If
            Else
                Me.rtbLow_priority_queue.Text = "-"
            End If
        End If
    End Sub

    Private Sub tmrRefresh_form_Tick(sender As Object, e As EventArgs) Handles tmrRefresh_form.Tick
        ' Pauses the timer during the refresh. Re-enabling it after the Try means that an
        ' exception does not stop later refreshes.
        tmrRefresh_form.Enabled = False

        Try
            refreshOpc_queue()
            refreshHigh_priority_sql_queue()
            refreshLow_priority_sql_queue()
        Catch ex As Exception
            logg("Exception in frmOpc_connector_queue_analyzer - tmrRefresh_form_tick, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        tmrRefresh_form.Enabled = True
    End Sub

    Private Sub frmOpc_connector_queue_analyzer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Refreshing starts only once the form is loaded. Each tick rereads the queue fields, so a
        ' queue assigned later appears on the next tick.
        tmrRefresh_form.Enabled = True
    End Sub
End Class
