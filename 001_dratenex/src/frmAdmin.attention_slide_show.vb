' Lets an administrator delete and save attention slides, and create, edit, update and delete
' attention slide shows, using grids bound to data from the objws web service. Every change is
' built as a SQL string and sent through objws.dratenex_sysadm_3_0, and only the reply "OK" counts
' as success. After a change the text boxes are cleared and the grid is reloaded. The shared form
' field intRecord_no carries the chosen row's record_no from an edit or delete click to the later
' statement, so an update needs a prior edit click. Exceptions caught in the handlers are logged,
' left as breadcrumbs and sent to Bugsnag, and are not rethrown.
Imports System.Drawing.Bitmap

Imports dratenex.dorvario
Imports dratenex.eltevik



Imports excel = Microsoft.Office.Interop.Excel
Imports DevExpress.XtraCharts
Imports BugSnag
Imports DevExpress.XtraBars
Imports DevExpress.Priority
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraEditors
Imports Microsoft.VisualBasic.FileIO
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports System.Globalization.CultureInfo


Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Attention_slides"

    ''' <summary>
    ''' Deletes the selected slide after an OK/Cancel prompt. The statement matches both company_id
    ''' and record_no, so a record_no from another company deletes nothing.
    ''' </summary>
    Private Sub btnAttention_slides_delete_Click(sender As Object, e As EventArgs) Handles btnAttention_slides_delete.Click

        Dim d As DataGridViewRow = dgvAttention_slides.CurrentRow
        Dim strSQL As String = ""


        Try
            If IsNothing(d) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                ' intRecord_no is overwritten here, before the prompt, so it changes even if the
                ' user then cancels.
                intRecord_no = d.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                    strSQL = "delete from object_attention_slides where company_id = '" & StrCompany_id & "' and " _
                            & "record_no = " & CStr(intRecord_no)

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                    End If

                End If

                ' Runs after OK or Cancel and whether or not the delete succeeded, so the grid
                ' always shows the stored state.
                empty_attention_slides()
                load_attention_slides()
            End If

        Catch ex As Exception
            logg("Error btnAttention_slides_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slides_delete_Click", BreadcrumbType.Log, Nothing)

            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Each branch (type 6, type 11 and any other value) runs the same check. Only a nonempty slide
    ''' type leads to save_attention_slides(True) and a reload; otherwise message Tl(535) is shown.
    ''' </summary>
    Private Sub btnAttention_slides_save_Click(sender As Object, e As EventArgs) Handles btnAttention_slides_save.Click

        Try

            If intAttention_type = 6 Then
                If cmbAttention_slides_slide_type.Text <> "" Then
                    save_attention_slides(True)
                    empty_attention_slides()
                    load_attention_slides()
                Else
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                End If

            ElseIf intAttention_type = 11 Then
                If cmbAttention_slides_slide_type.Text <> "" Then
                    save_attention_slides(True)
                    empty_attention_slides()
                    load_attention_slides()
                Else
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                End If

            Else

                If cmbAttention_slides_slide_type.Text <> "" Then
                    save_attention_slides(True)
                    empty_attention_slides()
                    load_attention_slides()
                Else
                    MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
                End If


            End If

        Catch ex As Exception
            logg("Error btnAttention_slides_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slides_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try


    End Sub

    ''' <summary>
    ''' Only switches tabs; the text boxes keep whatever was typed.
    ''' </summary>
    Private Sub btnAttention_slides_cancel_Click(sender As Object, e As EventArgs) Handles btnAttention_slides_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub
#End Region

#Region "Attention_Slide_show"

    ''' <summary>
    ''' Entry point for the slide show tab. It sets intAttention_slide_show_id to -1 and clears the
    ''' order panel, so no earlier slide show stays chosen when the tab opens.
    ''' </summary>
    Private Sub tsmiAttention_slide_show_Click(sender As Object, e As EventArgs) Handles tsmiAttention_slide_show.Click
        intAttention_slide_show_id = -1
        empty_attention_slide_show()
        load_attention_slide_show()
        empty_attention_slide_show_order()
        tabAdmin.SelectTab(tabpAttention_slide_show)
    End Sub

    Private Sub empty_attention_slide_show()
        txtAttention_slide_show_id.Text = ""
        txtAttention_slide_show_description.Text = ""
    End Sub


    ''' <summary>
    ''' Binds the first table of the returned DataSet, hides the key columns and gives the visible
    ''' ones translated headers. If the service returns Nothing, the grid and intRecord_no are left
    ''' as they were.
    ''' </summary>
    Private Sub load_attention_slide_show()

        Try

            Dim ds As DataSet = objws.fensavo_get_attention_slide_show_list(StrCompany_id, StrCompany_key)

            If Not IsNothing(ds) Then

                dgvAttention_slide_show.DataSource = ds.Tables(0)

                dgvAttention_slide_show.Columns("record_no").Visible = False
                dgvAttention_slide_show.Columns("company_id").Visible = False

                dgvAttention_slide_show.Columns("slide_show_id").HeaderText = tlFensavo.Tl(381)
                dgvAttention_slide_show.Columns("description").HeaderText = tlFensavo.Tl(19)

                ' With no current cell, CurrentRow is Nothing, so edit and delete show Tl(441)
                ' until the user clicks a row. intRecord_no is reset to -1 to match.
                dgvAttention_slide_show.CurrentCell = Nothing
                intRecord_no = -1

            End If

        Catch ex As Exception
            logg("Error load_attention_slide_show, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_slide_show", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when the service replies "OK". Parse failures, duplicate keys, other
    ''' service errors and exceptions all return False after a message or log entry.
    ''' </summary>
    Private Function save_attention_slide_show(ByVal create_new As Boolean) As Boolean

        Dim strSQL As String = ""
        Dim result As String = ""

        Dim blReturn As Boolean = False

        Try


            Dim parsed_slide_show_id As Integer
            ' NumberStyles.Integer with the invariant culture accepts surrounding spaces and a
            ' sign: " 42 " passes as 42 and "-5" as -5, while "4.2" or "abc" fail. Writing the
            ' parsed value back with ToString means only plain digits reach the SQL text.
            If Not Integer.TryParse(txtAttention_slide_show_id.Text.Trim(), Globalization.NumberStyles.Integer, Globalization.CultureInfo.InvariantCulture, parsed_slide_show_id) Then
                MsgBox(tlFensavo.Tl(2549), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                Return False
            End If

            Dim attention_slide_show_id As String = parsed_slide_show_id.ToString(Globalization.CultureInfo.InvariantCulture)
            ' Single quotes are doubled for the SQL literal, e.g. it's becomes it''s.
            Dim description As String = txtAttention_slide_show_description.Text.Replace("'", "''")

            ' prepare SQL statement
            If create_new = True Then
                strSQL = "insert into object_attention_slide_show (company_id, slide_show_id, description) " &
                         "values ('" & StrCompany_id & "', " & attention_slide_show_id & " , '" & description & "')"
            Else
                ' Matches by record_no only, using the value left by the last edit click.
                strSQL = "update object_attention_slide_show set " &
                            "slide_show_id = " & attention_slide_show_id & ", " &
                            "description = '" & description & "' " &
                            "where record_no = " & CStr(intRecord_no)
            End If

            ' Save
            result = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL)

            If result <> "OK" Then

                ' 2601 and 2627 are SQL Server's duplicate-key errors (unique index and unique
                ' constraint), shown here as Tl(2548). Any other non-OK reply gets the general
                ' message, and blReturn stays False.
                If result = "SQLError:2601" Or result = "SQLError:2627" Then
                    MsgBox(tlFensavo.Tl(2548), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                    blReturn = False
                Else
                    MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo - Admin")
                End If

            Else
                blReturn = True
            End If

        Catch ex As Exception
            logg("Error save_attention_slide_show, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_attention_slide_show", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
            blReturn = False
        End Try

        Return blReturn

    End Function


    ''' <summary>
    ''' Both boxes must be nonempty, checked on the raw text. An id of only spaces passes this
    ''' check, then fails TryParse inside save_attention_slide_show. The boxes are cleared only on
    ''' success, so failed input stays on screen for correction.
    ''' </summary>
    Private Sub btnAttention_slide_show_update_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_update.Click
        Try

            If txtAttention_slide_show_id.Text <> "" And txtAttention_slide_show_description.Text <> "" Then
                If save_attention_slide_show(False) Then
                    empty_attention_slide_show()
                    load_attention_slide_show()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If

        Catch ex As Exception
            logg("Error btnAttention_slide_show_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_update_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected row into the text boxes. Because empty_attention_slide_show runs first,
    ''' a DBNull cell leaves its box empty rather than keeping an older value.
    ''' </summary>
    Private Sub btnAttention_slide_show_edit_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_edit.Click
        Dim d As DataGridViewRow = dgvAttention_slide_show.CurrentRow

        Try

            If IsNothing(d) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else

                empty_attention_slide_show()

                If Not IsDBNull(d.Cells("description").Value) Then
                    txtAttention_slide_show_description.Text = Trim(d.Cells("description").Value)
                End If

                If Not IsDBNull(d.Cells("slide_show_id").Value) Then
                    txtAttention_slide_show_id.Text = Trim(d.Cells("slide_show_id").Value)
                End If


                ' save_attention_slide_show(False) uses this record_no in its WHERE clause.
                ' Pressing save instead of update inserts a new row and ignores it.
                intRecord_no = d.Cells("record_no").Value
                dgvAttention_slide_show.CurrentCell = Nothing

            End If

        Catch ex As Exception
            logg("Error btnAttention_slide_show_edit_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' Unlike the other handlers, this one also tells the user about the error in a message
            ' box.
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_edit_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected slide show under the same prompt and company scoping as the slide
    ''' delete.
    ''' </summary>
    Private Sub btnAttention_slide_show_delete_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_delete.Click

        Dim d As DataGridViewRow = dgvAttention_slide_show.CurrentRow
        Dim strSQL As String = ""


        Try
            If IsNothing(d) Then
                MsgBox(tlFensavo.Tl(441), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            Else
                intRecord_no = d.Cells("record_no").Value
                If MsgBox(tlFensavo.Tl(499), MsgBoxStyle.OkCancel, tlFensavo.Tl(363)) = MsgBoxResult.Ok Then
                    strSQL = "delete from object_attention_slide_show where company_id = '" & StrCompany_id & "' and " _
                            & "record_no = " & CStr(intRecord_no)

                    If objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSQL) <> "OK" Then
                        MsgBox(tlFensavo.Tl(509), MsgBoxStyle.Exclamation, tlFensavo.Tl(363))
                    End If

                End If

                empty_attention_slide_show()
                load_attention_slide_show()

                ' Clears the chosen slide show id and description, then empties and reloads the
                ' order panel, so it no longer refers to a chosen show, which may be the one just
                ' deleted.
                intAttention_slide_show_id = -1
                strAttention_slide_show_id_description = ""
                empty_attention_slide_show_order()
                load_attention_slide_show_order()

            End If


        Catch ex As Exception
            logg("Error btnAttention_slide_show_delete_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_delete_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Same checks as the update button, but inserts a new row under StrCompany_id. A duplicate
    ''' slide_show_id comes back as the duplicate-key message, and the input stays on screen.
    ''' </summary>
    Private Sub btnAttention_slide_show_save_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_save.Click
        Try

            If txtAttention_slide_show_id.Text <> "" And txtAttention_slide_show_description.Text <> "" Then
                If save_attention_slide_show(True) Then
                    empty_attention_slide_show()
                    load_attention_slide_show()
                End If
            Else
                MsgBox(tlFensavo.Tl(535), MsgBoxStyle.OkOnly, tlFensavo.Tl(363))
            End If

        Catch ex As Exception
            logg("Error btnAttention_slide_show_save_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnAttention_slide_show_save_Click", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the tab without clearing the fields or intRecord_no.
    ''' </summary>
    Private Sub btnAttention_slide_show_cancel_Click(sender As Object, e As EventArgs) Handles btnAttention_slide_show_cancel.Click
        tabAdmin.SelectTab(tabpWelcome)
    End Sub


#End Region

End Class
