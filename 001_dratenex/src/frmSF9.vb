''' <summary>
''' Lets the user move the selection in the list lstSF9 up or down one row with two buttons, and
''' close the form with a cancel button; loading the form calls load_SF9.
''' </summary>
Public Class frmSF9
    Private Sub frmSF9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_SF9()
    End Sub

    Private Sub load_SF9()

    End Sub

    Private Sub btnSF9_choose_Click(sender As Object, e As EventArgs) Handles btnSF9_choose.Click

    End Sub

    Private Sub btnSF9_cancel_Click(sender As Object, e As EventArgs) Handles btnSF9_cancel.Click
        Close()
    End Sub

    Private Sub btnSF9_up_Click(sender As Object, e As EventArgs) Handles btnSF9_up.Click
        Dim selected_row = lstSF9.SelectedIndex
        Dim items_count = lstSF9.Items.Count
        ' An empty list is left alone, because selecting index 0 in it would be out of range.
        If (items_count <> 0) Then
            ' With nothing selected (index -1), the first row is selected instead of moving.
            If selected_row = -1 Then
                lstSF9.SelectedIndex = 0
            Else
                ' Row 0 has nothing above it, so the selection stays there; with 3 items, index 2
                ' becomes 1.
                If (selected_row <= items_count - 1) And (selected_row > 0) Then
                    lstSF9.SelectedIndex = selected_row - 1
                End If
            End If
        End If
    End Sub

    Private Sub btnSF9_down_Click(sender As Object, e As EventArgs) Handles btnSF9_down.Click
        Dim selected_row = lstSF9.SelectedIndex
        Dim items_count = lstSF9.Items.Count
        If (items_count <> 0) Then
            If selected_row = -1 Then
                lstSF9.SelectedIndex = 0
            Else
                ' The last row, index items_count - 1, stays selected; with 3 items, index 1
                ' becomes 2 and index 2 stays.
                If selected_row < items_count - 1 Then
                    lstSF9.SelectedIndex = selected_row + 1
                End If
            End If
        End If
    End Sub

End Class
