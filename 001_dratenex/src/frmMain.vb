Public Class frmMain
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim etouchForm As frmetouch = New frmetouch
        Dim tlstrip As New ToolStrip
        Try

            Application.EnableVisualStyles()
            ' Setting MdiParent throws unless frmMain is an MDI container; any such exception
            ' falls through to the Catch and is only logged.
            etouchForm.MdiParent = Me
            etouchForm.Size = shpMain_program_area.Size
            etouchForm.Location = shpMain_program_area.Location
            etouchForm.Anchor = shpMain_program_area.Anchor
            ' Runs the child's load logic directly, passing frmMain as the sender.
            etouchForm.Form1_Load(Me, e)

            ' This replaces the ToolStrip created above, so the strip moved is the child's own
            ' ToolStrip1.
            tlstrip = etouchForm.ToolStrip1
            ' Reparenting moves the child's strip onto frmMain, positioned over the shpMain_menu
            ' placeholder.
            tlstrip.Parent = Me
            tlstrip.Items.Add(etouchForm.ToolStrip1.Items(0))
            tlstrip.LayoutStyle = etouchForm.ToolStrip1.LayoutStyle
            tlstrip.Location = shpMain_menu.Location
            tlstrip.Size = shpMain_menu.Size
            tlstrip.Anchor = shpMain_menu.Anchor
            tlstrip.Show()

        Catch ex As Exception
            logg("errors occurred in frmMain_Load, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
