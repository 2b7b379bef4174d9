''' <summary>
''' Shows a report's PDF. The two Excel buttons are hidden until the report turns them on; a click
''' raises the matching event and the report does the export.
''' </summary>
Public Class frmPDF_report_viewer
    Public Event toExcelPressed()
    Public Event toExcelRawDataPressed()

    Public Property showExcelButton As Boolean
        Get
            Return btnExcel.Visible
        End Get
        Set(value As Boolean)
            btnExcel.Visible = value
        End Set
    End Property

    Public Property showExcelRawDataButton As Boolean
        Get
            Return btnExcel_raw_data.Visible
        End Get
        Set(value As Boolean)
            btnExcel_raw_data.Visible = value
        End Set
    End Property

    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        RaiseEvent toExcelPressed()
    End Sub

    Private Sub btnExcel_raw_data_Click(sender As Object, e As EventArgs) Handles btnExcel_raw_data.Click
        RaiseEvent toExcelRawDataPressed()
    End Sub
End Class
