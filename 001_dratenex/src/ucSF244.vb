''' <summary>
''' SF244: the traceability records of a planned order on a machine, as the service holds them
''' (fensavo_get_SF244_data). eTouch shows it full screen from its SF244 warning; closing it
''' closes the hosting form.
''' </summary>
Public Class ucSF244
    Public ReadOnly Property machine_id As String
    Public ReadOnly Property p_order As Integer

    Public Sub New(ByVal strMachine_id As String, ByVal strP_order As String)
        InitializeComponent()
        machine_id = strMachine_id
        Integer.TryParse(strP_order, p_order)
        lblHeader.Text = strMachine_id & " - " & strP_order
        btnClose.Text = tlFensavo.Tl(792)
        load_records()
    End Sub

    Private Sub load_records()
        Try
            Dim ds As DataSet = objws.fensavo_get_SF244_data(StrCompany_id, StrCompany_key, machine_id, p_order)
            If ds_is_valid(ds) Then
                dgvTrace_records.DataSource = ds.Tables(0)
            Else
                dgvTrace_records.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Errors occurred in ucSF244, load_records, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        If ParentForm IsNot Nothing Then ParentForm.Close()
    End Sub
End Class
