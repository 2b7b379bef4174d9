Imports System.Runtime.Remoting.Messaging
Imports dratenex.modBugsnag
Imports Bugsnag
Imports DevExpress.Office.History
Imports DevExpress.PivotGrid.QueryMode
Imports DevExpress.XtraEditors

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "    tool combination"
    Private Function save_consumption_tool_combination(ByVal create_new As Boolean) As Boolean
        Dim bol_return As Boolean = True
        Dim strSql As String = ""
        Dim strReturn As String = ""
        Try

            Dim _tool_1 As String = txtConsumption_tool_combination_tool_1.Text

            If valid_consumption_tool(_tool_1) Then
                Dim _machine_id As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_machine_id), "'", "''")
                Dim _part_no As String = Replace(txtConsumption_tool_combination_part_no.Text, "'", "''")
                Dim _position As String = Replace(get_value_in_combobox(cmbConsumption_tool_combination_position), "'", "''")
                Dim _comp_no1 As String = Replace(txtConsumption_tool_combination_comp_no1.Text, "'", "''")
                Dim _comp_no2 As String = Replace(txtConsumption_tool_combination_comp_no2.Text, "'", "''")
                Dim _comp_no3 As String = Replace(txtConsumption_tool_combination_comp_no3.Text, "'", "''")
                Dim _comp_no4 As String = Replace(txtConsumption_tool_combination_comp_no4.Text, "'", "''")
                Dim _comp_no5 As String = Replace(txtConsumption_tool_combination_comp_no5.Text, "'", "''")


                Dim _base_holder As String = Replace(txtConsumption_tool_combination_base_holder.Text, "'", "''")
                Dim _steel_holder As String = Replace(txtConsumption_tool_combination_steel_holder.Text, "'", "''")
                Dim _note As String = Replace(txtConsumption_tool_combination_note.Text, "'", "''")
                Dim _x1 As String = Replace(txtConsumption_tool_combination_l1_1.Text, "'", "''")
                Dim _x2 As String = Replace(txtConsumption_tool_combination_L1_2.Text, "'", "''")
                Dim _x3 As String = Replace(txtConsumption_tool_combination_l1_3.Text, "'", "''")
                Dim _x4 As String = Replace(txtConsumption_tool_combination_l1_4.Text, "'", "''")
                Dim _x5 As String = Replace(txtConsumption_tool_combination_l1_5.Text, "'", "''")
                Dim _y1 As String = Replace(txtConsumption_tool_combination_l2_1.Text, "'", "''")
                Dim _y2 As String = Replace(txtConsumption_tool_combination_l2_2.Text, "'", "''")
                Dim _y3 As String = Replace(txtConsumption_tool_combination_l2_3.Text, "'", "''")
                Dim _y4 As String = Replace(txtConsumption_tool_combination_l2_4.Text, "'", "''")
                Dim _y5 As String = Replace(txtConsumption_tool_combination_l2_5.Text, "'", "''")
                Dim _z1 As String = Replace(txtConsumption_tool_combination_l3_1.Text, "'", "''")
                Dim _z2 As String = Replace(txtConsumption_tool_combination_l3_2.Text, "'", "''")
                Dim _z3 As String = Replace(txtConsumption_tool_combination_l3_3.Text, "'", "''")
                Dim _z4 As String = Replace(txtConsumption_tool_combination_l3_4.Text, "'", "''")
                Dim _z5 As String = Replace(txtConsumption_tool_combination_l3_5.Text, "'", "''")

                Dim _intervall As Integer
                If IsNumeric(txtConsumption_tool_combination_intervall.Text) Then
                    _intervall = CType(txtConsumption_tool_combination_intervall.Text, Integer)
                Else
                    _intervall = 0
                End If
                Dim _op_number As Integer
                If IsNumeric(txtConsumption_tool_combination_op_number.Text) Then
                    _op_number = CType(txtConsumption_tool_combination_op_number.Text, Integer)
                Else
                    _op_number = 0
                End If
                Dim _type1 As String = Replace(txtConsumption_tool_combination_type1.Text, "'", "''")
                Dim _type2 As String = Replace(txtConsumption_tool_combination_type2.Text, "'", "''")
                Dim _type3 As String = Replace(txtConsumption_tool_combination_type3.Text, "'", "''")
                Dim _type4 As String = Replace(txtConsumption_tool_combination_type4.Text, "'", "''")
                Dim _type5 As String = Replace(txtConsumption_tool_combination_type5.Text, "'", "''")
                Dim _comp_note1 As String = Replace(txtConsumption_tool_combination_comp_note1.Text, "'", "''")
                Dim _comp_note2 As String = Replace(txtConsumption_tool_combination_comp_note2.Text, "'", "''")
                Dim _comp_note3 As String = Replace(txtConsumption_tool_combination_comp_note3.Text, "'", "''")
                Dim _comp_note4 As String = Replace(txtConsumption_tool_combination_comp_note4.Text, "'", "''")
                Dim _comp_note5 As String = Replace(txtConsumption_tool_combination_comp_note5.Text, "'", "''")
                Dim _cut_position1 As String = Replace(txtConsumption_tool_combination_cut_position1.Text, "'", "''")
                Dim _cut_position2 As String = Replace(txtConsumption_tool_combination_cut_position2.Text, "'", "''")
                Dim _cut_position3 As String = Replace(txtConsumption_tool_combination_cut_position3.Text, "'", "''")
                Dim _cut_position4 As String = Replace(txtConsumption_tool_combination_cut_position4.Text, "'", "''")
                Dim _cut_position5 As String = Replace(txtConsumption_tool_combination_cut_position5.Text, "'", "''")
                Dim _radie1 As String = Replace(txtConsumption_tool_combination_radie1.Text, "'", "''")
                Dim _radie2 As String = Replace(txtConsumption_tool_combination_radie2.Text, "'", "''")
                Dim _radie3 As String = Replace(txtConsumption_tool_combination_radie3.Text, "'", "''")
                Dim _radie4 As String = Replace(txtConsumption_tool_combination_radie4.Text, "'", "''")
                Dim _radie5 As String = Replace(txtConsumption_tool_combination_radie5.Text, "'", "''")


                If create_new Then
                    strSql = "insert into object_consumption_tool_combination (company_id, machine_id, part_no, position, comp_no, comp_no2, comp_no3, comp_no4, comp_no5, base_holder, steel_holder, tool_1, notes, tool_x, tool_x2, tool_x3, tool_x4, tool_x5, tool_y, tool_y2, tool_y3, tool_y4, tool_y5, tool_z, tool_z2, tool_z3, tool_z4, tool_z5," & vbTab & "interval, op_number, type1, type2, type3, type4, type5, comp_note1, comp_note2, comp_note3, comp_note4, comp_note5, cut_position1, cut_position2, cut_position3, cut_position4, cut_position5, radie1, radie2, radie3, radie4, radie5)"
                    strSql = strSql & " values ('" & StrCompany_id & "', '" & _machine_id & "', '" & _part_no & "', '" & _position & "', '" & _comp_no1 & "', '" & _comp_no2 & "', '" & _comp_no3 & "', '" & _comp_no4 & "', '" & _comp_no5 & "', '" & _base_holder & "', '" & _steel_holder & "', '" & Replace(_tool_1, "'", "''") & "', '" & _note & "', '" & _x1 & "', '" & _x2 & "', '" & _x3 & "', '" & _x4 & "', '" & _x5 & "', '" & _y1 & "', '" & _y2 & "', '" & _y3 & "', '" & _y4 & "', '" & _y5 & "', '" & _z1 & "', '" & _z2 & "', '" & _z3 & "', '" & _z4 & "', '" & _z5 & "', " & _intervall & ", " & _op_number & ", '" & _type1 & "', '" & _type2 & "', '" & _type3 & "', '" & _type4 & "', '" & _type5 & "', '" & _comp_note1 & "', '" & _comp_note2 & "', '" & _comp_note3 & "', '" & _comp_note4 & "', '" & _comp_note5 & "', '" & _cut_position1 & "', '" & _cut_position2 & "', '" & _cut_position3 & "', '" & _cut_position4 & "', '" & _cut_position5 & "', '" & _radie1 & "', '" & _radie2 & "', '" & _radie3 & "', '" & _radie4 & "', '" & _radie5 & "')"
                Else
                    strSql = "update object_consumption_tool_combination set comp_no = '" & _comp_no1 & "', comp_no2 = '" & _comp_no2 & "', comp_no3 = '" & _comp_no3 & "', comp_no4 = '" & _comp_no4 & "', comp_no5 = '" & _comp_no5 & "', base_holder = '" & _base_holder & "', steel_holder = '" & _steel_holder & "', tool_1 = '" & Replace(_tool_1, "'", "''") & "', notes = '" & _note & "', tool_x = '" & _x1 & "', tool_x2 = '" & _x2 & "', tool_x3 = '" & _x3 & "', tool_x4 = '" & _x4 & "', tool_x5 = '" & _x5 & "', tool_y = '" & _y1 & "', tool_y2 = '" & _y2 & "', tool_y3 = '" & _y3 & "', tool_y4 = '" & _y4 & "', tool_y5 = '" & _y5 & "', tool_z = '" & _z1 & "', tool_z2 = '" & _z2 & "', tool_z3 = '" & _z3 & "', tool_z4 = '" & _z4 & "', tool_z5 = '" & _z5 & "', interval = " & _intervall & ", op_number = " & _op_number & ", type1 = '" & _type1 & "', type2 = '" & _type2 & "', type3 = '" & _type3 & "', type4 = '" & _type4 & "', type5 = '" & _type5 & "', comp_note1 = '" & _comp_note1 & "', comp_note2 = '" & _comp_note2 & "', comp_note3 = '" & _comp_note3 & "', comp_note4 = '" & _comp_note4 & "', comp_note5 = '" & _comp_note5 & "', cut_position1 = '" & _cut_position1 & "', cut_position2 = '" & _cut_position2 & "', cut_position3 = '" & _cut_position3 & "', cut_position4 = '" & _cut_position4 & "', cut_position5 = '" & _cut_position5 & "', radie1 = '" & _radie1 & "', radie2 = '" & _radie2 & "', radie3 = '" & _radie3 & "', radie4 = '" & _radie4 & "', radie5 = '" & _radie5 & "' where record_no = " & intRecord_no
                End If

                If BolProxy Then objws = webservicelocal_proxy()
                strReturn = objws.dratenex_sysadm_3_0(StrCompany_id, StrCompany_key, usAdmin.Username, strSql)

                If strReturn <> "OK" Then
                    error_number(strReturn)
                    bol_return = False
                End If
            Else
                MsgBox(tlFensavo.Tl(1389) & "!",
            MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
                bol_return = False
            End If

        Catch ex As Exception
            logg("Error save_consumption_tool_combination, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - save_consumption_tool_combination", BreadcrumbType.Error, Nothing)
            MsgBox(tlFensavo.Tl(1110) & ", " & tlFensavo.Tl(1111) & "!", MsgBoxStyle.OkOnly, tlFensavo.Tl(841))
            bol_return = False
            bugsnagClient.Notify(ex)
        End Try
        Return bol_return
    End Function
    Private Function valid_consumption_tool(ByVal tool_1 As String) As Boolean
        If BolProxy Then objws = webservicelocal_proxy()
        Return objws.fensavo_check_consumption_tool(StrCompany_id, StrCompany_key, tool_1)
    End Function
    Private Sub tsmiConsumption_tool_combination_Click(sender As Object, e As EventArgs) Handles tsmiConsumption_tool_combination.Click
        Call empty_consumption_tool_combination_all()
        intRecord_no = -1
        Call get_machine_list(cmbConsumption_tool_combination_machine_id, "", False, False, False)
        tabAdmin.SelectTab(tabpConsumption_tool_combination)
    End Sub
    Private Sub btnConsumption_tool_combination_update_Click(sender As Object, e As EventArgs) Handles btnConsumption_tool_combination_update.Click
        Try
            If save_consumption_tool_combination(False) Then
                Call empty_consumption_tool_combination()
                Call load_consumption_tool_combination()
            End If
        Catch ex As Exception
            logg("Error btnConsumption_tool_combination_update_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - btnConsumption_tool_combination_update_Click", BreadcrumbType.Error, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub
#End Region
End Class
