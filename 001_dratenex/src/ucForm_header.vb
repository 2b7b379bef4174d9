Public Class ucForm_header
    ' Event Declaration 
    Public Event logo_clicked()

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Only raises logo_clicked; the host screen decides what a click does.
    ''' </summary>
    Private Sub pbLogga_Click(sender As Object, e As EventArgs) Handles pbLogga.Click
        RaiseEvent logo_clicked()
    End Sub

End Class
