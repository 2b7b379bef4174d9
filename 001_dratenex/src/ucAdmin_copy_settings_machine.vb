' Lets an administrator copy chosen groups of settings from one source machine to one or more
' target machines through a web service call. The constructor sets the translated captions and
' fills three combo boxes: source and targets from the service's machine list, and a fixed list of
' setting keys. Save reads the single source, the checked targets and the checked setting keys,
' and joins each checked set into a semicolon-terminated string. It sends all three in one call
' and reports the Boolean result in a message box.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils

Public Class ucAdmin_copy_settings_machine

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translate_form()
        load_comboboxes()

    End Sub

    Private Sub load_comboboxes()
        Dim ds As New DataSet
        Try
            ds = objws.fensavo_get_machine_list(StrCompany_id, StrCompany_key)

            ' Clearing first means a repeated call replaces the items rather than appending
            ' duplicates.
            cmbMachines_from.Properties.Items.Clear()
            cmbMachines_to.Properties.Items.Clear()
            cmbeSettings_machine.Properties.Items.Clear()

            ' When the data set fails ds_is_valid, the machine lists stay empty, but the setting
            ' options below are still added.
            If Not ds_is_valid(ds) Then
            Else
                For Each dr As DataRow In ds.Tables(0).Rows
                    ' The object number becomes the item's value, which is what Save sends. The
                    ' text joins number and description, so object_no 12 with description Press
                    ' shows "12:Press".
                    cmbMachines_from.Properties.Items.Add(New TextToValue(dr.Item("object_no").ToString,
                                                                                                   dr.Item("object_no").ToString & ":" &
                                                                                                   dr.Item("object_description").ToString))
                    ' The targets get the same entries as the source, so nothing here stops the
                    ' source machine from also being checked as a target.
                    cmbMachines_to.Properties.Items.Add(New TextToValue(dr.Item("object_no").ToString,
                                                                                                   dr.Item("object_no").ToString & ":" &
                                                                                                   dr.Item("object_description").ToString))
                Next
            End If

            ' These keys are fixed and do not depend on the service data. Only the key is sent,
            ' and the translated text is just the caption.
            cmbeSettings_machine.Properties.Items.Add(New TextToValue("machine_setting", tlFensavo.Tl(4711)))
            cmbeSettings_machine.Properties.Items.Add(New TextToValue("etouch_parameters", tlFensavo.Tl(5732)))
            cmbeSettings_machine.Properties.Items.Add(New TextToValue("menu_settings", tlFensavo.Tl(5735)))
            cmbeSettings_machine.Properties.Items.Add(New TextToValue("stop_reasons_by_machine", tlFensavo.Tl(2176)))
            cmbeSettings_machine.Properties.Items.Add(New TextToValue("scrap_reasons_by_machine", tlFensavo.Tl(5734)))
        Catch ex As Exception
            ' A failure here is only logged, so the user sees empty or partly filled lists and no
            ' message.
            logg("Exception occurred in ucAdmin_copy_settings_machine, load_comboboxes, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub translate_form()
        lblCopy_settings_machine.Text = tlFensavo.Tl(5731)
        lblMachine_from.Text = tlFensavo.Tl(3800) & ":"
        lblMachine_to.Text = tlFensavo.Tl(4474) & ":"
        lblMachine_setting.Text = tlFensavo.Tl(4711) & ":"
        btnSave.Text = tlFensavo.Tl(43)
        btnCancel.Text = tlFensavo.Tl(484)
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        ParentForm.Close()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            Dim strMachine_from As String
            Dim strMachines_to As String
            Dim strSettings_machine As String

            ' If no source machine is selected, this throws. The catch below logs it and shows the
            ' failure message.
            strMachine_from = DirectCast(cmbMachines_from.SelectedItem, TextToValue).value
            ' Reading item 0 throws when a list is empty, and that exception ends in the catch
            ' below.
            Dim itmName2 As DevExpress.XtraEditors.Controls.CheckedListBoxItem = cmbMachines_to.Properties.Items(0)
            Dim itmName3 As DevExpress.XtraEditors.Controls.CheckedListBoxItem = cmbeSettings_machine.Properties.Items(0)

            For Each itm As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbMachines_to.Properties.Items
                If itm.CheckState = CheckState.Checked Then
                    If TypeOf itm.Value Is TextToValue Then
                        ' Each checked target adds its value plus ";", so checking 12 and 15 gives
                        ' "12;15;". If nothing is checked, the string stays Nothing.
                        strMachines_to = strMachines_to & DirectCast(itm.Value, TextToValue).value & ";"
                    End If
                End If
            Next

            For Each itm As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cmbeSettings_machine.Properties.Items
                If itm.CheckState = CheckState.Checked Then
                    If TypeOf itm.Value Is TextToValue Then
                        ' Checking the first and third settings gives
                        ' "machine_setting;menu_settings;".
                        strSettings_machine = strSettings_machine & DirectCast(itm.Value, TextToValue).value & ";"
                    End If
                End If
            Next

            If objwsAdmin.fensavo_copy_settings_machine(StrCompany_id, StrCompany_key, strMachine_from, strMachines_to, strSettings_machine) Then
                MsgBox(tlFensavo.Tl(1992), MsgBoxStyle.Information, tlFensavo.Tl(5731))
            Else
                MsgBox(tlFensavo.Tl(5510), MsgBoxStyle.Critical, tlFensavo.Tl(5731))
            End If

        Catch ex As Exception
            logg("Exception occurred in ucAdmin_copy_settings_machine, btnSave_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            ' This shows the same message as a False result from the service, so the two cases can
            ' only be told apart in the log.
            MsgBox(tlFensavo.Tl(5510), MsgBoxStyle.Critical, tlFensavo.Tl(5731))
        End Try
    End Sub
End Class
