''' <summary>
''' Lets the user pick a site and hands the choice back through the two public fields, which the
''' caller sets before showing the form and reads after it closes. On load, the skin and translated
''' captions are applied, the combobox is filled from the web service's site table plus one extra
''' translated entry, and the current site is preselected. Choosing writes the selection back, while
''' Cancel leaves both fields untouched.
''' </summary>
Public Class frmSite
    Public strUser_site As String
    Public strUser_site_description As String
    Private Sub frmSite_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not String.IsNullOrEmpty(usFensavo.skin) Then
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        End If
        'LOAD TRANSLATION
        translate_form()
        load_sites()
        If Not strUser_site = tlFensavo.Tl(570) Then
            choose_value_in_combobox(cmbSite, strUser_site)
        Else
            cmbSite.SelectedItem = tlFensavo.Tl(570)
        End If
    End Sub
    Private Sub translate_form()
        Me.Text = tlFensavo.Tl(420)
        gpbSite.Text = tlFensavo.Tl(172) + " " + tlFensavo.Tl(420)
        lblSite.Text = tlFensavo.Tl(420)
        btnSite_cancel.Text = tlFensavo.Tl(484)
        btnSite_choose.Text = tlFensavo.Tl(707)
    End Sub


    Private Sub load_sites()
        Try
            ' The proxy client replaces the shared objws before the call, so the site query goes
            ' through it.
            If BolProxy Then
                objws = webservicelocal_proxy()
            End If
            Dim myDs As DataSet = objws.fensavo_get_site(StrCompany_id, StrCompany_key)
            'OBJECT SITE
            If Not myDs Is Nothing Then
                Dim index_data As Integer
                cmbSite.Items.Clear()
                For Each dataRow As DataRow In myDs.Tables("object_site").Rows
                    ' Each row becomes text such as "A1 : Hall" for site A1 with description Hall.
                    cmbSite.Items.Add(myDs.Tables("object_site").Rows(index_data).Item("site") & " : " & myDs.Tables("object_site").Rows(index_data).Item("description"))
                    index_data = index_data + 1
                Next
                ' Added after the rows, so this entry is last and present even when the table has
                ' no rows.
                cmbSite.Items.Add(tlFensavo.Tl(570))
            End If
        Catch ex As Exception
            logg("error load_sites(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnSite_cancel_Click(sender As Object, e As EventArgs) Handles btnSite_cancel.Click
        Me.Close()
    End Sub

    Private Sub btnSite_choose_Click(sender As Object, e As EventArgs) Handles btnSite_choose.Click
        Dim site As String = cmbSite.Text
        If Not site = tlFensavo.Tl(570) Then
            strUser_site = get_value_in_combobox(cmbSite)
            strUser_site_description = get_value_in_combobox_end(cmbSite)
        Else
            ' The description is left as it was in this branch.
            strUser_site = site
        End If
        Me.Close()
    End Sub
End Class
