' Lets the user choose which entries of the shared alDaughters list to include, showing up to
' twenty of them as label and check-box pairs. On load the form gathers its 20 labels and 20 check
' boxes into one list. It then clears every entry's Choosen flag, hides all pairs and shows one
' pair per entry with that entry's description. OK copies each shown box's state back into Choosen
' and sets bolOk True before closing. Cancel sets bolOk False, so the caller can read bolOk to
' tell whether choices were saved. A choose-all box ticks or clears every shown box at once.
Imports System.Windows.Forms

Public Class frmKPI_associated_company
    ''' <summary>
    ''' Labels sit at indices 0 to 19 and their check boxes at 20 to 39, so the box for label i is
    ''' at i + 20. Items are held as Object, so Text, Visible and Checked are resolved at run time.
    ''' </summary>
    Private WithEvents AlCompany_controls As New ArrayList
    ''' <summary>
    ''' intRow keeps alDaughters.Count from load and sets the length of both the fill loop and the
    ''' read loop.
    ''' </summary>
    Private intShow_total, intRow As Integer
    ''' <summary>
    ''' Public result flag for the caller to check after the form closes.
    ''' </summary>
    Public bolOk As Boolean

    Private Sub frmKPI_associated_company_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The control list must be built before load indexes into it.
        add_associated_company_controls()
        load_associated_company()
        translate_form()
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(1315) '"KPI associated company"
        gpbKPI_associated_company.Text = tlFensavo.Tl(172) & " " & tlFensavo.Tl(1315) '"Choose associated company"
        lblAssociated_company_value.Text = tlFensavo.Tl(1130) '"Number of value"
        btnAssociated_company_cancel.Text = tlFensavo.Tl(484) '"Cancel"
        btnAssociated_company_ok.Text = tlFensavo.Tl(644) '"OK"
        lblChoose_all.Text = tlFensavo.Tl(1445) '"Choose all"
    End Sub
    Private Sub btnAssociated_company_ok_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_ok.Click
        read_associated_company()
        ' Set only after the read, so True means Choosen has been written from the boxes.
        bolOk = True
        Me.Close()
    End Sub
    Private Sub btnAssociated_company_cancel_Click(sender As Object, e As EventArgs) Handles btnAssociated_company_cancel.Click
        bolOk = False
        MyBase.Dispose()
    End Sub
    Private Sub read_associated_company()
        Dim intControl, intEmpty As Integer
        Dim i As Integer = 0
        Try
            'store the check box state in alDaughters.
            If intRow < 20 Then
                intEmpty = 20 - intRow
            Else
                intEmpty = 0
            End If
            For intControl = 20 To 39 - intEmpty
                ' i is always intControl - 20, the entry paired with this box.
                If AlCompany_controls.Item(intControl).Checked Then
                    alDaughters.Item(i).Choosen = True
                Else
                    alDaughters.Item(i).Choosen = False
                End If
                i += 1
            Next

        Catch ex As Exception
            ' Errors are only logged, so OK still sets bolOk True and closes the form.
            logg("Error read_associated_company(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
    Private Sub load_associated_company()
        '-load actual value on screen
        intShow_total = 0
        Try
            ' Every entry is reset to not chosen so earlier choices never carry over, matching the
            ' boxes, which start unchecked.
            intRow = alDaughters.Count
            'remove all associated company
            Dim intD As Integer
            For intD = 0 To intRow - 1
                alDaughters.Item(intD).Choosen = False
            Next

            ' Hiding everything first leaves pairs beyond the entry count hidden.
            empty_associated_company()
            'company
            If intRow <> 0 Then
                'load associated company on screen
                fill_associated_company()
            End If

        Catch ex As Exception
            logg("Error load_associated_company_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub add_associated_company_controls()
        'add all controls (label and check box) for associated company in AlCompany_controls.
        Try
            'label
            AlCompany_controls.Add(lblAssociated_company_1)
            AlCompany_controls.Add(lblAssociated_company_2)
            AlCompany_controls.Add(lblAssociated_company_3)
            AlCompany_controls.Add(lblAssociated_company_4)
            AlCompany_controls.Add(lblAssociated_company_5)
            AlCompany_controls.Add(lblAssociated_company_6)
            AlCompany_controls.Add(lblAssociated_company_7)
            AlCompany_controls.Add(lblAssociated_company_8)
            AlCompany_controls.Add(lblAssociated_company_9)
            AlCompany_controls.Add(lblAssociated_company_10)
            AlCompany_controls.Add(lblAssociated_company_11)
            AlCompany_controls.Add(lblAssociated_company_12)
            AlCompany_controls.Add(lblAssociated_company_13)
            AlCompany_controls.Add(lblAssociated_company_14)
            AlCompany_controls.Add(lblAssociated_company_15)
            AlCompany_controls.Add(lblAssociated_company_16)
            AlCompany_controls.Add(lblAssociated_company_17)
            AlCompany_controls.Add(lblAssociated_company_18)
            AlCompany_controls.Add(lblAssociated_company_19)
            AlCompany_controls.Add(lblAssociated_company_20)

            'check box
            AlCompany_controls.Add(cbxAssociated_company_1)
            AlCompany_controls.Add(cbxAssociated_company_2)
            AlCompany_controls.Add(cbxAssociated_company_3)
            AlCompany_controls.Add(cbxAssociated_company_4)
            AlCompany_controls.Add(cbxAssociated_company_5)
            AlCompany_controls.Add(cbxAssociated_company_6)
            AlCompany_controls.Add(cbxAssociated_company_7)
            AlCompany_controls.Add(cbxAssociated_company_8)
            AlCompany_controls.Add(cbxAssociated_company_9)
            AlCompany_controls.Add(cbxAssociated_company_10)
            AlCompany_controls.Add(cbxAssociated_company_11)
            AlCompany_controls.Add(cbxAssociated_company_12)
            AlCompany_controls.Add(cbxAssociated_company_13)
            AlCompany_controls.Add(cbxAssociated_company_14)
            AlCompany_controls.Add(cbxAssociated_company_15)
            AlCompany_controls.Add(cbxAssociated_company_16)
            AlCompany_controls.Add(cbxAssociated_company_17)
            AlCompany_controls.Add(cbxAssociated_company_18)
            AlCompany_controls.Add(cbxAssociated_company_19)
            AlCompany_controls.Add(cbxAssociated_company_20)
        Catch ex As Exception
            logg("Error add_associated_company_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub fill_associated_company()
        'fill the label with company.
        Try
            Dim intEmpty, intD As Integer
            ' Same intEmpty rule as the read: 3 entries give intEmpty 17, so labels 0 to 2 and
            ' boxes 20 to 22 are shown.
            If intRow < 20 Then
                intEmpty = 20 - intRow
            Else
                intEmpty = 0
            End If

            For intD = 0 To 19 - intEmpty
                AlCompany_controls.Item(intD).Text = alDaughters.Item(intD).Daughter_description
                AlCompany_controls.Item(intD).Visible = True
                ' Shows the check box paired with this label.
                AlCompany_controls.Item(intD + 20).Visible = True
            Next
        Catch ex As Exception
            logg("Error fill_associated_company_controls(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub empty_associated_company()
        'empty all associated company.
        Try
            Dim i As Integer = 0
            For i = 0 To 19
                AlCompany_controls.Item(i).Text = ""
                AlCompany_controls.Item(i).Visible = False
            Next
            'uncheck
            For i = 20 To 39
                AlCompany_controls.Item(i).Checked = False
                AlCompany_controls.Item(i).Visible = False
            Next
        Catch ex As Exception
            logg("Error empty_associated_company(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub cbxChoose_all_CheckedChanged(sender As Object, e As EventArgs) Handles cbxChoose_all.CheckedChanged
        Dim intD As Integer = 20
        For intD = 20 To 39
            ' Each visible box is set to match the choose-all box, and so is the label.
            If AlCompany_controls.Item(intD).Visible Then
                If cbxChoose_all.Checked Then
                    AlCompany_controls.Item(intD).Checked = True
                    lblChoose_all.Text = tlFensavo.Tl(1446) & "" 'Descheck all
                Else
                    AlCompany_controls.Item(intD).Checked = False
                    lblChoose_all.Text = tlFensavo.Tl(1445) & "" 'Choose all
                End If
            End If
        Next
    End Sub
End Class
