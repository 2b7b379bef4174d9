' Shows or hides each group header of a DevExpress report during printing, driven by six public
' Boolean flags the caller sets before the report is printed or previewed.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Public Class fensavo_report_scrap_visualisation
    ''' <summary>
    ''' Flags default to False, so any header whose flag is never set stays hidden.
    ''' </summary>
    Public bolShowScrapPerMachine As Boolean
    Public bolShowScrapPerMachineAltUnit As Boolean
    Public bolShowScrapResult As Boolean
    Public bolShowScrapCost As Boolean
    Public bolShowScrapPerScrapReason As Boolean
    Public bolShowScrapPerScrapReasonAltUnit As Boolean


    Private Sub ghScrapPerMachine_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghScrapPerMachine.BeforePrint
        If Not bolShowScrapPerMachine Then
            ' Cancelling BeforePrint suppresses this group header band in the generated document.
            e.Cancel = True
            Exit Sub
        End If
        ' Cancel is reset explicitly so the band prints whenever the flag is True.
        e.Cancel = False
    End Sub

    Private Sub ghScrapPerMachineAltUnit_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghScrapPerMachineAltUnit.BeforePrint
        If Not bolShowScrapPerMachineAltUnit Then
            e.Cancel = True
            Exit Sub
        End If
        e.Cancel = False
    End Sub

    Private Sub ghTargetPerMachine_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghTargetPerMachine.BeforePrint
        ' This header is gated by the scrap result flag, not a per-machine flag.
        If Not bolShowScrapResult Then
            e.Cancel = True
            Exit Sub
        End If
        e.Cancel = False
    End Sub

    Private Sub ghScrapCost_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghScrapCost.BeforePrint
        If Not bolShowScrapCost Then
            e.Cancel = True
            Exit Sub
        End If
        e.Cancel = False
    End Sub

    Private Sub ghScrapReason_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghScrapReason.BeforePrint
        If Not bolShowScrapPerScrapReason Then
            e.Cancel = True
            Exit Sub
        End If
        e.Cancel = False
    End Sub

    Private Sub ghScrapReasonAltUnit_BeforePrint(sender As Object, e As PrintEventArgs) Handles ghScrapReasonAltUnit.BeforePrint
        ' Independent of the plain reason flag, so both reason headers, one, or neither can print.
        If Not bolShowScrapPerScrapReasonAltUnit Then
            e.Cancel = True
            Exit Sub
        End If
        e.Cancel = False
    End Sub
End Class
