' A user control that lets the operator edit a machine's note text, choose when the note resets,
' and save both through the web service. The host sets machine_id, machine_note_no, machine_text
' and machine_note_reset before the control loads. Load fills the reset menu, selects the item
' matching the stored option, and copies the text into the editor. Save and Cancel each report
' back through an event and leave the final text in machine_notes. Menu items are told apart only
' by their translated captions, so building, selecting and handling them must use the same
' translation codes.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Public Class ucMachine_note
    ''' <summary>
    ''' Raised only after the web service reports a successful update.
    ''' </summary>
    Public Event ucMachine_note_save_clicked()
    Public Event ucMachine_note_cancel_clicked()
    Dim dspuMenu As New DXPopupMenu()
    ''' <summary>
    ''' Result text the host reads after either event: the saved text after Save, or the last loaded
    ''' or saved text after Cancel.
    ''' </summary>
    Public machine_notes As String
    Private strNote As String = ""
    ''' <summary>
    ''' Nothing on an enum gives 0, which matches no member, so no menu item is preselected unless
    ''' the host sets an option.
    ''' </summary>
    Private intMachine_note_reset As Machine_note_reset_option = Nothing
    Private intNote_no As Integer = 0
    Private strMachine_id As String = ""
    Enum Machine_note_reset_option
        NEW_DAY = 1
        SHIFT_CHANGE = 2
        WO_START = 3
        WO_END = 4
        NONE = 5
    End Enum
    Public Property machine_note_reset As Machine_note_reset_option
        Get
            Return intMachine_note_reset
        End Get
        Set(value As Machine_note_reset_option)
            intMachine_note_reset = value
        End Set
    End Property
    Public Property machine_text As String
        Get
            Return strNote
        End Get
        Set(value As String)
            strNote = value

        End Set
    End Property
    Public Property machine_id As String
        Get
            Return strMachine_id
        End Get
        Set(value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property machine_note_no As Integer
        Get
            Return intNote_no
        End Get
        Set(value As Integer)
            intNote_no = value
        End Set
    End Property
    ''' <summary>
    ''' Order matters: the menu must exist before select_reset_option looks items up in it by
    ''' caption.
    ''' </summary>
    Private Sub ucMachine_note_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            translate_myself()
            load_machine_note_reset_combo()
            select_reset_option()
            ' Line feeds are widened to carriage return plus line feed so a note stored with bare
            ' line feeds shows its line breaks in the editor.
            txtMachine_note.MaskBox.AppendText(machine_text.Replace(vbLf, vbCrLf))
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fires the click of the item whose caption matches the current option, so OnItemClick sets
    ''' the field and button text exactly as a user click would; an unmatched caption throws and is
    ''' logged.
    ''' </summary>
    Private Sub select_reset_option()
        Try
            Select Case machine_note_reset
                Case Machine_note_reset_option.NEW_DAY
                    dspuMenu.Items.Item(tlFensavo.Tl(4417)).GenerateClickEvent()

                Case Machine_note_reset_option.SHIFT_CHANGE
                    dspuMenu.Items.Item(tlFensavo.Tl(4418)).GenerateClickEvent()

                Case Machine_note_reset_option.WO_START
                    dspuMenu.Items.Item(tlFensavo.Tl(4419)).GenerateClickEvent()

                Case Machine_note_reset_option.WO_END
                    dspuMenu.Items.Item(tlFensavo.Tl(4420)).GenerateClickEvent()

                Case Machine_note_reset_option.NONE
                    dspuMenu.Items.Item(tlFensavo.Tl(4421)).GenerateClickEvent()

            End Select
        Catch ex As Exception
            logg("Errors occurred in ucMachine_note, select_reset_option, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub load_machine_note_reset_combo()
        Try
            ' Every item shares one handler, which tells them apart by caption.
            dspuMenu.Items.Add(New DXMenuItem(tlFensavo.Tl(4417), AddressOf OnItemClick))
            dspuMenu.Items.Add(New DXMenuItem(tlFensavo.Tl(4418), AddressOf OnItemClick))
            dspuMenu.Items.Add(New DXMenuItem(tlFensavo.Tl(4419), AddressOf OnItemClick))
            dspuMenu.Items.Add(New DXMenuItem(tlFensavo.Tl(4420), AddressOf OnItemClick))
            dspuMenu.Items.Add(New DXMenuItem(tlFensavo.Tl(4421), AddressOf OnItemClick))

            ' Attaching the popup makes the drop-down button open this menu.
            ddbMachine_note_reset.DropDownControl = dspuMenu
        Catch ex As Exception
            logg("Errors occurred in ucMachine_note, load_machine_note_reset_combo, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Maps a clicked item's caption back to an option. For example, choosing the Tl(4418) item
    ''' stores SHIFT_CHANGE and shows that caption on the button. If two codes translate to the same
    ''' text, the first matching Case wins.
    ''' </summary>
    Private Sub OnItemClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As DXMenuItem = TryCast(sender, DXMenuItem)

        Try
            Select Case item.Caption
                Case tlFensavo.Tl(4417)
                    intMachine_note_reset = Machine_note_reset_option.NEW_DAY
                    ddbMachine_note_reset.Text = tlFensavo.Tl(4417)

                Case tlFensavo.Tl(4418)
                    intMachine_note_reset = Machine_note_reset_option.SHIFT_CHANGE
                    ddbMachine_note_reset.Text = tlFensavo.Tl(4418)

                Case tlFensavo.Tl(4419)
                    intMachine_note_reset = Machine_note_reset_option.WO_START
                    ddbMachine_note_reset.Text = tlFensavo.Tl(4419)

                Case tlFensavo.Tl(4420)
                    intMachine_note_reset = Machine_note_reset_option.WO_END
                    ddbMachine_note_reset.Text = tlFensavo.Tl(4420)

                Case tlFensavo.Tl(4421)
                    intMachine_note_reset = Machine_note_reset_option.NONE
                    ddbMachine_note_reset.Text = tlFensavo.Tl(4421)

            End Select
        Catch ex As Exception
            logg("Errors occurred in ucMachine_note, OnItemClick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub translate_myself()
        Try
            btnSave.Text = tlFensavo.Tl(707)
            btnCancel.Text = tlFensavo.Tl(484)
        Catch ex As Exception
            logg("Errors occurred in ucMachine_note, translate_myself, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Public Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            strNote = txtMachine_note.Text
            ' Sends the company credentials, machine id, note text, note number and reset option;
            ' res is True when the update succeeded.
            Dim res = objws.fensavo_update_machine_note(StrCompany_id, StrCompany_key, machine_id, strNote, machine_note_no, machine_note_reset)
            If res = True Then      'l'aggiornamento ha funzionato
                If Len(strNote) <> Len(txtMachine_note.Text) Then
                    Dim f As New frmThree_second_message
                    With f
                        .message = tlFensavo.Tl(4429)
                        .text_align = "middlecenter"
                        .message_font = New Font(FontFamily.GenericSansSerif, 20, FontStyle.Bold)
                        .StartPosition = FormStartPosition.CenterScreen
                        .Show()
                    End With
                End If
                ' Updating machine_text too means a later Cancel restores this saved text rather
                ' than the text first loaded.
                machine_notes = txtMachine_note.Text
                machine_text = txtMachine_note.Text
                RaiseEvent ucMachine_note_save_clicked()
            Else
                ' On failure no event is raised, so the host gets no signal and the edited text
                ' remains in the editor.
                MsgBox(tlFensavo.Tl(4427), MsgBoxStyle.Critical, tlFensavo.Tl(2197))
            End If


        Catch ex As Exception
            logg("Errors occurred in ucMachine_note, btnSave_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Discards edits by handing back the last loaded or saved text instead of the editor
        ' contents.
        machine_notes = machine_text
        RaiseEvent ucMachine_note_cancel_clicked()
    End Sub

    Private Sub ddbMachine_note_reset_Click(sender As Object, e As EventArgs) Handles ddbMachine_note_reset.Click

    End Sub

End Class
