''' <summary>
''' Sets one stop reason on a machine for a time span (fensavo_adjust_stop_reason_15_2_103).
''' load_stop_reason_adjust chooses the machine and loads its stop reasons.
''' </summary>
Public Class ucStop_reason_adjust
    Private strMachine As String = ""

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblMachine.Text = tlFensavo.Tl(1)
        lblStop_reason.Text = tlFensavo.Tl(219)
        btnSave.Text = tlFensavo.Tl(43)
    End Sub

    Public Sub load_stop_reason_adjust(strMachine As String)
        Me.strMachine = strMachine
        lblMachine_data.Text = strMachine
        dtpStart_date.Value = Now
        dtpStop_date.Value = Now
        chkChange_runtime_to_stoptime.Checked = False
        cbxStop_reason.Items.Clear()
        Try
            Dim ds As DataSet = objws.fensavo_get_machine_and_user_bound_stop_reason_list_23_1_0(StrCompany_id, StrCompany_key, strMachine, "CLIENT", usFensavo.Username)
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    If Not IsDBNull(dr("stop_code")) Then
                        cbxStop_reason.Items.Add(New ucStop_reason.TextToValue(dr("stop_code"), dr("stop_code") & ": " & IIf(IsDBNull(dr("stop_description")), "", dr("stop_description"))))
                    End If
                Next
            End If
            If cbxStop_reason.Items.Count > 0 Then cbxStop_reason.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in ucStop_reason_adjust - load_stop_reason_adjust, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If cbxStop_reason.SelectedItem Is Nothing Then Exit Sub
            Dim strStop_reason As String = CType(cbxStop_reason.SelectedItem, ucStop_reason.TextToValue).value
            Dim strResult As String = objws.fensavo_adjust_stop_reason_15_2_103(StrCompany_id, StrCompany_key, strMachine, strStop_reason,
                                                                               dtpStart_date.Value.ToString("yyyy-MM-dd HH:mm:ss"), dtpStop_date.Value.ToString("yyyy-MM-dd HH:mm:ss"),
                                                                               usFensavo.Username, chkChange_runtime_to_stoptime.Checked)
            If Not String.IsNullOrEmpty(strResult) Then MsgBox(strResult, MsgBoxStyle.Information, tlFensavo.Tl(226))
        Catch ex As Exception
            logg("Exception in ucStop_reason_adjust - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
