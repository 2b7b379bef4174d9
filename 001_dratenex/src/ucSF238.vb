''' <summary>
''' A user control that fills its parent and shows three blocks of text for a card number: a
''' work-order text, an operation text and a part text, each in a text box inside its own group box.
''' update_text gets a dataset from objws, joins each table's rows into a newline-separated string,
''' and writes the strings as HTML or plain text depending on SF298_active. Group box captions come
''' from tlFensavo lookups; update_text retries translate_texts until a lookup succeeds. A
''' mouse-down on any box or group raises SF238_refresh so the host can react.
''' </summary>
Public Class ucSF238
    ''' <summary>
    ''' Set only when lookup 5189 returns non-empty text; while it stays False, every update_text
    ''' call retries translate_texts.
    ''' </summary>
    Private bolIs_translated As Boolean = False
    Event SF238_refresh()

    ''' <summary>
    ''' Set this before calling update_text, because it decides whether the strings go to HtmlText
    ''' or Text.
    ''' </summary>
    Public Property SF298_active As Boolean = False

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Dock = DockStyle.Fill

        translate_texts()
    End Sub

    Public Sub update_text(strCard_no As String)
        Try
            Dim strTexOP As String = ""
            Dim strTextWa As String = ""
            Dim strTextPaAS As String = ""

            Dim ds_fensavo_get_SF129_texts As DataSet
            ds_fensavo_get_SF129_texts = New DataSet
            Dim ds_fensavo_get_SF166_WaText As DataSet
            ds_fensavo_get_SF166_WaText = New DataSet

            ' An empty card number, or Nothing since VB compares Nothing equal to "", clears both
            ' Text and HtmlText without calling the service.
            If strCard_no = "" Then
                txtPart_text.Text = ""
                txtPart_text.HtmlText = ""
                txtWo.Text = ""
                txtWo.HtmlText = ""
                txtOP_text.Text = ""
                txtOP_text.HtmlText = ""
                Me.Refresh()
                Application.DoEvents()
                Exit Sub
            End If


            ' Table 0 is read by its first column and tables 1 and 2 by "txt_text", only if they
            ' exist; an invalid dataset leaves all three strings empty.
            ds_fensavo_get_SF129_texts = objws.fensavo_get_SF129_texts(StrCompany_id, StrCompany_key, strCard_no)
            If ds_is_valid(ds_fensavo_get_SF129_texts) Then
                For Each dtr_row As DataRow In ds_fensavo_get_SF129_texts.Tables(0).Rows
                    ' Each row adds a trailing newline, so rows "A" and "B" give "A", newline,
                    ' "B", newline.
                    strTextWa = strTextWa & dtr_row.Item(0) & Environment.NewLine
                Next
                If ds_fensavo_get_SF129_texts.Tables.Count > 1 Then
                    For Each dtr_row As DataRow In ds_fensavo_get_SF129_texts.Tables(1).Rows
                        strTexOP = strTexOP & dtr_row.Item("txt_text") & Environment.NewLine
                    Next
                End If

                If ds_fensavo_get_SF129_texts.Tables.Count > 2 Then
                    For Each dtr_row As DataRow In ds_fensavo_get_SF129_texts.Tables(2).Rows
                        strTextPaAS = strTextPaAS & dtr_row.Item("txt_text") & Environment.NewLine
                    Next
                End If

            End If

            ' Only the chosen property is written here, so the other one keeps whatever value it
            ' had before.
            If SF298_active Then
                txtWo.HtmlText = strTextWa
                txtOP_text.HtmlText = strTexOP
                txtPart_text.HtmlText = strTextPaAS
            Else
                txtWo.Text = strTextWa
                txtOP_text.Text = strTexOP
                txtPart_text.Text = strTextPaAS
            End If
            Me.Refresh()
            Me.ParentForm.Refresh()
            Application.DoEvents()

            If bolIs_translated = False Then
                translate_texts()
            End If

        Catch ex As Exception
            ' After any exception, the boxes keep whatever was written before the failure.
            logg("Errors occurred in ucSF238, update_text, message : " & ex.Message)
        End Try
    End Sub

    Public Sub translate_texts()
        Try
            ' An empty result for key 5189 skips all three captions and leaves the flag False;
            ' exceptions are ignored.
            If tlFensavo.Tl(5189) <> "" Then

                gpbWO_text.Text = tlFensavo.Tl(5189)
                gpbPart_text.Text = tlFensavo.Tl(5452)
                gpbOp_text.Text = tlFensavo.Tl(5190)
                bolIs_translated = True

            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub gpbWO_text_Enter(sender As Object, e As EventArgs) Handles gpbWO_text.Enter

    End Sub

    Private Sub sf238_refresh_ordered(sender As Object, e As MouseEventArgs) Handles gpbWO_text.MouseDown, txtOP_text.MouseDown, txtWo.MouseDown, txtPart_text.MouseDown, gpbPart_text.MouseDown, gpbOp_text.MouseDown
        Try
            RaiseEvent SF238_refresh()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub gpbPart_text_Enter(sender As Object, e As EventArgs) Handles gpbPart_text.Enter

    End Sub


    Private Sub txtOP_text_Click(sender As Object, e As EventArgs) Handles txtOP_text.Click

    End Sub

    Private Sub txtWo_Click(sender As Object, e As EventArgs) Handles txtWo.Click

    End Sub

    Private Sub txtWo_TextChanged(sender As Object, e As EventArgs) Handles txtWo.TextChanged

    End Sub
End Class
