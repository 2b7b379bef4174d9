''' <summary>
''' Lets the user pick a melt batch for the palette type held in StrPalett_type_raw, which is read
''' when the form loads. The list is filled from the web service behind a leading "-" entry, and the
''' up and down buttons step the selection. Choose writes the selected text to strMelt_batch_no and
''' sets bolMeltbatch True before closing, while cancel closes with it False, so the caller reads
''' bolMeltbatch after the form closes.
''' </summary>
Public Class frmMelt_batch
    Public StrPalett_type_raw As String
    Public bolMeltbatch As Boolean = False
    Private Sub frmMelt_batch_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        picTop.BringToFront()

        lstMelt_batch.Items.Clear()
        ' The "-" entry stays first, so "-" can be chosen even when the service returns nothing.
        lstMelt_batch.Items.Add("-")
        load_melt_batch_list()

    End Sub
    Private Sub load_melt_batch_list()
        Try
            If BolProxy = True Then
                ' Replaces the shared objws before the call when BolProxy is set.
                objws = webservicelocal_proxy()
            End If

            Dim ds As DataSet = objws.fensavo_get_melt_batch(StrCompany_id, StrCompany_key, StrPalett_type_raw)
            If Not ds Is Nothing Then
                Dim I As Integer

                For Each row As DataRow In ds.Tables("fensavo_ex_am_view").Rows

                    lstMelt_batch.Items.Add(ds.Tables("fensavo_ex_am_view").Rows(I).Item("melt_batch"))
                    I = I + 1
                Next
            End If


        Catch ex As Exception
            ' On any failure the list keeps only what was added before the error.
            logg("Error load_melt_batch_list(), " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

    Private Sub btnMelt_batch_up_Click(sender As Object, e As EventArgs) Handles btnMelt_batch_up.Click
        Dim lst_index As Integer = lstMelt_batch.SelectedIndex
        Dim lstCount As Integer = lstMelt_batch.Items.Count
        If lstCount = 0 Then Exit Sub
        If lst_index = -1 Then
            lstMelt_batch.SelectedIndex = 0
        Else
            ' At index 0 nothing changes; the selection does not wrap.
            If lst_index <= lstCount - 1 And lst_index > 0 Then
                lstMelt_batch.SelectedIndex = lst_index - 1
            End If
        End If


    End Sub

    Private Sub btnMelt_batch_down_Click(sender As Object, e As EventArgs) Handles btnMelt_batch_down.Click
        Dim lst_index As Integer = lstMelt_batch.SelectedIndex
        Dim lstCount As Integer = lstMelt_batch.Items.Count
        If lstCount = 0 Then Exit Sub

        If lst_index = -1 Then
            lstMelt_batch.SelectedIndex = 0
        Else

            If lst_index < lstCount - 1 Then
                lstMelt_batch.SelectedIndex = lst_index + 1
            End If
        End If


    End Sub

    Private Sub btnMelt_batch_cancel_Click(sender As Object, e As EventArgs) Handles btnMelt_batch_cancel.Click
        bolMeltbatch = False
        Me.Close()

    End Sub

    Private Sub btnMelt_batch_choose_Click(sender As Object, e As EventArgs) Handles btnMelt_batch_choose.Click
        Dim StrM As String
        StrM = lstMelt_batch.Text
        ' With no selected text "-" is stored, so strMelt_batch_no is never left empty.
        If StrM = "" Then StrM = "-"
        strMelt_batch_no = StrM
        bolMeltbatch = True
        Me.Close()

    End Sub

End Class
