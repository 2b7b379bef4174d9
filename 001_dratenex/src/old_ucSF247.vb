' A touch-screen user control for one machine and card number that shows grid data and lets an
' operator look up an existing pallet flag by ID, edit its employee and quantity through an
' on-screen keyboard form, and send the values to a web service. The constructor stores the
' machine and card, sets up a layout handler for the grid, loads translations and then fills the
' grid. Values move from the text editors into one semicolon-joined string that the print button
' sends, and the button reports the service's answer with a short message.
Imports System.ComponentModel
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

Public Class old_ucSF247
    Dim strCard_no As String = ""
    Dim strMachine As String = ""
    Private WithEvents lhLayout_handler As Layout_Handler
    Dim ttTranslate As New Translate_Tables

    Public Property card_no As String
        Get
            Return strCard_no
        End Get
        Set(value As String)
            strCard_no = value
        End Set
    End Property

    Public Property machine As String
        Get
            Return strMachine
        End Get
        Set(value As String)
            strMachine = value
        End Set
    End Property

    ''' <summary>
    ''' The order is needed: the layout handler gets its owner and function name before load_grid
    ''' passes it to restore_xml_settings, and ttTranslate is loaded before load_grid uses it to
    ''' caption columns.
    ''' </summary>
    Sub New(ByVal strMachine_id As String, ByVal strCard_no As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        machine = strMachine_id
        card_no = strCard_no
        lhLayout_handler = New Layout_Handler(gcData_grid)
        lhLayout_handler.Owner = strMachine_id
        lhLayout_handler.function_name = "eTouch_SF247"
        lhLayout_handler.custom_overview_menu_name = "table"
        ttTranslate.load_translation()
        translate_form()
        load_grid()
        teApproved_date.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
    End Sub

    Private Sub translate_form()
        Try
            lblApproved_date.Text = tlFensavo.Tl(5376)
            lblEmployee.Text = tlFensavo.Tl(578)
            lblFlag_ID_prev_op.Text = tlFensavo.Tl(5377)
            lblQuantity.Text = tlFensavo.Tl(2546)
            lblSignature.Text = tlFensavo.Tl(120)
        Catch ex As Exception
            logg("Errors occurred in ucSF247, translate_form, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Any failure here is only logged, so the grid may be left empty or partly configured.
    ''' </summary>
    Private Sub load_grid()
        Dim dsTemp As New DataSet
        Try
            dsTemp = objws.fensavo_get_SF247_grid_data(StrCompany_id, StrCompany_key, machine, card_no)
            ' On a bad status the grid is cleared but the column loops still run.
            If fensavo_ds_status(dsTemp) Then
                gcData_grid.DataSource = dsTemp.Tables("tblData")
            Else
                gcData_grid.DataSource = Nothing
            End If
            ' Every column except record_no is hidden before the saved layout is restored, so
            ' visibility set by the restore is not overwritten here.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvData.Columns
                col.Visible = False
                If col.FieldName = "record_no" Then col.Visible = True
            Next
            restore_xml_settings(gcData_grid, lhLayout_handler, "eTouch_SF247")
            ' Captions are set after the restore, so each column shows the translation of its
            ' field name.
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvData.Columns
                gc.Caption = ttTranslate.translate(gc.FieldName)
            Next

        Catch ex As Exception
            logg("Errors occurred in ucSF247, load_grid, message : " & ex.Message)
        End Try
    End Sub

    Private Sub tePallet_flag_ID_EditValueChanged(sender As Object, e As EventArgs) Handles tePallet_flag_ID.EditValueChanged
    End Sub


    ''' <summary>
    ''' The tap opens the numeric keyboard, and the lookup runs only if the result is numeric. Its
    ''' first row fills the employee, quantity and date editors and clears the signature. A failing
    ''' lookup or conversion is swallowed without logging.
    ''' </summary>
    Private Sub tePallet_flag_ID_MouseDown(sender As Object, e As MouseEventArgs) Handles tePallet_flag_ID.MouseDown
        Dim dsTemp As New DataSet
        get_numerical_integer_value(tePallet_flag_ID, tlFensavo.Tl(5378))
        Try
            If IsNumeric(tePallet_flag_ID.Text) Then
                dsTemp = objws.fensavo_get_SF247_data_by_flag_ID(StrCompany_id, StrCompany_key, CInt(tePallet_flag_ID.Text))

                If ds_is_valid(dsTemp) Then
                    With dsTemp.Tables(0).Rows(0)
                        teEmployee.Text = .Item("employee")
                        teQuantity.Text = .Item("produced_qty")
                        ' Date and time arrive as separate columns and are joined with a space,
                        ' which fits the yyyy-MM-dd HH:mm mask.
                        teApproved_date.Text = .Item("print_date") & " " & .Item("print_time")
                        teApproved_signature.Text = ""
                    End With
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' The control's current text is offered as the starting value, and whatever ret_string holds
    ''' afterwards, even empty, replaces it.
    ''' </summary>
    Private Sub get_string_value(ByRef ctrl As Control, header As String)
        Dim ret_string As String = ""
        Dim frmTemp As New frmKeyboard
        Try
            frmTemp.show_input_form(ret_string, "tabpInput_long_text",
                                    tlFensavo, Nothing, Nothing, 200,
                                    "Fensavo - eTouch", header, , , , "", , , ctrl.Text, , , , , , , ,
                                    , , )
            ctrl.Text = ret_string
        Catch ex As Exception
            logg("Errors occurred in get_string_value, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Anything that is not numeric after the keyboard closes clears the control. For example, "12"
    ''' is kept but an empty entry gives "", and the caller's IsNumeric check then skips the lookup.
    ''' </summary>
    Private Sub get_numerical_integer_value(ByRef ctrl As Control, header As String)
        Dim ret_value As String
        Dim frmTemp As New frmKeyboard
        Try
            frmTemp.show_input_form(ret_value, "tabpInput_numeric_only",
                                    tlFensavo, Nothing, Nothing, 200,
                                    "Fensavo - eTouch", header, , , , "", , , ctrl.Text, , , , , , , True,
                                    , , )
            If IsNumeric(ret_value) Then
                ctrl.Text = ret_value.ToString
            Else
                ctrl.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in get_numerical_value, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The text is stored exactly as typed, so a comma decimal such as "12,5" survives here and is
    ''' converted only when printing.
    ''' </summary>
    Private Sub get_numerical_double_value(ByRef ctrl As Control, header As String)
        Dim ret_value As String
        Dim frmTemp As New frmKeyboard
        Try
            frmTemp.show_input_form(ret_value, "tabpInput_numeric_only",
                                    tlFensavo, Nothing, Nothing, 200,
                                    "Fensavo - eTouch", header, , , , "", , , ctrl.Text, , , , , , , True,
                                    , , )
            If IsNumeric(ret_value) Then
                ctrl.Text = ret_value
            Else
                ctrl.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in get_numerical_double_value, message : " & ex.Message)
        End Try
    End Sub

    Private Sub teEmployee_EditValueChanged(sender As Object, e As EventArgs) Handles teEmployee.EditValueChanged
    End Sub

    Private Sub teEmployee_MouseDown(sender As Object, e As MouseEventArgs) Handles teEmployee.MouseDown
        get_string_value(teEmployee, tlFensavo.Tl(578))
    End Sub

    Private Sub teQuantity_MouseDown(sender As Object, e As MouseEventArgs) Handles teQuantity.MouseDown
        get_numerical_double_value(teQuantity, tlFensavo.Tl(1244))
    End Sub

    ''' <summary>
    ''' This builds five fields, each ending in a semicolon: flag ID, employee, quantity with commas
    ''' changed to points, approved date reformatted with seconds (14:30 becomes 14:30:00), and
    ''' signature.
    ''' </summary>
    Private Sub btnPrint_standard_Click(sender As Object, e As EventArgs) Handles btnPrint_standard.Click
        Dim FieldRows As String
        Dim ret As String = "error"
        Try
            ' If CDate cannot parse the date, for example when it is empty, the exception is
            ' swallowed, ret stays "error" and the failure message appears.
            FieldRows = tePallet_flag_ID.Text & ";" & teEmployee.Text & ";" & teQuantity.Text.Replace(",", ".") & ";" & Format(CDate(teApproved_date.Text), "yyyy-MM-dd HH:mm:ss") & ";" & teApproved_signature.Text & ";"
            ret = objws.fensavo_create_new_SF90_flag_from_old_flag(StrCompany_id, StrCompany_key, FieldRows)
        Catch ex As Exception
        End Try
        ' Only a case-insensitive "OK" counts as success; any other reply shows the failure text.
        If UCase(ret) = "OK" Then
            show_three_second_message(tlFensavo.Tl(5438), Me.ParentForm)
        Else
            show_three_second_message(tlFensavo.Tl(5439), Me.ParentForm)
        End If
    End Sub
End Class
