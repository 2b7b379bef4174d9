''' <summary>
''' Lets the user change the planned quantity of one work order, identified by the record number
''' passed to the constructor. On load the form centres over its owner and sets its caption and
''' label texts, putting "-" in the value labels. When the form is shown it fetches the work order
''' through objws and fills those labels, and it closes if no row comes back or an exception is
''' thrown. Update accepts only a positive whole number and sends it with the same record number,
''' then closes.
''' </summary>
Public Class frmEdit_work_order_planned_amount

    ''' <summary>
    ''' Set once in the constructor, and used by both the fetch in Shown and the update call.
    ''' </summary>
    Dim intWork_order_record_no As Integer

    Public Sub New(ByVal intWork_order_record_no As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        Me.intWork_order_record_no = intWork_order_record_no

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub translate_form()

        Me.Text = tlFensavo.Tl(2832)

        btnUpdate.Text = tlFensavo.Tl(169)
        btnCancel.Text = tlFensavo.Tl(484)

        lblNew_planned_quantity.Text = tlFensavo.Tl(3345)
        lblP_order.Text = tlFensavo.Tl(67)
        ' The value labels keep "-" until the Shown handler replaces them with fields from the
        ' fetched row.
        lblP_order_text.Text = "-"
        lblPart_description.Text = tlFensavo.Tl(394)
        lblPart_description_text.Text = "-"
        lblPart_no.Text = tlFensavo.Tl(393)
        lblPart_no_text.Text = "-"
        lblPlanned_quantity.Text = tlFensavo.Tl(1227)
        lblPlanned_quantity_text.Text = "-"

    End Sub

    Private Sub frmEdit_work_order_planned_amount_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Load runs before Shown, so the texts are in place before any data arrives.
        CenterForm(Me, Me.Owner)

        translate_form()

    End Sub

    Private Sub frmEdit_work_order_planned_amount_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try

            txtNew_quantity.Focus()

            ' Fetching in Shown means the window is already on screen while the service call runs.
            Dim ds As DataSet = objws.fensavo_get_work_order_info_from_record_no(StrCompany_id, StrCompany_key, intWork_order_record_no)

            If ds_is_valid(ds) Then

                Dim dt As DataTable = ds.Tables(0)

                convertFromLocalToDBTime(dt)

                ' Only the first row of the first table is read.
                With ds.Tables(0).Rows(0)

                    ' A DBNull field shows as an empty string rather than "-".
                    lblP_order_text.Text = IIf(IsDBNull(.Item("work_order_no")), "", .Item("work_order_no"))
                    lblPart_description_text.Text = IIf(IsDBNull(.Item("part_description")), "", .Item("part_description"))
                    lblPart_no_text.Text = IIf(IsDBNull(.Item("part_no")), "", .Item("part_no"))
                    lblPlanned_quantity_text.Text = IIf(IsDBNull(.Item("work_order_qty")), "", .Item("work_order_qty"))

                End With

            Else

                ' With no work order found the form warns, logs and closes, so no update can be
                ' sent for that record number.
                MsgBox(tlFensavo.Tl(2828) & ". " & tlFensavo.Tl(2829) & ".", vbExclamation, tlFensavo.Tl(2830))

                logg("frmEdit_work_order_date, ingen work_order hittad med record no " & intWork_order_record_no.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                Me.Close()

            End If

        Catch ex As Exception

            logg("Exception in frmEdit_work_order_planned_amount - frmEdit_work_order_planned_amount_Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")

            MsgBox(ex.Message, vbExclamation, tlFensavo.Tl(2830))
            Me.Close()

        End Try

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        Try

            Dim new_quantity As Integer

            ' For example, "12" parses to 12 and goes on. "abc", "1.5" or a number outside the
            ' Int32 range fails the parse and gets a message.
            If Int32.TryParse(txtNew_quantity.Text, new_quantity) = True Then

                ' Zero and negative values are rejected, and the form stays open for correction.
                If new_quantity > 0 Then

                    ' A False result only shows a message, and the form closes either way once the
                    ' call returns.
                    If Not objws.fensavo_update_running_work_order_planned_quantity(StrCompany_id, StrCompany_key, intWork_order_record_no, new_quantity) Then

                        MsgBox(tlFensavo.Tl(3358) & ".", vbInformation, tlFensavo.Tl(169))

                    End If

                    Me.Close()

                Else

                    MsgBox(tlFensavo.Tl(3357) & ".", vbInformation, tlFensavo.Tl(169))

                End If

            Else

                MsgBox(tlFensavo.Tl(3356) & ".", vbInformation, tlFensavo.Tl(169))

            End If

        Catch ex As Exception
            ' Exceptions are logged and shown, and the window stays open.
            logg("Exception in frmEdit_work_order_planned_mount - btnUpdate_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(3358) & "." & vbCrLf & ex.Message, vbExclamation, tlFensavo.Tl(169))
        End Try

    End Sub


End Class
