Public Class ucTest

    Private strReport_name As String
    Private strXml As String

    Public Sub New(report_name As String, xml As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' The report name and XML are stored as passed, with no check for null or empty.
        strReport_name = report_name
        strXml = xml
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub update_object()

    End Sub
    Public Sub save()

    End Sub

    Public Sub load_data()

    End Sub
End Class
