''' <summary>
''' A user control that lists the materials for a selected work-order card in a grid and can show
''' that card's texts in a label. Setting any of the three selection properties reloads the grid.
''' The reload chooses a web-service call by ERP connection type, and clears the grid while any
''' selection is blank. update_sf129_texts reloads the grid, joins the texts returned for the card
''' into the label, and then styles the label from per-machine font settings.
''' </summary>
Public Class ucSF129
    Private dsSF129_materials As New DataSet
    ''' <summary>
    ''' All three selection fields start empty, so any reload before all three are set only clears
    ''' the grid.
    ''' </summary>
    Private strLast_card_no_selected As String = ""
    Private strLast_op_selected As String = ""
    Private strErp_connection_type As String = ""
    Property op_selected As String
        Get
            Return strLast_op_selected
        End Get
        Set(value As String)
            strLast_op_selected = value
            reload_sf129_material_grid()
        End Set
    End Property
    Property card_no_selected As String
        Get
            Return strLast_card_no_selected
        End Get
        Set(value As String)
            strLast_card_no_selected = value
            reload_sf129_material_grid()
        End Set
    End Property
    Property erp_connection_type As String
        Get
            Return strErp_connection_type
        End Get
        Set(value As String)
            strErp_connection_type = value
            reload_sf129_material_grid()
        End Set
    End Property
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(last_card_no_selected As String, last_op_selected As String, erp_connectiontype As String)
        ' This call is required by the designer.
        InitializeComponent()
        card_no_selected = last_card_no_selected
        op_selected = last_op_selected
        erp_connection_type = erp_connectiontype
        reload_sf129_material_grid()
    End Sub
    ''' <summary>
    ''' The field initializer runs before the constructor body, so strMachine_id must already be set
    ''' when the control is created.
    ''' </summary>
    Public WithEvents ucSF129_materials As New ucOverviewTable(0, "etSF129_materials_" & strMachine_id)
    Private Sub reload_sf129_material_grid()
        Try
            ' Clearing first means an early exit or a caught error leaves an empty grid rather
            ' than the previous card's rows.
            ucSF129_materials.data_source = Nothing
            If strLast_card_no_selected = "" Or erp_connection_type = "" Or strLast_op_selected = "" Then Exit Sub
            ' "1" uses the 2_5 call and "0" the 3_0 call. Only "3" passes the op and the type, and
            ' it sends the card number twice. Any other type falls back to 3_0.
            If strErp_connection_type = "1" Then
                dsSF129_materials = objws.fensavo_get_work_order_materials_2_5(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strLast_card_no_selected))

            ElseIf strErp_connection_type = "0" Then
                dsSF129_materials = objws.fensavo_get_work_order_materials_3_0(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strLast_card_no_selected))

            ElseIf strErp_connection_type = "3" Then
                dsSF129_materials = objws.fensavo_get_work_order_materials_15_2_161(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strLast_card_no_selected), Trim(strLast_card_no_selected), Trim(strErp_connection_type), Trim(strLast_op_selected))
            Else
                dsSF129_materials = objws.fensavo_get_work_order_materials_3_0(Trim(StrCompany_id), Trim(StrCompany_key), Trim(strLast_card_no_selected))

            End If
            ' When ds_is_valid rejects the result, the grid stays empty. Otherwise the first table
            ' is bound before it is translated and its saved layout restored.
            If ds_is_valid(dsSF129_materials) Then
                ucSF129_materials.data_source = dsSF129_materials.Tables(0)
                ucSF129_materials.translate()
                ucSF129_materials.restore_xml_settings(True)
            Else
                ucSF129_materials.data_source = Nothing
            End If

        Catch ex As Exception
            ' Errors are logged and not rethrown, so callers such as the property setters never
            ' see them.
            logg("Errors occurred in reload_sf129_material_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
    Private Sub update_sf129_texts()
        Dim card_no_texts As String
        Dim op_no_texts As String
        Dim ds_texts As New DataSet
        Try
            reload_sf129_material_grid()

            If Trim(card_no_selected) <> "" Then

                ' The untrimmed card number is sent here, while the grid calls trim it.
                ds_texts = objws.fensavo_get_SF129_texts(StrCompany_id, StrCompany_key, card_no_selected)
                If ds_is_valid(ds_texts) Then
                    For Each row As DataRow In ds_texts.Tables(0).Rows
                        ' op_no_texts starts as Nothing, which VB concatenates and compares as "".
                        ' For rows "A" and "B" it ends as "A", newline, "B", newline.
                        op_no_texts = op_no_texts & row(0).ToString & vbNewLine
                    Next
                End If
                If op_no_texts <> "" Then
                    ' That example becomes "A", "B", a blank line, then "-----", each on its own
                    ' line.
                    card_no_texts = card_no_texts & op_no_texts & vbNewLine & "-----" & vbNewLine

                End If
            End If

            ' The font is only applied when there is text. A blank result clears the label and
            ' leaves its font unchanged.
            If Len(Trim(card_no_texts)) > 0 Then
                lblSF129_text.Text = card_no_texts
                set_SF129_font()

            Else
                lblSF129_text.Text = ""

            End If

        Catch ex As Exception
            logg("Errors occurred in update_sf128_texts, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
    Private Sub set_SF129_font()
        Dim strFont_face As String
        Dim strFont_size As String = ""
        Dim dblFont_size As Double
        Dim bmFont_bold As Boolean = False
        Dim bmFont_underline As Boolean = False
        Dim bmFont_italics As Boolean = False

        Try
            strFont_face = get_multitable_value("SF129_font_" & strMachine_id, "font_name")
            If strFont_face = "" Then
                strFont_face = Drawing.SystemFonts.DefaultFont.SystemFontName
            End If
            ' Each flag is set only for a stored value of "true" in any letter case. Anything
            ' else, including blank, means off.
            If UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_bold")) = "TRUE" Then
                bmFont_bold = True
            Else
                bmFont_bold = False
            End If
            If UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_underline")) = "TRUE" Then
                bmFont_underline = True
            Else
                bmFont_underline = False
            End If
            If UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_italics")) = "TRUE" Then
                bmFont_italics = True
            Else
                bmFont_italics = False

            End If
            strFont_size = UCase(get_multitable_value("SF129_font_" & strMachine_id, "font_size"))

            ' A blank or non-numeric size falls back to 20. "14.5" gives 14.5, which is passed as
            ' a Single.
            If strFont_size <> "" Then
                If IsNumeric(strFont_size) Then
                    dblFont_size = strFont_size
                Else
                    dblFont_size = 20
                End If
            Else
                dblFont_size = 20
            End If

            Dim f As FontStyle
            ' Nothing is FontStyle.Regular (0), so the Or steps build combinations such as Bold Or
            ' Italic.
            f = Nothing
            If bmFont_bold = True Then
                f = FontStyle.Bold

            End If
            If bmFont_underline = True Then
                f = f Or FontStyle.Underline

            End If
            If bmFont_italics = True Then
                f = f Or FontStyle.Italic

            End If
            ' If the Font constructor throws, for example on a non-positive size, the error is
            ' logged and the label keeps its old font.
            Dim txtFont As New Drawing.Font(strFont_face, CSng(dblFont_size), f)
            lblSF129_text.Font = txtFont
        Catch ex As Exception
            logg("Errors occurred in set_SF129_font, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
End Class
