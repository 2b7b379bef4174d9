' Fetches mapped Excel-row records from the server on a background worker, shows them in an
' editable grid, and sends only the edited rows back. The constructor starts the first load. The
' worker puts the first returned table in e.Result, and the completion handler binds it, sets
' Swedish captions and restores the saved layout. Cell edits queue DataRow references in
' lstChanged_rows. The update button copies those rows into an empty clone of the loaded table,
' posts it as JSON and then reloads. dsData links loading and updating, because the clone takes
' its schema from dsData's first table.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Public Class frmSF90_mapped_rows_admin
    Private lhMappedRowLayoutHandler As Layout_Handler
    ''' <summary>
    ''' Last DataSet returned by the server. Its first table is the grid's data source and the
    ''' schema template for updates.
    ''' </summary>
    Private dsData As DataSet = New DataSet()
    ''' <summary>
    ''' Rows edited since the last accepted update. It holds references to the bound rows, and the
    ''' Contains check in the cell handler keeps each row in it once.
    ''' </summary>
    Private lstChanged_rows As List(Of DataRow) = New List(Of DataRow)()
    Private Sub frmSF90_mapped_rows_admin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private dictOriginal_colors As Dictionary(Of Integer, Color)

    Public Sub New()

        ' Detta anrop krävs av Windows Form Designer.
        InitializeComponent()

        ' Lägg till eventuell initialisering efter InitializeComponent().
        lhMappedRowLayoutHandler = New Layout_Handler(gcSF90_Printout_mapped_row_admin)
        lhMappedRowLayoutHandler.Owner = "SF90_Printout"
        lhMappedRowLayoutHandler.function_name = "SF90_Printout"
        lhMappedRowLayoutHandler.custom_overview_menu_name = "table"
        Me.Text = "Mappad Excel-data"
        load_grid()
        ' This is set after load_grid starts, but only the completion handler reads it, through
        ' restoreXmlSettings.
        usFensavo.Overview_xml_filename = "SF90_Printout.txt"
    End Sub

    Private Sub load_grid()
        ' A load already running is not queued again, so a click during a load does nothing. The
        ' grid stays disabled until the completion handler enables it again.
        If bgwLoadRecords.IsBusy Then

            Exit Sub

        End If
        Me.gcSF90_Printout_mapped_row_admin.Enabled = False
        bgwLoadRecords.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' Runs off the UI thread, so it touches no controls. If an exception is logged, e.Result stays
    ''' Nothing and the grid is bound to nothing.
    ''' </summary>
    Private Sub bgwLoadRecords_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoadRecords.DoWork
        Try
            Dim objSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            Dim objReturnData As FensavoReturnData = New FensavoReturnData()

            objSendData.AddValue("action", "get_mapped_rows_v2")


            objReturnData = objSendData.Execute()
            ' Replaces dsData, so a later update clones the schema of the most recent load.
            dsData = objReturnData.GetReturnValue()
            e.Result = dsData.Tables(0)

        Catch ex As Exception
            logg("Errors occurred in frmSF90_mapped_rows_admin - bgwLoadRecords_DoWork message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    ''' <summary>
    ''' The layout handler's settings load first. A saved overview XML file then overrides them.
    ''' Without that file, the columns are best-fitted, and turning off auto width keeps those
    ''' fitted widths instead of squeezing columns into the view.
    ''' </summary>
    Private Sub restoreXmlSettings()

        Dim filename As String
        Try
            'återställ grid-layout_older om layout_older finns sparad i projektfilen
            If gcSF90_Printout_mapped_row_admin IsNot Nothing AndAlso lhMappedRowLayoutHandler IsNot Nothing Then
                lhMappedRowLayoutHandler.load_settings()
            End If


            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then

                Me.gcSF90_Printout_mapped_row_admin.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)

            Else

                gvSF90_printout_mapped_row_admin.BestFitColumns()
                gvSF90_printout_mapped_row_admin.OptionsView.ColumnAutoWidth = False

            End If


        Catch ex As Exception

            logg("Errors occurred in ucBundle - restorePlannedOrderXmlSettings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try

    End Sub

    Private Sub update_db_records()
        ' With nothing queued, a three-second notice is shown and the server is not called.
        If (lstChanged_rows.Count = 0) Then
            show_three_second_message("Inga ändringar gjorda, ingen uppdatering gjord.", Me.Parent, New Point(), 3)
            Exit Sub
        End If
        Try

            Dim newDS As DataSet = New DataSet
            Dim newDT As DataTable = New DataTable
            Dim objSendData As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.sf90_printout_reprint)
            Dim objReturnData As FensavoReturnData = New FensavoReturnData()
            ' Clone copies columns only. ImportRow then copies each queued row's values and
            ' RowState, so two edited rows give a two-row table of modified rows.
            newDT = dsData.Tables(0).Clone

            For Each changed_row In lstChanged_rows
                newDT.ImportRow(changed_row)
            Next

            newDS.Tables.Add(newDT)

            objSendData.AddValue("action", "update_mapped_rows_v2")
            objSendData.AddValue("jsonds", Me.SerializeDataSetToJson(newDS))

            objReturnData = objSendData.Execute()
            ' Execute never throws; a failed send comes back as a non-zero call_code.
            If objReturnData.call_code <> 0 Then Throw New Exception(objReturnData.call_message)
            ' Cleared only after the server accepted the send. If the send fails, the edits stay
            ' queued for the next click. The reload then replaces the table these rows belonged to.
            lstChanged_rows.Clear()
            load_grid()
        Catch ex As Exception
            logg("Errors occurred in frmSF90_mapped_rows_admin - update_db_records message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MessageBox.Show("Uppdateringen misslyckades: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Turns the whole DataSet into indented JSON, with the added DataTableConverter handling its
    ''' tables. The result goes out as the jsonds value.
    ''' </summary>
    Private Function SerializeDataSetToJson(dataset As DataSet) As String
        ' Create JSON settings to include DataTable handling
        Dim settings As New Newtonsoft.Json.JsonSerializerSettings()

        ' Add DataTableConverter to serialize DataTables in DataSet
        settings.Converters.Add(New Newtonsoft.Json.Converters.DataTableConverter())

        settings.Formatting = Newtonsoft.Json.Formatting.Indented ' Makes the JSON readable (optional)

        ' Serialize DataSet to JSON and return
        Return Newtonsoft.Json.JsonConvert.SerializeObject(dataset, settings)
    End Function
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        update_db_records()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub bgwLoadRecords_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoadRecords.RunWorkerCompleted
        Try

            ' e.Result is the first server table, or Nothing when the fetch failed.
            gcSF90_Printout_mapped_row_admin.DataSource = e.Result

            gcSF90_Printout_mapped_row_admin.RefreshDataSource()

            ' Columns come from the bound table's fields. Field names not listed here keep their
            ' default captions.
            For Each column As GridColumn In gvSF90_printout_mapped_row_admin.Columns

                Select Case column.FieldName

                    Case "record_no"
                        column.Caption = "Postnummer"

                    Case "excel_mapped_row"
                        column.Caption = "Mapped Excel-rad"

                    Case "machine_selection"
                        column.Caption = "Maskinval"

                    Case "show_as_default_at_next_package_actual"
                        column.Caption = "Visa som default vid next_package_actual"

                    Case "media"
                        column.Caption = "Media"

                    Case "place_file_at"
                        column.Caption = "Fil skrivs hit"

                    Case "trigger_file"
                        column.Caption = "BTW-fil"

                    Case "printer"
                        column.Caption = "Skrivare"

                End Select

            Next

            restoreXmlSettings()


        Catch ex As Exception

        End Try
        ' This sits outside the Try so that the grid is enabled again even when binding or
        ' restoring the layout throws.
        gcSF90_Printout_mapped_row_admin.Enabled = True
    End Sub

    Private Sub gvSF90_printout_mapped_row_admin_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles gvSF90_printout_mapped_row_admin.CellValueChanged
        Try

            ' GetDataRow gives Nothing for handles without a DataRow, such as group rows, and the
            ' check below skips those.
            Dim row As DataRow = gvSF90_printout_mapped_row_admin.GetDataRow(e.RowHandle)
            Dim gridrow = gvSF90_printout_mapped_row_admin.GetRow(e.RowHandle)
            If row IsNot Nothing Then
                ' DataRow equality is by reference, so a row edited in several cells is queued
                ' once.
                If Not lstChanged_rows.Contains(row) Then
                    lstChanged_rows.Add(row)
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub gcSF90_Printout_mapped_row_admin_Click(sender As Object, e As EventArgs) Handles gcSF90_Printout_mapped_row_admin.Click
    End Sub
End Class
