''' <summary>
''' Hosts the SQL query admin user control filling the whole form, applies the saved skin, sets a
''' translated title and closes when the control raises evtClose.
''' </summary>
Public Class frmAdmin_sql_queries
    Private Sub frmAdmin_sql_queries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If Not String.IsNullOrEmpty(usFensavo.skin) Then
                DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
            End If
            ' The window title comes from the translation lookup rather than a fixed string.
            Text = tlFensavo.Tl(2296)
            ' Docking is set before the control is added, so it fills the form from its first
            ' layout.
            ucSQL_query_admin.Dock = DockStyle.Fill
            Me.Controls.Add(ucSQL_query_admin)
        Catch ex As Exception
            ' Load failures are logged with the method name and a timestamp format instead of
            ' being shown.
            logg("Errors occurred in frmAdmin_sql_queries_Load  --> frmAdmin_sql_queries, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Friend WithEvents ucSQL_query_admin As New ucSql_query_admin(-1, True)

    ''' <summary>
    ''' Lets the embedded control close its hosting form.
    ''' </summary>
    Private Sub evtClose() Handles ucSQL_query_admin.evtClose
        Me.Close()
    End Sub

End Class
