Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Opens the eTouch parameters page as tsmie_touch_menu_Click opens the eTouch menu page: the
    ''' choice lists, an empty entry and the grid of every machine's parameters.
    ''' </summary>
    Private Sub tsmie_touch_parameters_Click(sender As Object, e As EventArgs) Handles tsmie_touch_parameters.Click

        load_etouch_parameter_selection()

        empty_eTouch_parameters()

        load_etouch_parameter_grid()

        tabAdmin.SelectTab(tabpeTouch_parameters)

    End Sub

End Class
