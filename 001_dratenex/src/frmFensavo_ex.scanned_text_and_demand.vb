' Reads Enter-terminated barcode scans from two text boxes, routes each by its one-letter prefix
' into a target field, and refreshes a demand list on a timer. Each scan handler removes one
' leading carriage return, then one leading line feed, then trims spaces so the prefix letter sits
' first. The rest of the text after that letter goes to the matching box. The UI thread then
' sleeps and the scan box is emptied for the next read. The timer tick rebuilds lvDemand from
' scratch from the first table returned by the GetCoverDemand procedure.
Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

    Private Sub txtInput_kuts_new_material_all_ScannedText_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput_kuts_new_material_all_ScannedText.KeyDown
        ' Only Enter completes a scan, so other keystrokes from the scanner simply build up the
        ' text in the box.
        If e.KeyCode = Keys.Enter Then
            If Len(txtInput_kuts_new_material_all_ScannedText.Text) <> 0 Then

                'Lös med Cr-tecken
                If Mid(txtInput_kuts_new_material_all_ScannedText.Text, 1, 1) = vbCr Then
                    ' Mid with a length past the end returns the remaining text, so this just
                    ' drops the first character.
                    txtInput_kuts_new_material_all_ScannedText.Text = Mid(txtInput_kuts_new_material_all_ScannedText.Text, 2, Len(txtInput_kuts_new_material_all_ScannedText.Text))
                End If

                ' Checked after the carriage return, so a read starting with CR then LF loses
                ' both.
                If Mid(txtInput_kuts_new_material_all_ScannedText.Text, 1, 1) = vbLf Then
                    txtInput_kuts_new_material_all_ScannedText.Text = Mid(txtInput_kuts_new_material_all_ScannedText.Text, 2, Len(txtInput_kuts_new_material_all_ScannedText.Text))
                End If

                ' The prefix letter must be in position 1 for the Select Case below, so
                ' surrounding spaces are removed first.
                txtInput_kuts_new_material_all_ScannedText.Text = Trim(Me.txtInput_kuts_new_material_all_ScannedText.Text)

                'ProdBatch
                Select Case Mid(txtInput_kuts_new_material_all_ScannedText.Text, 1, 1)
                    Case "H"

                        ' Keeps everything after the prefix letter, so "H12345" puts "12345" in
                        ' the production batch box.
                        txtInput_kuts_new_material_melt_batch_prod_batch.Text = Mid(txtInput_kuts_new_material_all_ScannedText.Text, 2, Len(txtInput_kuts_new_material_all_ScannedText.Text) - 1)
                        ' Blocks the UI thread for two seconds before the scan box is emptied.
                        Threading.Thread.Sleep(2000)
                        txtInput_kuts_new_material_all_ScannedText.Text = ""

                    ' A "Q" read, like any unlisted prefix, is left in the scan box because no
                    ' branch here clears it.
                    Case "Q"

                        'LOTNO
                    Case "S"
                        txtInput_kuts_new_material_melt_batch_melt_batch.Text = Mid(txtInput_kuts_new_material_all_ScannedText.Text, 2, (Len(txtInput_kuts_new_material_all_ScannedText.Text) - 1))
                        Threading.Thread.Sleep(2000)
                        txtInput_kuts_new_material_all_ScannedText.Text = ""
                End Select


            End If
        End If
    End Sub

    Private Sub txtInput_kuts_new_material_all_ScannedText_TextChanged(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_all_ScannedText.TextChanged

    End Sub

    ''' <summary>
    ''' Cleans and routes text as the handler above does, except that a "Q" prefix fills the
    ''' quantity box and the scan box is cleared after every read.
    ''' </summary>
    Private Sub txtInput_kuts_new_material_all_scanned_text_KeyDown(sender As Object, e As KeyEventArgs) Handles txtInput_kuts_new_material_all_scanned_text.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Len(txtInput_kuts_new_material_all_scanned_text.Text) <> 0 Then

                'Lös med Cr-tecken
                If Mid(txtInput_kuts_new_material_all_scanned_text.Text, 1, 1) = vbCr Then
                    txtInput_kuts_new_material_all_scanned_text.Text = Mid(txtInput_kuts_new_material_all_scanned_text.Text, 2, Len(txtInput_kuts_new_material_all_scanned_text.Text))
                End If

                If Mid(txtInput_kuts_new_material_all_scanned_text.Text, 1, 1) = vbLf Then
                    txtInput_kuts_new_material_all_scanned_text.Text = Mid(txtInput_kuts_new_material_all_scanned_text.Text, 2, Len(txtInput_kuts_new_material_all_scanned_text.Text))
                End If

                txtInput_kuts_new_material_all_scanned_text.Text = Trim(txtInput_kuts_new_material_all_scanned_text.Text)

                'ProdBatch
                Select Case Mid(txtInput_kuts_new_material_all_scanned_text.Text, 1, 1)
                    'ProdBatch Råmat
                    Case "H"

                        txtInput_kuts_new_material_all_prod_batch.Text = Mid(txtInput_kuts_new_material_all_scanned_text.Text, 2, Len(txtInput_kuts_new_material_all_scanned_text.Text) - 1)
                        Threading.Thread.Sleep(2000)
                        txtInput_kuts_new_material_all_scanned_text.Text = ""


                        'Qty färdigprodukt
                    Case "Q"
                        txtInput_kuts_new_material_all_qty.Text = Mid(txtInput_kuts_new_material_all_scanned_text.Text, 2, Len(txtInput_kuts_new_material_all_scanned_text.Text) - 1)
                        Threading.Thread.Sleep(2000)
                        txtInput_kuts_new_material_all_scanned_text.Text = ""

                        'LOTNO råmat
                    Case "S"
                        txtInput_kuts_new_material_all_melt_batch.Text = Mid(txtInput_kuts_new_material_all_scanned_text.Text, 2, (Len(txtInput_kuts_new_material_all_scanned_text.Text) - 1))
                        Threading.Thread.Sleep(2000)
                        txtInput_kuts_new_material_all_scanned_text.Text = ""
                End Select
                ' This runs after any branch. A recognised prefix therefore pauses about four
                ' seconds in total, and an unrecognised one pauses two seconds before the box
                ' empties.
                Threading.Thread.Sleep(2000)
                txtInput_kuts_new_material_all_scanned_text.Text = ""

            End If
        End If
    End Sub

    Private Sub txtInput_kuts_new_material_all_scanned_text_TextChanged(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_all_scanned_text.TextChanged

    End Sub

    ''' <summary>
    ''' Each tick rebuilds the list completely, so no rows carry over from earlier ticks.
    ''' </summary>
    Private Sub tmrDemand_Tick(sender As Object, e As EventArgs) Handles tmrDemand.Tick
        Dim lsSQL As String
        Dim lds As DataSet
        Dim liInd As Integer = 0
        Dim lvlsv As ListViewItem
        Dim lvitem As ListViewItem

        lsSQL = "exec GetCoverDemand"
        lds = ExecSql(lsSQL)

        ' Clear removes the columns as well as the items, which is why both columns are added
        ' again on every tick.
        lvDemand.Clear()
        lvDemand.Columns.Add("Råmat.")
        lvDemand.Columns.Add("Tomma")
        ' Splits the width minus one pixel evenly: a width of 300 gives 149.5, which CInt rounds
        ' to the even value 150.
        lvDemand.Columns.Item(0).Width = CInt((lvDemand.Width - 1) / 2)
        lvDemand.Columns.Item(1).Width = CInt((lvDemand.Width - 1) / 2)

        lvDemand.SuspendLayout()
        ' Reads only the first result table, so an empty result set leaves just the two column
        ' headers.
        While (lds.IsInitialized AndAlso lds.Tables.Count > 0 AndAlso (liInd < lds.Tables(0).Rows.Count))
            lvlsv = New ListViewItem
            lvitem = New ListViewItem

            ' A row with values a, b, c, d shows as "a : b" in the first column and "c : d" in the
            ' second column.
            lvDemand.Items.Add(lds.Tables(0).Rows(liInd).Item(0) & " : " & lds.Tables(0).Rows(liInd).Item(1)).SubItems.Add(lds.Tables(0).Rows(liInd).Item(2) & " : " & lds.Tables(0).Rows(liInd).Item(3))
            liInd = liInd + 1
        End While
        lvDemand.ResumeLayout()
    End Sub

End Class
