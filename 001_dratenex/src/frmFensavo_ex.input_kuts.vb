' Runs the kuts material input pages of frmFensavo_ex, the scroll buttons for two grids, the
' conveyor activation buttons, the warnings log grid and barcode input. The planned material list
' comes from the web service objws, and the chosen row is copied into the shared kutsCurrent
' object. The new-material pages edit that object and post it back through
' fensavo_ex_save_picking_material or fensavo_ex_update_picking_material, and the ongoing page
' then shows it. The on-screen keyboard group box gpbKeyboard is rebuilt and moved into whichever
' entry page is opened, and strFokus records the focused text box. Direct database work goes
' through ExecSql and ExecSqlNoReturn over OleDb with strConnection, which log or swallow errors
' instead of throwing.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the quantity box on the all-material page gets focus, and stores this fixed name
    ''' in strFokus.
    ''' </summary>
    Private Sub txtInput_kuts_new_material_batch_qty_GotFocus(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_all_qty.GotFocus
        strFokus = "txtInput_kuts_new_material_batch_qty"
    End Sub

    ''' <summary>
    ''' Binds the planned material list to dgvInput_kuts_list and preloads kutsCurrent from the
    ''' first row. Every cancel button calls this, so cancelling replaces whatever kutsCurrent held
    ''' with that first planned row.
    ''' </summary>
    Private Sub load_input_kuts_list()
        Dim dsMatList As DataSet
        Dim strPallDesc As String
        Dim strPalletType As String
        Dim strPallId As String
        strPallDesc = ""
        strPalletType = ""
        strPallId = ""
        Try
            ' With bolProxy set, a fresh proxy is fetched before each service call instead of
            ' reusing objws.
            If bolProxy Then objws = webservicelocal_proxy()
            dsMatList = objws.fensavo_ex_planned_material_list(StrCompany_id, StrCompany_key)
            ' A Nothing result leaves the grid and kutsCurrent untouched.
            If Not IsNothing(dsMatList) = True Then
                dgvInput_kuts_list.DataSource = dsMatList.Tables(0)
                ' Column names here must match the columns the service returns; an unknown name
                ' throws and ends up in the Catch below.
                dgvInput_kuts_list.Columns("company_id").Visible = False

                dgvInput_kuts_list.Columns("palett").HeaderText = "Pallet typ"
                dgvInput_kuts_list.Columns("palett").Width = 200

                dgvInput_kuts_list.Columns("prod_order").HeaderText = "T-order"
                dgvInput_kuts_list.Columns("prod_order").Width = 100

                dgvInput_kuts_list.Columns("material_no").HeaderText = "Material nr"
                dgvInput_kuts_list.Columns("material_no").Width = 150

                dgvInput_kuts_list.Columns("material_description").HeaderText = "Material beskrivning"
                dgvInput_kuts_list.Columns("material_description").Width = 300

                dgvInput_kuts_list.Columns("qty_demand").HeaderText = "Material behov"
                dgvInput_kuts_list.Columns("qty_demand").Width = 125

                dgvInput_kuts_list.Columns("demand_date").HeaderText = "Datum"
                dgvInput_kuts_list.Columns("demand_date").Width = 200

                ' kutsCurrent is replaced before Rows(0) is read, so an empty table throws here,
                ' is logged, and leaves kutsCurrent as a new Kuts with no values set.
                kutsCurrent = New Kuts

                kutsCurrent.Demand_date = dsMatList.Tables(0).Rows(0)("demand_date")
                kutsCurrent.Material_description = dsMatList.Tables(0).Rows(0)("material_description")
                kutsCurrent.Material_no = dsMatList.Tables(0).Rows(0)("material_no")
                kutsCurrent.Prod_order = dsMatList.Tables(0).Rows(0)("prod_order")
                kutsCurrent.Melt_batch = dsMatList.Tables(0).Rows(0)("melt_batch")
                kutsCurrent.Prod_batch = dsMatList.Tables(0).Rows(0)("prod_batch")
                kutsCurrent.Batch_qty = dsMatList.Tables(0).Rows(0)("batch_qty")
                kutsCurrent.Qty_demand = dsMatList.Tables(0).Rows(0)("qty_demand")
                ' A null palett leaves Type_id and Type_description at the Kuts defaults.
                If IsDBNull(dsMatList.Tables(0).Rows(0)("palett")) = False Then
                    strPalletType = dsMatList.Tables(0).Rows(0)("palett")
                    Dim inti As Integer
                    ' InStr is 1-based and returns 0 when there is no comma, so inti is the length
                    ' of the text before the comma, or -1. For "A7, Large" the comma is at 3, inti
                    ' is 2, Left gives "A7" and Right takes 9-2-1 = 6 chars, " Large", trimmed to
                    ' "Large".
                    inti = InStr(strPalletType, ",") - 1
                    ' A comma in the first position gives inti 0, so both parts become empty, as
                    ' with no comma at all.
                    If inti > 0 Then
                        strPallId = Trim(Microsoft.VisualBasic.Left(strPalletType, inti))
                        strPallDesc = Trim(Microsoft.VisualBasic.Right(strPalletType, strPalletType.Length - inti - 1))
                    Else
                        strPallId = ""
                        strPallDesc = ""
                    End If
                    kutsCurrent.Type_id = strPallId
                    kutsCurrent.Type_description = strPallDesc
                End If

            End If
        Catch ex As Exception
            logg("Error, load_input_kuts_list" + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Starts material entry for the grid row the user picked. It builds a new kutsCurrent from
    ''' that row, stops tmrFensavo_ex until a cancel button restarts it, and opens the all-material
    ''' page with the keyboard.
    ''' </summary>
    Private Sub btnInput_kuts_list_start_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_list_start.Click
        Dim selRow As DataGridViewRow
        ' The existing note refers to list_demand, but the row comes from dgvInput_kuts_list.
        selRow = dgvInput_kuts_list.CurrentRow() 'Hämta index från den rad i list_demand som är vald
        Dim strPallDesc As String
        Dim strPalletType As String
        Dim strPallId As String
        strPallDesc = ""
        strPalletType = ""
        strPallId = ""
        tmrFensavo_ex.Enabled = False
        ' Unlike load_input_kuts_list, only the listed display fields are copied here; Melt_batch,
        ' Prod_batch and Batch_qty are left for the user to enter on the next page.
        kutsCurrent = New Kuts

        ' Each cell is checked for DBNull separately, so a null cell leaves that property at its
        ' Kuts default instead of throwing.
        If IsDBNull(selRow.Cells("demand_date").Value) = False Then
            kutsCurrent.Demand_date = selRow.Cells("demand_date").Value
        End If
        If IsDBNull(selRow.Cells("material_description").Value) = False Then
            kutsCurrent.Material_description = selRow.Cells("material_description").Value
        End If
        If IsDBNull(selRow.Cells("material_no").Value) = False Then
            kutsCurrent.Material_no = selRow.Cells("material_no").Value
        End If
        If IsDBNull(selRow.Cells("prod_order").Value) = False Then
            kutsCurrent.Prod_order = selRow.Cells("prod_order").Value
        End If
        If IsDBNull(selRow.Cells("qty_demand").Value) = False Then
            kutsCurrent.Qty_demand = selRow.Cells("qty_demand").Value
        End If
        If IsDBNull(selRow.Cells("palett").Value) = False Then
            strPalletType = selRow.Cells("palett").Value
            Dim inti As Integer
            ' Same split as in load_input_kuts_list: text before the first comma becomes Type_id,
            ' the rest becomes Type_description, and without a usable comma both become empty.
            inti = InStr(strPalletType, ",") - 1
            If inti > 0 Then
                strPallId = Trim(Microsoft.VisualBasic.Left(strPalletType, inti))
                strPallDesc = Trim(Microsoft.VisualBasic.Right(strPalletType, strPalletType.Length - inti - 1))
            Else
                strPallId = ""
                strPallDesc = ""
            End If

            kutsCurrent.Type_id = strPallId
            kutsCurrent.Type_description = strPallDesc
        End If

        ' A new entry starts with nothing picked; this value is posted as-is by the start button.
        kutsCurrent.Picked_qty = 0

        ' The keyboard is torn down and rebuilt in this order (delete, clear the button
        ' collection, create, add buttons) each time a page opens. Adding gpbKeyboard to this
        ' group box moves it out of any page it was in before, since a Windows Forms control has
        ' one parent.
        delete_keyboard()
        colButton_keyboard.Clear()
        create_keyboard(10, 480)
        add_colButton_keyboard()
        gpbInput_kuts_new_material_all.Controls.Add(gpbKeyboard)
        ' The labels are filled after kutsCurrent is complete, so they show the row just chosen.
        fill_input_kuts_new_material_all()
        tabFensavo_ex.SelectTab(tabpInput_kuts_new_material_all)
        txtInput_kuts_new_material_all_melt_batch.Focus()

    End Sub

    ''' <summary>
    ''' Copies the read-only order facts from kutsCurrent into the labels of the all-material page.
    ''' Qty_demand and Demand_date are turned into text by implicit conversion.
    ''' </summary>
    Private Sub fill_input_kuts_new_material_all()
        lblInput_kuts_new_material_all_t_order.Text = kutsCurrent.Prod_order
        lblInput_kuts_new_material_all_material.Text = kutsCurrent.Material_no & ", " & kutsCurrent.Material_description
        lblInput_kuts_new_material_all_m_need.Text = kutsCurrent.Qty_demand
        lblInput_kuts_new_material_all_date.Text = kutsCurrent.Demand_date
    End Sub

    ''' <summary>
    ''' Goes back to the list without reloading it or touching kutsCurrent or the timer.
    ''' </summary>
    Private Sub btnInput_kuts_ongoing_new_order_material_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_ongoing_new_order_material.Click
        tabFensavo_ex.SelectTab(tabpInput_kuts_list)

    End Sub

    ''' <summary>
    ''' Opens the page for changing only the production batch, with the keyboard built using 415
    ''' where the other pages use 480.
    ''' </summary>
    Private Sub btnInput_kuts_ongoing_new_prod_batch_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_ongoing_new_prod_batch.Click
        delete_keyboard()
        colButton_keyboard.Clear()
        create_keyboard(10, 415)
        add_colButton_keyboard()
        gpbInput_kuts_new_material_prod_batch.Controls.Add(gpbKeyboard)
        tabFensavo_ex.SelectTab(tabpInput_kuts_new_material_prod_batch)
        txtInput_kuts_new_material_prod_batch_prod_batch.Focus()


    End Sub
    ''' <summary>
    ''' Opens the page for changing melt and production batch together. It leaves kutsCurrent as it
    ''' is, so the melt batch can be compared with the current one on start.
    ''' </summary>
    Private Sub btnInput_kuts_ongoing_new_melt_batch_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_ongoing_new_melt_batch.Click
        delete_keyboard()
        colButton_keyboard.Clear()
        create_keyboard(10, 480)
        add_colButton_keyboard()
        gpbInput_kuts_new_material_melt_batch.Controls.Add(gpbKeyboard)
        tabFensavo_ex.SelectTab(tabpInput_kuts_new_material_melt_batch)
        txtInput_kuts_new_material_melt_batch_melt_batch.Focus()
    End Sub

    ''' <summary>
    ''' Reloads the list, which resets kutsCurrent to the first planned row, and restarts the timer.
    ''' This cancel returns to the list page, while the other two return to the ongoing page.
    ''' </summary>
    Private Sub btnInput_kuts_new_material_prod_batch_cancel_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_new_material_prod_batch_cancel.Click
        load_input_kuts_list()
        tabFensavo_ex.SelectTab(tabpInput_kuts_list)
        tmrFensavo_ex.Enabled = True
    End Sub

    Private Sub btnInput_kuts_new_material_melt_batch_cancel_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_new_material_melt_batch_cancel.Click
        load_input_kuts_list()
        tmrFensavo_ex.Enabled = True
        tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)
    End Sub

    Private Sub btnInput_kuts_new_material_all_cancel_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_new_material_all_cancel.Click
        load_input_kuts_list()
        tmrFensavo_ex.Enabled = True
        tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)
    End Sub

    ''' <summary>
    ''' Posts the whole new material entry once melt batch, production batch and a positive quantity
    ''' are all given.
    ''' </summary>
    Private Sub btnInput_kuts_new_material_all_start_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_new_material_all_start.Click
        Dim strMelt_batch As String
        Dim strProd_batch As String
        Dim dblBatch_qty As Double
        Try
            strMelt_batch = txtInput_kuts_new_material_all_melt_batch.Text
            strProd_batch = txtInput_kuts_new_material_all_prod_batch.Text
            ' Non-numeric text leaves dblBatch_qty at 0, so for example "abc" fails the check
            ' below and shows the message instead of posting.
            If IsNumeric(txtInput_kuts_new_material_all_qty.Text) = True Then
                dblBatch_qty = txtInput_kuts_new_material_all_qty.Text
            End If


            ' And evaluates all three tests; an empty text box or a zero or negative quantity
            ' shows the message and keeps the user's input in place.
            If strMelt_batch <> "" And strProd_batch <> "" And dblBatch_qty > 0 Then
                'OK everything needed is fixed, go ahead and post all material as picked
                kutsCurrent.Melt_batch = strMelt_batch
                ' kutsCurrent is updated before the service call, so if the call throws the object
                ' keeps the new values while the page stays open and the error is only logged.
                kutsCurrent.Prod_batch = strProd_batch
                kutsCurrent.Batch_qty = dblBatch_qty

                If bolProxy Then objws = webservicelocal_proxy()
                objws.fensavo_ex_save_picking_material(StrCompany_id, StrCompany_key, 1, kutsCurrent.Type_id,
                                                          kutsCurrent.Prod_order, kutsCurrent.Material_no,
                                                          kutsCurrent.Material_description, kutsCurrent.Melt_batch,
                                                          kutsCurrent.Prod_batch, kutsCurrent.Batch_qty,
                                                          kutsCurrent.Picked_qty)
                ' The ongoing labels are cleared then refilled from kutsCurrent, so they show
                ' exactly what was just posted.
                empty_input_list_ongoing()
                fill_input_list_ongoing()
                tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)
                ' The input boxes are cleared only after success, ready for the next entry.
                txtInput_kuts_new_material_all_melt_batch.Text = ""
                txtInput_kuts_new_material_all_prod_batch.Text = ""
                txtInput_kuts_new_material_all_qty.Text = ""
            Else
                'OK, one or more values not fixed, let user know...
                MsgBox("Ange värde i alla fält!", vbOKOnly + vbExclamation, "Inmatning kuts")
            End If
        Catch ex As Exception
            logg("Error, btnRegister_palette_register_Click" + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    ''' <summary>
    ''' Shows kutsCurrent on the ongoing page; with kutsCurrent Nothing the labels keep their
    ''' earlier text, which callers have already emptied.
    ''' </summary>
    Private Sub fill_input_list_ongoing()
        If Not IsNothing(kutsCurrent) Then
            lblInput_kuts_ongoing_palett.Text = kutsCurrent.Type_id & vbNewLine & kutsCurrent.Type_description
            lblInput_kuts_ongoing_material.Text = kutsCurrent.Material_no & vbNewLine & kutsCurrent.Material_description
            lblInput_kuts_ongoing_batch_qty.Text = kutsCurrent.Batch_qty
            lblInput_kuts_ongoing_melt_batch.Text = kutsCurrent.Melt_batch
            lblInput_kuts_ongoing_pl_qty.Text = kutsCurrent.Picked_qty
            lblInput_kuts_ongoing_prod_batch.Text = kutsCurrent.Prod_batch
        End If

    End Sub
    Private Sub empty_input_list_ongoing()
        lblInput_kuts_ongoing_palett.Text = ""
        lblInput_kuts_ongoing_material.Text = ""
        lblInput_kuts_ongoing_batch_qty.Text = ""
        lblInput_kuts_ongoing_melt_batch.Text = ""
        lblInput_kuts_ongoing_pl_qty.Text = ""
        lblInput_kuts_ongoing_prod_batch.Text = ""
    End Sub


    ''' <summary>
    ''' Changes melt and production batch for the ongoing entry. OrElse means the confirmation box
    ''' appears only when the entered melt batch differs from kutsCurrent.Melt_batch, and only a Yes
    ''' answer goes on; No or Cancel do nothing and keep the input.
    ''' </summary>
    Private Sub btnInput_kuts_new_material_melt_batch_start_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_new_material_melt_batch_start.Click
        Dim strMelt_batch As String
        Dim strProd_batch As String
        If txtInput_kuts_new_material_melt_batch_melt_batch.Text = kutsCurrent.Melt_batch OrElse MsgBox("Ok att tilldela annan smältbatch än nuvarande?", vbYesNoCancel + vbQuestion, "Godkänn val av smältbatch") = vbYes Then
            Try
                strMelt_batch = txtInput_kuts_new_material_melt_batch_melt_batch.Text
                strProd_batch = txtInput_kuts_new_material_melt_batch_prod_batch.Text
                ' Both batches are required; the quantity and picked amount are not sent by this
                ' update.
                If strMelt_batch <> "" And strProd_batch <> "" Then
                    kutsCurrent.Melt_batch = strMelt_batch
                    kutsCurrent.Prod_batch = strProd_batch
                    If bolProxy Then objws = webservicelocal_proxy()
                    objws.fensavo_ex_update_picking_material(StrCompany_id, StrCompany_key, 1, kutsCurrent.Melt_batch, kutsCurrent.Prod_batch)
                    empty_input_list_ongoing()
                    fill_input_list_ongoing()
                    tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)
                    txtInput_kuts_new_material_melt_batch_melt_batch.Text = ""
                    txtInput_kuts_new_material_melt_batch_prod_batch.Text = ""
                Else
                    'OK, one or more values not fixed, let user know...
                    MsgBox("Ange värde i alla fält!", vbOKOnly + vbExclamation, "Inmatning kuts")
                End If
            Catch ex As Exception
                logg("Error, btnInput_kuts_new_material_melt_batch_start_Click" + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Changes only the production batch; the melt batch sent to the service is the one already
    ''' held in kutsCurrent.
    ''' </summary>
    Private Sub btnInput_kuts_new_material_prod_batch_start_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_new_material_prod_batch_start.Click
        Dim strProd_batch As String
        Try
            strProd_batch = txtInput_kuts_new_material_prod_batch_prod_batch.Text
            If strProd_batch <> "" Then
                kutsCurrent.Prod_batch = strProd_batch
                If bolProxy Then objws = webservicelocal_proxy()
                objws.fensavo_ex_update_picking_material(StrCompany_id, StrCompany_key, 1, kutsCurrent.Melt_batch, kutsCurrent.Prod_batch)
                empty_input_list_ongoing()
                fill_input_list_ongoing()
                tabFensavo_ex.SelectTab(tabpInput_kuts_ongoing)
                txtInput_kuts_new_material_prod_batch_prod_batch.Text = ""
            Else
                'OK, one or more values not fixed, let user know...
                MsgBox("Ange värde i alla fält!", vbOKOnly + vbExclamation, "Inmatning kuts")
            End If
        Catch ex As Exception
            logg("Error, btnInput_kuts_new_material_prod_batch_start_Click" + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Records the focused text box by name in strFokus.
    ''' </summary>
    Private Sub txtInput_kuts_new_material_melt_batch_melt_batch_GotFocus(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_melt_batch_melt_batch.GotFocus
        strFokus = "txtInput_kuts_new_material_melt_batch_melt_batch"
    End Sub

    Private Sub txtInput_kuts_new_material_melt_batch_prod_batch_GotFocus(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_melt_batch_prod_batch.GotFocus
        strFokus = "txtInput_kuts_new_material_melt_batch_prod_batch"
    End Sub

    Private Sub txtInput_kuts_new_material_prod_batch_prod_batch_GotFocus(sender As Object, e As EventArgs) Handles txtInput_kuts_new_material_prod_batch_prod_batch.GotFocus
        strFokus = "txtInput_kuts_new_material_prod_batch_prod_batch"
    End Sub

    ''' <summary>
    ''' Returns from the palette history to the eject palette page without other changes.
    ''' </summary>
    Private Sub btnPalette_history_cancel_Click(sender As Object, e As EventArgs) Handles btnPalette_history_cancel.Click
        tabFensavo_ex.SelectTab(tabpEject_palette)


    End Sub

    ''' <summary>
    ''' Scrolls the history grid up one row. With no rows FirstDisplayedScrollingRowIndex is -1, so
    ''' the new value -2 is skipped, as is -1 when already at the top.
    ''' </summary>
    Private Sub btnPalette_history_scroll_up_Click(sender As Object, e As EventArgs) Handles btnPalette_history_scroll_up.Click
        Dim intScrollPos As Integer
        Dim intRowCount As Integer
        intScrollPos = dgvPalette_history.FirstDisplayedScrollingRowIndex
        intRowCount = dgvPalette_history.RowCount
        intScrollPos = intScrollPos - 1
        If intScrollPos >= 0 Then
            dgvPalette_history.FirstDisplayedScrollingRowIndex = intScrollPos
        End If


    End Sub

    ''' <summary>
    ''' Scrolls down one row, stopping when the next index would equal RowCount; with 10 rows the
    ''' last accepted index is 9.
    ''' </summary>
    Private Sub btnPalette_history_scroll_down_Click(sender As Object, e As EventArgs) Handles btnPalette_history_scroll_down.Click
        Dim intScrollPos As Integer
        Dim intRowCount As Integer
        intScrollPos = dgvPalette_history.FirstDisplayedScrollingRowIndex
        intRowCount = dgvPalette_history.RowCount
        intScrollPos = intScrollPos + 1
        If intScrollPos < intRowCount Then
            dgvPalette_history.FirstDisplayedScrollingRowIndex = intScrollPos
        End If
    End Sub

    ''' <summary>
    ''' Same one-row scroll-up as the history grid, for the kuts list.
    ''' </summary>
    Private Sub btnInput_kuts_list_scroll_up_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_list_scroll_up.Click
        Dim intScrollPos As Integer
        Dim intRowCount As Integer
        intScrollPos = dgvInput_kuts_list.FirstDisplayedScrollingRowIndex
        intRowCount = dgvInput_kuts_list.RowCount
        intScrollPos = intScrollPos - 1
        If intScrollPos >= 0 Then
            dgvInput_kuts_list.FirstDisplayedScrollingRowIndex = intScrollPos
        End If
    End Sub

    ''' <summary>
    ''' Same one-row scroll-down as the history grid, for the kuts list.
    ''' </summary>
    Private Sub btnInput_kuts_list_scroll_down_Click(sender As Object, e As EventArgs) Handles btnInput_kuts_list_scroll_down.Click
        Dim intScrollPos As Integer
        Dim intRowCount As Integer
        intScrollPos = dgvInput_kuts_list.FirstDisplayedScrollingRowIndex
        intRowCount = dgvInput_kuts_list.RowCount
        intScrollPos = intScrollPos + 1
        If intScrollPos < intRowCount Then
            dgvInput_kuts_list.FirstDisplayedScrollingRowIndex = intScrollPos
        End If
    End Sub

    Private Sub dgvInput_kuts_list_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInput_kuts_list.CellContentClick

    End Sub

    ''' <summary>
    ''' Sets the step flag for the outgoing conveyor to '1' in fensavo_ex_multitable; nothing in
    ''' this code resets it.
    ''' </summary>
    Private Sub btnStepConvOut_Click(sender As Object, e As EventArgs) Handles btnStepConvOut.Click
        Dim strSQL As String
        strSQL = "update fensavo_ex_multitable " _
                  & " set value = '1' where fieldname = 'ConveyorOutStepActivate' and tablename = 'ConveyorOutStepActivate'"
        ExecSqlNoReturn(strSQL)
    End Sub

    ''' <summary>
    ''' Sets the run flag for the outgoing conveyor to '1'; errors never reach the user because
    ''' ExecSqlNoReturn swallows them.
    ''' </summary>
    Private Sub btnRunConveyorOut_Click(sender As Object, e As EventArgs) Handles btnRunConveyorOut.Click
        Dim strSQL As String
        strSQL = "update fensavo_ex_multitable " _
                  & " set value = '1' where fieldname = 'ConveyorOutRunActivate' and tablename = 'ConveyorOutRunActivate'"
        ExecSqlNoReturn(strSQL)
    End Sub

    ''' <summary>
    ''' Errors never reach the caller. With no connection string nothing is run; a failed open is
    ''' logged and the command skipped, and a failed execute is dropped without a log entry.
    ''' </summary>
    Public Sub ExecSqlNoReturn(ByVal strSql As String)
        'This is quite dirty, but just guaranteed not to crash the software!!!

        If strConnection = "" Then Return
        ' The connection is created even if the open below fails; the State check then skips the
        ' command.
        Dim cn As OleDb.OleDbConnection
        cn = New OleDb.OleDbConnection(strConnection)
        Try
            cn.Open()
        Catch Ex As Exception
            logg("ExecSqlNoReturn: Couldn't open db for reading, error returned : " + Ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Dim cmd As OleDb.OleDbCommand
        cmd = New OleDb.OleDbCommand(strSql, cn)
        ' OleDb CommandTimeout is in seconds, so a statement may run up to 290 seconds before it
        ' fails.
        cmd.CommandTimeout = 290

        cmd.CommandText = strSql
        If cn.State = ConnectionState.Open Then
            Try
                cmd.ExecuteNonQuery()
            Catch Ex As Exception
            End Try
        End If
        ' Closing and disposing run on every path past the empty-string check, including a failed
        ' open.
        cn.Close()
        cn.Dispose()
    End Sub
    ''' <summary>
    ''' With no connection string, or if the open or the fill fails, the DataSet comes back without
    ''' the "ds" table, so Tables(0) is not guaranteed to exist.
    ''' </summary>
    Public Function ExecSql(ByVal strSql As String) As DataSet
        Dim cn As OleDb.OleDbConnection
        Dim ds As New DataSet
        If strConnection = "" Then Return ds
        cn = New OleDb.OleDbConnection(strConnection)
        Dim da As OleDb.OleDbDataAdapter
        Try
            cn.Open()
        Catch Ex As Exception
            logg("ExecSql: Couldn't open DB connection, error returned : " + Ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Only an open connection is used; otherwise the empty DataSet is returned.
        If cn.State = ConnectionState.Open Then
            Try
                Dim cmd As OleDb.OleDbCommand
                cmd = New OleDb.OleDbCommand(strSql, cn)
                da = New OleDb.OleDbDataAdapter(cmd)
                ' The filled table is named "ds"; callers reach it as Tables(0).
                da.Fill(ds, "ds")
                cmd.Connection.Close()
            Catch Ex As Exception
                logg("ExecSql:Error during Dataset.Fill, error returned : " + Ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End If
        ' Close is called again after the command closed it; closing an already closed OleDb
        ' connection is allowed.
        cn.Close()
        cn.Dispose()
        Return ds
    End Function

    ''' <summary>
    ''' Sets the step flag for the incoming conveyor to '1'.
    ''' </summary>
    Private Sub btnRegister_palette_StepConvIn_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_StepConvIn.Click
        Dim strSQL As String
        strSQL = "update fensavo_ex_multitable " _
                  & " set value = '1' where fieldname = 'ConveyorInStepActivate' and tablename = 'ConveyorInStepActivate'"
        ExecSqlNoReturn(strSQL)
    End Sub

    ''' <summary>
    ''' Sets the run flag for the incoming conveyor to '1'.
    ''' </summary>
    Private Sub btnRegister_palette_RunConvIn_Click(sender As Object, e As EventArgs) Handles btnRegister_palette_RunConvIn.Click
        Dim strSQL As String
        strSQL = "update fensavo_ex_multitable " _
                      & " set value = '1' where fieldname = 'ConveyorInRunActivate' and tablename = 'ConveyorInRunActivate'"

        ExecSqlNoReturn(strSQL)

    End Sub

    Private Sub lvShowWarnings_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Reloads the warnings grid with log rows from the last N hours, newest first. The timer is
    ''' stopped for the refresh and restarted at the end, so the next interval is counted from when
    ''' this one finishes.
    ''' </summary>
    Private Sub tmrUpdateWarnings_Tick(sender As Object, e As EventArgs) Handles tmrUpdateWarnings.Tick
        tmrUpdateWarnings.Enabled = False
        Dim iRow As Integer
        Dim strSQL As String
        Dim ds As DataSet
        Dim strExtendedLoggTime As String
        strExtendedLoggTime = ""
        'Check first if strExtendedLoggTime is set...
        dgvWarnings.RowCount = 0
        dgvWarnings.SuspendLayout()
        dgvWarnings.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        dgvWarnings.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
        ' The grid borrows its font from a label on the ongoing page so the two look alike.
        dgvWarnings.Font = lblInput_kuts_ongoing_head.Font
        ' isnull makes a stored NULL come back as 2, and a missing row leaves strExtendedLoggTime
        ' empty, which falls into the 2-hour Else branch.
        strSQL = "select isnull(value, 2) value from fensavo_ex_multiTable where tableName='ExtendedLoggTime' and fieldname = 'ExtendedLoggTime'"
        ds = ExecSql(strSQL)
        If ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
            strExtendedLoggTime = ds.Tables(0).Rows(0)(0).ToString
        End If
        If strExtendedLoggTime <> "" Then
            Dim intExtendedLoggTime As Integer
            ' A value that is not an integer falls back to 2 hours. For example "6" gives
            ' DATEADD(hh,-6,getdate()), the last six hours.
            If Not Integer.TryParse(strExtendedLoggTime, intExtendedLoggTime) Then intExtendedLoggTime = 2
            strSQL = "select datetime, loggedObject, loggedtext, isnull(iswarning, 'False') iswarning, isnull(iserror, 'False') iserror " _
                    & "from fensavo_ex_extended_logg " _
                    & "where datetime>DATEADD(hh,-" & intExtendedLoggTime.ToString() & ",getdate()) order by datetime desc"
            ds = ExecSql(strSQL)
        Else
            strSQL = "select datetime, loggedObject, loggedtext, isnull(iswarning, 'False') iswarning, isnull(iserror, 'False') iserror " _
                    & "from fensavo_ex_extended_logg " _
                    & "where datetime>DATEADD(hh,-2,getdate()) order by datetime desc"
            ds = ExecSql(strSQL)
        End If

        ' If ExecSql failed there is no table, so the Count check keeps an empty grid instead of
        ' throwing.
        If ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
            For iRow = 0 To ds.Tables(0).Rows.Count - 1
                ' The five columns are read by position in SELECT order and added as text, so the
                ' grid's column order must match datetime, loggedObject, loggedtext, iswarning,
                ' iserror.
                Dim rowValues As String() = {ds.Tables(0).Rows(iRow)(0).ToString, ds.Tables(0).Rows(iRow)(1).ToString, ds.Tables(0).Rows(iRow)(2).ToString, ds.Tables(0).Rows(iRow)(3).ToString, ds.Tables(0).Rows(iRow)(4).ToString}
                dgvWarnings.Rows.Add(rowValues)

            Next
        End If
        dgvWarnings.ResumeLayout()
        tmrUpdateWarnings.Enabled = True
    End Sub

    Private Sub bgwUpdateWarnings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)

    End Sub

    Private Sub lstFunction_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstFunction_list.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Marks the palette shown in lblEject_palette_id as out of the system, but only when exactly
    ''' one palette row has that RFID.
    ''' </summary>
    Private Sub btnMarkPaletteAsOut_Click(sender As Object, e As EventArgs) Handles btnMarkPaletteAsOut.Click
        Dim strSQL As String
        Dim ds As DataSet
        Dim strRfid As String
        ' Single quotes are doubled so the RFID can sit inside the SQL string literals below.
        strRfid = lblEject_palette_id.Text.Replace("'", "''")
        strSQL = "select count(*) from fensavo_ex_palettes where rfid = '" & strRfid & "'"
        ds = ExecSql(strSQL)
        ' count(*) always returns one row when the query succeeds, so the real test is whether
        ' that count equals 1; any other count shows the message with the count found.
        If ds.Tables(0).Rows.Count > 0 Then
            If ds.Tables(0).Rows(0)(0) = "1" Then
                'Ok, continue
                strSQL = "update fensavo_ex_palettes set current_location = 'OUT', cellPosition = NULL where rfid = '" & strRfid & "'"
                ' The two updates run as separate calls: the palette is set to OUT with no cell
                ' position, then any store location holding this RFID is emptied. A failure in
                ' either is only logged by ExecSql, and the success message still appears.
                ExecSql(strSQL)
                strSQL = "update fensavo_ex_palette_store_locations set RFID = NULL, storage_status = 'Empty' where rfid = '" & strRfid & "'"
                ExecSql(strSQL)
                MsgBox("Palettinformationen är nu ändrad till att vara ute ur systemet.", vbOKOnly + vbInformation, "Uppdatering genomförd.")

            Else
                'Error, update not performed
                MsgBox("Antalet paletter med denna RFID-tagg är :" & ds.Tables(0).Rows(0)(0).ToString & ", 1 träff förväntades. Uppdatering kan ej göras." & vbNewLine &
                      "Prova att justera palettens position och försök igen.")
            End If
        End If
    End Sub

    Private Sub gpbInput_kuts_new_material_all_Enter(sender As Object, e As EventArgs) Handles gpbInput_kuts_new_material_all.Enter

    End Sub

    Private Sub gpbInput_kuts_new_material_all_KeyDown(sender As Object, e As KeyEventArgs) Handles gpbInput_kuts_new_material_all.KeyDown


    End Sub

    ' Process the input
    Public Function TrapKey(ByVal KCode As String) As Boolean
        Dim strQR As String

        ' Character code 13 (carriage return) ends a scan; the carriage return itself is not
        ' stored.
        If Asc(KCode) = 13 Then

            ' end of a scan, strScannedText contents one barcode
            strQR = Mid(strScannedText, 1, 1)
            ' The first character of the scan picks the target field. The text is written
            ' without that prefix letter.
            Select Case strQR
                'Översätt från första tecknet till beskrivande text
                Case "H" 'H indicates X1 production order
                    ' The target text boxes are on the all-material page and are written whichever
                    ' page is showing. For example the scan "Q25" puts "25" in the quantity box.
                    txtInput_kuts_new_material_all_prod_batch.Text = Mid(strScannedText, 2)
                    strScannedText = ""
                Case "N" 'N indicates standard production order
                    ' N and S scans, like unknown prefixes, are discarded without writing any
                    ' field.
                    strScannedText = ""
                Case "Q"
                    txtInput_kuts_new_material_all_qty.Text = Mid(strScannedText, 2)
                    strScannedText = ""
                Case "S"
                    strScannedText = ""
                Case Else
                    strScannedText = ""
            End Select

        Else
            ' just another key in the barcode
            strScannedText = strScannedText & KCode
        End If

        ' True is returned for every key, including those that end a scan.
        Return True
    End Function


End Class
