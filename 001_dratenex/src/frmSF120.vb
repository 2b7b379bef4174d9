''' <summary>
''' SF120: the handover of a card from the previous operation. eTouch opens it with the card, the
''' previous operation's card and machine, the work order, the machine's scrap reason category and
''' whether the card is running; it shows the work order data the service holds for the card
''' (fensavo_get_SF120_wo).
''' </summary>
Public Class frmSF120
    Public Property order_is_running As Boolean
    Public Property card_no As String = ""
    Public Property prev_card_no As String = ""
    Public Property prev_machine_id As String = ""
    Public Property wo_no As String = ""
    Public Property scrap_reason_category As String = ""
    Public Property machine_id As String = ""

    Private Sub frmSF120_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblHeader.Text = wo_no & " / " & card_no & "  <  " & prev_card_no & " (" & prev_machine_id & ")"
        btnClose.Text = tlFensavo.Tl(792)
        Try
            Dim ds As DataSet = objws.fensavo_get_SF120_wo(StrCompany_id, StrCompany_key, card_no, wo_no)
            If ds_is_valid(ds) Then dgvSF120_wo.DataSource = ds.Tables(0)
        Catch ex As Exception
            logg("Errors occurred in frmSF120_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
