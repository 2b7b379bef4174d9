' Shows the first table of a given DataSet in a grid. The constructor sets up a layout handler
' keyed by owner and function name, loads translations, then fills the grid. Columns start hidden
' and saved settings pick which ones show, with a fixed set used when none do; captions are
' translated by field name.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public Class ucSF374
    Private dsSource As DataSet
    Private lhLayoutHandler As Layout_Handler
    Private ttTranslate As New Translate_Tables
    Private Sub ucSF374_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Public Sub New(ds As DataSet, user As String)

        ' This call is required by the designer.
        InitializeComponent()

        lhLayoutHandler = New Layout_Handler(gcSF374)
        ' An empty user name falls back to "SF374" as the layout owner.
        lhLayoutHandler.Owner = IIf(user = "", "SF374", user)
        lhLayoutHandler.function_name = "SF374"
        lhLayoutHandler.custom_overview_menu_name = "SF374"

        ttTranslate.load_translation()

        dsSource = ds
        load_grid()
    End Sub
    Private Sub load_grid()
        Try
            gcSF374.DataSource = dsSource.Tables(0)

            ' Hiding every column first means only columns made visible by saved settings show, so
            ' zero visible columns signals the standard layout is needed.
            For Each column As GridColumn In gvSF374.Columns
                column.Visible = False
            Next
            lhLayoutHandler.load_settings_to_grid(False)

            If gvSF374.VisibleColumns.Count = 0 Then
                load_standard_layout()
            End If

            For Each column As GridColumn In gvSF374.Columns
                column.Caption = ttTranslate.translate(column.FieldName)
            Next
        Catch ex As Exception
            ' Errors are logged and swallowed, so the grid may be left partly set up.
            logg("Exception in ucSF374, load_grid, message : " & ex.Message)
        End Try
    End Sub

    Private Sub load_standard_layout()
        Try

            For Each column As GridColumn In gvSF374.Columns
                Select Case column.FieldName
                    ' Only these field names become visible; every other column stays hidden.
                    Case "machine_id", "nominal_value", "upper_limit", "lower_limit", "upper_reasonable_limit", "lower_reasonable_limit", "description", "std_lower_reasonable_limit", "std_upper_reasonable_limit"
                        column.Visible = True
                    Case Else
                        column.Visible = False
                End Select
            Next

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Disposes the whole hosting form, not just this control.
        ParentForm.Dispose()
    End Sub
End Class
