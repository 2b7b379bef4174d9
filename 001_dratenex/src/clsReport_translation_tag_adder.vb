' Attaches to the BeforePrint event of a given XtraReport and, just before printing, replaces tag
' keys in the text of every XRLabel and XRTableCell. The keys and their replacement values come
' from a dictionary filled by tlFensavo.add_tags_to_dictionary.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Public Class clsReport_translation_tag_adder
    Protected bolReplace_text_with_tags As Boolean = False
    ''' <summary>
    ''' WithEvents lets the Handles clause on before_print_event bind to whichever report the
    ''' constructor assigns.
    ''' </summary>
    Private WithEvents report As DevExpress.XtraReports.UI.XtraReport
    Sub New(ByRef report As DevExpress.XtraReports.UI.XtraReport)
        Me.report = report
    End Sub
    Public Property replace_text_with_tags As Boolean
        Get
            Return bolReplace_text_with_tags
        End Get
        Set(value As Boolean)
            bolReplace_text_with_tags = value
        End Set
    End Property
    Public Sub before_print_event(sender As Object, e As PrintEventArgs) Handles report.BeforePrint
        Dim dictTags As New Dictionary(Of String, String)
        ' Runs outside the Try, so a failure while filling the dictionary reaches the caller
        ' instead of being logged.
        tlFensavo.add_tags_to_dictionary(dictTags)
        Try
            If Not report Is Nothing Then
                For Each ctrl As DevExpress.XtraReports.UI.XRLabel In report.AllControls(Of DevExpress.XtraReports.UI.XRLabel)
                    For Each kvp In dictTags
                        ' Replacements run in dictionary order, so a value that contains a later
                        ' key is replaced again.
                        ctrl.Text = ctrl.Text.Replace(kvp.Key, kvp.Value)
                    Next
                Next
                For Each ctrl As XRTableCell In report.AllControls(Of XRTableCell)
                    For Each kvp In dictTags
                        ctrl.Text = ctrl.Text.Replace(kvp.Key, kvp.Value)
                    Next
                Next
            End If
        Catch ex As Exception
            logg("Exception in fensavo_report_deviation_list - fensavo_report_performance_deviation_list_BeforePrint(), message : " + ex.Message)
        End Try
    End Sub
End Class
