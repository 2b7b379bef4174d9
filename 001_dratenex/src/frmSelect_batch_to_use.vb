' Lets an operator enter quantities against the batches of a material and reports them to the ERP
' through the objws web service. reload_grid fetches the batch list for material_to_get_batch_for,
' adds an entry column (SF166_quantity or SF149_quantity, chosen by sf166_active) and binds it to
' the dgvBatch grid. Quantities come from keypad clicks or, when sf263_active is set, from a
' three-step barcode scan handled by evaluate_input_expression and update_row_data. On Finished,
' verify_reporting checks SF166 quantities against row balances, then btnFinished_Click reports
' each non-zero row through the SF166 or the SF149 service call and disposes the form. The caller
' sets the public properties before the form loads, because init_form and reload_grid read them
' during Load.
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls

Imports DevExpress.XtraEditors
Imports DevExpress.Utils


Public Class frmSelect_batch_to_use

    ''' <summary>
    ''' Dataset from the last reload. Table 0 is bound to the grid, so each reload replaces the rows
    ''' and drops any quantities entered so far.
    ''' </summary>
    Private data_source As DataSet
    ''' <summary>
    ''' Batch grid. reload_grid sets its settings file names and data, and its StartEditSettings,
    ''' SF149QuantityClicked and SF166QuantityClicked events drive quantity entry.
    ''' </summary>
    Private WithEvents dgvBatch As New ucOverviewTable(0, strMachine_id & "__SF149_batch")
    ''' <summary>
    ''' Record type. btnFinished_Click matches it case-insensitively against IN, OUT and SCRAP,
    ''' while the SF149 quantity click compares it to OUT exactly as written.
    ''' </summary>
    Private strRecords_to_create As String = ""
    Private strMaterial As String
    Private strWo As String = ""
    Private strMachine_id As String = ""
    Private strErp_reporting_resource As String = ""
    ''' <summary>
    ''' Passed unchanged to each SF149 reporting call, and written to the log with SF166 reports.
    ''' </summary>
    Private iRow_no As Integer = 0
    ''' <summary>
    ''' Fallback card number for SF149 rows whose own card_no cell is empty.
    ''' </summary>
    Private strCard_no As String = ""
    Private strMaterial_no_to_report As String
    Private bolSF166_active As Boolean = False
    ''' <summary>
    ''' Stays -1 until the caller sets it. It is sent as the order in every SF166 reporting call.
    ''' </summary>
    Private intSF166_p_order As Integer = -1
    Private strMaterial_description As String
    ''' <summary>
    ''' Card number sent with every SF166 report. The grid's card_no column is not read on that
    ''' path.
    ''' </summary>
    Private strMat_card_no As String
    Private bolSF263_active As Boolean = False
    Private bolSF264 As Boolean = False
    Private _Sf252_active As Boolean = False
    ''' <summary>
    ''' Pending scan result. A quantity of 10 ^ -25 with an empty storage_location means nothing has
    ''' been scanned yet, and both parts must be filled before update_row_data writes a row.
    ''' </summary>
    Private stScanned_data As scanned_data

    Private Structure scanned_data
        Dim storage_location As String
        Dim quantity As Double
    End Structure

    ''' <summary>
    ''' Position in the scan sequence, from 0 to 3: step 1 is the location or batch, step 2 repeats
    ''' it and step 3 is the quantity. It returns to 0 after step 3 or after any rejected scan, and
    ''' lblScan_order displays it.
    ''' </summary>
    Private intScan_order As Integer = 0
    ''' <summary>
    ''' First scan of the current sequence. The second scan must equal it exactly.
    ''' </summary>
    Private strComparing_first_scan As String = ""

    ''' <summary>
    ''' When set, the header gets an [SF252] tag and SF166 quantities are multiplied by the row's
    ''' art_omf_alt_enhet factor before reporting. verify_reporting then checks non-PYRAMID rows
    ''' against alt_enhet_saldo instead of Saldo.
    ''' </summary>
    Public Property Sf252_active As Boolean
        Get
            Return _Sf252_active
        End Get

        Set(ByVal value As Boolean)
            _Sf252_active = value
        End Set
    End Property

    ''' <summary>
    ''' Stops the focus timer while a grid cell is being edited, so tmrSF263_Tick does not pull
    ''' focus back to the scan box mid-edit. A click on the scan box starts it again.
    ''' </summary>
    Private Sub dgvBatch_StartEditSettings(sender As Object, e As EventArgs) Handles dgvBatch.StartEditSettings
        Try
            tmrSF263.Enabled = False
        Catch ex As Exception
            logg("Exception in dgvBatch_StartEditSettings, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' When set, a non-zero SF166 quantity that comes within 0.1 of the row's lp_saldo, or goes
    ''' above it, is replaced by lp_saldo before reporting.
    ''' </summary>
    Public Property sf264_active() As Boolean
        Get
            Return bolSF264
        End Get
        Set(ByVal value As Boolean)
            bolSF264 = value
        End Set
    End Property
    ''' <summary>
    ''' Scanner mode: shows the scan box, runs the focus timer and blocks keypad entry of SF166
    ''' quantities.
    ''' </summary>
    Public Property sf263_active() As Boolean
        Get
            Return bolSF263_active
        End Get
        Set(ByVal value As Boolean)
            bolSF263_active = value
        End Set
    End Property
    Public Property mat_card_no() As String
        Get
            Return strMat_card_no
        End Get
        Set(ByVal value As String)
            strMat_card_no = value
        End Set
    End Property
    Public Property sf166_p_order() As Integer
        Get
            Return intSF166_p_order
        End Get
        Set(ByVal value As Integer)
            intSF166_p_order = value
        End Set
    End Property
    ''' <summary>
    ''' Selects the SF166 path. The grid gets an SF166_quantity column, verify_reporting checks
    ''' balances, and Finished reports through the SF166 call instead of the SF149 one.
    ''' </summary>
    Public Property sf166_active() As Boolean
        Get
            Return bolSF166_active
        End Get
        Set(ByVal value As Boolean)
            bolSF166_active = value
        End Set
    End Property
    Public Property erp_reporting_resource() As String
        Get
            Return strErp_reporting_resource
        End Get
        Set(ByVal value As String)
            strErp_reporting_resource = value
        End Set
    End Property
    Public Property material_no_to_report() As String
        Get
            Return strMaterial_no_to_report
        End Get
        Set(ByVal value As String)
            strMaterial_no_to_report = value
        End Set
    End Property

    Public Property card_no() As String
        Get
            Return strCard_no
        End Get
        Set(ByVal value As String)
            strCard_no = value
        End Set
    End Property
    Public Property row_no() As Integer
        Get
            Return iRow_no
        End Get
        Set(ByVal value As Integer)
            iRow_no = value
        End Set
    End Property
    Public Property work_order() As String
        Get
            Return strWo
        End Get
        Set(ByVal value As String)
            strWo = value
        End Set
    End Property
    Public Property records_to_create() As String
        Get
            Return strRecords_to_create
        End Get
        Set(ByVal value As String)
            strRecords_to_create = value
        End Set
    End Property

    Public Property material_to_get_batch_for() As String
        Get
            Return strMaterial
        End Get
        Set(ByVal value As String)
            strMaterial = value
        End Set
    End Property
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
    Public Property material_description() As String
        Get
            Return strMaterial_description
        End Get
        Set(ByVal value As String)
            strMaterial_description = value
        End Set
    End Property

    ''' <summary>
    ''' Labels are translated first so that the [SF252] suffix added in init_form lands on the
    ''' translated header instead of being overwritten by it.
    ''' </summary>
    Private Sub frmSelect_batch_to_use_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
        init_form()
    End Sub

    Private Sub init_form()
        Try

            btnChange_part.Visible = True
            ' On PYRAMID the part cannot be changed; the button stays visible but is disabled.
            If UCase(Trim(strErp_system_used)) = "PYRAMID" Then
                btnChange_part.Enabled = False
            End If

            If Sf252_active Then
                lblHeader.Text = lblHeader.Text & " [SF252]"
            End If

            ' Scanner mode shows the scan box and starts the timer that keeps focus on it.
            If bolSF263_active Then
                txtScanned_data.Visible = True
                tmrSF263.Enabled = True
            Else
                tmrSF263.Enabled = False
                txtScanned_data.Visible = False
            End If

            ' 10 ^ -25 marks "no quantity scanned", so a scanned quantity of 0 still counts as
            ' set.
            stScanned_data.quantity = 10 ^ -25
            stScanned_data.storage_location = ""

            ' Opening the grid's popup menu stops the focus timer, just as a grid edit does.
            AddHandler dgvBatch.evtLH_PopupMenuShowing, AddressOf PopupMenuShowing_grid
            show_form()
        Catch ex As Exception
            logg("Errors occurred in frmSelect_batch_to_use, message : " & ex.Message)
        End Try
    End Sub

    Private Sub PopupMenuShowing_grid()
        tmrSF263.Enabled = False
    End Sub

    Private Sub translate_form()
        Try
            lblHeader.Text = tlFensavo.Tl(1360)

            btnClear_data.Text = tlFensavo.Tl(836)
            btnFinished.Text = tlFensavo.Tl(644)

            Me.Text = tlFensavo.Tl(1360)

            btnCancel.Text = tlFensavo.Tl(484)
            btnChange_part.Text = tlFensavo.Tl(3702)
        Catch ex As Exception
            logg("Errors occurred in translate_form, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Public entry point that reloads the grid from the service for the current material.
    ''' </summary>
    Public Sub show_form()

        Try
            reload_grid()
        Catch ex As Exception
            logg("Errors occurred in frmSelect_batch_to_user, show_form, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the batches for the material, first switching to strPart when one is given, and
    ''' rebinds the grid. The entry column is added to each freshly fetched table before binding, so
    ''' every reload, including Clear data, starts with empty quantities.
    ''' </summary>
    Private Sub reload_grid(Optional strPart As String = "")
        Try
            If strPart <> "" Then
                material_to_get_batch_for = strPart
            End If

            data_source = objws.fensavo_get_batch_info_generic(StrCompany_id, StrCompany_key, material_to_get_batch_for, strErp_connection_type)

            ' Layout files are kept per machine under user_files\eTouch_XML in the current
            ' directory, with std_SF149_batch.xml as the fallback layout.
            dgvBatch.function_name = strMachine_id & "_SF149_batch"
            dgvBatch.functionspecific_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\" & strMachine_id & "_SF149_batch.xml"
            dgvBatch.alternative_standard_settings_file = Directory.GetCurrentDirectory & "\user_files\eTouch_XML\std_SF149_batch.xml"

            ' When the service returns no dataset, the grid keeps its previous data; the green row
            ' marker is still enabled below.
            If Not IsNothing(data_source) Then
                dgvBatch.Parent = gpbSelect_batch
                dgvBatch.Size = New System.Drawing.Size(New Point(50, 50))
                dgvBatch.Location = New Point(0, 0)
                dgvBatch.Dock = System.Windows.Forms.DockStyle.Fill
                dgvBatch.gvGrid_view.BestFitColumns()
                dgvBatch.forced_admin_rights = True

                If bolSF166_active Then
                    data_source.Tables(0).Columns.Add("SF166_quantity", Type.GetType("System.Double"))
                Else
                    data_source.Tables(0).Columns.Add("SF149_quantity", Type.GetType("System.Double"))
                End If

                dgvBatch.data_source = data_source.Tables(0)

                ' The saved layout is restored after binding so it applies to the bound columns,
                ' including the added entry column. Captions are set after translate so these
                ' custom texts are kept.
                dgvBatch.restore_xml_settings(True)
                dgvBatch.translate()

                ' ColumnByName yields no column when the restored layout lacks it, so Contains is
                ' false and the caption is set only for a column that is present.
                If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByName("colSF166_quantity")) Then
                    CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByName("colSF166_quantity").Caption = tlFensavo.Tl(574)
                End If

                If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByName("colart_artnr")) Then
                    CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByName("colart_artnr").Caption = tlFensavo.Tl(5755)
                End If

                If StrCompany_id = "1001" Then
                    If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByName("colSF166_quantity")) Then
                        CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByName("colSF166_quantity").Caption = "TEST"
                    End If
                End If
            End If
            dgvBatch.enable_eTouch_green_row_marker()
        Catch ex As Exception
            logg("Errors occurred in frmSelect, reload_grid, message : " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Keypad entry of the SF149 quantity for the focused row. For OUT records the keypad default
    ''' is the row's D22632_Saldo when that column exists; in every other case it is 0.
    ''' </summary>
    Private Sub ucSF149_stop_reason_grid_quantity_clicked(sender As Object, e As EventArgs) Handles dgvBatch.SF149QuantityClicked
        Dim objKeyboard As New frmKeyboard
        Dim product_form As String
        Dim intCurrent_row As Integer = dgvBatch.get_focused_row_handler
        Dim curr_dataRow As DataRow
        Dim MSDBvalue_numeric_quantity As Double = 10
        Try
            curr_dataRow = CType(dgvBatch.gvGrid_view, ColumnView).GetDataRow(intCurrent_row)

            If records_to_create = "OUT" Then
                If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByFieldName("D22632_Saldo")) Then
                    MSDBvalue_numeric_quantity = StringToDouble(curr_dataRow("D22632_Saldo").ToString)
                Else
                    MSDBvalue_numeric_quantity = 0
                End If
            Else
                MSDBvalue_numeric_quantity = 0
            End If

            objKeyboard.show_input_form(product_form, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(4919), tlFensavo.Tl(4919), 0, MSDBvalue_numeric_quantity)
            product_form = Trim(product_form)
            If Not IsNumeric(product_form) Then product_form = "0"
            ' IsNumeric turns cancelled or non-numeric input into 0. The dot is then swapped for a
            ' comma, and StringToDouble parses either separator the same on every culture.
            product_form = product_form.Replace(".", ",")
            dgvBatch.update_SF149_quantity(intCurrent_row, StringToDouble(product_form))
        Catch ex As Exception
            logg("Errors occurred in ucSF132_stop_reason_grid_quantity_clicked, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keypad entry of the SF166 quantity for the focused row. In scanner mode it is refused with
    ''' message 5741, so quantities then come only from scans.
    ''' </summary>
    Private Sub SF166_quantity_clicked(sender As Object, e As EventArgs) Handles dgvBatch.SF166QuantityClicked
        Dim objKeyboard As New frmKeyboard
        Dim product_form As String
        Dim intCurrent_row As Integer = dgvBatch.get_focused_row_handler
        Dim curr_dataRow As DataRow
        Dim MSDBvalue_numeric_quantity As Double

        Try

            If bolSF263_active Then
                show_three_second_message(tlFensavo.Tl(5741), Me.ParentForm)
                Exit Sub
            End If

            curr_dataRow = CType(dgvBatch.gvGrid_view, ColumnView).GetDataRow(intCurrent_row)

            If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByFieldName("D22632_Saldo")) Then
                MSDBvalue_numeric_quantity = StringToDouble(curr_dataRow("D22632_Saldo").ToString)
            Else
                MSDBvalue_numeric_quantity = 0
            End If

            ' This check runs last, so lp_saldo decides the keypad default: when that column is
            ' absent the default is 0 even if D22632_Saldo was read above.
            If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByFieldName("lp_saldo")) Then
                MSDBvalue_numeric_quantity = StringToDouble(curr_dataRow("lp_saldo").ToString)
            Else
                MSDBvalue_numeric_quantity = 0
            End If

            objKeyboard.show_input_form(product_form, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, tlFensavo.Tl(4919), tlFensavo.Tl(4919), 0, MSDBvalue_numeric_quantity)
            product_form = Trim(product_form)
            ' Same normalisation as the SF149 entry: non-numeric input becomes 0 and a dot becomes
            ' a comma before StringToDouble.
            If Not IsNumeric(product_form) Then product_form = "0"
            product_form = product_form.Replace(".", ",")
            dgvBatch.update_SF166_quantity(intCurrent_row, StringToDouble(product_form))
        Catch ex As Exception
            logg("Errors occurred in SF166_quantity_clicked, message : " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Parses with the invariant culture after turning every comma into a dot, so "2,5" and "2.5"
    ''' both give 2.5. A string holding both separators, such as "1.234,5", becomes "1.234.5" and
    ''' throws FormatException, which each caller catches and logs.
    ''' </summary>
    Function StringToDouble(ByVal s As String) As Double
        Return Double.Parse(s.Replace(",", "."), System.Globalization.NumberStyles.Any, System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Checks every SF166 row with a numeric, non-zero quantity against a balance before anything
    ''' is reported. On PYRAMID the limit is D22632_Saldo whatever SF252 says; elsewhere it is
    ''' alt_enhet_saldo with SF252 and Saldo without it. Returns a translation id: 5486 when a
    ''' quantity exceeds its limit, 5485 on an exception, otherwise OK. With SF166 off it always
    ''' returns OK. Example: a quantity of 12 against a D22632_Saldo of 10 on PYRAMID returns 5486.
    ''' </summary>
    Private Function verify_reporting() As String
        Dim dblQty As Double = 0
        Dim dblRecalc_balance As Double = 0
        Dim curr_Saldo As Double = 0
        ' strProgress records the last step reached and is logged with any exception to locate
        ' where it happened.
        Dim strProgress As String = "0"
        Try
            If bolSF166_active Then

                For iRow As Integer = 0 To dgvBatch.gvGrid_view.DataRowCount - 1
                    If IsNumeric(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF166_quantity")) Then
                        strProgress = "1"
                        dblQty = get_double(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF166_quantity"))
                        dblRecalc_balance = get_double(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "alt_enhet_saldo"))
                        curr_Saldo = get_double(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "Saldo"))

                        strProgress = "2"
                        ' The comparison uses the quantity as entered, before btnFinished_Click
                        ' applies the SF252 factor.
                        If dblQty <> 0 Then
                            strProgress = "3"

                            If Sf252_active Then
                                strProgress = "4"
                                If UCase(strErp_system_used) = "PYRAMID" Then
                                    strProgress = "5"
                                    dblRecalc_balance = get_double(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22632_Saldo"))
                                    strProgress = "6"
                                    If dblQty > dblRecalc_balance Then

                                        logg("Prevented withdrawal more than available quantity dblQty [" & dblQty.ToString & "], dblRecalc_balance [" & dblRecalc_balance.ToString & "]")
                                        Return "5486"
                                    End If
                                    strProgress = "7"
                                Else
                                    If dblQty > dblRecalc_balance Then
                                        logg("Prevented withdrawal more than available quantity dblQty [" & dblQty.ToString & "], dblRecalc_balance [" & dblRecalc_balance.ToString & "]")
                                        Return "5486"
                                    End If
                                    strProgress = "8"
                                End If
                            Else
                                strProgress = "9"
                                If UCase(strErp_system_used) = "PYRAMID" Then
                                    strProgress = "10"
                                    dblRecalc_balance = get_double(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22632_Saldo"))
                                    strProgress = "11"
                                    If dblQty > dblRecalc_balance Then

                                        logg("Prevented withdrawal more than available quantity dblQty [" & dblQty.ToString & "], dblRecalc_balance [" & dblRecalc_balance.ToString & "]")
                                        Return "5486"
                                    End If
                                    strProgress = "12"
                                Else
                                    If dblQty > curr_Saldo Then
                                        Return "5486"
                                    End If
                                End If
                            End If
                        End If


                    End If
                Next

            End If
        Catch ex As Exception
            logg("Exception occurred in frmSelect_batch_to_use, verify_reporting message : " & ex.Message & vbNewLine & "StrProgress : " & strProgress)
            Return "5485"
        End Try
        Return "OK"
    End Function

    ''' <summary>
    ''' Reports the entered quantities and closes the form. The SF166 block handles sf166_active and
    ''' ends by disposing the form; the SF149 loop after it runs in the other cases.
    ''' </summary>
    Private Sub btnFinished_Click(sender As Object, e As EventArgs) Handles btnFinished.Click

        Dim dblQty As Double = 0
        Dim strLocation As String
        Dim strBatch_no As String
        Dim strCard_no As String
        Dim curr_ds As New DataSet
        Dim strProgress As String = ""
        Dim bolRecords_created As Boolean = False
        Dim strVerify_msg_id As String = ""
        Dim dblRecalc_quantity_factor As Double = 1

        Try
            strProgress = "1"

            ' Nothing is reported unless every SF166 row passes. The returned id is shown as a
            ' translated message.
            strVerify_msg_id = verify_reporting()
            If strVerify_msg_id <> "OK" Then
                show_three_second_message(tlFensavo.Tl(CInt(strVerify_msg_id)), Me.ParentForm)
                Exit Sub
            End If

            strProgress = "2"
            If bolSF166_active Then

                For iRow As Integer = 0 To dgvBatch.gvGrid_view.DataRowCount - 1

                    strProgress = "3"
                    dblQty = 0
                    ' SF166 reports use the form's mat_card_no rather than a card number from the
                    ' row.
                    strCard_no = mat_card_no
                    strProgress = "4"
                    ' DBNull cells become empty strings before trimming.
                    strBatch_no = Trim(IIf(IsDBNull(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22613_Batchkod")), "", dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22613_Batchkod").ToString))
                    strMaterial_no_to_report = Trim(IIf(IsDBNull(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22601_Artikelkod")), "", dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22601_Artikelkod").ToString))
                    strLocation = Trim(IIf(IsDBNull(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22610_Lagerplats")), "", dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22610_Lagerplats").ToString))

                    strProgress = "5"
                    ' Comment :  if not found we assume the recalculation is based on factor 1
                    If Sf252_active Then
                        If CType(dgvBatch.gvGrid_view, ColumnView).Columns.Contains(CType(dgvBatch.gvGrid_view, ColumnView).Columns.ColumnByFieldName("art_omf_alt_enhet")) Then
                            ' The cell value is converted to Double by assignment, so a blank or
                            ' non-numeric cell throws and the catch below handles it.
                            dblRecalc_quantity_factor = Trim(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "art_omf_alt_enhet"))
                        Else
                            dblRecalc_quantity_factor = 1
                        End If
                    Else
                        dblRecalc_quantity_factor = 1
                    End If

                    strProgress = "6"
                    ' A blank cell leaves dblQty at 0 and the row is skipped. Any other
                    ' non-numeric text stops the whole run with message 1456, after earlier rows
                    ' may already have been reported.
                    If IsNumeric(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF166_quantity")) Then
                        dblQty = dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF166_quantity")
                    Else
                        If Trim(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF166_quantity").ToString) <> "" Then
                            MsgBox(tlFensavo.Tl(1456), MsgBoxStyle.Information, StrApp)
                            Exit Sub
                        End If
                    End If

                    strProgress = "7"
                    ' Example: an entered 8 with a factor of 0.5 reports 4. Without SF252 the
                    ' factor stays 1.
                    dblQty = dblQty * dblRecalc_quantity_factor

                    strProgress = "8"
                    If bolSF264 AndAlso dblQty <> 0 Then
                        If IsNumeric(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "lp_saldo")) Then
                            ' lp_saldo - dblQty < 0.1 snaps the quantity to the full balance. With
                            ' lp_saldo 5 and a quantity of 4.95, the difference of 0.05 gives 5. A
                            ' quantity above the balance gives a negative difference and is also
                            ' replaced by lp_saldo.
                            If dgvBatch.gvGrid_view.GetRowCellValue(iRow, "lp_saldo") - dblQty < 0.1 Then
                                logg("frmSelect_batch_to_user : SF264 situation detected : [dgvBatch.gvGrid_view.GetRowCellValue(i, alt_enhet_saldo) - dblQty  < 0.1] scenario found : alt_enhet_saldo [" & dgvBatch.gvGrid_view.GetRowCellValue(iRow, "alt_enhet_saldo").ToString & "], dblQty [" & dblQty.ToString & "] ")
                                dblQty = dgvBatch.gvGrid_view.GetRowCellValue(iRow, "lp_saldo")
                                logg("frmSelect_batch_to_user : SF264 situation detected : dblQty after adjusting quantity : [" & dblQty.ToString & "]")
                            End If
                        End If
                    End If

                    strProgress = "9"
                    If dblQty <> 0 Then
                        If bolExtended_logging_enabled Then
                            logg("btnFinished_Click : StrCompany_id [" & StrCompany_id & "], StrCompany_key [***], intSF166_p_order [" & intSF166_p_order.ToString & "], dblQty [" & dblQty.ToString & "], strCard_no [" & strCard_no.ToString & "], strBatch_no [" & strBatch_no.ToString & "], strMachine_id [" & strMachine_id.ToString & "], strErp_reporting_resource [" & strErp_reporting_resource.ToString & "], strMaterial_no_to_report [" & strMaterial_no_to_report.ToString & "], work_order [" & work_order.ToString & "], iRow_no [" & iRow_no.ToString & "])")
                        End If


                        strProgress = "10"
                        ' One service call per row with a non-zero quantity, carrying the
                        ' location, batch and article read from that row.
                        curr_ds = objws.fensavo_perform_SF166_material_reporting_16_1_126(StrCompany_id, StrCompany_key, intSF166_p_order, dblQty, strBatch_no, strErp_reporting_resource, strMaterial_no_to_report, strLocation, strMat_card_no)
                        strProgress = "11"
                        ' Set before the result is checked, so an exception after this point shows
                        ' the partial-report message instead of falling through to the SF149 loop.
                        bolRecords_created = True
                        strProgress = "12"
                        If ds_is_valid(curr_ds) Then
                            strProgress = "13"
                            ' Zeroing the reported row means a second press of Finished after a
                            ' failure does not report that row again.
                            CType(dgvBatch.gvGrid_view, ColumnView).GetDataRow(iRow).Item("SF166_quantity") = 0
                            logg("btnFinished_Click : fensavo_perform_SF166_material_reporting was called, and returned correctly using these parameters : StrCompany_id [" & StrCompany_id & "], StrCompany_key [***], intSF166_p_order [" & intSF166_p_order.ToString & "], dblQty [" & dblQty.ToString & "], strCard_no [" & strCard_no.ToString & "], strBatch_no [" & strBatch_no.ToString & "], strMachine_id [" & strMachine_id.ToString & "], strErp_reporting_resource [" & strErp_reporting_resource.ToString & "], strMaterial_no_to_report [" & strMaterial_no_to_report.ToString & "], work_order [" & work_order.ToString & "], iRow_no [" & iRow_no.ToString & "])")

                        Else
                            ' A failed call stops the loop. Rows already reported keep quantity 0,
                            ' and the remaining rows keep their values.
                            MsgBox(tlFensavo.Tl(3907), MsgBoxStyle.Exclamation, StrApp)
                            Exit Sub
                        End If
                    End If
                    strProgress = "14"
                Next
                strProgress = "15"
                Dispose()
                Exit Sub
            End If
        Catch ex As Exception
            logg("Errors occurred in btnFinished_click, message : " & ex.Message & vbNewLine & strProgress)
            ' Once any SF166 call has been made, stop here rather than letting the SF149 loop run
            ' on the same grid.
            If bolRecords_created Then
                MsgBox(tlFensavo.Tl(3907), MsgBoxStyle.Exclamation, StrApp)
                Exit Sub
            End If
            bolRecords_created = False
        End Try
        ' Reached when SF166 is off, or when the SF166 block above threw before any row was reported.
        Try
            ' SF149 path: each row whose SF149_quantity is numeric and not the text 0 is reported
            ' with its own location, batch, article and card.
            For iRow As Integer = 0 To dgvBatch.gvGrid_view.DataRowCount - 1
                If IsNumeric(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF149_quantity")) Then
                    If Trim(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF149_quantity")) <> "0" Then
                        strLocation = Trim(Convert.ToString(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22610_Lagerplats")))
                        strBatch_no = Trim(Convert.ToString(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22613_Batchkod")))
                        strCard_no = Trim(Convert.ToString(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "card_no")))
                        strMaterial_no_to_report = Trim(Convert.ToString(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22601_Artikelkod")))
                        ' Card number fallback: the row's card_no first, then the form's card_no,
                        ' then the work order joined with the row's op_number when that column
                        ' exists. If none applies, it stays empty.
                        If strCard_no = "" Then
                            If card_no <> "" Then
                                strCard_no = card_no
                            ElseIf dgvBatch.data_source.Columns.Contains("op_number") Then
                                strCard_no = strWo & Convert.ToString(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "op_number"))
                            End If
                        End If

                        ' TryParse uses the current culture, unlike StringToDouble. A failed parse
                        ' leaves 0, and the check below skips the row.
                        Double.TryParse(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "SF149_quantity").ToString, dblQty)
                        If dblQty > 0 Then
                            bolRecords_created = True
                            ' IN sends the quantity negated, while OUT and SCRAP send it
                            ' unchanged, each with a comma turned into a dot. For example, 2.5 on
                            ' an IN row goes out as -2.5.
                            Select Case UCase(records_to_create)
                                Case "IN"
                                    objws.fensavo_create_material_reporting_15_2_159(StrCompany_id, StrCompany_key, strLocation, (-1 * dblQty).ToString.Replace(",", "."), "", strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, iRow_no, work_order, strMaterial_no_to_report)
                                Case "OUT"
                                    objws.fensavo_create_material_reporting_15_2_159(StrCompany_id, StrCompany_key, strLocation, (dblQty).ToString.Replace(",", "."), "", strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, iRow_no, work_order, strMaterial_no_to_report)
                                Case "SCRAP"
                                    objws.fensavo_create_material_reporting_15_2_159(StrCompany_id, StrCompany_key, strLocation, (dblQty).ToString.Replace(",", "."), "", strBatch_no, strCard_no, strMachine_id, strErp_reporting_resource, iRow_no, work_order, strMaterial_no_to_report)
                            End Select
                        End If
                    End If
                End If
            Next

            ' When no row had a positive quantity, a modal message 3496 tells the operator; the
            ' form closes either way.
            If Not bolRecords_created Then
                Dim objFive_second_message As New frmThree_second_message
                objFive_second_message.message = tlFensavo.Tl(3496)
                objFive_second_message.Height = 100
                objFive_second_message.Width = 450
                objFive_second_message.message_font = lblHeader.Font
                objFive_second_message.text_align = "middlecenter"
                objFive_second_message.ShowDialog()
                objFive_second_message.Refresh()
                Application.DoEvents()
                objFive_second_message.Dispose()
            End If

            Me.Dispose()

        Catch ex As Exception
            logg("Errors occurred in btnFinished.click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads from the service, which discards every quantity entered so far.
    ''' </summary>
    Private Sub btnClear_data_Click(sender As Object, e As EventArgs) Handles btnClear_data.Click
        reload_grid()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Asks for another part number and reloads the grid for it. An empty entry keeps the current
    ''' part.
    ''' </summary>
    Private Sub btnChange_part_Click(sender As Object, e As EventArgs) Handles btnChange_part.Click
        Dim produkt As String = ""
        Dim objKeyboard As New frmKeyboard

        Try
            objKeyboard.show_input_form(produkt, "tabpInput_long_text", tlFensavo, Nothing, Nothing, _
                                    200, "Fensavo - eTouch", tlFensavo.Tl(3012))

            If produkt <> "" Then
                reload_grid(produkt)
            End If
        Catch ex As Exception
            logg("Errors occurred in btnChange_part_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps focus on the scan box so scanner input lands there. Exceptions are ignored because the
    ''' next tick tries again.
    ''' </summary>
    Private Sub tmrSF263_Tick(sender As Object, e As EventArgs) Handles tmrSF263.Tick
        Try
            txtScanned_data.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles scanner text that ends in a line feed or carriage return: the last character is
    ''' checked and, when it is one of these, the whole text is evaluated as one scan and cleared.
    ''' Clearing raises this event again with empty text. The Substring call then throws on the
    ''' empty string, and the catch stays silent because the text is blank.
    ''' </summary>
    Private Sub txtScanned_data_TextChanged(sender As Object, e As EventArgs) Handles txtScanned_data.TextChanged
        Try
            If Len(txtScanned_data.Text) > 0 Then

                logg("txtScanned_data_TextChanged : " & txtScanned_data.Text & ", last character received ASCII " & Asc(StrReverse((txtScanned_data.Text)).Substring(0, 1)))
            End If
        Catch ex As Exception
            logg("Failed logging scanned data from txtScanned_data.TextChanged, txtScanned_data.Text was [" & txtScanned_data.Text & "]")
        End Try
        Try
            If Asc(StrReverse((txtScanned_data.Text)).Substring(0, 1)) = Keys.LineFeed Or Asc(StrReverse((txtScanned_data.Text)).Substring(0, 1)) = 13 Then
                evaluate_input_expression(txtScanned_data.Text)
                txtScanned_data.Text = ""
            End If
        Catch ex As Exception
            If Len(Trim(txtScanned_data.Text)) > 0 Then
                logg("Errors occurred in txtScanned_data_KeyDown, message : " & ex.Message)
            End If
        Finally
            ' If evaluation threw, text ending in a line feed is still cleared so the next scan
            ' starts empty.
            If Len(txtScanned_data.Text) > 0 Then
                If Asc(StrReverse((txtScanned_data.Text)).Substring(0, 1)) = Keys.LineFeed Then
                    txtScanned_data.Text = ""
                End If
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Runs one scan through the three-step sequence. Step 1 must equal a row's location or batch,
    ''' ignoring case, and is only remembered. Step 2 must repeat step 1 and is stored as the
    ''' storage location. Step 3 must be numeric and is stored as the quantity. A rejected step
    ''' shows message 5834 and restarts at step 1. Returns OK, an empty string after step 1, or
    ''' error.
    ''' </summary>
    Function evaluate_input_expression(ByVal strCommand As String) As String
        Dim strMessage As String = "error"
        Dim bolFound_location As Boolean = False
        Dim bolFound_batch As Boolean = False
        Try

            intScan_order += 1
            ' Scanner terminators are stripped before matching.
            strCommand = strCommand.Replace(vbCr, "").Replace(vbLf, "")

            If intScan_order = 1 Then
                'Verify first that the scan corresponds to a location or batch number 
                'Otherwise rollback descision

                For iRow As Integer = 0 To dgvBatch.gvGrid_view.DataRowCount - 1
                    If UCase(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22610_Lagerplats").ToString) = UCase(strCommand) Or
                        UCase(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22613_Batchkod").ToString) = UCase(strCommand) Then
                        bolFound_batch = True
                    End If
                Next

                If bolFound_batch = False Then

                    MsgBox(tlFensavo.Tl(5834), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, StrApp)
                    intScan_order = 0
                    Return "error"
                Else
                    strComparing_first_scan = strCommand
                    Return ""
                End If
            ElseIf intScan_order = 2 Then
                If strCommand <> strComparing_first_scan Then
                    MsgBox(tlFensavo.Tl(5834), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, StrApp)
                    intScan_order = 0
                    Return "error"
                End If
            ElseIf intScan_order = 3 Then
                ' the third scan should be the quantity
                If Not IsNumeric(Trim(strCommand)) Then
                    MsgBox(tlFensavo.Tl(5834), MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, StrApp)
                    intScan_order = 0
                    Return "error"
                End If
            End If

            strCommand = strCommand.Replace(vbCrLf, "")
            strCommand = strCommand.Replace(vbCrLf, "")
            ' Reached on steps 2 and 3: a scan equal to a row's location or batch becomes the
            ' pending storage location.
            For iRow As Integer = 0 To dgvBatch.gvGrid_view.DataRowCount - 1
                If UCase(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22610_Lagerplats").ToString) = UCase(strCommand) Or
                    UCase(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22613_Batchkod").ToString) = UCase(strCommand) Then
                    ' Verify whether strCommand corresponds to a batch number or a location on the list
                    stScanned_data.storage_location = strCommand

                    bolFound_location = True
                End If

            Next
            ' A numeric scan becomes the pending quantity. Text that is neither numeric nor a
            ' known location or batch shows message 5756 but does not reset the sequence.
            If IsNumeric(strCommand) Then
                stScanned_data.quantity = CDbl(strCommand)
            Else

                If Not bolFound_location Then
                    MsgBox(tlFensavo.Tl(5756), MsgBoxStyle.Critical, tlFensavo.Tl(5757))
                End If

            End If

            ' Example: step 2 stores a batch code and step 3 stores 12, so both parts are set and
            ' the matching row gets 12. A successful write resets both pending values to the empty
            ' marker; a failed one leaves them in place.
            If (stScanned_data.quantity <> 10 ^ -25) And stScanned_data.storage_location <> "" Then
                If update_row_data(stScanned_data) Then
                    stScanned_data.quantity = 10 ^ -25
                    stScanned_data.storage_location = ""

                End If
            End If

            strMessage = "OK"
        Catch ex As Exception
            logg("Errors occurred in frmSelect_batch_to_use, evaluate_input_expression, message : " & ex.Message)
        Finally
            ' After step 3 the counter restarts whether or not the quantity was written.
            If intScan_order = 3 Then
                intScan_order = 0
            End If
            lblScan_order.Text = intScan_order
            lblScan_order.Refresh()
        End Try
        Return strMessage
    End Function

    ''' <summary>
    ''' Writes the pending quantity into SF166_quantity of the first row whose location or batch
    ''' equals the pending storage location, ignoring case, and focuses that row. Returns False when
    ''' no row matches or when the write throws, for example when sf166_active is off and the grid
    ''' has no SF166_quantity column.
    ''' </summary>
    Private Function update_row_data(stScanned_data As scanned_data) As Boolean
        update_row_data = False

        Try
            For iRow As Integer = 0 To dgvBatch.gvGrid_view.DataRowCount - 1
                If UCase(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22610_Lagerplats").ToString) = UCase(stScanned_data.storage_location) Or
                    UCase(dgvBatch.gvGrid_view.GetRowCellValue(iRow, "D22613_Batchkod").ToString) = UCase(stScanned_data.storage_location) Then
                    CType(dgvBatch.gvGrid_view, ColumnView).GetDataRow(iRow).Item("SF166_quantity") = stScanned_data.quantity
                    CType(dgvBatch.gvGrid_view, ColumnView).FocusedRowHandle = iRow

                    update_row_data = True
                End If
                ' Only the first match is updated, so a location shared by several batch rows
                ' fills just the first of them.
                If update_row_data = True Then Exit For
            Next

        Catch ex As Exception
            logg("Errors occurred in frmSelect_batch_to_use, update_row_data, message : " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Pressing Enter in the scan box evaluates its text as one scan and clears it, even when
    ''' evaluation throws.
    ''' </summary>
    Private Sub txtScanned_data_KeyDown(sender As Object, e As KeyEventArgs) Handles txtScanned_data.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                evaluate_input_expression(txtScanned_data.Text)
                txtScanned_data.Text = ""
            End If
        Catch ex As Exception
            logg("Errors occurred in txtScanned_data_KeyDown, message : " & ex.Message)
        Finally
            If Len(txtScanned_data.Text) > 0 Then
                If e.KeyCode = Keys.Enter Then
                    txtScanned_data.Text = ""
                End If

            End If
        End Try
    End Sub
    ''' <summary>
    ''' Clicking the scan box restarts the focus timer that grid edits and the popup menu stop.
    ''' </summary>
    Private Sub txtScanned_data_Click(sender As Object, e As EventArgs) Handles txtScanned_data.Click
        If Not tmrSF263.Enabled Then tmrSF263.Enabled = True
    End Sub
End Class
