' Derives a status code for one row of the gvLines grid from that row's cell values, picking the
' rule by the row's input_type and, for verification rows, by verify_with. Each cell is read
' through IIf with IsDBNull, so a database null becomes a fixed default (-1, 0, empty text, False
' or an open limit) before any comparison. Most branches end in one of three en_LineStataus
' values, and a non-blank exception_note usually forces In_teoksessa. The result stays -1 when no
' branch matches the input type or when an exception is caught and logged, so callers must allow
' for that value.
Imports DevExpress.Data.Filtering
Imports DevExpress.Spreadsheet
Imports DevExpress.Spreadsheet.Export
Imports DevExpress.Utils
Imports DevExpress.Utils.Extensions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports MQTTnet
Imports Newtonsoft.Json
Imports System.Data.SqlClient
Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

#Region "variables"

#End Region

    ''' <summary>
    ''' rowHandler is a grid row handle passed directly to gvLines.GetRowCellValue for every column
    ''' read here.
    ''' </summary>
    Private Function calculate_row_status(ByVal rowHandler As Integer) As Integer
        ' This value is kept when no input-type branch assigns a status or when an exception stops
        ' the calculation.
        Dim row_status As Integer = -1

        Try
            Dim record_no As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "record_no")), -1, gvLines.GetRowCellValue(rowHandler, "record_no"))
            Dim entered_value As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "entered_value")), "", gvLines.GetRowCellValue(rowHandler, "entered_value"))
            Dim input_type As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "input_type")), 0, gvLines.GetRowCellValue(rowHandler, "input_type"))
            Dim verify_with As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "verify_with")), -1, gvLines.GetRowCellValue(rowHandler, "verify_with"))
            Dim entered_value_str As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "entered_value")), "", gvLines.GetRowCellValue(rowHandler, "entered_value"))
            Dim list As Integer = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "list")), -1, gvLines.GetRowCellValue(rowHandler, "list"))
            ' A null flag means the ordinary lower_limit and upper_limit columns are used instead
            ' of the reasonable limits.
            Dim use_reasonable_limit_as_deviation As Boolean = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "use_reasonable_limit_as_deviation")), False, gvLines.GetRowCellValue(rowHandler, "use_reasonable_limit_as_deviation"))

            ' For numeric measurement rows, the value is compared with limits only when it parses
            ' as a Double and no exception note is present.
            If input_type = Activities.en_InputTypes.prec_jel Then
                Dim double_value As Double

                Dim lower_limit, upper_limit As Double

                ' And evaluates both operands, so the exception note is read even when parsing
                ' fails. The parse uses the current culture's number format.
                If Double.TryParse(entered_value, double_value) And (IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "") Then

                    If use_reasonable_limit_as_deviation Then

                        ' A null limit becomes Double.MinValue, so no value can fall below it and
                        ' the lower bound is open. The upper bound does the same with
                        ' Double.MaxValue.
                        lower_limit = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "lower_reasonable_limit")), Double.MinValue, gvLines.GetRowCellValue(rowHandler, "lower_reasonable_limit"))

                    Else

                        lower_limit = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "lower_limit")), Double.MinValue, gvLines.GetRowCellValue(rowHandler, "lower_limit"))

                    End If

                    If use_reasonable_limit_as_deviation Then

                        upper_limit = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "upper_reasonable_limit")), Double.MaxValue, gvLines.GetRowCellValue(rowHandler, "upper_reasonable_limit"))

                    Else

                        upper_limit = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "upper_limit")), Double.MaxValue, gvLines.GetRowCellValue(rowHandler, "upper_limit"))

                    End If

                    ' The bounds are inclusive. With limits 5.0 and 5.1, an entry of 5.1 gives
                    ' Kaikki_ok and an entry of 5.2 gives In_teoksessa.
                    If double_value < lower_limit Or double_value > upper_limit Then
                        row_status = Activities.en_LineStataus.In_teoksessa
                    Else
                        row_status = Activities.en_LineStataus.Kaikki_ok
                    End If

                ElseIf IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim <> "" Then
                    row_status = Activities.en_LineStataus.In_teoksessa
                Else

                    ' An empty entry with no note gives ei_suoritettu. Non-numeric text such as
                    ' "abc" gives In_teoksessa.
                    If String.IsNullOrEmpty(entered_value) = True Then
                        row_status = Activities.en_LineStataus.ei_suoritettu
                    Else
                        row_status = Activities.en_LineStataus.In_teoksessa
                    End If

                End If

            ElseIf input_type = Activities.en_InputTypes.action_valinta Or input_type = Activities.en_InputTypes.ok_nok Then

                Dim action_value As Double

                ' Only a numeric value equal to 1 passes. "0", other numbers, unparsable text and
                ' an empty entry all give In_teoksessa, so these row types never return
                ' ei_suoritettu.
                If Double.TryParse(entered_value, action_value) Then
                    If action_value = 1 Then
                        row_status = Activities.en_LineStataus.Kaikki_ok
                    Else
                        row_status = Activities.en_LineStataus.In_teoksessa
                    End If
                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If

            ElseIf input_type = Activities.en_InputTypes.verify Then
                Select Case verify_with

                    Case Activities.en_verifyTypes.part_no

                        ' Kaikki_ok depends only on contains_part_no returning True. Otherwise the
                        ' exception note decides: no note gives ei_suoritettu and a note gives
                        ' In_teoksessa.
                        If contains_part_no(entered_value_str) = True Then
                            row_status = Activities.en_LineStataus.Kaikki_ok

                        ElseIf IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then
                            row_status = Activities.en_LineStataus.ei_suoritettu
                        Else
                            row_status = Activities.en_LineStataus.In_teoksessa
                        End If

                    Case Activities.en_verifyTypes.work_order

                        ' This follows the same pattern as the part number case, using
                        ' contains_work_order on the entered text.
                        If contains_work_order(entered_value_str) = True Then
                            row_status = Activities.en_LineStataus.Kaikki_ok
                        ElseIf IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then
                            row_status = Activities.en_LineStataus.ei_suoritettu
                        Else
                            row_status = Activities.en_LineStataus.In_teoksessa
                        End If

                    Case Else

                        ' For other verify types, any non-blank entry is accepted. A
                        ' whitespace-only entry such as "   " counts as ei_suoritettu.
                        If IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then
                            Dim entered_text As String = IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "entered_value")), "", gvLines.GetRowCellValue(rowHandler, "entered_value"))

                            If String.IsNullOrEmpty(entered_text) = True Or String.IsNullOrWhiteSpace(entered_text) Then
                                row_status = Activities.en_LineStataus.ei_suoritettu
                            Else
                                row_status = Activities.en_LineStataus.Kaikki_ok
                            End If

                        Else
                            row_status = Activities.en_LineStataus.In_teoksessa
                        End If

                End Select
            ElseIf input_type = Activities.en_InputTypes.select_text Then
                ' For select_text, select_number and free_text, the entered value is not examined.
                ' Only the presence of an exception note changes the result.
                If IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then
                    row_status = Activities.en_LineStataus.Kaikki_ok
                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If
            ElseIf input_type = Activities.en_InputTypes.select_number Then
                If IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then
                    row_status = Activities.en_LineStataus.Kaikki_ok
                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If
            ElseIf input_type = Activities.en_InputTypes.free_text Then
                If IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then
                    row_status = Activities.en_LineStataus.Kaikki_ok
                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If
            ElseIf input_type = Activities.en_InputTypes.attachment Then

                If IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "exception_note")), "", gvLines.GetRowCellValue(rowHandler, "exception_note")).Trim = "" Then

                    ' A null document_link maps to -1 and is treated like a stored -1, so only a
                    ' real link with no note gives Kaikki_ok.
                    If IIf(IsDBNull(gvLines.GetRowCellValue(rowHandler, "document_link")), -1, gvLines.GetRowCellValue(rowHandler, "document_link")) <> -1 Then
                        row_status = Activities.en_LineStataus.Kaikki_ok
                    Else
                        row_status = Activities.en_LineStataus.ei_suoritettu
                    End If

                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If

            ElseIf input_type = Activities.en_InputTypes.machining Then

                ' Machining, measurement room and Lataa_tiedosto rows are always Kaikki_ok,
                ' whatever their entries or notes.
                row_status = Activities.en_LineStataus.Kaikki_ok

            ElseIf input_type = Activities.en_InputTypes.measurement_room Then

                row_status = Activities.en_LineStataus.Kaikki_ok

            ElseIf input_type = Activities.en_InputTypes.Datamatrix_attached Then

                ' The status comes from listManager.GetStatus for the row's list and entered
                ' value. A null list column is passed as -1.
                Dim x As Integer = listManager.GetStatus(list, entered_value)

                ' The early Return skips the remaining checks, so an empty entry with -2 gives
                ' ei_suoritettu and is not logged.
                If x = -2 AndAlso String.IsNullOrEmpty(entered_value) Then
                    Return Activities.en_LineStataus.ei_suoritettu
                End If

                ' Any other -1 or -2 is logged and rewritten to 1, which the next check turns into
                ' In_teoksessa, like every nonzero result.
                If x = -1 Or x = -2 Then
                    Call logg("calculate_row_status, GetStatus return " & x, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                    x = 1
                End If

                If x = 0 Then '0=ok
                    row_status = Activities.en_LineStataus.Kaikki_ok
                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If

            ElseIf input_type = Activities.en_InputTypes.Lataa_tiedosto Then

                row_status = Activities.en_LineStataus.Kaikki_ok

            ElseIf input_type = Activities.en_InputTypes.Hyvaksytty Then

                ' An empty value counts as not done. A non-numeric value needs attention.
                Dim approval_value As Double
                If String.IsNullOrEmpty(entered_value_str) Then
                    row_status = Activities.en_LineStataus.ei_suoritettu
                ElseIf Double.TryParse(entered_value_str, approval_value) AndAlso approval_value = 1 Then
                    row_status = Activities.en_LineStataus.Kaikki_ok
                Else
                    row_status = Activities.en_LineStataus.In_teoksessa
                End If

            End If

        Catch ex As Exception
            ' Only the message is logged. row_status keeps its current value, which is -1 when the
            ' failure happens before a branch assigns it.
            Call logg("Exception in frmInternal_activities_new - calculate_row_status, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return row_status

    End Function


End Class
