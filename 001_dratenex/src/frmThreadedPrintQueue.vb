''' <summary>
''' Shows, once a second, how many pallet flag jobs wait in each printer's queue of the given
''' print job manager.
''' </summary>
Public Class frmThreadedPrintQueue
    Private pjmPrint_manager As ThreadedPalletFlagPrintJobManager

    Public Sub New(pjmPrint_manager As ThreadedPalletFlagPrintJobManager)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.pjmPrint_manager = pjmPrint_manager
    End Sub

    Private Sub frmThreadedPrintQueue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_queue()
        tmrUpdate.Start()
    End Sub

    Private Sub tmrUpdate_Tick(sender As Object, e As EventArgs) Handles tmrUpdate.Tick
        update_queue()
    End Sub

    Private Sub update_queue()
        Try
            If pjmPrint_manager IsNot Nothing Then
                dgvQueue.DataSource = pjmPrint_manager.GetQueue().Tables("PrinterQueue")
            End If
        Catch ex As Exception
            logg("Exception in frmThreadedPrintQueue - update_queue, message: " & ex.Message)
        End Try
    End Sub

    Private Sub frmThreadedPrintQueue_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        tmrUpdate.Stop()
    End Sub
End Class
