''' <summary>
''' Shows read-only details for one work-order activity, identified by the machine, card number and
''' order position passed to the constructor. When the form is shown, a BackgroundWorker fetches the
''' work-order dataset from the web service. For two company cases it also makes a second text
''' lookup keyed by the row's card number, and both results are kept in fields. The completion
''' handler then copies the first row's columns into labels on the UI thread, using "-" for database
''' nulls. Load only translates captions and centers the form over its owner.
''' </summary>
Public Class frmInternal_activity_details
    Dim dsOrder_info As DataSet
    Dim strOther_info As String
    Dim strCard_no As String
    Dim intP_order As Integer
    Dim strMachine_id As String

    Sub New(strCard_no As String, intP_order As Integer, strMachine_id As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.strCard_no = strCard_no
        Me.intP_order = intP_order
        Me.strMachine_id = strMachine_id
    End Sub
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on the worker thread, so it touches no controls and only fills dsOrder_info and
    ''' strOther_info for the completion handler. Exceptions are logged and swallowed, so the
    ''' completion handler still runs with whatever was set before the failure.
    ''' </summary>
    Private Sub bgwGet_work_order_info_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwGet_work_order_info.DoWork
        Try
            dsOrder_info = objws.fensavo_get_work_order_information(StrCompany_id, StrCompany_key, strMachine_id, strCard_no, intP_order)

            ' This is the default when the extra lookup is skipped, either because of the company
            ' check or because the row's card number is null.
            strOther_info = "-"

            If (StrCompany_id = "1001" Or real_or_test(StrCompany_id) = "5072") AndAlso ds_is_valid(dsOrder_info) Then
                ' This local hides the strCard_no field, so the second call uses the card number
                ' from the first returned row rather than the one passed to the constructor.
                Dim strCard_no As String
                strCard_no = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("card_no")), "-", dsOrder_info.Tables(0).Rows(0).Item("card_no"))
                If strCard_no <> "-" Then
                    Dim bsData As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_operation_texts)
                    Dim brReturn As New FensavoReturnData
                    Dim dsTX_order As New DataSet
                    ' Only company 1001 sends "Fensavo" as erp_system. The 5072 case sends an
                    ' empty value.
                    If StrCompany_id <> "1001" Then
                        bsData.AddValue("erp_system", "")
                    Else
                        bsData.AddValue("erp_system", "Fensavo")
                    End If
                    logg("bgwGet_work_order_info_DoWork: erp_system ", Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    bsData.AddValue("card_no", strCard_no)
                    logg("bgwGet_work_order_info_DoWork: running card_no " & strCard_no, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    dsTX_order = bsData.Execute.GetReturnValue
                    ' An invalid result gives empty text instead of "-", which tells a failed
                    ' lookup apart from a skipped one.
                    If ds_is_valid(dsTX_order) Then
                        strOther_info = dsTX_order.Tables(0).Rows(0).Item("res")
                    Else
                        strOther_info = ""
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in frmInternal_activity_details - bgwGet_work_order_info_DoWork, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork ends. If the dataset is invalid, the value labels keep
    ''' their designer text and only the other-info label is set.
    ''' </summary>
    Private Sub bgwGet_work_order_info_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwGet_work_order_info.RunWorkerCompleted

        Try
            If ds_is_valid(dsOrder_info) Then
                lblWork_order_no.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("work_order_no")), "-", dsOrder_info.Tables(0).Rows(0).Item("work_order_no"))
                lblPart_no.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("part_no")), "-", dsOrder_info.Tables(0).Rows(0).Item("part_no"))
                lblPart_description.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("part_description")), "-", dsOrder_info.Tables(0).Rows(0).Item("part_description"))
                lblOp_number.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("op_number")), "-", dsOrder_info.Tables(0).Rows(0).Item("op_number"))
                lblTool_id.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("tool_id")), "-", dsOrder_info.Tables(0).Rows(0).Item("tool_id"))
                lblStart_time.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("start_time")), "-", dsOrder_info.Tables(0).Rows(0).Item("start_time"))
                lblStop_time.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("end_time")), "-", dsOrder_info.Tables(0).Rows(0).Item("end_time"))
                lblRecipe_id.Text = IIf(IsDBNull(dsOrder_info.Tables(0).Rows(0).Item("recipe_id")), "-", dsOrder_info.Tables(0).Rows(0).Item("recipe_id"))
            End If
            lblOther_info.Text = strOther_info

        Catch ex As Exception
            logg("Exception in frmInternal_activity_details - bgwGet_work_order_info_RunWorkerCompleted, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub frmInternal_activity_details_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        translate_form()
        CenterForm(Me, Me.Owner)
    End Sub
    ''' <summary>
    ''' Captions come from the translation table by numeric key. Field labels get a trailing colon,
    ''' while the button and window title do not.
    ''' </summary>
    Private Sub translate_form()
        btnClose.Text = tlFensavo.Tl(792)
        Me.Text = tlFensavo.Tl(4163)
        lblOp_number_label.Text = tlFensavo.Tl(1269) & ":"
        lblOther_info_label.Text = tlFensavo.Tl(4124) & ":"
        lblPart_description_label.Text = tlFensavo.Tl(2510) & ":"
        lblPart_no_label.Text = tlFensavo.Tl(107) & ":"
        lblRecipe_id_label.Text = tlFensavo.Tl(4092) & ":"
        lblStart_time_label.Text = tlFensavo.Tl(51) & ":"
        lblStop_time_label.Text = tlFensavo.Tl(463) & ":"
        lblTool_id_label.Text = tlFensavo.Tl(704) & ":"
        lblWork_order_label.Text = tlFensavo.Tl(67) & ":"
    End Sub

    ''' <summary>
    ''' Starts the fetch only once the form is visible. The IsBusy check avoids the exception
    ''' RunWorkerAsync raises while the worker is still running.
    ''' </summary>
    Private Sub frmInternal_activity_details_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If Not bgwGet_work_order_info.IsBusy Then
            Call bgwGet_work_order_info.RunWorkerAsync()
        End If
    End Sub
End Class
