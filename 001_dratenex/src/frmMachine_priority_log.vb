' Fetches the company's machine priority log from a web service when the form loads, binds the
' first returned table to the grid, hides its two id columns and sets translated headers. Any
' failure is logged and leaves the grid unbound or partly labelled.
Imports System.Windows.Forms

Public Class frmMachine_priority_log
    Private Sub frmMachine_priority_log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_machine_priority_log()
        Me.Text = tlFensavo.Tl(1053) 'Machine priority log
    End Sub
    Private Sub load_machine_priority_log()

        Try
            ' When BolProxy is set, objws is replaced by the proxy client; otherwise the existing
            ' objws is used.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim dsmachine_Priority_log As DataSet = objws.fensavo_get_machine_priority_log_3_0_S(StrCompany_id, StrCompany_key)
            ' A Nothing result leaves the grid empty; a DataSet without tables throws on Tables(0)
            ' and is caught below.
            If dsmachine_Priority_log IsNot Nothing Then
                dgvMachine_priority_log.DataSource = dsmachine_Priority_log.Tables(0)

                ' Columns are looked up by name, so a missing column throws and later headers stay
                ' unset.
                dgvMachine_priority_log.Columns("record_no").Visible = False
                dgvMachine_priority_log.Columns("company_id").Visible = False


                dgvMachine_priority_log.Columns("machine_id").HeaderText = tlFensavo.Tl(1)
                dgvMachine_priority_log.Columns("username").HeaderText = tlFensavo.Tl(117) 'username
                dgvMachine_priority_log.Columns("first_name").HeaderText = tlFensavo.Tl(119) 'first_name
                dgvMachine_priority_log.Columns("last_name").HeaderText = tlFensavo.Tl(118) 'last_name
                dgvMachine_priority_log.Columns("date_time").HeaderText = tlFensavo.Tl(41) 'Date time
                dgvMachine_priority_log.Columns("priority_changed_to").HeaderText = tlFensavo.Tl(1054) 'priority_changed_to


            End If
        Catch ex As Exception
            ' Errors only reach the log; the user sees no message.
            logg("Error load_machine_priority_log(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try


    End Sub

End Class
