' Loads the alarms for the current line from the web service into an overview grid and lets the
' user toggle each row's "selected" flag by clicking it. The next button then narrows the alarm
' dataset to the flagged rows and disposes the form. The get_alarm_dataset property exposes that
' same dataset, so it reflects the narrowed table only once the next button has run.
Imports dratenex.modShared
Imports DevExpress.LookAndFeel
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient

Public Class frmSF134
    Private WithEvents dgSF134 As New ucOverviewTable(0, "")
    Private dsAlarm As DataSet
    Public ReadOnly Property get_alarm_dataset As DataSet
        Get
            ' Returns Nothing rather than a dataset that ds_is_valid rejects, so readers must
            ' check for Nothing.
            If ds_is_valid(dsAlarm) Then
                Return dsAlarm
            Else
                Return Nothing
            End If
        End Get
    End Property
    Private Sub frmSF134_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Grid setup runs before the selection options and focused-row colour are applied to
            ' its view.
            init_grid()
            translate_form_SF134()
            dgSF134.gvGrid_view.OptionsSelection.MultiSelect = True
            dgSF134.gvGrid_view.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
            dgSF134.gvGrid_view.Appearance.FocusedRow.BackColor = Color.Green
        Catch ex As Exception
            logg("Errors occurred in frmSF134_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub translate_form_SF134()
        Try
            lblSF134_header.Text = tlFensavo.Tl(2991)
            Me.Text = tlFensavo.Tl(2991)
            btnSF134_next.Text = tlFensavo.Tl(2942)
        Catch ex As Exception
            logg("Errors occurred in frmSF134, translate_form_SF134, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub init_grid()
        Try
            dsAlarm = objws.fensavo_get_SF134_alarms_by_line_no(StrCompany_id, StrCompany_key, line_no)
            dgSF134.function_name = "SF134"
            dgSF134.owner = strMachine_id

            dgSF134.functionspecific_settings_file = Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\" & "SF134" & "_" & strMachine_id & ".xml"
            dgSF134.alternative_standard_settings_file = Directory.GetCurrentDirectory() & "\user_files\eTouch_XML\" & "SF134" & "_standard.xml"
            dgSF134.forced_admin_rights = True
            ' Without a valid dataset the grid is still sized, parented and shown, but unbound.
            ' Hiding company_id and record_no assumes the first table has both columns; if one is
            ' missing, the catch skips the rest of the setup.
            If ds_is_valid(dsAlarm) Then
                dgSF134.data_source = dsAlarm.Tables(0)
                dgSF134.gvGrid_view.Columns.Item("company_id").Visible = False
                dgSF134.gvGrid_view.Columns.Item("record_no").Visible = False
            End If
            dgSF134.Size = gpbSF134_main_grid.Size
            dgSF134.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
            dgSF134.Parent = gpbSF134_main_grid
            dgSF134.owner = strMachine_id
            ' Settings are restored only after owner, size and parent are set.
            dgSF134.restore_xml_settings(True)
            dgSF134.Visible = True
        Catch ex As Exception
            logg("Errors occurred in frmSF134.init_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub SF134_row_clicked(sender As Object, e As RowClickEventArgs) Handles dgSF134.RowClicked
        Try
            Dim dr_row As DataRow
            dr_row = dgSF134.get_selected_row()
            ' Each click flips the flag, so a second click on the same row deselects it. Any
            ' exception here is swallowed and the flag stays as it was.
            If dr_row("selected") = True Then
                dr_row("selected") = False
            Else
                dr_row("selected") = True
            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub btnSF134_next_Click(sender As Object, e As EventArgs) Handles btnSF134_next.Click
        Dim dt_selected As DataTable = New DataTable
        Dim drArray() As DataRow
        Dim dsSelected As DataSet = New DataSet
        Try
            ' Example: with three alarms of which two are flagged true, drArray holds two rows and
            ' UBound is 1.
            drArray = dsAlarm.Tables(0).Select("selected = 1")
            ' With nothing flagged, the form closes and dsAlarm keeps every alarm.
            If Not IsNothing(drArray) And UBound(drArray) > -1 Then
                ' Clone copies only the schema; ImportRow below copies each flagged row into it.
                dsSelected.Tables.Add(drArray(0).Table.Clone)
            Else
                Me.Dispose()
                Exit Sub
            End If

            For Each row As DataRow In drArray
                dsSelected.Tables(0).ImportRow(row)
            Next
            ' The table is replaced inside the existing dataset, so anyone holding the dsAlarm
            ' reference sees only the selected rows.
            dsAlarm.Tables.Clear()
            dsAlarm.Tables.Add(dsSelected.Tables(0).Copy)
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in frmSF134, btnSF134_next_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(2992) & ", " & tlFensavo.Tl(2993) & ". ", vbCritical + vbOKOnly, "Fensavo - eTouch " & tlFensavo.Tl(2197))
        End Try
    End Sub
End Class
