''' <summary>
''' Hides report bands according to two public flags that each band's BeforePrint handler reads: the
''' detail header and rows follow bolShowDetails, and GroupFooterBand1 follows bolShowSummary.
''' </summary>
Public Class fensavo_report_checklist_numerical_values
    Public bolShowDetails As Boolean = True
    Public bolShowSummary As Boolean = True

    Private Sub ghDetailHeaders_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles ghDetailHeaders.BeforePrint
        e.Cancel = Not (bolShowDetails)
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles Detail.BeforePrint
        e.Cancel = Not (bolShowDetails)
    End Sub

    Private Sub GroupFooterBand1_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles GroupFooterBand1.BeforePrint
        e.Cancel = Not (bolShowSummary)
    End Sub

    Private Sub gfSummary_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles gfSummary.BeforePrint
        ' gfSummary prints when either flag is True, so it is cancelled only when both details and
        ' summary are turned off; otherwise e.Cancel is left unchanged.
        If bolShowDetails = False AndAlso bolShowSummary = False Then
            e.Cancel = True
        End If
    End Sub
End Class
