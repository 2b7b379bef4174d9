''' <summary>
''' Lets an administrator give an existing tool a new ID and description through a web service. On
''' construction the control translates its captions and fills the tool combo box from the service,
''' labelling each entry as the tool ID and description joined by ':'. Saving validates the new ID,
''' takes the old ID from the selected entry, sends both IDs, the description, user name and
''' language code to the service, shows a timed confirmation and closes the hosting form. Exceptions
''' are logged, not shown.
''' </summary>
Public Class ucAdmin_Change_tool_ID

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translate_form()

        ' The list is filled once, at construction, so tools added elsewhere appear only when the
        ' control is created again.
        load_listbox()

    End Sub

    Private Sub translate_form()
        Try

            lblChange_to.Text = tlFensavo.Tl(5215)
            lblTool_ID.Text = tlFensavo.Tl(777)
            lblTool_description.Text = tlFensavo.Tl(1465)
            btnCancel.Text = tlFensavo.Tl(484)
            btnSave.Text = tlFensavo.Tl(707)


        Catch ex As Exception
            logg("Exception occurred in ucAdmin_Change_tool_ID, translate_form, message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_listbox()
        Dim ds As New DataSet
        Try
            ds = objwsAdmin.fensavo_get_tools_3_0_D(StrCompany_id, StrCompany_key, "none")
            cbxTool_list.Properties.Items.Clear()
            If ds_is_valid(ds) Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' The ID comes back later by splitting this label at ':', in both
                    ' btnSave_Click and verify_entered_data.
                    cbxTool_list.Properties.Items.Add(New TextToValue(dr("tool_id").ToString, dr("tool_id").ToString & ":" & dr("tool_description").ToString))
                Next
            End If
        Catch ex As Exception
            logg("Exception occurred in ucAdmin_Change_tool_ID, load_listbox, message : " & ex.Message)
        End Try

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim frm As frmThree_second_message
        Dim strMsg As String
        Dim bol_must_close As Boolean = False
        Dim strtool_ID As String
        Dim strNew_tool_id As String
        Dim strNew_tool_description As String
        Try
            ' A No answer to the duplicate-ID question also lands here, with strMsg already set,
            ' so nothing is sent.
            If verify_entered_data(strMsg) = False Then
                MsgBox(strMsg, MsgBoxStyle.Exclamation, tlFensavo.Tl(5216))
                Exit Sub
            End If

            ' The old ID is the first piece of the selected label split at ':'. With no selection
            ' ToString throws, the catch logs it, and the form stays open.
            strtool_ID = divide(cbxTool_list.SelectedItem.ToString, ":")(0)
            strNew_tool_id = Trim(txtTool_ID.Text)
            strNew_tool_description = Trim(txtTool_description.Text)

            ' The call is synchronous, so the confirmation below is shown and the form closed
            ' only after the service call has completed without error.
            objws.fensavo_change_tool_id(StrCompany_id, StrCompany_key, strtool_ID, strNew_tool_id, strNew_tool_description, usFensavo.Username, usFensavo.Lang_code)

            frm = New frmThree_second_message
            With frm
                .message = tlFensavo.Tl(5221)
                .parent_control = Me
                .message_font = New Drawing.Font(Drawing.FontFamily.GenericSansSerif, 20, Drawing.FontStyle.Bold)
                .Size = New Point(600, 150)
                .delay = 4000
                .window_location = "centerscreen"
                .Show()
            End With
            ' Set only after the service call and the message have both succeeded, so Finally
            ' closes the parent only then, and any exception leaves the form open for another try.
            bol_must_close = True

        Catch ex As Exception
            logg("Exception occured in ucAdmin_Change_tool_ID, message : " & ex.Message)
        Finally
            If bol_must_close = True Then
                Me.ParentForm.Close()
            End If
        End Try
    End Sub

    Private Function verify_entered_data(ByRef strMsg As String) As Boolean
        Try

            If Trim(txtTool_ID.Text) = "" Then
                strMsg = tlFensavo.Tl(4492)
                Return False
            End If

            ' Typing "T7" while "T7:Drill" is listed triggers the confirmation question.
            For Each element As TextToValue In cbxTool_list.Properties.Items
                If divide(element.text, ":")(0) = Trim(txtTool_ID.Text) Then
                    If MsgBox(tlFensavo.Tl(5217), MsgBoxStyle.YesNo, tlFensavo.Tl(5218)) = MsgBoxResult.Yes Then
                        Return True
                    Else
                        strMsg = tlFensavo.Tl(5219)
                        Return False
                    End If
                End If
            Next

        Catch ex As Exception
            logg("Exception occurred in ucAdmin_change_tool_ID, verify_entered_data, message : " & ex.Message)
        End Try
        ' Reached when no listed ID matches, so an unused ID passes without a prompt.
        Return True
    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.ParentForm.Close()
    End Sub
End Class
