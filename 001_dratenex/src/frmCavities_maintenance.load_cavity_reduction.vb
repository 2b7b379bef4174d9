' Shows the inserts of the tool on a machine's single running order as up to 72 clickable slots,
' and lets the user close an insert through a separate dialog. show_frmCavities_maintenance stores
' the caller's user, machine and card and opens the form modally. Load then reads the running
' order into Detail_order, loads the tool's inserts into AlCavity_reduction and redraws the slots
' with empty_cavity_reduction and fill_cavity_reduction. AlCavity_reduction_controls is one flat
' list in three bands of 72: entries 0–71 are coloured and shown, 72–143 take status or
' description text, and 144–215 take insert ids, with offset k in each band belonging to item k. A
' slot click stores the chosen index in intChoose, which the close button then reads.
Imports Newtonsoft.Json
Imports DevExpress.Utils
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports Okuma.ToolData.Insert
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Runtime.Remoting
Imports Organisation_service

Partial Public Class frmCavities_maintenance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves every slot's group box and labels. The slot is found from the end of the
    ''' sender's control name, so any new slot control needs a name ending in its 1-based slot
    ''' number and an entry in this Handles list.
    ''' </summary>
    Private Sub Cavity_reduction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        gpbCavity_reduction72.Click, lblCavity_reduction_insert_description72.Click, lblCavity_reduction_insert_id72.Click, _
        gpbCavity_reduction71.Click, lblCavity_reduction_insert_description71.Click, lblCavity_reduction_insert_id71.Click, _
        gpbCavity_reduction70.Click, lblCavity_reduction_insert_description70.Click, lblCavity_reduction_insert_id70.Click, _
        gpbCavity_reduction64.Click, lblCavity_reduction_insert_description64.Click, lblCavity_reduction_insert_id64.Click, _
        gpbCavity_reduction69.Click, lblCavity_reduction_insert_description69.Click, lblCavity_reduction_insert_id69.Click, _
        gpbCavity_reduction68.Click, lblCavity_reduction_insert_description68.Click, lblCavity_reduction_insert_id68.Click, _
        gpbCavity_reduction63.Click, lblCavity_reduction_insert_description63.Click, lblCavity_reduction_insert_id63.Click, _
        gpbCavity_reduction62.Click, lblCavity_reduction_insert_description62.Click, lblCavity_reduction_insert_id62.Click, _
        gpbCavity_reduction61.Click, lblCavity_reduction_insert_description61.Click, lblCavity_reduction_insert_id61.Click, _
        gpbCavity_reduction60.Click, lblCavity_reduction_insert_description60.Click, lblCavity_reduction_insert_id60.Click, _
        gpbCavity_reduction67.Click, lblCavity_reduction_insert_description67.Click, lblCavity_reduction_insert_id67.Click, _
        gpbCavity_reduction59.Click, lblCavity_reduction_insert_description59.Click, lblCavity_reduction_insert_id59.Click, _
        gpbCavity_reduction66.Click, lblCavity_reduction_insert_description66.Click, lblCavity_reduction_insert_id66.Click, _
        gpbCavity_reduction58.Click, lblCavity_reduction_insert_description58.Click, lblCavity_reduction_insert_id58.Click, _
        gpbCavity_reduction56.Click, lblCavity_reduction_insert_description56.Click, lblCavity_reduction_insert_id56.Click, _
        gpbCavity_reduction55.Click, lblCavity_reduction_insert_description55.Click, lblCavity_reduction_insert_id55.Click, _
        gpbCavity_reduction54.Click, lblCavity_reduction_insert_description54.Click, lblCavity_reduction_insert_id54.Click, _
        gpbCavity_reduction48.Click, lblCavity_reduction_insert_description48.Click, lblCavity_reduction_insert_id48.Click, _
        gpbCavity_reduction47.Click, lblCavity_reduction_insert_description47.Click, lblCavity_reduction_insert_id47.Click, _
        gpbCavity_reduction53.Click, lblCavity_reduction_insert_description53.Click, lblCavity_reduction_insert_id53.Click, _
        gpbCavity_reduction52.Click, lblCavity_reduction_insert_description52.Click, lblCavity_reduction_insert_id52.Click, _
        gpbCavity_reduction51.Click, lblCavity_reduction_insert_description51.Click, lblCavity_reduction_insert_id51.Click, _
        gpbCavity_reduction50.Click, lblCavity_reduction_insert_description50.Click, lblCavity_reduction_insert_id50.Click, _
        gpbCavity_reduction46.Click, lblCavity_reduction_insert_description46.Click, lblCavity_reduction_insert_id46.Click, _
        gpbCavity_reduction45.Click, lblCavity_reduction_insert_description45.Click, lblCavity_reduction_insert_id45.Click, _
        gpbCavity_reduction44.Click, lblCavity_reduction_insert_description44.Click, lblCavity_reduction_insert_id44.Click, _
        gpbCavity_reduction43.Click, lblCavity_reduction_insert_description43.Click, lblCavity_reduction_insert_id43.Click, _
        gpbCavity_reduction42.Click, lblCavity_reduction_insert_description42.Click, lblCavity_reduction_insert_id42.Click, _
        gpbCavity_reduction40.Click, lblCavity_reduction_insert_description40.Click, lblCavity_reduction_insert_id40.Click, _
        gpbCavity_reduction32.Click, lblCavity_reduction_insert_description32.Click, lblCavity_reduction_insert_id32.Click, _
        gpbCavity_reduction39.Click, lblCavity_reduction_insert_description39.Click, lblCavity_reduction_insert_id39.Click, _
        gpbCavity_reduction31.Click, lblCavity_reduction_insert_description31.Click, lblCavity_reduction_insert_id31.Click, _
        gpbCavity_reduction38.Click, lblCavity_reduction_insert_description38.Click, lblCavity_reduction_insert_id38.Click, _
        gpbCavity_reduction37.Click, lblCavity_reduction_insert_description37.Click, lblCavity_reduction_insert_id37.Click, _
        gpbCavity_reduction36.Click, lblCavity_reduction_insert_description36.Click, lblCavity_reduction_insert_id36.Click, _
        gpbCavity_reduction35.Click, lblCavity_reduction_insert_description35.Click, lblCavity_reduction_insert_id35.Click, _
        gpbCavity_reduction34.Click, lblCavity_reduction_insert_description34.Click, lblCavity_reduction_insert_id34.Click, _
        gpbCavity_reduction30.Click, lblCavity_reduction_insert_description30.Click, lblCavity_reduction_insert_id30.Click, _
        gpbCavity_reduction29.Click, lblCavity_reduction_insert_description29.Click, lblCavity_reduction_insert_id29.Click, _
        gpbCavity_reduction28.Click, lblCavity_reduction_insert_description28.Click, lblCavity_reduction_insert_id28.Click, _
        gpbCavity_reduction27.Click, lblCavity_reduction_insert_description27.Click, lblCavity_reduction_insert_id27.Click, _
        gpbCavity_reduction26.Click, lblCavity_reduction_insert_description26.Click, lblCavity_reduction_insert_id26.Click, _
        gpbCavity_reduction24.Click, lblCavity_reduction_insert_description24.Click, lblCavity_reduction_insert_id24.Click, _
        gpbCavity_reduction23.Click, lblCavity_reduction_insert_description23.Click, lblCavity_reduction_insert_id23.Click, _
        gpbCavity_reduction22.Click, lblCavity_reduction_insert_description22.Click, lblCavity_reduction_insert_id22.Click, _
        gpbCavity_reduction21.Click, lblCavity_reduction_insert_description21.Click, lblCavity_reduction_insert_id21.Click, _
        gpbCavity_reduction20.Click, lblCavity_reduction_insert_description20.Click, lblCavity_reduction_insert_id20.Click, _
        gpbCavity_reduction19.Click, lblCavity_reduction_insert_description19.Click, lblCavity_reduction_insert_id19.Click, _
        gpbCavity_reduction18.Click, lblCavity_reduction_insert_description18.Click, lblCavity_reduction_insert_id18.Click, _
        gpbCavity_reduction16.Click, lblCavity_reduction_insert_description16.Click, lblCavity_reduction_insert_id16.Click, _
        gpbCavity_reduction15.Click, lblCavity_reduction_insert_description15.Click, lblCavity_reduction_insert_id15.Click, _
        gpbCavity_reduction14.Click, lblCavity_reduction_insert_description14.Click, lblCavity_reduction_insert_id14.Click, _
        gpbCavity_reduction12.Click, lblCavity_reduction_insert_description12.Click, lblCavity_reduction_insert_id12.Click, _
        gpbCavity_reduction13.Click, lblCavity_reduction_insert_description13.Click, lblCavity_reduction_insert_id13.Click, _
        gpbCavity_reduction11.Click, lblCavity_reduction_insert_description11.Click, lblCavity_reduction_insert_id11.Click, _
        gpbCavity_reduction10.Click, lblCavity_reduction_insert_description10.Click, lblCavity_reduction_insert_id10.Click, _
        gpbCavity_reduction8.Click, lblCavity_reduction_insert_description8.Click, lblCavity_reduction_insert_id8.Click, _
        gpbCavity_reduction65.Click, lblCavity_reduction_insert_description65.Click, lblCavity_reduction_insert_id65.Click, _
        gpbCavity_reduction49.Click, lblCavity_reduction_insert_description49.Click, lblCavity_reduction_insert_id49.Click, _
        gpbCavity_reduction57.Click, lblCavity_reduction_insert_description57.Click, lblCavity_reduction_insert_id57.Click, _
        gpbCavity_reduction33.Click, lblCavity_reduction_insert_description33.Click, _
        gpbCavity_reduction25.Click, lblCavity_reduction_insert_description25.Click, lblCavity_reduction_insert_id25.Click, _
        gpbCavity_reduction41.Click, lblCavity_reduction_insert_description41.Click, lblCavity_reduction_insert_id41.Click, _
        gpbCavity_reduction17.Click, lblCavity_reduction_insert_description17.Click, lblCavity_reduction_insert_id17.Click, _
        gpbCavity_reduction9.Click, lblCavity_reduction_insert_description9.Click, lblCavity_reduction_insert_id9.Click, _
        gpbCavity_reduction7.Click, lblCavity_reduction_insert_description7.Click, lblCavity_reduction_insert_id7.Click, _
        gpbCavity_reduction6.Click, lblCavity_reduction_insert_description6.Click, lblCavity_reduction_insert_id6.Click, _
        gpbCavity_reduction5.Click, lblCavity_reduction_insert_description5.Click, lblCavity_reduction_insert_id5.Click, _
        gpbCavity_reduction3.Click, lblCavity_reduction_insert_description3.Click, lblCavity_reduction_insert_id3.Click, _
        gpbCavity_reduction2.Click, lblCavity_reduction_insert_description2.Click, lblCavity_reduction_insert_id2.Click, _
        gpbCavity_reduction4.Click, lblCavity_reduction_insert_description4.Click, lblCavity_reduction_insert_id4.Click, _
        gpbCavity_reduction1.Click, lblCavity_reduction_insert_description1.Click, lblCavity_reduction_insert_id1.Click
        Try
            Dim intDepartment_no As Integer
            Dim i As Integer


            i = 0
            ' get department number of clicked label or groupbox
            bolChoose = False
            ' For example, "gpbCavity_reduction17" ends in "17", which is numeric, so the slot is
            ' 17. "lblCavity_reduction_insert_id7" ends in "d7", which is not numeric, so only "7"
            ' is taken. The name is read late-bound from sender, and any failure is logged by the
            ' catch below.
            If IsNumeric(Microsoft.VisualBasic.Right(sender.name, 2)) Then
                intDepartment_no = CType(Microsoft.VisualBasic.Right(sender.name, 2), Integer)
            Else
                intDepartment_no = CType(Microsoft.VisualBasic.Right(sender.name, 1), Integer)
            End If

            ' check witch department is 
            Dim intCount As Integer = AlCavity_reduction.Count
            ' Bounds the loop to the loaded inserts. With 10 inserts, intCount becomes 61 and i
            ' runs from 0 to 10. With 72 or more inserts it becomes 0 and i runs from 0 to 71, the
            ' whole first band.
            If intCount < 72 Then
                intCount = 71 - intCount
            Else
                intCount = 0
            End If
            For i = 0 To 71 - intCount
                ' Slot number n belongs to index n - 1. The matching control turns green and every
                ' other control in range turns transparent, so at most one slot looks selected.
                If i = intDepartment_no - 1 Then
                    AlCavity_reduction_controls(i).Backcolor = Color.Green
                    ' This is the index btnCavity_reduction_close_Click later reads from
                    ' AlCavity_reduction.
                    intChoose = i
                    bolChoose = True
                    ' Show_cavities 2 disables all three actions whatever the insert's status, and
                    ' 3 enables them by status. Any other value leaves the buttons as they were.
                    If (usClient.Show_cavities = 2) Then
                        btnCavity_reduction_close.Enabled = False
                        btnCavity_reduction_open.Enabled = False
                        btnCavity_reduction_watch.Enabled = False
                    ElseIf (usClient.Show_cavities = 3) Then
                        ' Status 0 allows only open, status 1 allows close and watch, and status 2
                        ' allows close and open. Any other status keeps the previous button
                        ' states.
                        If (AlCavity_reduction.Item(i).Status = 0) Then
                            btnCavity_reduction_close.Enabled = False
                            btnCavity_reduction_open.Enabled = True
                            btnCavity_reduction_watch.Enabled = False
                        ElseIf (AlCavity_reduction.Item(i).Status = 1) Then
                            btnCavity_reduction_close.Enabled = True
                            btnCavity_reduction_open.Enabled = False
                            btnCavity_reduction_watch.Enabled = True
                        ElseIf (AlCavity_reduction.Item(i).Status = 2) Then
                            btnCavity_reduction_close.Enabled = True
                            btnCavity_reduction_open.Enabled = True
                            btnCavity_reduction_watch.Enabled = False
                        End If

                    End If

                Else
                    AlCavity_reduction_controls(i).Backcolor = Color.Transparent
                End If
            Next
        Catch ex As Exception
            ' The error is logged under the handler's name, and the click has no further effect.
            logg("Error Cavity_reduction_Click, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
    ''' <summary>
    ''' Opens the close dialog for the insert at intChoose, with target status 0. It expects a slot
    ''' click to have set intChoose to an index inside AlCavity_reduction, since every Item call
    ''' here uses it.
    ''' </summary>
    Private Sub btnCavity_reduction_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnCavity_reduction_close.Click
        Dim frmtool_close As New frmCavity_reduction_close
        With frmtool_close
            .strTool_id = AlCavity_reduction.Item(intChoose).Tool_id
            .strInsert_id = AlCavity_reduction.Item(intChoose).Insert_id
            .intLocation = AlCavity_reduction.Item(intChoose).Location
            .intP_order = Detail_order.P_order
            .intOld_status = AlCavity_reduction.Item(intChoose).Status
            .machine_id = strMachine_id
            .intNew_status = 0 ' close
            ' The heading joins two translated texts with the insert's location.
            .lblHead.Text = tlFensavo.Tl(388) & " " & tlFensavo.Tl(785) & ": " & AlCavity_reduction.Item(intChoose).Location
            ' The dialog is always told it was started from "eTouch", whatever this form's own
            ' starting value is.
            .strApp_starting_me = "eTouch"
            .card_no = prpCard_no
            ' The running order, whose card the close form's order restart sends.
            .Detail_order = Detail_order
            ' Modal. bolNew_cavity and strInsert_id are read back after the dialog closes and
            ' before Dispose.
            .ShowDialog()
            ' A new insert updates only the local item, with the returned id, an empty description
            ' and status 0. The slot is then redrawn as "new cavity" in red without another
            ' service call.
            If .bolNew_cavity Then
                AlCavity_reduction.Item(intChoose).Insert_id = .strInsert_id
                AlCavity_reduction.Item(intChoose).Description = ""
                AlCavity_reduction.Item(intChoose).Status = 0
                ' The count is kept so the refill draws the same number of slots.
                ' empty_cavity_reduction runs first so no earlier text or visibility remains.
                Dim intCount As Integer = AlCavity_reduction.Count
                empty_cavity_reduction()
                fill_cavity_reduction(intCount)
                bolCavity = True
                hide_menu_controls()
                btnCavity_reduction_cancel.Text = tlFensavo.Tl(795) ' close
            End If
            ' Disposed only after all values have been read back from the dialog.
            .Dispose()
        End With
    End Sub

    Private Sub hide_menu_controls()


    End Sub
    Private Sub show_menu_controls()


    End Sub
    ''' <summary>
    ''' Entry point: stores the caller's values in the form properties, loads the two menu images,
    ''' then shows the form modally and disposes it when it closes.
    ''' </summary>
    Public Sub show_frmCavities_maintenance(strUser As String, strApp_starting_origin As String, strMachine As String, strCard_no As String)
        Dim strCatalogPath As String = System.IO.Directory.GetCurrentDirectory
        Dim strTemp As String
        Try
            ' Set global properties
            prpUser_id = strUser
            prpApp_starting_me = strApp_starting_origin
            prpMachine_id = strMachine
            prpCard_no = strCard_no
            ' image to cavity history menu

            strTemp = "\images\earth.png"
            ' Paths are built from the current working directory. A missing image throws before
            ' ShowDialog, so the form never opens and only the log records why.
            imgOverview_dep = Image.FromFile(strCatalogPath & strTemp)
            strTemp = "\images\document_zoom_out.png"
            imgCavity_history = Image.FromFile(strCatalogPath & strTemp)
            ' ShowDialog blocks until the form closes and raises Load, which may close it at once.
            ' Dispose then raises Disposed.
            Me.ShowDialog()
            Me.Dispose()
        Catch ex As Exception
            logg("Errors occurred in show_frmCavities_maintenance, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmCavities_maintenance_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Only the "eTouch" start value triggers the call on frmetouch; other callers get nothing
        ' here.
        If strApp_starting_me = "eTouch" Then
            Dim ef = frmetouch

            ef.read_running_orders(0, False)

        End If
    End Sub
    Private Sub frmCavities_maintenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            gpbCavity_history.Visible = False
            load_user_settings(strUser_id)
            ' Runs before load_cavity_reduction, which empties and fills entries 0–215 of
            ' AlCavity_reduction_controls.
            add_cavity_reduction_controls()
            translate_form()
            ' With no usable order or inserts, Close is posted through BeginInvoke instead of
            ' called directly, so it runs after Load returns and the dialog closes as soon as it
            ' appears. Return skips the title and menu setup.
            If load_cavity_reduction() = False Then
                Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
                Return
            End If
            Me.Text = tlFensavo.Tl(1518)
            show_menu()

        Catch ex As Exception
            logg("errors occurred in frmCavities_maintenance_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Writes the first number_of_posts items of AlCavity_reduction into the three bands, capped at
    ''' 72 slots. number_of_posts must not exceed the list count, or Item throws and the catch logs
    ''' it with the slots partly drawn. It only writes slots that have items, so it expects
    ''' empty_cavity_reduction to have run first.
    ''' </summary>
    Private Sub fill_cavity_reduction(number_of_posts As Integer)
        Try
            '-/- number_of_posts är antalet stolpar vid laddning
            Dim i, j As Integer
            Dim intCount As Integer = 0
            ' j is the number of unused slots. For 10 posts j is 62, so the loops cover entries
            ' 72–81 and 144–153. For 72 or more posts j is 0 and all 72 slots are written, while
            ' items past the 72nd are not shown.
            If number_of_posts < 72 Then
                j = 72 - number_of_posts
            Else
                j = 0
            End If
            For i = 72 To 143 - j
                ' In the description band, status 0 and 2 show translated labels and status 1
                ' shows the insert's own description. Any other status leaves the text blank, as
                ' empty_cavity_reduction left it.
                If AlCavity_reduction.Item(intCount).Status = 0 Then

                    AlCavity_reduction_controls(i).Text = tlFensavo.Tl(793) ' new cavity
                ElseIf AlCavity_reduction.Item(intCount).Status = 2 Then
                    AlCavity_reduction_controls(i).Text = tlFensavo.Tl(821) ' change
                ElseIf AlCavity_reduction.Item(intCount).Status = 1 Then
                    AlCavity_reduction_controls(i).Text = AlCavity_reduction.Item(intCount).Description
                End If
                intCount = intCount + 1
            Next
            intCount = 0
            ' The insert-id band walks the items in the same order, so offsets k, 72 + k and 144 +
            ' k all refer to item k.
            For i = 144 To 215 - j
                AlCavity_reduction_controls(i).Text = AlCavity_reduction.Item(intCount).Insert_id
                intCount = intCount + 1
            Next
            ' diff < 72 holds only when number_of_posts is above 0, so zero inserts leaves every
            ' slot hidden. intCount becomes number_of_posts - 1: for example, 10 gives 9, and 80
            ' gives 79, which is capped to 71.
            Dim diff As Integer = 72 - number_of_posts
            If diff < 72 Then
                intCount = 71 - diff
                If intCount > 71 Then
                    intCount = 71
                End If
                For i = 0 To intCount
                    ' Status 0 is red, 1 dark grey and 2 blue, and other statuses keep their
                    ' previous fore colour. Only these slots are made visible, and the rest stay
                    ' hidden from the emptying step.
                    If AlCavity_reduction.Item(i).Status = 0 Then
                        AlCavity_reduction_controls(i).ForeColor = Color.Red
                    ElseIf AlCavity_reduction.Item(i).Status = 1 Then
                        AlCavity_reduction_controls(i).ForeColor = Color.DarkGray

                    ElseIf AlCavity_reduction.Item(i).Status = 2 Then
                        AlCavity_reduction_controls(i).ForeColor = Color.Blue

                    End If
                    AlCavity_reduction_controls(i).visible = True
                Next
            End If
        Catch ex As Exception
            logg("Error fill_cavity_reduction(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub


    ''' <summary>
    ''' Reads the machine's running order for the card into a new Detail_order, then loads that
    ''' order's tool inserts into AlCavity_reduction and draws them. It returns True only when there
    ''' is exactly one running order with a non-empty tool id and at least one insert. Every other
    ''' path returns False, including exceptions, because the function's default value is never
    ''' replaced. Message boxes cover no order, too many orders, no tool and no inserts. A Nothing
    ''' data set or a failed insert call returns False without a box.
    ''' </summary>
    Private Function load_cavity_reduction() As Boolean
        Try
            Dim intCount As Integer = 0

            Dim intCounter_post As Integer
            ' With BolProxy set, objws is replaced by a fresh proxy before the order query.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            '  Get running order
            Dim dsOrder As DataSet
            dsOrder = objws.fensavo_get_running_order_by_card_no(StrCompany_id, StrCompany_key, prpMachine_id, prpCard_no)
            If dsOrder IsNot Nothing Then


                ' The query is keyed by company, machine and card, and exactly one row is required
                ' to continue.
                intCounter_post = dsOrder.Tables("object_running_work_order_view").Rows.Count
                If intCounter_post = 0 Then
                    MsgBox(tlFensavo.Tl(1234) & " " & tlFensavo.Tl(1448), vbInformation, tlFensavo.Tl(388)) ' No running order(s) on this machine
                    Return False
                ElseIf intCounter_post > 1 Then
                    ' only one running order on P_machine is allowed
                    MsgBox(tlFensavo.Tl(791), vbInformation, tlFensavo.Tl(388)) ' To many running orders on this machine
                    Return False
                ElseIf intCounter_post = 1 Then
                    ' one running order on P_machine
                    ' set order detail properties 
                    Detail_order = New Order
                    Detail_order.P_order = CLng(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("p_order"))
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("work_order_no")) Then
                        Detail_order.Work_order_no = CStr(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("work_order_no"))
                    Else
                        Detail_order.Work_order_no = "x"
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("card_no")) Then
                        Detail_order.Card_no = CStr(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("card_no"))
                    Else
                        Detail_order.Card_no = "x"
                    End If

                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("work_order_pack_qty")) Then
                        Detail_order.Pack_qty = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("work_order_pack_qty"))
                    Else
                        Detail_order.Pack_qty = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("work_order_qty")) Then
                        Detail_order.Plan_qty = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("work_order_qty"))
                    Else
                        Detail_order.Plan_qty = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("part_no")) Then
                        Detail_order.Part_no = CStr(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("part_no"))
                    Else
                        Detail_order.Part_no = "x"
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("part_description")) Then
                        Detail_order.Part_description = CStr(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("part_description"))
                    Else
                        Detail_order.Part_description = "x"
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("watch_interval")) Then
                        Detail_order.Watch_intervall = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("watch_interval"))
                    Else
                        Detail_order.Watch_intervall = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("plan_cycle_time")) Then
                        Detail_order.Plan_cycle_time = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("plan_cycle_time"))
                    Else
                        Detail_order.Plan_cycle_time = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("quality_interval")) Then
                        Detail_order.Quality_intervall = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("quality_interval"))
                    Else
                        Detail_order.Quality_intervall = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("cavity_reduction")) Then
                        Detail_order.Cavity_reduction = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("cavity_reduction"))
                    Else
                        Detail_order.Cavity_reduction = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("insatser")) Then
                        Detail_order.InsatsDecimal = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("insatser"))
                    Else
                        Detail_order.InsatsDecimal = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("revision")) Then
                        Detail_order.Revision = CStr(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("revision"))
                    Else
                        Detail_order.Revision = CStr(0)
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("full_scrap_qty")) Then
                        Detail_order.Full_scrap_qty = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("full_scrap_qty"))
                    Else
                        Detail_order.Full_scrap_qty = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("tool_id")) Then
                        Detail_order.Tool_id = CStr(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("tool_id"))
                    Else
                        ' Because a null tool_id becomes "0", the empty-tool check below only
                        ' catches a column that holds an empty string.
                        Detail_order.Tool_id = CStr(0)
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("op_number")) Then
                        Detail_order.Op_number = CInt(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("op_number"))
                    Else
                        Detail_order.Op_number = 0
                    End If
                    If Not IsDBNull(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("planned_setup_time")) Then
                        Detail_order.Plan_setup_time = CDbl(dsOrder.Tables("object_running_work_order_view").Rows(0).Item("planned_setup_time"))
                    Else
                        Detail_order.Plan_setup_time = 0
                    End If
                    ' Cleared because load_tool_inserts appends to the list it is given rather
                    ' than replacing it.
                    AlCavity_reduction.Clear()
                    ' get inserts from running order, cavity_reduction and tool_id
                    If Not Detail_order.Tool_id = "" Then

                        ' ===================================
                        ' Get inserts
                        ' ===================================
                        If BolProxy Then


                            ' As before the order query, objws is renewed when BolProxy is set.
                            objws = webservicelocal_proxy()

                        End If
                        ' When this returns False, load_cavity_reduction is never assigned and so
                        ' returns False, and Load closes the form. Only StrMessage keeps the
                        ' connection text.
                        If load_tool_inserts(Detail_order.Tool_id, prpMachine_id, AlCavity_reduction) Then


                            ' Reused to hold the insert count, which is passed to fill as the slot
                            ' count.
                            intCounter_post = AlCavity_reduction.Count
                            ' Zero inserts shows the missing-tool message and returns False, which
                            ' closes the form.
                            If intCounter_post <> 0 Then
                                ' empty cavity reduction fields 
                                empty_cavity_reduction()
                                If AlCavity_reduction.Count <> 0 Then
                                    ' fill cavity reduction with running order info
                                    fill_cavity_reduction(intCounter_post)
                                End If
                                load_cavity_reduction = True
                            Else
                                If AlCavity_reduction.Count = 0 Then
                                    MsgBox(tlFensavo.Tl(929) & ", " & LCase(tlFensavo.Tl(1674)), vbInformation, tlFensavo.Tl(388)) ' Brytverktyg saknas, tool not used here
                                Else
                                    MsgBox(tlFensavo.Tl(929), vbInformation, tlFensavo.Tl(388)) ' Brytverktyg saknas
                                End If

                                load_cavity_reduction = False


                            End If
                            ' StrMessage is cleared after any successful insert call, whether or
                            ' not inserts were found.
                            StrMessage = ""
                        Else
                            StrMessage = tlFensavo.Tl(555) ' No web service connection
                        End If


                    Else
                        MsgBox(tlFensavo.Tl(800), vbInformation, tlFensavo.Tl(388)) ' No tool linked to running order

                        Return False
                    End If
                Else
                    StrMessage = tlFensavo.Tl(555) ' No web service connection
                End If


            Else
                Return False
            End If

        Catch ex As Exception
            logg("Error load_cavity_reduction(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Function

    ''' <summary>
    ''' Adds the inserts of the tool on the machine (get_work_order_tool_inserts) to alInserts, one
    ''' Tools a row; False when the call fails or answers no data set. frmClient's cavity reduction
    ''' tab loads its slots through it too.
    ''' </summary>
    Friend Shared Function load_tool_inserts(strTool_id As String, strMachine_id As String, alInserts As ArrayList) As Boolean
        Dim intCount As Integer = 0
        ' Builds a get_work_order_tool_inserts request with the tool and machine ids and runs it.
        ' A non-zero call_code is logged with its code and message, and the function returns
        ' False.
        Dim bwt As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_work_order_tool_inserts)
        bwt.AddValue("tool_id", strTool_id)
        bwt.AddValue("machine_id", strMachine_id)

        Dim retObj As FensavoReturnData = bwt.Execute()

        If retObj.call_code <> 0 Then
            logg("frmCavities_maintenance - load_cavity_reduction, get_work_order_tool_inserts, call_code: " & retObj.call_code & ", call_message: " & retObj.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End If
        ' A Nothing data set also returns False. A set with zero rows returns True with nothing
        ' added, which callers treat as no inserts.
        Dim dsTool As DataSet = retObj.GetReturnValue()
        If dsTool Is Nothing Then Return False
        ' dr is not read. intCount indexes the same row on each pass because both advance
        ' together.
        For Each dr As DataRow In dsTool.Tables("object_work_order_tool_inserts_view").Rows
            Dim TToolitem As New Tools
            ' tool_id and insert_id are taken as they come. Description, status and old_insert_id
            ' fall back to "", 0 and "".
            TToolitem.Tool_id = dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("tool_id")
            TToolitem.Insert_id = dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("insert_id")
            If Not IsDBNull(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("tool_description")) Then
                TToolitem.Description = CStr(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("tool_description"))
            Else
                TToolitem.Description = ""
            End If
            If Not IsDBNull(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("status")) Then
                TToolitem.Status = CInt(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("status"))
            Else
                TToolitem.Status = 0
            End If
            If Not IsDBNull(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("old_insert_id")) Then
                TToolitem.Old_insert_id = CStr(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("old_insert_id"))
            Else
                TToolitem.Old_insert_id = ""
            End If
            ' insert_location has no null check, so CInt of DBNull throws. With no handler in this
            ' method, the exception reaches the caller, and the items added so far stay in
            ' alInserts.
            TToolitem.Location = CInt(dsTool.Tables("object_work_order_tool_inserts_view").Rows(intCount).Item("insert_location"))
            ' Items are appended in row order, and that order decides each insert's slot position
            ' in fill_cavity_reduction.
            alInserts.Add(TToolitem)
            intCount = intCount + 1
        Next
        Return True
    End Function

    ''' <summary>
    ''' Resets all 216 entries whatever the insert count: the first band is hidden with a
    ''' transparent background, and the text of the other two bands is cleared. Fore colours are
    ''' left alone, and fill_cavity_reduction sets them for the slots it shows.
    ''' </summary>
    Private Sub empty_cavity_reduction()
        Dim i As Integer
        Try
            For i = 0 To 71
                AlCavity_reduction_controls(i).visible = False
                AlCavity_reduction_controls(i).BackColor = Color.Transparent
            Next
            For i = 72 To 143
                AlCavity_reduction_controls(i).Text = ""
            Next
            For i = 144 To 215
                AlCavity_reduction_controls(i).Text = ""
            Next

        Catch ex As Exception
            ' The loop index is logged so the failing entry can be found.
            logg("Error empty_cavity_reduction(), " & ex.Message & ", i=" & CStr(i), Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
    End Sub
End Class
