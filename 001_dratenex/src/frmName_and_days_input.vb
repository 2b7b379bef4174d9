''' <summary>
''' Asks for an overview name and, when Show_Days(True) was called, a number of days. ok is True
''' only after OK.
''' </summary>
Public Class frmName_and_days_input
    Public ok As Boolean = False

    Public Property Overview_name As String
        Get
            Return txtName.Text
        End Get
        Set(value As String)
            txtName.Text = value
        End Set
    End Property

    Public Property Days As Integer
        Get
            Return CInt(nudDays.Value)
        End Get
        Set(value As Integer)
            nudDays.Value = value
        End Set
    End Property

    Public Sub Show_Days(bolShow As Boolean)
        lblDays.Visible = bolShow
        nudDays.Visible = bolShow
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ok = True
        Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ok = False
        Close()
    End Sub
End Class
