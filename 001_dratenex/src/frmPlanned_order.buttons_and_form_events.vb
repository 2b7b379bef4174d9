' Code-behind for the planned-order form that saves or deletes one planned order, picks a part and
' a machine, and opens the parts administration screen. The update and delete handlers share one
' path: read_planned_order fills AlPlanned_order, save_planned_order_data builds a DataSet from
' the first entry's part number, and fensavo_update_planned_work_order_16_1_44 receives it with an
' update type of 1 (insert) or 2 (delete). After a successful call, empty_planned_order and the
' text box resets clear the form for the next order. Closing the form raises evtWO_created.
Imports System.Security.Permissions


Partial Public Class frmPlanned_order
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' The handler signature takes no arguments, matching the argument-free RaiseEvent
    ''' evtWO_created when the form closes.
    ''' </summary>
    Public Delegate Sub evtWO_createdEventHandler()

    ''' <summary>
    ''' Saves the current order with update type 1. It runs only after read_planned_order returns
    ''' True and AlPlanned_order is set, and it uses the objws client as it stands.
    ''' </summary>
    Private Sub btnPlanned_order_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlanned_order_update.Click
        Try
            ' When reading fails, this handler shows nothing, whereas the delete handler shows
            ' Tl(1049).
            If read_planned_order() Then
                If Not IsNothing(AlPlanned_order) Then

                    Dim strPart_no As String
                    ' Only the first entry's part number is used. An empty list makes this index
                    ' throw, and the Catch below logs it.
                    strPart_no = AlPlanned_order(0).Part_no

                    Dim dsData As System.Data.DataSet
                    Dim res As String

                    'Update_type = 1 - insert into planned_orders
                    Dim Update_type As Integer = 1

                    'Get the dataset with the planned order data
                    dsData = save_planned_order_data(strPart_no)

                    ' A Nothing DataSet skips the service call, so the user sees no message.
                    If Not IsNothing(dsData) Then
                        'Update the planned_orders table
                        res = objws.fensavo_update_planned_work_order_16_1_44(StrCompany_id, StrCompany_key, Update_type, dsData)

                        ' The service reports failure by prefix. For example, "error: x" matches
                        ' Left(res, 5) and "SQLError 547" matches Left(res, 8). Left returns the
                        ' whole string when it is shorter, so a reply like "ok" falls to the
                        ' success branch.
                        If Microsoft.VisualBasic.Left(res, 5) = "error" Or Microsoft.VisualBasic.Left(res, 8) = "SQLError" Then
                            MsgBox(tlFensavo.Tl(1172) & ", " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(24))
                        Else
                            ' On success, the order data, part number and quantity are cleared and
                            ' the start date is reset to the current time. The work order number
                            ' is left as it is.
                            MsgBox(tlFensavo.Tl(1312), MsgBoxStyle.OkOnly, tlFensavo.Tl(24))
                            'empty data after successfull update
                            empty_planned_order()
                            txtPlanned_order_part_no.Text = ""
                            txtPlanned_order_part_quantity.Text = ""
                            dtpStart_date.Text = Now
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Error btnPlanned_order_update_Click(), " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Deletes the current order with update type 2, but only after the user confirms with OK.
    ''' Cancel does nothing.
    ''' </summary>
    Private Sub btnPlanned_order_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlanned_order_delete.Click
        Try
            If MsgBox(tlFensavo.Tl(1314) & "?", MsgBoxStyle.OkCancel, tlFensavo.Tl(24)) = MsgBoxResult.Ok Then
                If read_planned_order() Then
                    If Not IsNothing(AlPlanned_order) Then

                        Dim strPart_no As String
                        strPart_no = AlPlanned_order(0).Part_no

                        Dim dsData As System.Data.DataSet
                        Dim res As String

                        'Update_type = 2 - delete from planned_orders
                        Dim Update_type As Integer = 2

                        'Get the dataset with the planned order data
                        dsData = save_planned_order_data(strPart_no)

                        If Not IsNothing(dsData) Then
                            ' With BolProxy set, objws is replaced by a fresh proxy before the
                            ' call, and that replacement stays in objws for later calls.
                            If BolProxy Then
                                objws = webservicelocal_proxy()
                            End If

                            'Update the planned_orders table
                            res = objws.fensavo_update_planned_work_order_16_1_44(StrCompany_id, StrCompany_key, Update_type, dsData)

                            If Microsoft.VisualBasic.Left(res, 5) = "error" Or Microsoft.VisualBasic.Left(res, 8) = "SQLError" Then
                                MsgBox(tlFensavo.Tl(1172) & ", " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(24))
                            Else
                                MsgBox(tlFensavo.Tl(1313), MsgBoxStyle.OkOnly, tlFensavo.Tl(24))
                                'empty data after successfull update
                                empty_planned_order()
                                txtPlanned_order_part_no.Text = ""
                                txtPlanned_order_part_quantity.Text = ""
                                dtpStart_date.Text = Now
                            End If
                        End If
                    End If
                Else
                    ' Shown when read_planned_order returns False, which is the only feedback for
                    ' a failed read on this path.
                    MsgBox(tlFensavo.Tl(1049), MsgBoxStyle.Exclamation, tlFensavo.Tl(24))
                End If
            End If
        Catch ex As Exception
            logg("Error btnPlanned_order_delete_Click(), " & ex.Message)
        End Try
    End Sub

    Private Sub btnSearch_part_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch_part.Click
        ' *********************************************************************
        '  procedure :    btnSearch_part_Click
        '  Description :  Event - User clicked on search button in Part description input control
        '  Parameters :   sender, The object which event occurred
        '                 e, The argument of Click event
        '  Return :       Void
        ' *********************************************************************
        Dim afrmKeyboard As New frmKeyboard

        ' This variable is read after show_input_form returns. If it is still empty, no part was
        ' chosen and the text box keeps its current value.
        Dim strPart_no As String = ""

        Dim ds As New DataSet

        Dim alDescription As New ArrayList
        Dim alTitle As New ArrayList

        Try

            ' Column names from the search DataSet, passed to the input form together with
            ' alTitle.
            alDescription.Add("part_no")
            alDescription.Add("part_description")

            alTitle.Add("part_no")

            ' The part list is fetched for strMachine_id before the input form opens, so a service
            ' failure skips the form entirely and is logged.
            ds = objws.fensavo_search_part_by_part_no_or_description_2(StrCompany_id, StrCompany_key, strMachine_id)

            afrmKeyboard.show_input_form(strPart_no,
                                         "tabpInput_search",
                                         tlFensavo,
                                         Nothing, Nothing, 200,
                                         "Fensavo - eTouch",
                                         "", 0, 0,
                                         ds,
                                         "search_field",
                                         alTitle,
                                         alDescription,
                                         "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

            If strPart_no <> "" Then
                txtPlanned_order_part_no.Text = strPart_no
            End If

        Catch ex As Exception
            logg("Errors occurred in btnSearch_part_Click, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Switching machines discards the order in progress before Machine_id changes. With no
    ''' selection, the fields are still cleared but Machine_id keeps its old value.
    ''' </summary>
    Private Sub btnChoose_machine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChoose_machine.Click
        Try
            AlPlanned_order.Clear()
            'empty the data
            empty_planned_order()

            txtPlanned_order_part_no.Text = ""
            txtPlanned_order_work_order_no.Text = ""
            txtPlanned_order_part_quantity.Text = ""

            If Not String.IsNullOrEmpty(cbxMachines.SelectedItem) Then
                Machine_id = cbxMachines.SelectedItem
            End If
        Catch ex As Exception
            logg("Exception in frmPlanned_order - btnChoose_machine_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdmin_parts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdmin_parts.Click
        Try
            Dim bolAdmin_opened As Boolean = False

            ' Matching is by window caption. Every open form titled "Administration" is restored
            ' and has its parts form opened, and the cast assumes each such form is a frmAdmin.
            For Each tfm As Form In Application.OpenForms
                If tfm.Text = "Administration" Then
                    bolAdmin_opened = True

                    tfm.BringToFront()
                    tfm.WindowState = FormWindowState.Normal
                    ' Any exception here, such as from the cast, ends the handler and is logged by
                    ' the Catch below. The wait form is still closed after the Try.
                    CType(tfm, frmAdmin).open_parts_form(sender, e)
                End If
            Next

            ' The wait form is shown on both paths, including when an existing Administration
            ' window was just reused.
            If Not IsNothing(ssMgr) Then
                If ssMgr.IsSplashFormVisible = False Then
                    ssMgr.ShowWaitForm()
                End If
                ssMgr.SetWaitFormCaption(tlFensavo.Tl(1817))
                ssMgr.SetWaitFormDescription("")
            End If

            If bolAdmin_opened = False Then
                StrSite = "Administration"
                ' security_level stays 0 when bolCheck_security is False, so any Usertype of 0 or
                ' more passes.
                Dim security_level As Integer
                If bolCheck_security Then
                    security_level = check_security(StrSite)
                End If

                ' CDbl throws if Usertype is not numeric; the Catch logs this and no
                ' form opens.
                If CDbl(usFensavo.Usertype) >= security_level Then
                    Dim afrmAdmin As New frmAdmin
                    afrmAdmin.Show()
                    afrmAdmin.open_parts_form(sender, e)
                Else
                    ' For example, Usertype "3" against a required level of 5 fails the
                    ' comparison, and this message shows both numbers. No form opens.
                    MsgBox(tlFensavo.Tl(286) & " " & security_level & vbNewLine & tlFensavo.Tl(287) & " " & usFensavo.Usertype, MsgBoxStyle.Exclamation, tlFensavo.Tl(240))
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmPlanned_order - btnAdmin_parts_Click, message: " & ex.Message)
        End Try

        ' CloseWaitForm is called only when the splash form reports visible, so a wait form that
        ' was never shown is left alone.
        If Not IsNothing(ssMgr) Then
            If ssMgr.IsSplashFormVisible = True Then
                ssMgr.CloseWaitForm()
            End If
        End If
    End Sub

    Private Sub frmPlanned_order_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Me.Scroll

    End Sub

    Private Sub frmPlanned_order_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    Private Sub frmPlanned_order_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub

    Private Sub frmPlanned_order_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' The event fires on every close, whether or not an order was saved or deleted, so
        ' listeners cannot tell which happened from the event alone.
        RaiseEvent evtWO_created()
    End Sub

End Class
