' Edits the free-text note and priority attached to a work-order card. On load, the captions are
' translated and the priority combo is filled from the web service, with a placeholder entry of id
' -1 first. load_data then shows one card's stored text and priority, and the save button writes
' both back by card number. A successful save clears the form and raises view_work_orders so the
' host can act on it.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Extensions

Public Class ucPlanned_order_text

    Public Event view_work_orders()

    Private Sub load_form() Handles Me.Load

        lblCard_no.Text = tlFensavo.Tl(1767)
        lblPriority.Text = tlFensavo.Tl(702)
        lblText.Text = tlFensavo.Tl(366)
        lblWo.Text = tlFensavo.Tl(2832)
        lblPart_no.Text = tlFensavo.Tl(393)
        btnSave.Text = tlFensavo.Tl(43)

        Dim ds As DataSet

        Try
            ds = objws.fensavo_get_machine_priority(StrCompany_id, StrCompany_key)
            ' The placeholder is added before the validity check, so the combo has at least one
            ' entry even when no priorities come back, and index 0 can then be selected.
            cmbPriority.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
            If ds_is_valid(ds) Then

                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim code As Integer = dr("code")
                    Dim description As String = dr("description")
                    ' Each entry shows as code and description joined by a dash; for example, code
                    ' 3 with description "High" shows as "3 - High".
                    cmbPriority.Properties.Items.Add(New TextToID(code, (code & " - " & description)))
                Next

            End If
            cmbPriority.SelectedIndex = 0

        Catch ex As Exception
            logg("could not load priorities in ucPlanned_order_text - load_form, message: " & ex.Message)
        End Try


    End Sub

    Public Sub load_data(card_no As String, work_order As String, part_no As String)

        Try
            Dim text As String = ""
            ' These defaults stay when the card has no valid stored result, giving an empty text
            ' and priority -1.
            Dim priority As Integer = -1
            lblCard_no_value.Text = card_no
            Dim ds As DataSet = objws.fensavo_get_work_order_info_text(StrCompany_id, StrCompany_key, card_no)
            If ds_is_valid(ds) Then
                text = ds.Tables(0).Rows(0)("order_info")
                priority = ds.Tables(0).Rows(0)("order_priority")
            End If

            Try
                ' If this assignment throws, the combo falls back to its first entry, or to no
                ' selection when the list is empty.
                cmbPriority.SelectedItem = priority
            Catch ex As Exception
                If cmbPriority.Properties.Items.Count > 0 Then
                    cmbPriority.SelectedIndex = 0
                Else
                    cmbPriority.SelectedIndex = -1
                End If
            End Try

            txtText.Text = text
            lblPart_no_value.Text = part_no
            lblWo_value.Text = work_order

        Catch ex As Exception
            logg("Error occured in ucPlanned_order_text - load_data, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Dim text As String = ""
        Dim priority As Integer = -100
        Dim card_no As String = ""

        Try
            text = txtText.Text
            card_no = lblCard_no_value.Text
            ' If reading fails, priority is set to -1, the placeholder's id, and the save below
            ' still runs.
            priority = CType(cmbPriority.SelectedItem, TextToID).ID
        Catch ex As Exception
            logg("could not read priority in ucPlanned_order_text - btnSave_Click, message: " & ex.Message)
            priority = -1
        End Try

        If card_no <> "" And priority <> -100 And text <> "" Then
            ' Only the exact reply "ok" counts as success. Any other reply keeps the user's input
            ' and shows a warning.
            If objws.fensavo_update_work_order_info(StrCompany_id, StrCompany_key, card_no, priority, text) = "ok" Then
                clear_form()
                RaiseEvent view_work_orders()
            Else
                MsgBox(tlFensavo.Tl(4237), MsgBoxStyle.Exclamation)
            End If
        Else
            MsgBox(tlFensavo.Tl(1111))
        End If

    End Sub

    ''' <summary>
    ''' The part number and work-order labels are not reset here; the next load_data call overwrites
    ''' them.
    ''' </summary>
    Public Sub clear_form()
        txtText.Text = ""
        cmbPriority.SelectedIndex = -1
        lblCard_no_value.Text = ""
    End Sub

End Class
