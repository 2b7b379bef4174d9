''' <summary>
''' Lets the user pick one ProcessParameter from the list handed to the constructor, which fills the
''' combo box and preselects the first entry. OK stores the combo's selection in SelectedItem and
''' closes, while Cancel closes with SelectedItem set to Nothing, so callers read that field after
''' the form closes.
''' </summary>
Public Class frmOPC_item_chooser
    Private lstProcess_parameters As List(Of ProcessParameter)
    Public SelectedItem As ProcessParameter = Nothing

    Public Sub New(lstProcess_parameters As List(Of ProcessParameter))
        Me.lstProcess_parameters = lstProcess_parameters
        ' Must come before init_combobox, which needs cbxOpc_items to exist.
        Me.InitializeComponent()
        init_combobox()
    End Sub

    Private Sub init_combobox()
        If Not lstProcess_parameters Is Nothing Then
            For Each param In lstProcess_parameters
                cbxOpc_items.Items.Add(param)
            Next

            If cbxOpc_items.Items.Count > 0 Then
                cbxOpc_items.SelectedIndex = 0
            End If
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            Me.SelectedItem = cbxOpc_items.SelectedItem
        Catch ex As Exception
            Me.SelectedItem = Nothing
        End Try

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.SelectedItem = Nothing
        Me.Close()
    End Sub
End Class
