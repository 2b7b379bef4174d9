''' <summary>
''' The window of the property group settings (ucProperty_settings_group) that frmAdmin opens from
''' its production settings menu.
''' </summary>
Public Class frmProperty_setting_group

    Private Sub frmProperty_setting_group_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text = tlFensavo.Tl(905)
    End Sub

End Class
