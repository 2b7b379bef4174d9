''' <summary>
''' Shows one machine's SF98 process data twice: a read-only grid and an editable grid, each fed
''' from its own copy of one DataSet fetched from the web service. Load places the grids, styles the
''' buttons for the calling application and then fetches. company_id, company_key and machine_id
''' must be set before the form is shown, because load_grids passes them to the service. Selecting a
''' row in the editable grid marks it with edited = 1. The update button sends back only the marked
''' rows and then reloads both grids.
''' </summary>
Public Class frmSF98_show_OPC_values
    ''' <summary>
    ''' Reference grid holding the values as fetched. It has no WithEvents because none of its
    ''' events are handled, and Load turns off its editing only after load_grids has run.
    ''' </summary>
    Dim OPC_list_static As New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "overview")
    ''' <summary>
    ''' WithEvents is needed so that OPC_list_editable_Row_Selected can flag rows through its
    ''' RowSelected event.
    ''' </summary>
    Private WithEvents OPC_list_editable As New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "overview")
    ''' <summary>
    ''' Compared in upper case by init_GUI. When it is left empty, neither CLIENT nor ETOUCH styling
    ''' is applied, and the single-value button stays hidden.
    ''' </summary>
    Dim strApplication_using_me As String = ""
    Dim strMachine_id As String = ""
    Dim strCompany_id As String
    Dim strCompany_key As String
    Public Property company_id() As String
        Get
            Return strCompany_id
        End Get
        Set(ByVal Value As String)
            strCompany_id = Value
        End Set
    End Property
    Public Property company_key() As String
        Get
            Return strCompany_key
        End Get
        Set(ByVal Value As String)
            strCompany_key = Value
        End Set
    End Property
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal Value As String)
            strMachine_id = Value
        End Set
    End Property
    Public Property application_using_me() As String
        Get
            Return strApplication_using_me
        End Get
        Set(ByVal Value As String)
            strApplication_using_me = Value
        End Set
    End Property
    ''' <summary>
    ''' The helpers called here catch and log their own errors, so a failure in one step still lets
    ''' the later steps run. init_grids must run before load_grids so the grids already have their
    ''' parent group boxes when data is bound.
    ''' </summary>
    Private Sub frmSF98_show_OPC_values_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            translate_form()
            init_grids()
            init_GUI()
            load_grids()
            OPC_list_static.gvGrid_view.OptionsBehavior.Editable = False
        Catch ex As Exception
            logg("Errors occurred in frmSF98_show_OPC_values_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Each caption is looked up in the translation table by id. An exception stops the remaining
    ''' captions, which then keep their designer text.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(4877)
            Me.btnSF98_update_values.Text = tlFensavo.Tl(3818)
            Me.btnSF98_cancel.Text = tlFensavo.Tl(484)
            Me.gbpSF98Process_values_editable.Text = tlFensavo.Tl(164)
            Me.gbpSF98Process_values_static.Text = tlFensavo.Tl(414)
            Me.btnSF98_fontsize.Text = tlFensavo.Tl(1604)
            Me.btnSF98_update_value.Text = tlFensavo.Tl(3817)
        Catch ex As Exception
            logg("Errors occurred in frmSF98_show_OPC_values, translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub load_grids()
        Dim dtsOPC_data As New DataSet
        Dim dtsOPC_data_copy As New DataSet
        ' A loading caption is shown while the service call blocks, and Refresh forces it to paint
        ' first. The normal title is put back after the Try block, so it is restored even if the
        ' fetch fails.
        Me.Text = tlFensavo.Tl(1817)
        Me.Refresh()
        Me.SuspendLayout()
        Try
            tlTable.load_translation()
            dtsOPC_data = objws.fensavo_get_sf98_data(strCompany_id, strCompany_key, machine_id)
            ' The copy gives the editable grid its own DataTable. Cell edits and edited flags then
            ' never reach the static grid, which keeps showing what the service returned.
            dtsOPC_data_copy = dtsOPC_data.Copy()
            With Me.OPC_list_static
                .function_name = "SF98_OPC_Values_static"
                .data_source = Nothing
                .data_source = dtsOPC_data.Tables(0)
                .translate()
            End With
            With OPC_list_editable
                .function_name = "SF98_OPC_Values_editable"
                .enable_etouch_data_entry = True
                .data_source = Nothing
                .data_source = dtsOPC_data_copy.Tables(0)
                ' Both grids are translated and have their saved layout restored only after both
                ' have a data source. This sequence runs on the first load and again on every
                ' reload after an update.
                OPC_list_static.translate()
                OPC_list_editable.translate()
                ' The column is only hidden and stays in the table, so ImportRow in the update
                ' handler still sends ompp_record_no to the service with each edited row.
                .hide_column("ompp_record_no")
                OPC_list_static.hide_column("ompp_record_no")
                OPC_list_static.restore_xml_settings(True)
                OPC_list_editable.restore_xml_settings(True)
            End With
        Catch ex As Exception
            logg("Errors occurred in frmSF98_show_OPC_values, load_grids, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Me.Text = tlFensavo.Tl(4877)
        Me.ResumeLayout()
        ' This runs outside the Try block, so the grid is made editable even when the fetch
        ' failed.
        OPC_list_editable.gvGrid_view.OptionsBehavior.Editable = True
    End Sub
    ''' <summary>
    ''' Selecting a row is enough to flag it, whether or not a value changes. For example, selecting
    ''' rows 3 and 5 sends both rows on update. If the table has no edited column, the exception is
    ''' only logged.
    ''' </summary>
    Private Sub OPC_list_editable_Row_Selected(sender As Object, e As EventArgs) Handles OPC_list_editable.RowSelected
        Try
            OPC_list_editable.get_selected_row().Item("edited") = 1
        Catch ex As Exception
            logg("Errors occurred in OPC_list_editable_Row_Selected, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub init_grids()
        Try
            Me.OPC_list_static.Parent = gbpSF98Process_values_static
            Me.OPC_list_static.Location = New Point(10, 20)
            Me.OPC_list_static.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                        Or AnchorStyles.Left) _
                        Or AnchorStyles.Right), AnchorStyles)
            ' The grid sits at a 10 px left margin and 20 px top margin, with a width of box minus
            ' 20 and a height of box minus 35. For example, a 400x300 box gives a 380x265 grid.
            ' The four-side anchor keeps these margins when the box resizes.
            Me.OPC_list_static.Size = New Point(gbpSF98Process_values_static.Size.Width - 20, gbpSF98Process_values_static.Size.Height - 35)
            Me.OPC_list_editable.Parent = gbpSF98Process_values_editable
            Me.OPC_list_editable.Location = New Point(10, 20)
            Me.OPC_list_editable.Anchor = CType((((AnchorStyles.Top Or AnchorStyles.Bottom) _
                        Or AnchorStyles.Left) _
                        Or AnchorStyles.Right), AnchorStyles)
            Me.OPC_list_editable.Size = New Point(gbpSF98Process_values_editable.Size.Width - 20, gbpSF98Process_values_editable.Size.Height - 35)
        Catch ex As Exception
            logg("Errors occurred in frmSF98_show_OPC_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub init_GUI()
        Try
            ' Hidden by default, so only the ETOUCH branch shows the single-value button.
            btnSF98_update_value.Visible = False
            If UCase(application_using_me) = "CLIENT" Then
                Me.btnSF98_cancel.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Me.btnSF98_update_values.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
                Me.btnSF98_fontsize.Font = New Font("Microsoft Sans Serif", 10, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

                ' Cancel shrinks by 20 and the other two buttons copy its new height. For example,
                ' 60 becomes 40 for all three.
                Me.btnSF98_cancel.Height = btnSF98_cancel.Height - 20
                Me.btnSF98_update_values.Height = btnSF98_cancel.Height
                Me.btnSF98_fontsize.Height = btnSF98_cancel.Height

            ElseIf UCase(application_using_me) = "ETOUCH" Then
                btnSF98_update_value.Visible = True
                Me.btnSF98_cancel.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                Me.btnSF98_update_values.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                Me.btnSF98_fontsize.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                Me.btnSF98_update_value.Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            End If
        Catch ex As Exception
            logg("Errors occurred in frmSF98_show_OPC_values, init_GUI, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnSF98_cancel_Click(sender As Object, e As EventArgs) Handles btnSF98_cancel.Click
        ' Closes the form without sending anything, so flagged rows that were never sent are lost.
        Me.Dispose()
    End Sub
    Private Sub btnSF98_edit_Click(sender As Object, e As EventArgs) Handles btnSF98_update_values.Click
        Dim dtsUpdated_values As New DataSet
        Dim dtrUpdated As DataRow()
        Dim OPC_data_update_from_dlg As String = ""
        Dim blnCall_failed As Boolean = False
        Try
            ' This filter depends on the flags set in OPC_list_editable_Row_Selected. The static
            ' grid is never consulted.
            dtrUpdated = OPC_list_editable.data_source.select("edited = 1")
            ' The schema is cloned from the first match only when there are matches. When nothing
            ' is flagged, Tables.Count stays 0, the service is never called, and the empty reply
            ' takes the reload path.
            If Not IsNothing(dtrUpdated) AndAlso dtrUpdated.Length > 0 Then dtsUpdated_values.Tables.Add(dtrUpdated(0).Table.Clone())
            For Each dtrRow As DataRow In dtrUpdated
                dtsUpdated_values.Tables(0).ImportRow(dtrRow)
            Next
            If dtsUpdated_values.Tables.Count > 0 Then OPC_data_update_from_dlg = objws.fensavo_update_OPC_data(strCompany_id, strCompany_key, dtsUpdated_values)
        Catch ex As Exception
            blnCall_failed = True
            logg("Errors occurred in btnSF98_edit_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' An empty reply counts the same as "OK". When the code above threw, the message is shown
        ' instead. Otherwise both grids are reloaded from the service, which clears the edited
        ' flags.
        If Not blnCall_failed AndAlso (UCase(OPC_data_update_from_dlg) = "OK" Or OPC_data_update_from_dlg = "") Then
            load_grids()
        Else
            MsgBox(tlFensavo.Tl(1172) & vbNewLine & tlFensavo.Tl(318), MsgBoxStyle.Exclamation, "Fensavo")
        End If
    End Sub
    ''' <summary>
    ''' The numeric-only keyboard returns the new size. A cancelled or non-numeric reply fails
    ''' IsNumeric and leaves both grids unchanged.
    ''' </summary>
    Private Sub btnSF98_fontsize_Click(sender As Object, e As EventArgs) Handles btnSF98_fontsize.Click
        Dim frmMyKeyboard As New frmKeyboard
        Dim strReturn_Svar As String
        Try
            frmMyKeyboard.show_input_form(strReturn_Svar, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(2629), tlFensavo.Tl(2629), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            If IsNumeric(strReturn_Svar) Then
                ' Both grids get the same size so that their rows stay comparable side by side.
                OPC_list_editable.character_size = strReturn_Svar
                OPC_list_static.character_size = strReturn_Svar
            End If
        Catch ex As Exception
            logg("Errors occurred in btnSF98_fontsize_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnSF98_update_value_Click(sender As Object, e As EventArgs) Handles btnSF98_update_value.Click
        Dim frmMyKeyboard As New frmKeyboard
        Dim strReturn_Svar As String
        Try
            frmMyKeyboard.show_input_form(strReturn_Svar, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Ange värde", "Ange värde", 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' The typed number goes into the editable grid's last selected row and column.
            ' Non-numeric input is dropped without any message.
            If IsNumeric(strReturn_Svar) Then OPC_list_editable.update_value_from_eTouch(OPC_list_editable.last_row_selected, strReturn_Svar, OPC_list_editable.last_column_selected)
        Catch ex As Exception
            logg("Errors occurred in btnSF98_update_value_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
