' Lets the user pick one machine from the list the web service reports as available. The choice is
' handed back through the public machine field, which the caller reads after the form closes. Load
' fills the combo box, OK copies the selected entry's value, and Cancel clears it.
Imports DevExpress.XtraEditors

Public Class frmSelect_machine


    ''' <summary>
    ''' An empty string means no choice. OK with nothing selected keeps whatever value the field
    ''' already had.
    ''' </summary>
    Public machine As String = ""
    Private Sub init_combobox() Handles Me.Load
        Try
            ' Captured before Clear, so the default first entry is set only when nothing was
            ' chosen yet.
            Dim selected = CType(cmbMachines.SelectedItem, TextToValue)
            cmbMachines.Properties.Items.Clear()
            Dim ds As DataSet = objws.fensavo_get_available_machines_15_2_18(StrCompany_id, StrCompany_key)

            If (ds_is_valid(ds)) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim object_no As String = IIf(IsDBNull(dr("object_no")), Nothing, dr("object_no"))
                    Dim object_description As String = IIf(IsDBNull(dr("object_description")), Nothing, dr("object_description"))
                    ' VB compares a Nothing string as empty, so rows whose object_no is null or
                    ' empty are both skipped. Machine 12 described as Press shows as "12: Press"
                    ' with the value "12".
                    If object_no <> Nothing Then
                        cmbMachines.Properties.Items.Add(New TextToValue(object_no, object_no & ": " & object_description))
                    End If
                Next
            End If

            If selected Is Nothing Then cmbMachines.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucStop_reason - load_cbx_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If cmbMachines.SelectedIndex <> -1 Then machine = CType(cmbMachines.SelectedItem, TextToValue).value
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        machine = ""
        Me.Close()
    End Sub
End Class
