' Builds a slash-separated summary of speed and zone A to D readings for an internal activity by
' following its other_record_link to a linked activity and reading that activity's performed
' checklist. Two objws calls run in order, and checklist rows are mapped to five readings by their
' question_note; an exception yields an empty string.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmInternal_activities_sf1_perform
    Inherits XtraForm

    Private Function get_comment_data(record_no As Integer) As String
        Dim ret As String = ""
        Dim i As String = "-"
        Dim m As String = "-"
        Dim n As String = "-"
        Dim o As String = "-"
        Dim s As String = "-"
        'Get data from original record (link to other record)
        Try
            Dim orig_activity As Integer
            ' Uses the first row of the first table; a missing row, or an other_record_link that
            ' cannot convert to Integer, throws into the Catch, so the function returns "".
            orig_activity = objws.fensavo_get_internal_activity_info(StrCompany_id, StrCompany_key, record_no).Tables(0).Rows(0).Item("other_record_link")
            Dim dt As DataSet = objws.fensavo_get_internal_activity_performed_checklist(StrCompany_id, StrCompany_key, orig_activity)
            ' If the checklist fails this check, ret keeps its initial "", so the caller sees the
            ' same result as on an exception.
            If ds_is_valid(dt) Then
                For Each row As DataRow In dt.Tables(0).Rows
                    ' Rows with no question_note, or with one not listed below, change nothing; if
                    ' a note repeats, the last row read wins.
                    If Not IsDBNull(row("question_note")) Then
                        Select Case row("question_note")
                            'speed
                            Case "speed"
                                ' A null entered_value and an empty one both end as "-", so each
                                ' field is a value or a dash.
                                s = IIf(IsDBNull(row("entered_value")), "-", row("entered_value"))
                                If String.IsNullOrEmpty(s) Then s = "-"
                            'zon A
                            Case "zon_a"
                                i = IIf(IsDBNull(row("entered_value")), "-", row("entered_value"))
                                If String.IsNullOrEmpty(i) Then i = "-"
                            'zon B
                            Case "zon_b"
                                m = IIf(IsDBNull(row("entered_value")), "-", row("entered_value"))
                                If String.IsNullOrEmpty(m) Then m = "-"
                            'zon C
                            Case "zon_c"
                                n = IIf(IsDBNull(row("entered_value")), "-", row("entered_value"))
                                If String.IsNullOrEmpty(n) Then n = "-"
                            'zon D
                            Case "zon_d"
                                o = IIf(IsDBNull(row("entered_value")), "-", row("entered_value"))
                                If String.IsNullOrEmpty(o) Then o = "-"
                        End Select
                    End If
                Next
                ' Order is speed/A/B/C/D, for example "120/3/-/4/5". A reading with no row at all
                ' keeps its "-" default, giving "120/-/-/4/5".
                ret = s & "/" & i & "/" & m & "/" & n & "/" & o
            End If

        Catch ex As Exception
            logg("Exception in frmInternal_activities_sf0_perform - get_comment_data, message: " & ex.Message)
            Return ""
        End Try
        Return ret
    End Function
End Class
