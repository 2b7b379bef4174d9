' Fetches a stored machine note from the web service for a given machine and note kind, and shows
' it in a memo. The constructor saves the kind and machine id, starts the background worker and
' translates the captions. The worker puts the result in a shared DataSet field, which the
' completion handler reads back on the UI thread. Every close, whether from the close button or
' otherwise, runs FormClosing, which reports the note to the service with a False flag.
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraLayout.Dragging

Public Class frmMachine_notes_eTouch
    ''' <summary>
    ''' Written by the worker thread and read only in RunWorkerCompleted; it stays Nothing when the
    ''' fetch throws.
    ''' </summary>
    Private dsMachine_notes As DataSet
    Private machineNote As MachineNoteEnum
    Private machine_id As String

    Public Sub New(machineNote As MachineNoteEnum, machine_id As String)
        InitializeComponent()

        Me.machineNote = machineNote
        Me.machine_id = machine_id

        ' The guard stops RunWorkerAsync from throwing if the worker is already running. On a
        ' newly built form the worker is idle, so the load always starts here.
        If Not bgwLoad_machine_note.IsBusy Then
            bgwLoad_machine_note.RunWorkerAsync()
        End If

        translateFrom()
    End Sub

    Private Sub translateFrom()
        Me.Text = tlFensavo.Tl(4428) 'Machine note
        wuibpButtons.Buttons("btnClose").Properties.Caption = tlFensavo.Tl(792) 'Exit
    End Sub

    Private Sub bgwLoad_machine_note_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machine_note.DoWork
        Try
            ' The kind is sent as its enum name, so MachineNote3 becomes the string
            ' "MachineNote3".
            dsMachine_notes = objws.fensavo_get_machine_notes(StrCompany_id, StrCompany_key, machine_id, System.Enum.GetName(GetType(MachineNoteEnum), machineNote))
        Catch ex As Exception
            logg("Exception in frmMachine_notes_eTouch - bgwLoad_machine_note_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_machine_note_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machine_note.RunWorkerCompleted
        Try
            ' These checks guard the indexing below. A failed fetch leaves the set Nothing, and an
            ' empty result leaves the memo unchanged. Only the first row's note is shown.
            If dsMachine_notes IsNot Nothing AndAlso dsMachine_notes.Tables.Count > 0 AndAlso dsMachine_notes.Tables(0).Rows.Count > 0 Then
                meText.Text = dsMachine_notes.Tables(0).Rows(0).Item("note")
                'Change LF for CRLF so the memo shows the line breaks
                meText.Text = meText.Text.Replace(vbLf, vbCrLf)
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_notes_eTouch - bgwLoad_machine_note_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub wuibpButtons_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles wuibpButtons.ButtonClick
        Try
            Dim btnTag As String = TryCast(e.Button.Properties.Tag, String)
            ' TryCast gives Nothing for a tag that is not a string, and VB string equality treats
            ' Nothing as empty, so such buttons fall through without error.
            If btnTag = "close" Then
                update_and_close()
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_notes_eTouch - wuibpButtons_ButtonClick, message: " & ex.Message)
        End Try
    End Sub

    Private Sub update_and_close()
        Try
            Me.Close()
        Catch ex As Exception
            logg("Exception in frmMachine_notes_eTouch - update_and_close, message: " & ex.Message)
        End Try
    End Sub

    Public Enum MachineNoteEnum
        MachineNote1
        MachineNote2
        MachineNote3
        MachineNote4
        MachineNote5
        MachineNoteAll
    End Enum

    Private Sub frmMachine_notes_eTouch_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' This range check makes GetName return a real member name; an integer cast outside
            ' the enum would otherwise send Nothing.
            If machineNote >= frmMachine_notes_eTouch.MachineNoteEnum.MachineNote1 AndAlso machineNote <= frmMachine_notes_eTouch.MachineNoteEnum.MachineNoteAll Then
                objws.fensavo_update_machine_note_updated_16_1_105(StrCompany_id, StrCompany_key, machine_id, System.Enum.GetName(GetType(MachineNoteEnum), machineNote), False)
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_notes_eTouch - frmMachine_notes_eTouch_FormClosing, message: " & ex.Message)
        End Try
    End Sub

End Class
