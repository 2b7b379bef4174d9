''' <summary>
''' Lets the user pick a label type and key in a label number, then writes the chosen type's code
''' and description to that type's file. On load it translates the captions, shows the
''' type-selection panel and fills the list from the web service. It also keeps a parallel array of
''' file paths. Next stores the selected index, code and description and switches to the number tab.
''' Print then uses that stored index to open the matching path.
''' </summary>
Public Class frmLabel

    ''' <summary>
    ''' Index of the chosen list item, set by Next. Print uses it to pick the entry in
    ''' arrLabel_path.
    ''' </summary>
    Dim intLabel As Integer
    Dim strLabel_code As String
    Dim strLabel_description As String
    ''' <summary>
    ''' File paths kept parallel to lstLabel_types, so item n's path is at index n.
    ''' </summary>
    Dim arrLabel_path() As String

    Public StrCard_no As String
    Public StrLabel_file As String

    Private Sub btnLabel_types_up_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_types_up.Click
        Dim i As Integer = lstLabel_types.SelectedIndex
        Dim i_max As Integer = lstLabel_types.Items.Count
        If i_max = 0 Then
            Exit Sub
        End If
        If i = -1 Then
            lstLabel_types.SelectedIndex = 0
        ElseIf i <= i_max - 1 And i > 0 Then
            lstLabel_types.SelectedIndex = i - 1
        End If
    End Sub

    Private Sub btnLabel_types_down_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_types_down.Click
        Dim i As Integer = lstLabel_types.SelectedIndex
        Dim i_max As Integer = lstLabel_types.Items.Count
        If i_max = 0 Then
            Exit Sub
        End If
        If i = -1 Then
            lstLabel_types.SelectedIndex = 0
        ElseIf i < i_max - 1 Then
            lstLabel_types.SelectedIndex = i + 1
        End If
    End Sub

    Private Sub btnLabel_types_next_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_types_next.Click
        ' Without a selection, intLabel and the code and description would stay at their old or
        ' default values.
        If lstLabel_types.SelectedIndex = -1 Then
            Exit Sub
        End If
        intLabel = lstLabel_types.SelectedIndex
        strLabel_code = get_value_in_list_box(lstLabel_types)
        strLabel_description = get_value_in_list_box_end(lstLabel_types)
        tabLabel.SelectTab(tabpLabel_no)
    End Sub

    Private Sub btnLabel_types_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_types_cancel.Click
        Me.Close()
    End Sub

    Private Sub frmLabel_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        translate_form()
        picLabel_types.BringToFront()
        tabLabel.SendToBack()
        load_label_types()
    End Sub

    Private Sub translate_form()
        ' Any failure here is swallowed, so the captions after the failing line keep their
        ' designer text.
        Try
            lblLabel_types_head.Text = tlFensavo.Tl(1178)
            lblLabel_types.Text = tlFensavo.Tl(1177)
            btnLabel_types_next.Text = tlFensavo.Tl(2942)
            btnLabel_types_cancel.Text = tlFensavo.Tl(484)
            ' tabLabel_no
            lblLabel_no_head.Text = tlFensavo.Tl(7068)
            lblLabel_no.Text = tlFensavo.Tl(7069)
            btnLabel_no_print.Text = tlFensavo.Tl(426)
            btnLabel_no_cancel.Text = tlFensavo.Tl(484)
            Me.Text = tlFensavo.Tl(7070)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub load_label_types()
        Dim i As Integer = 0
        Try
            'Call the user defined function to get the web reference
            If BolProxy = True Then
                objWS = webservicelocal_proxy()
            End If
            Dim ds As DataSet = objWS.fensavo_get_label_types(StrCompany_id, StrCompany_key)
            If ds IsNot Nothing Then
                Dim No_of_Rows As Integer = ds.Tables("object_label_type").Rows.Count()
                ' Sized to every row, but rows with a null code are skipped. The trailing slots
                ' then stay Nothing.
                ReDim arrLabel_path(No_of_Rows - 1)
                For Each row As DataRow In ds.Tables("object_label_type").Rows
                    ' A listed row's path sits at arrLabel_path at the row's position in the list
                    ' below.
                    If Not IsDBNull(ds.Tables("object_label_type").Rows(i).Item("code")) Then
                        ' The list count before Add is the new item's index. For example, if row 0
                        ' has a null code, row 1's path goes to slot 0 and its text to item 0.
                        arrLabel_path(lstLabel_types.Items.Count) = ds.Tables("object_label_type").Rows(i).Item("path")
                        lstLabel_types.Items.Add(ds.Tables("object_label_type").Rows(i).Item("code") & " : " & ds.Tables("object_label_type").Rows(i).Item("description"))
                    End If
                    ' Counts every row, including skipped ones, so Rows(i) is the same row as the
                    ' loop's current one.
                    i = i + 1
                Next
            End If
        Catch ex As Exception
            logg("error load_label_types(), " & ex.Message)
        End Try
    End Sub

    Private Sub label_no_Click(sender As Object, e As EventArgs) Handles btnLabel_no_0.Click, btnLabel_no_1.Click, btnLabel_no_2.Click, btnLabel_no_3.Click, btnLabel_no_4.Click, btnLabel_no_5.Click, btnLabel_no_6.Click, btnLabel_no_7.Click, btnLabel_no_8.Click, btnLabel_no_9.Click
        Try
            ' The late-bound sender.Text appends the pressed digit button's caption.
            txtLabel_no.Text = txtLabel_no.Text & sender.Text
        Catch ex As Exception
            logg("Error label_no_Click, " & ex.Message)
        End Try
    End Sub

    Private Sub btnLabel_no_clear_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_no_clear.Click
        txtLabel_no.Text = ""
    End Sub

    Private Sub btnLabel_no_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_no_cancel.Click
        Me.Close()
    End Sub

    Private Sub btnLabel_no_print_Click(sender As System.Object, e As System.EventArgs) Handles btnLabel_no_print.Click
        'Create a File to write to.
        Dim FS As New System.IO.FileStream(arrLabel_path(intLabel), System.IO.FileMode.Create, System.IO.FileAccess.ReadWrite)
        Dim SW As New System.IO.StreamWriter(FS)
        Try
            'Write data to the file.
            SW.WriteLine("Label:" & strLabel_code)
            SW.WriteLine("Description:" & strLabel_description)

            ' Closing the writer flushes the two lines to the file.
            SW.Close()
            SW.Dispose()
        Catch ex As Exception
            logg("Error , btnLabel_no_print_Click" & ex.Message)
        End Try

        ' The form closes whether or not the write succeeded.
        Me.Close()
    End Sub

End Class
