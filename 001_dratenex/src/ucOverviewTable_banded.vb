' Shows a DataTable in an advanced banded grid view whose bands are fixed once, when the control
' is built. Each call to set_datasource rebuilds one grid column per table column. All those
' columns go into the first band.
Imports DevExpress.XtraGrid.Views.BandedGrid

''' <summary>
''' OVERVIEW_TABLE_BANDED
''' </summary>
Public Class ucOverviewTable_banded

    Private arlBand_names As ArrayList

    ''' <summary>
    ''' One view instance lives for the whole control, so the bands added in the constructor survive
    ''' every later data-source change.
    ''' </summary>
    Dim advBanded_grid_view As AdvBandedGridView = New AdvBandedGridView()

    Public Sub New(ByVal intType As Integer, ByVal strFunction_name As String, ByVal grBand_names As GridBand())
        MyBase.New(intType, strFunction_name)
        InitializeComponent()
        ' The bands are attached before the view becomes the control's main view, and columns
        ' arrive only when set_datasource runs.
        advBanded_grid_view.Bands.AddRange(grBand_names)
        gcGrid_control.MainView = advBanded_grid_view

    End Sub
    ''' <summary>
    ''' Each call replaces the earlier set of columns. Exceptions are logged.
    ''' </summary>
    Public Sub set_datasource(dtTable As DataTable)
        Try
            advBanded_grid_view.Columns.Clear()
            advBanded_grid_view.Columns.AddRange(get_banded_columns(dtTable))
            gcGrid_control.DataSource = dtTable
        Catch ex As Exception
            logg("Exception in ucOverviewTable_banded - set_datasource, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Function get_banded_columns(dtTable As DataTable) As BandedGridColumn()
        ' The array is sized to the table's column count. An empty table gives a zero-length
        ' array. If an exception stops the loop, the slots it did not reach stay Nothing.
        Dim grColumns(dtTable.Columns.Count - 1) As BandedGridColumn
        Dim i As Integer = 0

        Try
            For Each col As DataColumn In dtTable.Columns
                grColumns(i) = New BandedGridColumn()
                grColumns(i).Name = col.ColumnName
                grColumns(i).Caption = col.Caption
                grColumns(i).FieldName = col.ColumnName
                grColumns(i).Visible = True
                ' When the constructor received no bands, columns get no owner band.
                If advBanded_grid_view.Bands.Count > 0 Then grColumns(i).OwnerBand = advBanded_grid_view.Bands(0)
                i = i + 1
            Next
        Catch ex As Exception

        End Try

        Return grColumns
    End Function
End Class
