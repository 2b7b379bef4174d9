Public Class frmEmpty_user_control_form
    Public Property manual_placement As Boolean = False
    Public Property keep_owner As Boolean = False

    Private Sub frmEmpty_user_control_form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Centring must run before the owner is cleared, since it reads Me.Owner.
        If Not manual_placement Then CenterForm(Me, Me.Owner)
        ' Once detached, the window no longer stays above, minimises or closes with its owner.
        If Not keep_owner Then
            Me.Owner = Nothing
            ' Mono unmaps a shown window whose owner is cleared; a new handle maps it again.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then RecreateHandle()
        End If
    End Sub

    Private Sub frmEmpty_user_control_form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub frmEmpty_user_control_form_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
