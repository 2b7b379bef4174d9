''' <summary>
''' A dialog that lets the user find orders by tool text and pick one of them. The constructor binds
''' a layout handler to the grid and sets its per-user and default settings files. Search asks objws
''' for orders, fills the grid and shows a fixed set of columns, then applies any saved layout. OK
''' copies machine, part, tool and end time from the first selected row into read-only properties,
''' sets Selected and closes. Callers should read those values only after the dialog closes and only
''' when Selected is True.
''' </summary>
Public Class frmGet_order_for_saved_point
    Private ttTranslate As Translate_Tables = New Translate_Tables
    Private WithEvents lhLayout As Layout_Handler
    ''' <summary>
    ''' Stays False unless OK finishes with a row selected, so Cancel or closing the window any
    ''' other way leaves it False.
    ''' </summary>
    Private _selected As Boolean = False
    Private _selectedPart_no As String
    Private _selectedMachine_id As String
    ''' <summary>
    ''' Holds Date.MinValue until OK sets it.
    ''' </summary>
    Private _selectedTime As Date
    Private _selectedTool_id As String

    ReadOnly Property Selected As Boolean
        Get
            Return Me._selected
        End Get
    End Property
    ReadOnly Property Part_no As String
        Get
            Return Me._selectedPart_no
        End Get
    End Property
    ReadOnly Property Machine_id As String
        Get
            Return Me._selectedMachine_id
        End Get
    End Property
    ReadOnly Property Time As Date
        Get
            Return Me._selectedTime
        End Get
    End Property
    ReadOnly Property Tool_id As String
        Get
            Return Me._selectedTool_id
        End Get
    End Property

    Sub New()

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate.load_translation()

        lhLayout = New Layout_Handler(gcOrders)
        lhLayout.Owner = usFensavo.Username
        lhLayout.function_name = "order_for_saved_point"
        lhLayout.custom_overview_menu_name = "table"
        lhLayout.forced_admin_rights = True
        ' The user name is appended right after the base name with no separator, so user "op1"
        ' gets "order_for_saved_pointop1.xml".
        lhLayout.Functionspecific_settings_file = IO.Directory.GetCurrentDirectory & "\user_files\eTouch_XML\order_for_saved_point" & usFensavo.Username & ".xml"
        lhLayout.alternative_standard_settings_file = IO.Directory.GetCurrentDirectory & "\user_files\eTouch_XML\default_order_for_saved_point.xml"

    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        Try
            If Not String.IsNullOrEmpty(teTool.Text) Then

                ' The tool text goes to the service as typed, and the checkbox state is sent as an
                ' extra filter flag.
                Dim ds As DataSet = objws.fensavo_get_orders_for_saved_point(StrCompany_id, StrCompany_key, teTool.Text, ceOnly_p_order.Checked)

                If ds_is_valid(ds) Then

                    gcOrders.DataSource = ds.Tables(0)
                    ' Every column first gets a translated caption and is hidden, so only the five
                    ' columns named below end up visible.
                    For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvOrders.Columns
                        column.Caption = ttTranslate.translate(column.FieldName)
                        column.Visible = False
                    Next
                    gvOrders.Columns.Item("machine_id").Visible = True
                    gvOrders.Columns.Item("work_order_no").Visible = True
                    gvOrders.Columns.Item("part_no").Visible = True
                    gvOrders.Columns.Item("start_time").Visible = True
                    gvOrders.Columns.Item("end_time").Visible = True
                    ' The same format is applied to both times so that start and end times display
                    ' alike.
                    gvOrders.Columns.Item("start_time").DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss"
                    gvOrders.Columns.Item("end_time").DisplayFormat.FormatString = "yyyy-MM-dd HH:mm:ss"
                    gvOrders.BestFitColumns()
                    ' Runs after the visibility and widths are set, so a saved layout file
                    ' overrides those choices.
                    restore_xml_settings(gcOrders, lhLayout)

                Else
                    MsgBox("Inga ordrar hittades för verktyg " & Me.teTool.Text, MsgBoxStyle.Information, "Sök")
                    ' Clearing the grid stops rows from an earlier search being picked with OK.
                    gcOrders.DataSource = Nothing
                End If

            Else
                MsgBox("Var god ange verktyg.", MsgBoxStyle.Information, "Sök")
            End If
        Catch ex As Exception
            ' Errors are only logged, and the user gets no message.
            logg("Exception in frmGet_order_for_saved_point - btnSearch_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub frmGet_order_for_saved_point_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)

        Try

            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                ' Lets the handler load its settings before the layout files are checked.
                lhLayout_handler.load_settings()
            End If


            ' The per-user file takes priority over the default file; if neither exists, the grid
            ' keeps the layout set during the search.
            If My.Computer.FileSystem.FileExists(lhLayout_handler.Functionspecific_settings_file) Then
                logg("frmProduction_settings_input_form - restore_xml_settings, use specific settings.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.Functionspecific_settings_file)
            ElseIf My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) Then
                logg("frmProduction_settings_input_form - restore_xml_settings, use default settings.", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                gcTable.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            End If
        Catch ex As Exception
            logg("Errors occurred in frmProduction_settings_input_form - restore_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Set explicitly so the caller sees no selection.
        _selected = False
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        Try
            ' Only the first selected row is used, even when several rows are selected.
            If Me.gvOrders.SelectedRowsCount > 0 Then
                ' Get the selected row
                Me._selectedMachine_id = IIf(IsDBNull(gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "machine_id")), "", gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "machine_id"))
                ' A DBNull cell becomes an empty string, so callers never get DBNull from these
                ' properties.
                Me._selectedPart_no = IIf(IsDBNull(gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "part_no")), "", gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "part_no"))
                Me._selectedTool_id = IIf(IsDBNull(gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "tool_id")), "", gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "tool_id"))
                ' A missing end time falls back to the current time; IIf evaluates both branches,
                ' so Now() and the cell read both run every time.
                Me._selectedTime = IIf(IsDBNull(gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "end_time")), Now(), gvOrders.GetRowCellValue(gvOrders.GetSelectedRows()(0), "end_time"))

                Me._selected = True
                ' The form closes only after all values are stored, so the caller sees a complete
                ' selection.
                Me.Close()
            Else
                MsgBox("Välj den order som ska sparas.", MsgBoxStyle.Information, "Spara")
            End If

        Catch ex As Exception
            logg("Exception in frmGet_order_for_saved_point - btnOk_click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

End Class
