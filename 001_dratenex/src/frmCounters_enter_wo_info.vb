''' <summary>
''' Modal dialog that collects a work order's operator instruction, part number, order quantity and
''' work order number on a touch screen and hands them back as a string array. A caller sets the
''' preload properties, then calls get_wo_data, which shows the form with ShowDialog and returns
''' strRes once the form closes. Clicking a text box opens an on-screen keyboard form. The part
''' number can only be picked from a web-service search for the current machine and cannot be typed.
''' The start button validates the inputs, fills strRes and closes the form, while cancel sets
''' strRes to Nothing so the caller can tell the two outcomes apart.
''' </summary>
Public Class frmCounters_enter_wo_info

    ''' <summary>
    ''' Six slots, but create_resultset fills only indexes 1 to 5, in the order text, part number,
    ''' quantity, card number, work order number, so index 0 stays Nothing. Cancel replaces the
    ''' whole array with Nothing.
    ''' </summary>
    Private strRes(5) As String             'cardno, text, art. no, Antal, wo_no
    ''' <summary>
    ''' No box shows this value; it is copied unchanged into strRes(4) when the order is started.
    ''' </summary>
    Private strCard_no As String = ""       'Avläsningskort
    Private strWo_text As String = ""       'Orders beskrivning
    Private iWo_qty As Integer              'Aktuellt orderantal
    Private strPart_no As String = ""       'Aktuellt artikelnummer
    Private iWo_pos As Integer = -1         'Orderns position i lista
    Private wo_no As String = ""

    Public Property work_order_no As String
        Get
            Return wo_no
        End Get
        Set(value As String)
            wo_no = value
        End Set
    End Property

    Public Property wo_pos As Integer
        Get
            Return iWo_pos
        End Get
        Set(ByVal value As Integer)
            iWo_pos = value
        End Set
    End Property

    Public Property Result As String()
        Get
            Return strRes
        End Get
        Set(ByVal value As String())
            strRes = value
        End Set
    End Property
    Public Property card_no As String
        Get
            Return strCard_no
        End Get
        Set(ByVal value As String)
            strCard_no = value
        End Set
    End Property

    Public Property wo_text As String
        Get
            Return strWo_text
        End Get
        Set(ByVal value As String)
            strWo_text = value
        End Set
    End Property

    Public Property wo_qty As Integer
        Get
            Return iWo_qty
        End Get
        Set(ByVal value As Integer)
            iWo_qty = value
        End Set
    End Property

    Public Property wo_part As String
        Get
            Return strPart_no
        End Get
        Set(ByVal value As String)
            strPart_no = value
        End Set
    End Property

    Private Sub txtCounters_enter_wo_info_wo_text_Click(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_text.Click
        Dim frmK As New frmKeyboard()
        Dim strDummy As String = ""
        Dim strTemp As String = txtCounters_enter_wo_info_wo_text.Text

        Try
            ' The current box text is passed as the keyboard's starting value, and the entered
            ' text is read back from strDummy afterwards.
            frmK.show_input_form(strDummy, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, "Ange operatörsinstruktion", "Ange operatörsinstruktion", 0, 0, Nothing, "", Nothing, Nothing, txtCounters_enter_wo_info_wo_text.Text, False, False, Nothing, Nothing, False, False, False, 0, "", False)
            ' A Nothing result is turned into an empty string before it replaces the box text.
            strDummy = IIf(strDummy Is Nothing, "", strDummy)
            txtCounters_enter_wo_info_wo_text.Text = strDummy
        Catch ex As Exception
            logg("Errors occurred in txtCounters_enter_wo_info_wo_text_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub txtCounters_enter_wo_info_wo_part_Click(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_part.Click
        Dim frmK As New frmKeyboard()
        Dim strTemp As String = txtCounters_enter_wo_info_wo_text.Text
        Dim dataOp As New DataSet
        Dim strDummy As String = ""
        Dim arrSearch As New ArrayList()
        Dim arrReturn As New ArrayList
        Dim strFields() As String
        Dim bolOk As Boolean = False

        Try

            ' When running through a proxy, the web service object is rebuilt before the search is
            ' made.
            If bolProxy Then
                objWs = webservicelocal_proxy()
            End If

            ' Columns the search form can filter on.
            arrSearch.Add("op_id")
            arrSearch.Add("op_no")
            arrSearch.Add("capacity_factor")
            arrSearch.Add("quantity_per_cycle")
            arrSearch.Add("planned_speed")
            arrSearch.Add("planned_unit_time")
            arrSearch.Add("planned_setup_time")
            arrSearch.Add("part_description")
            arrSearch.Add("part_no")
            arrSearch.Add("op_name")

            ' Columns handed back for the chosen row.
            arrReturn.Add("op_id")
            arrReturn.Add("op_no")
            arrReturn.Add("part_no")
            arrReturn.Add("part_description")
            arrReturn.Add("object_no")
            arrReturn.Add("object_description")

            ' Each pass fetches the part list for the current machine again and shows a new search
            ' form, which is disposed at the end of the pass. An empty or colon-free result keeps
            ' bolOk False, so closing the search without choosing a row reopens it.
            Do While Not bolOk

                Dim frmK2 As New frmKeyboard

                dataOp = objWs.fensavo_search_part_belleren(StrCompany_id, StrCompany_key, frmetouch.get_current_machine_eTouch())

                frmK2.show_input_form(strDummy, "tabpInput_search", tlFensavo,
                                    Nothing, Nothing, 200, "Fensavo - eTouch",
                                    tlFensavo.Tl(415) & " " & LCase(tlFensavo.Tl(604)), 0, 0, dataOp, "search_field", arrSearch, arrReturn,
                                    "", False, False, Nothing, Nothing, False, False, False, 0, "", False)

                strFields = divide(strDummy, ":")
                ' At least two colon-separated fields count as a selection, and the ninth field,
                ' index 8, is taken as the part number.
                If UBound(strFields) > 0 Then
                    txtCounters_enter_wo_info_wo_part.Text = IIf(IsNothing(strFields(8)), "", strFields(8))
                    bolOk = True
                End If
                frmK2.Dispose()
            Loop

        Catch ex As Exception
            logg("Errors occurred in txtCounters_enter_wo_info_wo_part_click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Swallows every key so the part number can only come from the search list.
    ''' </summary>
    Private Sub txtCounters_enter_wo_info_wo_part_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCounters_enter_wo_info_wo_part.KeyPress
        MsgBox("Artikelnummer tillåts inte anges manuellt.", vbExclamation, "Fensavo - eTouch")
        e.Handled = True
    End Sub

    Private Sub txtCounters_enter_wo_info_wo_part_TextChanged(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_part.TextChanged

    End Sub

    Private Sub txtCounters_enter_wo_info_wo_qty_Click(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_qty.Click

        Dim frmK As New frmKeyboard()
        Dim strDummy As String

        Try
            ' Numeric-only keypad seeded with the current quantity; its result replaces the box
            ' text.
            frmK.show_input_form(strDummy, "tabpInput_numeric_only", tlFensavo, Nothing, Nothing, 200, "Ange orderantal", "Ange orderantal", 0, 0, Nothing, "", Nothing, Nothing, txtCounters_enter_wo_info_wo_qty.Text, False, False, Nothing, Nothing, False, False, False, 0, "", False)

            txtCounters_enter_wo_info_wo_qty.Text = strDummy
        Catch ex As Exception
            logg("Errors occurred in txtCounters_enter_wo_info_wo_qty_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub txtCounters_enter_wo_info_wo_qty_TextChanged(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_qty.TextChanged

    End Sub

    Private Sub frmCounters_enter_wo_info_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            txtCounters_enter_wo_info_wo_text.Text = wo_text
            txtCounters_enter_wo_info_wo_part.Text = wo_part
            ' wo_qty is an Integer; Replace turns it into text and swaps any comma for a dot.
            txtCounters_enter_wo_info_wo_qty.Text = Replace(wo_qty, ",", ".")
            ' The title is built from two entries of the tlFensavo translation table.
            Me.Text = tlFensavo.Tl(582) & " " & LCase(tlFensavo.Tl(1575))

            ' Focus starts on the work order number box, which Load does not preload.
            txtCounters_enter_wo_info_wo_no.Select()
        Catch ex As Exception
            logg("Errors occurred in frmCounters_enter_wo_info_Load, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnCounters_enter_wo_info_start_order_Click(sender As Object, e As EventArgs) Handles btnCounters_enter_wo_info_start_order.Click
        Dim strError As String = ""

        ' An empty string means all checks passed. Otherwise the message is shown and the dialog
        ' stays open with strRes untouched.
        strError = verify_input_data()

        If strError <> "" Then
            MsgBox(strError, vbExclamation, "Fensavo - eTouch")
            Exit Sub
        End If

        create_resultset()

        ' strRes is filled before the form closes, so get_wo_data returns the new values.
        Me.Close()
        Me.Dispose()

    End Sub

    Private Function verify_input_data() As String
        Dim strError As String = ""

        Try
            ' Checks run in order, and each part or quantity check sets a message only if none is
            ' set yet, so the first failure wins. Example: an empty quantity gives 'Orderantal ej
            ' angivet.', 'abc' gives 'Orderantal ej numeriskt.', and '0' or '-3' gives 'Ej
            ' tillåtet orderantal.'
            If Len(Trim(txtCounters_enter_wo_info_wo_part.Text)) = 0 Then strError = "Artikel ej angiven."
            If Len(Trim(txtCounters_enter_wo_info_wo_qty.Text)) = 0 And strError = "" Then strError = "Orderantal ej angivet."
            If IsNumeric(txtCounters_enter_wo_info_wo_qty.Text) And strError = "" Then
                If CInt(txtCounters_enter_wo_info_wo_qty.Text) <= 0 Then
                    strError = "Ej tillåtet orderantal."
                End If
            End If
            If Not IsNumeric(txtCounters_enter_wo_info_wo_qty.Text) And strError = "" Then strError = "Orderantal ej numeriskt."
            ' This check has no empty-message guard, so a blank work order number replaces any
            ' earlier message. Line breaks are removed before trimming, so a box holding only a
            ' CRLF counts as blank.
            If Trim(Replace(txtCounters_enter_wo_info_wo_no.Text, vbCrLf, "")) = "" Then strError = "Ordernummer ej angivet."

        Catch ex As Exception
            logg("Errors occurred in verify_input_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return strError
    End Function

    Public Function get_wo_data() As String()
        Try
            ' Blocks until the form closes through start, cancel or the window itself.
            Me.ShowDialog()
        Catch ex As Exception
            logg("Errors occurred in get_wo_data, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Returns the filled array after start and Nothing after cancel. Any other close returns
        ' whatever strRes held before, which by default is six Nothing entries.
        Return strRes

    End Function

    Private Sub create_resultset()
        Try
            ' This slot order is what callers read from get_wo_data.
            strRes(1) = txtCounters_enter_wo_info_wo_text.Text
            strRes(2) = txtCounters_enter_wo_info_wo_part.Text
            strRes(3) = txtCounters_enter_wo_info_wo_qty.Text
            strRes(4) = card_no
            strRes(5) = txtCounters_enter_wo_info_wo_no.Text
        Catch ex As Exception
            logg("Errors occurred in create_resultset, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnCounters_enter_wo_info_cancel_Click(sender As Object, e As EventArgs) Handles btnCounters_enter_wo_info_cancel.Click

        ' Nothing is the cancel signal that get_wo_data returns to the caller.
        strRes = Nothing

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Despite its name, this handles clicks on the work order number box and opens a text keyboard
    ''' seeded with the current number.
    ''' </summary>
    Private Sub txtCounters_enter_wo_info_card_no_Click(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_no.Click
        Dim frmK As New frmKeyboard()
        Dim strDummy As String = ""

        Try
            frmK.show_input_form(strDummy, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 200, "Ange tillverkningsordernummer", "Ange tillverkningsordernummer", 0, 0, Nothing, "", Nothing, Nothing, txtCounters_enter_wo_info_wo_no.Text, False, False, Nothing, Nothing, False, False, False, 0, "", False)

            strDummy = IIf(strDummy Is Nothing, "", strDummy)
            txtCounters_enter_wo_info_wo_no.Text = strDummy
        Catch ex As Exception
            logg("Errors occurred in txtCounters_enter_wo_info_card_no_Click, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Left empty, so unlike the part box, the work order number box accepts typed keys.
    ''' </summary>
    Private Sub txtCounters_enter_wo_info_card_no_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCounters_enter_wo_info_wo_no.KeyPress

    End Sub

    Private Sub txtCounters_enter_wo_info_card_no_TextChanged(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_no.TextChanged

    End Sub

    Private Sub txtCounters_enter_wo_info_wo_text_TextChanged(sender As Object, e As EventArgs) Handles txtCounters_enter_wo_info_wo_text.TextChanged

    End Sub
End Class
