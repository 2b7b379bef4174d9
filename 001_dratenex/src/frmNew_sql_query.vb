''' <summary>
''' Hosts a ucSql_query_admin that is built at Load from record_no and show_close_button, so callers
''' must set both fields before showing the form. Load applies any saved skin and sets the title,
''' and the control's evtClose closes the form.
''' </summary>
Public Class frmNew_sql_query

    Public record_no As Integer = -1
    Public show_close_button As Boolean = True

    Friend WithEvents query_input As ucSql_query_admin

    Private Sub frmNew_sql_query_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        query_input = New ucSql_query_admin(record_no, show_close_button)

        ' 20250413: set theme of the main content
        If Not String.IsNullOrEmpty(usFensavo.skin) Then
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(usFensavo.skin)
        End If

        query_input.Dock = DockStyle.Fill
        pnlMain.Controls.Add(Me.query_input)
        Me.Text = "SQL " + tlFensavo.Tl(3)
    End Sub

    Private Sub evtClose() Handles query_input.evtClose
        Me.Close()
    End Sub
End Class
