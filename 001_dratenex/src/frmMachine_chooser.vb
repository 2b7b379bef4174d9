' Lists machines fetched from the web service, filtered by department, zone and category (each
' defaulting to ALL), and hands the user's choice back in the public Selected_Machine field. That
' field stays Nothing on cancel or when the form is closed without OK. Load runs in a fixed order:
' data is bound first so the grid's columns exist, then the layout handler is configured and
' init_columns applies a saved or default layout, and only then are captions translated. The
' caller reads Selected_Machine after the form closes.
Imports DevExpress.Data

Public Class frmMachine_chooser
    ''' <summary>
    ''' Row font size in points, applied in load_machines; because it is public, a caller can set it
    ''' before the form loads.
    ''' </summary>
    Public Font_size As Single = 8.25
    Dim ttTranslate As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler
    Dim strLayout_name As String = "internal_activities_machine_chooser"
    Dim strDepartment As String
    Dim strZone As String
    Dim strCategory As String
    Public Selected_Machine As String = Nothing
    Public Sub New(Optional strDepartment As String = "ALL", Optional strZone As String = "ALL", Optional strCategory As String = "ALL")
        InitializeComponent()

        Me.strDepartment = strDepartment
        Me.strCategory = strCategory
        Me.strZone = strZone
    End Sub

    Private Sub frmMachine_chooser_Load(sender As Object, e As EventArgs) Handles Me.Load
        ttTranslate.load_translation()

        load_machines()

        lhLayout_handler = New Layout_Handler(gcMachines)
        lhLayout_handler.custom_overview_menu_name = strLayout_name
        lhLayout_handler.custom_user_view = True
        lhLayout_handler.function_name = strLayout_name

        init_columns()

        translate_columns()

        translate_form()
    End Sub

    Private Sub translate_form()
        Try
            btnCancel.Text = tlFensavo.Tl(484)
            btnOk.Text = tlFensavo.Tl(644)
            Text = tlFensavo.Tl(4807)

        Catch ex As Exception
            logg("Exception in frmMachine_chooser - translate_form, message: " & ex.Message)
        End Try
    End Sub

    Private Sub init_columns()
        Try
            ' The overview XML is deleted first, so the existence check below sees only a file
            ' that load_settings wrote in this call, never a stale one from earlier use.
            System.IO.File.Delete(usFensavo.Overview_xml_filename)

            lhLayout_handler.load_settings()

            If System.IO.File.Exists(usFensavo.Overview_xml_filename) Then
                gcMachines.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                ' Default layout: only machine_description and machine_id stay visible, both
                ' read-only, and every other field from the data table is hidden.
                For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvMachines.Columns
                    Select Case column.FieldName
                        Case "machine_description"
                            column.OptionsColumn.AllowEdit = False
                        Case "machine_id"
                            column.OptionsColumn.AllowEdit = False
                        Case Else
                            column.Visible = False
                    End Select
                Next

                gvMachines.BestFitColumns()

                gvMachines.Columns("machine_id").SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_chooser - init_columns, message: " & ex.Message)
        End Try
    End Sub

    Private Sub translate_columns()
        Try
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvMachines.Columns
                ' Captions are looked up by database field name, so they apply whether the layout
                ' was restored or built by default.
                column.Caption = ttTranslate.translate(column.FieldName)
            Next

        Catch ex As Exception
            logg("Exception in frmInternal_activities_start_new - translate_columns, message: " & ex.Message)
        End Try
    End Sub

    Private Sub load_machines()
        Try
            Dim ds As DataSet = objws.fensavo_get_machine_locations_15_2_89(StrCompany_id, StrCompany_key, strDepartment, strZone, strCategory)

            ' When the data set fails the shared validity check, the grid is unbound and shows no
            ' rows rather than leftover data.
            If modShared.ds_is_valid(ds) Then
                gcMachines.DataSource = ds.Tables(0)
            Else
                gcMachines.DataSource = Nothing
            End If

            gvMachines.Appearance.Row.Font = New Drawing.Font("Microsoft Sans Serif", Font_size)

        Catch ex As Exception
            logg("Exception in frmMachine_chooser - load_machines, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Selected_Machine = Nothing
        Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If gvMachines.SelectedRowsCount > 0 Then
                ' GetSelectedRows returns row handles, and only the first one in the array is used
                ' even when several rows are selected.
                Dim index As Integer = gvMachines.GetSelectedRows()(0)
                Selected_Machine = CStr(gvMachines.GetRowCellValue(index, "machine_id"))

                Close()
            Else
                MsgBox("Please select a machine.")
            End If
        Catch ex As Exception
            logg("Exception in frmMachine_chooser - btnOk_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
