' Holds the selected property record number, disabling the update button when it is -1, and on
' load centres on its owner, attaches a layout handler to the property grid, then translates,
' fills combo boxes and loads lists.
Partial Public Class frmPart_settings_main
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property Property_record_no() As Integer
        Get
            Return intProperty_record_no
        End Get
        Set(ByVal value As Integer)

            intProperty_record_no = value
            ' -1 means no record is selected; any other value, including 0, enables updating.
            If intProperty_record_no = -1 Then
                btnProperty_update.Enabled = False
            Else
                btnProperty_update.Enabled = True
            End If
        End Set
    End Property

    Private Sub frmPart_settings_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)

        ' The handler is tied to the property grid and tagged with the logged-in username and this
        ' function name.
        lhLayout_handler = New Layout_Handler(gcPart_setting_part_type_property)
        lhLayout_handler.Owner = modLogin.usFensavo.Username
        lhLayout_handler.function_name = "part_settings_main_grid"
        lhLayout_handler.custom_overview_menu_name = "table"

        translate_form()
        load_static_comboboxes()

        listManager.LoadLists()
    End Sub
End Class
