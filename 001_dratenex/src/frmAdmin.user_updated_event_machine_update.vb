Imports System.Windows.Forms
Imports System.Web
Imports System.Web.HttpUtility
Imports System.Collections.Generic
Imports System.Security.Cryptography
Imports DevExpress.XtraGrid
'==============================================================================
' All SQL statements MUST be formatted exactly like they are to be saved
' either in the database
' or in the device.
' There CAN NOT be a leading or trailing blanc !
'==============================================================================
Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    Private strEdited_machine_id As String

    ''' <summary>
    ''' Turns "key=value" strings into a flat JSON object, e.g. {"a=1","b=2"} gives
    ''' {"a":"1","b":"2"}. Any exception, including a null array, returns Nothing after logging.
    ''' </summary>
    Private Function array_to_json(ByVal arr As String()) As String
        Dim str_Result_JSON As String

        Try
            Dim json_dic As New Dictionary(Of String, String)
            For Each str As String In arr
                Dim pair As String() = str.Split("="c)
                If pair.Length = 2 Then
                    ' Entries must split into exactly one key and one value, so an item without
                    ' "=" or with a second "=" in its value is skipped. A duplicate key throws
                    ' here, and the whole result becomes Nothing.
                    json_dic.Add(pair(0), pair(1))
                End If
            Next

            Dim serializer As New Script.Serialization.JavaScriptSerializer()
            str_Result_JSON = serializer.Serialize(json_dic)
        Catch ex As Exception
            logg("Exception in frmadmin.array_to_json, message : " & ex.Message)
            str_Result_JSON = Nothing
        End Try

        array_to_json = str_Result_JSON

    End Function

    Private Shared Sub create_user_updated_event(ByVal strSQL As String)
        ' update events does not like the following formattinng; remove it
        strSQL = strSQL.Replace("""widget_template"":""null""", """widget_template"":null")
        Dim bolResult As Boolean
        bolResult = objWS.fensavo_create_event_21_5_0(StrCompany_id, StrCompany_key, Now(), strSQL, "N", -1, "", "UpdateUser")
        If bolResult = False Then
            ' The company key is masked so it never reaches the log.
            logg("Failed creating event for user-update, " &
            "calling fensavo_create_event_21_5_0 using company_id [" & StrCompany_id & "], company_key [***], " &
            "trans_time [" & Now.ToString & "], SQL [" & strSQL & "], status [N], " &
            "record_no [-1], machine_id [], event_type [UpdateUser]")
        End If
    End Sub

    Private Sub btnMachine_update_Click(sender As Object, e As EventArgs) Handles btnMachine_update.Click
        Try
            ' checking for the ":" is due to the ADAM driver
            Dim strMachine As String = txtMachine_machine_id.Text
            Dim X As Integer
            X = InStr(strMachine, ":")
            If Not machine_name_is_valid(strMachine) Then
                MsgBox(tlFensavo.Tl(7442).Replace("[X]", vbCrLf), vbExclamation, StrApp)
            Else
                ' All three fields must be filled and the id may be at most 6 characters.
                If (txtMachine_machine_id.Text <> "") And (txtMachine_description.Text <> "") And (cmbMachine_department.Text <> "") And (txtMachine_machine_id.TextLength <= 6) Then
                    ' do not allow change of machine_id while editing
                    If bolEdit_machine_in_progress = True Then
                        If (strEdited_machine_id <> txtMachine_machine_id.Text) Then
                            ' Answering No leaves before saving, so the grid is never touched.
                            If MsgBox(tlFensavo.Tl(6970).Replace("[X]", vbCrLf), MsgBoxStyle.YesNo + MsgBoxStyle.Question, tlFensavo.Tl(2927)) = MsgBoxResult.No Then
                                ' exit
                                Exit Sub
                            End If
                        End If
                    End If
                    ' make sure the grid keeps its position after a machine update
                    Dim intRow_selected As Integer = gvMachines.FocusedRowHandle
                    ' Both positions are read before the save, because the reload afterwards
                    ' rebuilds the grid.
                    Dim intRowHandle As Integer = gvMachines.TopRowIndex
                    If save_machine(False) = "OK" Then
                        ' close edit section
                        empty_machine()
                        ' make all clients the machine definitions change
                        objWS.fensavo_reset_machine_buffer(StrCompany_id, StrCompany_key)
                        DataManager.loadData(clsData.enmDataType.Machine, True)
                    End If
                    ' get grid to move back to position
                    gvMachines.FocusedRowHandle = intRow_selected
                    ' The top row is set after the focus, so the visible window is restored as
                    ' captured. This runs even when the save did not return "OK".
                    gvMachines.TopRowIndex = intRowHandle
                Else
                    MsgBox(tlFensavo.Tl(535), vbOKOnly, tlFensavo.Tl(1))
                End If
            End If
        Catch ex As Exception
            ' Errors are logged and reported to Bugsnag but not rethrown, so the form stays open.
            logg("Error btnMachine_update_Click, " & ex.Message)
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnMachine_update_Click", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
