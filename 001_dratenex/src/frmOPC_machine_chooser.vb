''' <summary>
''' Uses the same picker pattern for OPC_Machine: the constructor fills the combo box from the given
''' list and preselects the first machine. OK copies the selection into SelectedItem and closes, and
''' Cancel closes with SelectedItem set to Nothing.
''' </summary>
Public Class frmOPC_machine_chooser
    Private lstOpc_machine As List(Of OPC_Machine)
    Public SelectedItem As OPC_Machine = Nothing

    Public Sub New(lstOpc_item As List(Of OPC_Machine))
        lstOpc_machine = lstOpc_item
        Me.InitializeComponent()
        init_combobox()
    End Sub

    Private Sub init_combobox()
        ' A Nothing or empty list leaves the combo without a selection, so OK then yields a
        ' Nothing SelectedItem.
        If Not lstOpc_machine Is Nothing Then
            For Each param In lstOpc_machine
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
