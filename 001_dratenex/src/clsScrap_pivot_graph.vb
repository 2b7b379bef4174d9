' Report that passes all its settings unchanged to the clsReports base, runs the base prepare step
' and returns an empty string.
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit.Model
Imports DevExpress.XtraReports.Wizards3

Public Class clsScrap_pivot_graph
    Inherits clsReports
    Public Sub New(strReport_name As String, strXml_data As String, bolToPdf As Boolean, strFile_path As String, strFile_name As String, bolUse_custom_xml As Boolean, strCustom_xml As String, bolEtouch As Boolean)
        MyBase.New(strReport_name, strXml_data, bolToPdf, strFile_path, strFile_name, bolUse_custom_xml, strCustom_xml,bolEtouch)

    End Sub

    Public Overrides Function prepare() As String
        ' The string returned by the base prepare is discarded, so callers always get an empty
        ' string.
        MyBase.prepare()
        
        Return ""
    End Function

    ''' <summary>
    ''' Empty override, so this report adds no selection controls.
    ''' </summary>
    Protected Overrides Sub addReportSelectionControls()

    End Sub


End Class
