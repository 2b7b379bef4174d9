''' <summary>
''' Records one material movement against a material card for a machine: a refill (IN), a withdrawal
''' (OUT) or a scrapping (SCRAP). show_form copies the caller's context into fields and then loads
''' the card from the web service, which sets bolTraceable and the info text. It then lays out the
''' controls for the routine and traceability, sets the captions and shows the form modally. The
''' button handlers fill the text boxes through frmKeyboard pickers, and the warehouse picker also
''' sets dblWarehouse_qty, which the OUT quantity step depends on. btnReport_Click checks the input
''' for the routine, makes one service call and disposes the form only on an "OK" reply. Most errors
''' are logged through logg and not passed on to the caller.
''' </summary>
Public Class frmMaterial_reporting
    Dim strMachine_id As String = ""
    Dim strStop_reason_category As String = ""
    Dim strPart_no As String = ""
    Dim strCard_no As String = ""
    ''' <summary>
    ''' Holds the routine in upper case, so the checks against "IN", "OUT" and "SCRAP" match
    ''' whatever case the caller used. Any other value keeps the designer layout and sends nothing
    ''' on report, which ends in the generic error message.
    ''' </summary>
    Dim strRoutine As String = ""
    Dim strHeader As String = ""
    ''' <summary>
    ''' Stock balance of the location picked in the warehouse grid. It stays 0.0 until a pick is
    ''' made, and the OUT quantity step refuses to run while it is 0.0.
    ''' </summary>
    Dim dblWarehouse_qty As Double = 0.0
    ''' <summary>
    ''' Set only by load_material_card_info. It stays False if the card lookup fails, so the batch
    ''' controls are then hidden.
    ''' </summary>
    Dim bolTraceable As Boolean = False
    Dim strErp_reporting_resource As String = ""
    Dim pDr_row As DataRow
    Dim wo As String
    Dim op_no As Integer
    Dim part_no As String

    Public Sub show_form(card_no As String, strPart As String, machine_id As String, strCategory As String, routine As String, header As String, erp_reporting_resource As String, dr As DataRow)
        Try
            strMachine_id = machine_id
            strStop_reason_category = strCategory
            strPart_no = strPart
            strCard_no = card_no
            ' Upper-casing here lets every later comparison use upper-case literals.
            strRoutine = UCase(routine)
            strHeader = header
            strErp_reporting_resource = erp_reporting_resource
            pDr_row = dr

            assign_data_row_values()
            load_material_card_info(card_no, strPart_no)

            ' prepare_form reads bolTraceable, which load_material_card_info has set, so
            ' the batch fields follow the material card.
            prepare_form()
            translate_form()

            ' Blocks until the form is disposed by btnReport_Click (after a successful report) or
            ' by btnCancel_Click.
            ShowDialog()

        Catch ex As Exception
            ' Catches exceptions from the setup and from the modal session. They are logged with a
            ' stack trace and not rethrown, so the caller cannot tell a failure from a normal
            ' close.
            logg("Errors occurred in show_form, message : " & ex.Message & vbCrLf & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub

    Private Sub assign_data_row_values()
        Try
            'no datarow
        Catch ex As Exception
            logg("Errors occurred in assign_data_row_values, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub prepare_form()
        Try
            lblMaterial_reporting_head.Text = strHeader

            ' Only hides these controls. Nothing makes them visible again, so a traceable card
            ' relies on the designer's default visibility.
            If bolTraceable = False Then
                txtBatch_no.Visible = False
                lblBatch_no.Visible = False
                btnMaterial_reporting_batch_no.Visible = False
            End If

            ' IN hides the scrap-reason controls and shows the free-text location picture. OUT and
            ' SCRAP hide that picture and give the location box the batch box's size. OUT leaves
            ' the scrap-reason controls visible, but its report call never reads them.
            If strRoutine = "IN" Then
                btnMaterial_reporting_scrap_reason.Visible = False
                lblMaterial_reporting_scrap_reason.Visible = False
                txtMaterial_reporting_scrap_reason.Visible = False
                picWarehouse_user_defined.Visible = True
                ' Each known routine replaces the caller's header, so strHeader stays on screen
                ' only for an unrecognised routine.
                lblMaterial_reporting_head.Text = tlFensavo.Tl(3462) 'Påfyllnad av material
            ElseIf strRoutine = "OUT" Then
                picWarehouse_user_defined.Visible = False
                txtWarehouse_location.Size = New Size(txtBatch_no.Size.Width, txtBatch_no.Size.Height)
                lblMaterial_reporting_head.Text = tlFensavo.Tl(6290) 'Utleverans av material
            ElseIf strRoutine = "SCRAP" Then
                picWarehouse_user_defined.Visible = False
                txtWarehouse_location.Size = New Size(txtBatch_no.Size.Width, txtBatch_no.Size.Height)
                lblMaterial_reporting_head.Text = tlFensavo.Tl(65) 'Kassation av material
            End If
        Catch ex As Exception
            logg("Errors occurred in prepare_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub translate_form()
        Try
            lblWarehouse_location.Text = tlFensavo.Tl(1325) 'Lagerplats
            lblBatch_no.Text = tlFensavo.Tl(1249) 'Batchnummer
            lblQty.Text = tlFensavo.Tl(574) 'Antal
            btnReport.Text = tlFensavo.Tl(588) 'Rapportera
            btnCancel.Text = tlFensavo.Tl(484) 'Avbryt
            Me.Text = tlFensavo.Tl(1591) 'Materialrapportering
            lblMaterial_reporting_scrap_reason.Text = tlFensavo.Tl(2607) 'Kassationsorsak
        Catch ex As Exception
            logg("Errors occurred in translate_form, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub load_material_card_info(strCard_no As String, strPart_no As String)
        Dim ds_material_card As New DataSet

        Try
            ' Refreshes objws through the local proxy before the call. The other service-calling
            ' handlers repeat this step.
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ds_material_card = objws.fensavo_get_material_reporting_info_20_0_2(StrCompany_id, StrCompany_key, strCard_no, strMachine_id)

            ' Only the first row of the first table is read after ds_is_valid accepts the DataSet.
            If ds_is_valid(ds_material_card) = True Then

                ' The batch line is written only when the card carries a non-blank batch number.
                ' The later lines append to whatever this leaves in txtInfo.
                If Trim(ds_material_card.Tables(0).Rows(0).Item("batch_no")) <> "" Then
                    txtInfo.Text = tlFensavo.Tl(1249) & ":" & ds_material_card.Tables(0).Rows(0).Item("batch_no") & vbCrLf
                End If
                ' An art_sparbar value of exactly "0" means the card is not traceable; any other
                ' value counts as traceable.
                bolTraceable = IIf(ds_material_card.Tables(0).Rows(0).Item("art_sparbar") = "0", False, True)

                txtInfo.Text = txtInfo.Text & tlFensavo.Tl(1594) & ":" & ds_material_card.Tables(0).Rows(0).Item("part_no") & vbCrLf 'Artikelnr
                txtInfo.Text = txtInfo.Text & tlFensavo.Tl(107) & LCase(tlFensavo.Tl(19)) & ":" & ds_material_card.Tables(0).Rows(0).Item("part_desc") & vbCrLf 'Beskrivning

            Else
                ' When no valid card comes back, bolTraceable keeps its previous value (False on
                ' first use).
                txtInfo.Text = "***" & tlFensavo.Tl(1599) & "***" 'Materialkort kunde inte hittas.
            End If
        Catch ex As Exception
            logg("Errors occurred in load_material_card_info, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnMaterial_reporting_warehouse_location_Click(sender As Object, e As EventArgs) Handles btnMaterial_reporting_warehouse_location.Click
        Dim frmKey As New frmKeyboard
        Dim str_lagerplats As String = ""
        Dim al_select_fields As New ArrayList
        Dim al_column_headers As New ArrayList
        Dim arrstr() As String
        Dim ds_warehouse_location As New DataSet

        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If

        Try

            logg("btnMaterial_reporting_warehouse_location_Click : Part_no [" & strPart_no & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")

            ' For the one ERP system named in this test, no lookup is made, and the picker
            ' receives an empty DataSet.
            If UCase(strErp_system_used) <> "PYRAMID" Then
                ds_warehouse_location = objws.fensavo_get_warehouse_location_from_Monitor_with_qty_by_part_no(strPart_no)
            End If

            al_select_fields.Add("lp_plats")
            al_select_fields.Add("lp_saldo")

            al_column_headers.Add("lp_plats")
            al_column_headers.Add("lp_saldo")

            ' The picker writes the chosen row back into str_lagerplats. The split below expects
            ' the location and balance joined by ':'.
            frmKey.show_input_form(str_lagerplats, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(172) & " " & LCase(tlFensavo.Tl(1325)), 0, 0, ds_warehouse_location, "", al_column_headers, al_select_fields, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

            ' For example, "A12:40" sets dblWarehouse_qty to 40 and str_lagerplats to "A12". The
            ' balance is stored before the empty check below, so it changes even when the text box
            ' keeps its old location.
            arrstr = divide(str_lagerplats, ":")
            dblWarehouse_qty = arrstr(1) 'Lagersaldo
            str_lagerplats = arrstr(0) 'Faktiskt lagerställe

            If str_lagerplats <> "" Then
                txtWarehouse_location.Text = str_lagerplats
            End If

        Catch ex As Exception
            logg("Errors occurred in btnMaterial_reporting_warehouse_location_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnMaterial_reporting_scrap_reason_Click(sender As Object, e As EventArgs) Handles btnMaterial_reporting_scrap_reason.Click
        Dim frmKey As New frmKeyboard
        Dim str_scrap_reason As String = ""
        Dim al_select_fields As New ArrayList
        Dim al_column_headers As New ArrayList
        Dim ds_scrap_reasons As New DataSet

        If BolProxy = True Then
            objws = webservicelocal_proxy()
        End If

        Try
            ' The last argument is True only when the global scrap-reason category is "ALL", and
            ' False for every other value.
            ds_scrap_reasons = objws.fensavo_get_scrapreasons_for_machine_20_0_5(StrCompany_id, StrCompany_key, strMachine_id, IIf(strMachine_scrap_reason_category <> "ALL", False, True))
            al_column_headers.Add("code")
            al_column_headers.Add("description")

            al_select_fields.Add("code")
            al_select_fields.Add("description")

            frmKey.show_input_form(str_scrap_reason, "tabpInput_choose_by_grid", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", "Välj kassationsorsak", 0, 0, ds_scrap_reasons, "", al_column_headers, al_select_fields, "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

            ' The chosen text keeps its full code and description form. btnReport_Click later
            ' splits it on ':' and sends only the part before the colon as the reason code.
            If str_scrap_reason <> "" Then
                txtMaterial_reporting_scrap_reason.Text = str_scrap_reason
            End If
        Catch ex As Exception
            logg("Errors occurred in btnMaterial_reporting_scrap_reason_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Disposing ends the ShowDialog call in show_form without any service call.
        MyBase.Dispose()
    End Sub

    Private Sub btnMaterial_reporting_qty_Click(sender As Object, e As EventArgs) Handles btnMaterial_reporting_qty.Click
        Dim frmKey As New frmKeyboard
        Dim str_antal As String = "0"

        Try

            ' For OUT, a warehouse location must be picked first through the grid, because that
            ' pick is the only place dblWarehouse_qty is set. A location typed by hand does not
            ' count.
            If strRoutine = "OUT" And dblWarehouse_qty = 0.0 Then
                MsgBox("Lagerställe måste anges.", MsgBoxStyle.Critical, "Fensavo - eTouch")
                Exit Sub
            End If

            If strRoutine = "OUT" Then
                ' The OUT variant passes the picked balance in the argument where the other
                ' variant passes 0. Both variants share the same prompt.
                frmKey.show_input_form(str_antal, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(574)), 0, dblWarehouse_qty, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False) 'Ange antal
            Else
                frmKey.show_input_form(str_antal, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Fensavo - eTouch", tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(574)), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False) 'Ange antal
            End If

            ' Empty or zero input leaves txtQty unchanged, so an earlier quantity survives a
            ' cancelled entry.
            If str_antal = "" Then str_antal = "0"
            If str_antal <> "0" Then

                If strRoutine = "IN" Then
                    ' IN always stores a negative value: an entry of 5 or -5 both become -5. OUT
                    ' and SCRAP store the entry with its own sign, so 5 stays 5.
                    txtQty.Text = Math.Abs(CInt(str_antal)) * -1
                Else
                    txtQty.Text = CInt(str_antal)
                End If

            End If

        Catch ex As Exception
            logg("Errors occurred in btnMaterial_reporting_qty_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Dim str_result_end As String = ""

        Try
            If BolProxy = True Then
                objws = webservicelocal_proxy()
            End If

            ' Validation failures are thrown as exceptions whose message is a short code ("1", "2"
            ' or "3"). The catch block maps each code to a translated message and leaves the form
            ' open for correction.
            If Trim(txtQty.Text) = "" Or Not IsNumeric(txtQty.Text) Then
                Throw New Exception("2")
            End If

            ' Each routine has its own required field. SCRAP needs a scrap reason and OUT needs a
            ' warehouse location, while IN needs neither, so IN may report with an empty location.
            If strRoutine <> "IN" Then
                If strRoutine = "SCRAP" Then
                    If Trim(txtMaterial_reporting_scrap_reason.Text) = "" Then
                        Throw New Exception("3")
                    End If
                ElseIf strRoutine = "OUT" Then
                    If Trim(txtWarehouse_location.Text) = "" Then
                        Throw New Exception("1")
                    End If
                End If
            End If

            ' IN and OUT send the same arguments. When the quantity was entered with the quantity
            ' button, the only difference the service sees is its sign, which is negative for IN.
            If strRoutine = "IN" Then
                str_result_end = objws.fensavo_create_material_reporting(StrCompany_id, StrCompany_key, txtWarehouse_location.Text, txtQty.Text, "", txtBatch_no.Text, strCard_no, strMachine_id, strErp_reporting_resource)

            ElseIf strRoutine = "OUT" Then
                str_result_end = objws.fensavo_create_material_reporting(StrCompany_id, StrCompany_key, txtWarehouse_location.Text, txtQty.Text, "", txtBatch_no.Text, strCard_no, strMachine_id, strErp_reporting_resource)

            ElseIf strRoutine = "SCRAP" Then
                ' For example, a reason text of "K1:Damaged" sends "K1" as the reason argument.
                Dim arrstr_scrap_reason() As String = divide(txtMaterial_reporting_scrap_reason.Text, ":")
                str_result_end = objws.fensavo_create_material_reporting(StrCompany_id, StrCompany_key, txtWarehouse_location.Text, txtQty.Text, arrstr_scrap_reason(0), txtBatch_no.Text, strCard_no, strMachine_id, strErp_reporting_resource)
            End If

            ' Any reply other than "OK" (compared case-insensitively) falls to Case Else below. It
            ' is logged and shown as a generic error, and the form stays open.
            If UCase(str_result_end) <> "OK" Then
                Throw New Exception("Could not create materialreporting, returnvalue from fensavo_create_material_reporting <> OK, check ws-log for further details.")
            End If

            MsgBox(tlFensavo.Tl(105) & ".", MsgBoxStyle.Information, "Fensavo - eTouch") 'Rapportering utförd

            ' The form is disposed only after a confirmed report, which also ends the modal
            ' session.
            MyBase.Dispose()

        Catch ex As Exception
            Select Case ex.Message
                Case "1"
                    MsgBox(tlFensavo.Tl(1325) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch") 'LagerPlats måste anges
                Case "2"
                    MsgBox(tlFensavo.Tl(574) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch") 'Antal måste anges
                Case "3"
                    MsgBox(tlFensavo.Tl(357) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch") 'Orsak måste anges
                Case "4"
                    MsgBox(tlFensavo.Tl(1249) & " " & tlFensavo.Tl(1350), MsgBoxStyle.Critical, "Fensavo - eTouch") 'Batchnummer måste anges
                Case Else
                    logg("Errors occurred in btnReport_Click, message : " & ex.Message & vbCrLf & "Stacktrace : " & ex.StackTrace, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    MsgBox(tlFensavo.Tl(1172) & vbCrLf & tlFensavo.Tl(1022), MsgBoxStyle.Critical, "Fensavo - eTouch") 'Ett internt fel har uppstått vid körning av rutin, kontakta Fensavo
            End Select
        End Try
    End Sub

    Private Sub picWarehouse_user_defined_Click(sender As Object, e As EventArgs) Handles picWarehouse_user_defined.Click
        Dim frmKey As New frmKeyboard
        Dim strInput As String = ""
        ' This writes free text straight into the location box and leaves dblWarehouse_qty
        ' untouched. The picture that opens this prompt is visible only for IN.
        frmKey.show_input_form(strInput, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 6, "Fensavo - eTouch", tlFensavo.Tl(6626), 0, 0, Nothing, "", Nothing, Nothing, "", False, False, Nothing, Nothing, False, False, False, 0, "", False) 'Ange lagerställe

        ' Input that is empty or only whitespace is ignored. Other input is stored as typed,
        ' without trimming.
        If Len(Trim(strInput)) <> 0 Then
            txtWarehouse_location.Text = strInput
        End If
    End Sub

    Private Sub btnMaterial_reporting_batch_no_Click(sender As Object, e As EventArgs) Handles btnMaterial_reporting_batch_no.Click

    End Sub

    Private Sub frmMaterial_reporting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
