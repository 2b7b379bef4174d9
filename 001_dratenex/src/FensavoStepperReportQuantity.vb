''' <summary>
''' Quantity-reporting stepper. CreateSteps loads the machine's special functions and touch
''' parameters, sets one flag per recognised function number, and builds the employee, work order
''' and quantity steps, plus a warehouse-location step when 240 is present. ExecuteWork then reads
''' those steps by tag, runs the checks the flags enable, asks for a warehouse location when needed,
''' and sends the quantity through send_good_qty_WS. That method either calls a dedicated
''' web-service method or posts a JSON request. The flags, the machine id and the work order are
''' instance state, so CreateSteps must run before ExecuteWork.
''' </summary>
Public Class FensavoStepperReportQuantity
    Inherits FensavoStepper
    Private dsSpecialFunction As DataSet
    Private dsTouchParameters As DataSet
    ''' <summary>
    ''' Filled by CreateSteps from the Machine entry and reused in every service call in this class.
    ''' </summary>
    Dim strMachineID As String
    Dim bolSF56Active As Boolean = False
    Dim bolSF113Active As Boolean = False
    Dim bolSF192Active As Boolean = False
    Dim bolSF209Active As Boolean = False
    Dim bolSF240Active As Boolean = False
    Dim bolSF269Active As Boolean = False
    ''' <summary>
    ''' Set by ExecuteWork from the WorkOrder step. send_good_qty_WS reads its P_order, so it
    ''' expects ExecuteWork to have set it.
    ''' </summary>
    Private workOrder As Order
    Public Sub New(dictValues As Dictionary(Of String, Object), dmDataManager As clsDataManager)
        MyBase.New(dictValues, dmDataManager)
        HeaderText = tlFensavo.Tl(588)
        TitleText = tlFensavo.Tl(588)
    End Sub

    Public Overrides Sub CreateSteps()
        Try
            'Get machine id
            Dim strMachineID As String = ""
            ' The local variable shadows the field, and the field is only updated when the
            ' dictionary has a Machine entry.
            If dictValues.ContainsKey("Machine") Then
                strMachineID = dictValues("Machine")
                Me.strMachineID = strMachineID
            End If

            'Either loade from server or from local storage
            Dim dictFilter As New Dictionary(Of String, String)
            dictFilter.Add("machine_id", strMachineID)
            Dim dsdMachineSpecificSpecialFunctions As New clsDataDescriptor(clsData.enmDataType.MachineSpecificSpecialFunctions, False, dictFilter)
            Dim dsdMachineSpecificTouchParameters As New clsDataDescriptor(clsData.enmDataType.MachineSpecificTouchParameters, False, dictFilter)
            dsSpecialFunction = dmDataManager.loadSynchronusData(dsdMachineSpecificSpecialFunctions)
            dsTouchParameters = dmDataManager.loadSynchronusData(dsdMachineSpecificTouchParameters)

            ' Each row sets at most one flag, and numbers not listed here are ignored. A missing
            ' table leaves every flag False.
            If dsSpecialFunction IsNot Nothing AndAlso dsSpecialFunction.Tables.Count > 0 Then
                For Each row As DataRow In dsSpecialFunction.Tables(0).Rows
                    If row("sf") = 269 Then
                        bolSF269Active = True
                    ElseIf row("sf") = 56 Then
                        bolSF56Active = True
                    ElseIf row("sf") = 113 Then
                        bolSF113Active = True
                    ElseIf row("sf") = 192 Then
                        bolSF192Active = True
                    ElseIf row("sf") = 209 Then
                        bolSF209Active = True
                    ElseIf row("sf") = 240 Then
                        bolSF240Active = True
                    End If
                Next
            End If

            ' The 209 flag is passed into the employee step, which forwards it to its text
            ' control.
            Dim seiEmployee As New FensavoStepperItemEmployee(bolSF209Active)
            AddStep(seiEmployee)
            Dim seiWorkOrder As New FensavoStepperItemWorkOrder
            AddStep(seiWorkOrder)
            Dim seiReportQuantity As New FensavoStepperItemReportQuantity
            AddStep(seiReportQuantity)


            ' The warehouse step is appended last, so when it is present it sits at index 3.
            If bolSF240Active Then
                'insert warehouse location
                Dim seiWarehouseLocation As New FensavoStepperItemWarehouseLocation
                AddStep(seiWarehouseLocation)
            End If

        Catch ex As Exception
            logg("Exception occured in FensavoReportQuantityStepper - CreateSteps, message: " & ex.Message)
        End Try
    End Sub

    Public Overrides Function ExecuteWork() As Boolean
        Dim bolReturn As Boolean = False
        Try
            ' Steps are found by tag rather than index. The WorkOrder step's value must be an
            ' Order, and its card number goes into scrap_card, which the checks and the send below
            ' all use.
            workOrder = Me.GetStepByTag("WorkOrder").GetValue()
            scrap_card = workOrder.Card_no

            Dim trans_time As String
            ' The transaction time is the local clock moved back by intTime_diff seconds. For
            ' example, with intTime_diff 30 a reading of 10:00:30 becomes 10:00:00.
            trans_time = date_to_string(DateAdd(DateInterval.Second, intTime_diff * -1, Now))

            ' The quantity is parsed to a Double, then held as a String that is converted back
            ' when passed to the Double parameters below.
            Dim strQuantity As String = StringToDouble(Me.GetStepByTag("Quantity").GetValue())

            ' Each check can return False before anything is sent. The 113 check runs only when
            ' there is a card number.
            If bolSF113Active AndAlso scrap_card <> "" Then
                If check_SF113_previous_reportings(True, scrap_card) = False Then
                    Return False
                End If
            End If

            If bolSF192Active Then
                If verify_SF192_reporting(scrap_card, strQuantity) = False Then
                    'message was shared in function
                    Return False
                End If
            End If

            Dim strWarehouseLocation As String = ""
            ' A location is requested only when 240 is active and the order's last_op is False.
            ' Otherwise an empty location is sent.
            If bolSF240Active AndAlso workOrder.last_op = False Then
                strWarehouseLocation = get_SF240_warehouselocation(StrCompany_id, strMachineID)
            End If

            ' The arguments are positional: the note and reporting machine are empty and
            ' bolAssign_porder is False. Work order number, operation number and line number then
            ' fill the three manufacturing parameters, followed by the location.
            bolReturn = send_good_qty_WS(scrap_card, strQuantity, trans_time, "", "", False, workOrder.Work_order_no, workOrder.Op_number, workOrder.Manufact_order_line_no, strWarehouseLocation)

            ' A failed send shows the same text as an exception would, but under a different
            ' title.
            If bolReturn = False Then MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(581))
        Catch ex As Exception
            MsgBox(tlFensavo.Tl(1172) & ". " & tlFensavo.Tl(1173), MsgBoxStyle.Exclamation, tlFensavo.Tl(65))
            logg("Errors occurred in FensavoReportQuantityStepper - ExecuteWork, message : " & ex.Message)
        End Try

        Return bolReturn
    End Function

    Public Function send_good_qty_WS(ByVal card_no As String, ByVal good_qty As Double, _
                                     ByVal trans_time As String, ByVal good_note As String, _
                                     Optional ByVal strReporting_machine_id As String = "", Optional ByVal bolAssign_porder As Boolean = False, _
                                     Optional ByVal ManufactOrderNo As String = "", Optional ByVal ManufactRowNo As String = "", _
                                     Optional ByVal ManufactOrderLineNo As String = "", Optional ByVal strWarehouse_location As String = "") As Boolean
        Dim return_message As String
        ' The current timeout is saved here and restored in Finally, so the changes below last
        ' only for this call.
        Dim int_timeout As Integer = objws.Timeout

        Try
            'call web service
            If BolProxy Then objws = webservicelocal_proxy()
            objws.Timeout = 20000
            Dim strEmployee As String = Me.GetStepByTag("Employee").GetValue()
            objws.Timeout = 40000

            ' With 56 active, the quantity goes to a dedicated service method along with the
            ' order's P_order. Otherwise it is sent as a JSON report_scrap request with the fixed
            ' reason 003 and the quantity formatted by DoubleToString.
            If bolSF56Active Then
                return_message = objws.fensavo_receive_good_qty_by_p_order(StrCompany_id, StrCompany_key, strMachineID, trans_time, card_no, good_qty, strEmployee, good_note, workOrder.P_order)
            Else
                return_message = ""

                Dim jsonSend As New FensavoJsonSendData(FensavoJsonFunctions.Functions.report_scrap)

                jsonSend.AddValue("machine_id", strMachineID)
                jsonSend.AddValue("scrap_qty", DoubleToString(good_qty))
                jsonSend.AddValue("scrap_reason", "003")
                jsonSend.AddValue("card_no", card_no)
                jsonSend.AddValue("employee", strEmployee)
                jsonSend.AddValue("scrap_text", good_note)
                jsonSend.AddValue("manufact_order_no", ManufactOrderNo)
                jsonSend.AddValue("manufact_order_row", ManufactRowNo)
                jsonSend.AddValue("manufact_order_line_no", ManufactOrderLineNo)
                jsonSend.AddValue("warehouse_location", strWarehouse_location)

                Dim objResult As FensavoReturnData = jsonSend.Execute()

                ' Invalid return data is logged and replaced by a non-OK message, so it counts as
                ' a failure.
                If objResult.ValidReturnData Then
                    return_message = objResult.call_message
                Else
                    logg("Failed to report quantity in FensavoReportQuantityStepper - send_good_qty_WS, returnValue : " & objResult.ToString)
                    return_message = "failed to create report"
                End If
            End If

            ' Only a reply equal to OK, in any letter case, counts as success. Any other text
            ' returns False.
            If UCase(return_message) <> "OK" Then
                Return False
            Else
                Return True
            End If

        Catch ex As Exception
            ' After an exception, the message is shown, the timeout is restored, and the function
            ' returns the final False.
            MsgBox("Ett fel uppstod när data skulle sparas.." & ex.Message)
            logg("Error sending good qty " & ex.Message)
        Finally
            objws.Timeout = int_timeout
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Compares the operation's produced quantity plus the new quantity against the forwarded
    ''' quantity, and asks the user before allowing the total to go over.
    ''' </summary>
    Private Function check_SF113_previous_reportings(bolReport_good_qty As Boolean, strCard_no As String) As Boolean
        Try
            Dim dsSF113 As New DataSet
            Dim forward_good As Double = 0

            Dim operation_produced_qty As Double = 0
            Dim report_value As Double = 0

            dsSF113 = objws.fensavo_get_SF113_data_fensavo(StrCompany_id, StrCompany_key, strCard_no)
            If ds_is_valid(dsSF113) Then
                forward_good = IIf(IsDBNull(dsSF113.Tables(0).Rows(0)("fore_too_antal_av")), 0, dsSF113.Tables(0).Rows(0)("fore_too_antal_av"))
                operation_produced_qty = IIf(IsDBNull(dsSF113.Tables(0).Rows(0)("produced_op_qty")), 0, dsSF113.Tables(0).Rows(0)("produced_op_qty"))

                report_value = Me.GetStepByTag("Quantity").GetValue()

                ' The prompt appears only when the produced quantity is above zero, the forwarded
                ' field is not DBNull, and the new total exceeds it. For example, forwarded 100,
                ' produced 95 and reporting 10 gives 105, which is over 100, so the user is asked,
                ' and answering No stops the report.
                If operation_produced_qty > 0 AndAlso (forward_good < operation_produced_qty + report_value And IsDBNull(dsSF113.Tables(0).Rows(0)("fore_too_antal_av")) = False) Then
                    If MsgBox(tlFensavo.Tl(2640) & " (" & Math.Round(operation_produced_qty + report_value, 2) & ") " & tlFensavo.Tl(2641) & " (" & Math.Round(forward_good, 2) & ") " & vbNewLine & tlFensavo.Tl(2642), _
                            MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                            "Fensavo - eTouch") = MsgBoxResult.No Then
                        Return False

                    End If
                End If
            Else
                ' An invalid reply shows a message but still returns True, so the report goes
                ' ahead.
                MsgBox(tlFensavo.Tl(1767) & " " & scrap_card & tlFensavo.Tl(3138), MsgBoxStyle.Exclamation, "Fensavo - eTouch")
            End If

        Catch ex As Exception
            logg("Errors occurred in check_SF113_previous_reportings, message : " & ex.Message)
        End Try

        ' Exceptions are also logged and return True. Only a No answer blocks the report.
        Return True
    End Function

    'Denna verifiering méste göras innan resterande data har skrivits i systemet, sa att jag kan skriva data saom bekraftad status eller ej.
    Public Function verify_SF192_reporting(strCard_no As String, good_qty As Double) As Boolean
        Try
            If bolSF192Active Then
                ' When the service rejects the quantity, a modeless message form is shown over
                ' ParentForm and False stops the report. An exception is logged and returns True.
                If objws.fensavo_verify_SF192_qty_reporting(StrCompany_id, StrCompany_key, strMachineID, strCard_no, good_qty) = False Then

                    Dim delay_form As New frmThree_second_message
                    delay_form.message = $"{tlFensavo.Tl(4432)}{vbNewLine}{tlFensavo.Tl(4433)}"
                    delay_form.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
                    delay_form.text_align = "middlecenter"
                    delay_form.Size = New Point(285, 100)
                    delay_form.parent_control = ParentForm
                    delay_form.Show()
                    Return False
                End If
            End If

        Catch ex As Exception
            logg("Errors occurred in verify_SF192_reporting, message : " & ex.Message)
        End Try
        Return True
    End Function

    Private Function get_SF240_warehouselocation(company_id As String, machine_id As String) As String
        ' Shows ucSF240 in a fixed-size modal dialog owned by ParentForm and returns the control's
        ' return_value after the dialog closes.
        Dim form As New frmEmpty_user_control_form
        Dim usercontrol As New ucSF240(machine_id)

        Try
            form.Text = tlFensavo.Tl(2581)
            form.Size = New Point(500, 400)
            form.MaximumSize = form.Size
            form.MinimumSize = form.Size
            CenterForm(form)
            ' The top offset is halved after centring, which moves the dialog upward. For example,
            ' a centred Y of 300 becomes 150.
            form.Location = New Size(form.Location.X, form.Location.Y / 2)

            form.Controls.Add(usercontrol)
            usercontrol.keyboardLanguage = strLanguage
            form.BringToFront()

            form.ShowDialog(ParentForm)
            Return usercontrol.return_value
        Catch
        Finally
            ' The control and the form are disposed on every path. An exception is swallowed and
            ' yields an empty location.
            usercontrol.Dispose()
            form.Dispose()
        End Try

        Return ""
    End Function
End Class
