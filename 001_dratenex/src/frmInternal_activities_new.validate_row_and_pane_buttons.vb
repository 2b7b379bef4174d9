' Checks and colours the rows of the gvLines checklist grid, and wires the PDF viewer buttons and
' the input pads' exit event. validate_current_row looks at the first selected row, and only once
' it has been edited. It applies a different rule for each input_type value: numeric limits, 1/0
' answers, free text, or exact date formats. gvLines_RowStyle is called for each row the grid
' paints. It reads the same limit columns and picks a background colour, so values the validator
' lets through can still show a warning colour. The exit handler saves the current row before
' closing the form. Cell reads follow one pattern: IIf with a default for DBNull.
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class frmInternal_activities_new
    Inherits System.Windows.Forms.Form

    Private Function validate_current_row() As Boolean
        Try
            If Me.gvLines.GetSelectedRows.Length > 0 Then
                Dim row_handle As Integer = Me.gvLines.GetSelectedRows(0)
                ' An empty or null entered value passes. OrElse makes sure the string comparison
                ' runs only when the cell is not DBNull.
                If IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")) OrElse Me.gvLines.GetRowCellValue(row_handle, "entered_value") = "" Then
                    Return True
                End If
                ' A missing input_type counts as 0, the numeric measurement case.
                Dim input_type_num As Integer = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "input_type")), 0, Me.gvLines.GetRowCellValue(row_handle, "input_type"))
                Dim state = Me.gvLines.GetDataRow(row_handle).RowState

                ' Any row state other than Modified passes without checks, including Added rows.
                ' Only edits made since the last AcceptChanges are validated.
                If Not state = DataRowState.Modified Then Return True

                If input_type_num = 0 Then
                    ' A missing limit becomes Double.MinValue or Double.MaxValue, so that side of
                    ' the check can never fail. For example, a null upper_reasonable_limit gives
                    ' MaxValue, and even 1e300 is not greater than it.
                    Dim lower_limit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "lower_limit")), Double.MinValue, Me.gvLines.GetRowCellValue(row_handle, "lower_limit"))
                    Dim upper_limit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "upper_limit")), Double.MaxValue, Me.gvLines.GetRowCellValue(row_handle, "upper_limit"))
                    Dim UpperReasonableLimit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "upper_reasonable_limit")), Double.MaxValue, Me.gvLines.GetRowCellValue(row_handle, "upper_reasonable_limit"))
                    Dim lowerReasonableLimit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "lower_reasonable_limit")), Double.MinValue, Me.gvLines.GetRowCellValue(row_handle, "lower_reasonable_limit"))
                    Dim value As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")), "", Me.gvLines.GetRowCellValue(row_handle, "entered_value"))
                    Dim value_double As Double
                    Try
                        ' A value that StringToDouble cannot convert fails quietly, with no
                        ' message box.
                        value_double = StringToDouble(value)
                    Catch ex As Exception
                        Return False
                    End Try

                    Dim value_unit As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "value_unit")), "", Me.gvLines.GetRowCellValue(row_handle, "value_unit"))
                    Dim allow_outside_reasonable_limit As Boolean = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "allow_outside_reasonable_limit")), False, Me.gvLines.GetRowCellValue(row_handle, "allow_outside_reasonable_limit"))
                    Dim exception_note As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "exception_note")), "", Me.gvLines.GetRowCellValue(row_handle, "exception_note"))

                    ' Exit Try leaves the outer Try and falls through to the final Return True.
                    If CType(Me.gvLines.GetRow(row_handle), DataRowView) Is Nothing Then Exit Try

                    ' Reasonable limits are tested first, and they are the only numeric checks
                    ' that can block. With upper_reasonable_limit 100 and
                    ' allow_outside_reasonable_limit False, a value of 120 shows the message and
                    ' returns False. With the flag True it returns True.
                    If value_double > UpperReasonableLimit Then
                        If Not allow_outside_reasonable_limit Then
                            MsgBox(tlFensavo.Tl(3350) + " " + value_double.ToString + value_unit + " " + tlFensavo.Tl(3351) + " " + UpperReasonableLimit.ToString + " " + value_unit + ". " + tlFensavo.Tl(3353) + ".", MsgBoxStyle.OkOnly, tlFensavo.Tl(3354))
                            Return False
                        End If
                        Return True
                    ElseIf value_double < lowerReasonableLimit Then
                        If Not allow_outside_reasonable_limit Then
                            MsgBox(tlFensavo.Tl(3350) + " " + value_double.ToString + value_unit + " " + tlFensavo.Tl(3352) + " " + lowerReasonableLimit.ToString + " " + value_unit + ". " + tlFensavo.Tl(3353) + ".", MsgBoxStyle.OkOnly, tlFensavo.Tl(3354))
                            Return False
                        End If
                        Return True
                    ElseIf value_double > upper_limit Then
                        Return True
                    ElseIf value_double < lower_limit Then
                        Return True
                    ElseIf value_double <= upper_limit And value_double >= lower_limit Then
                        Return True
                    End If
                ElseIf input_type_num = 1 Then

                    Dim value As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")), "", Me.gvLines.GetRowCellValue(row_handle, "entered_value"))
                    Dim value_double As Double
                    Try
                        value_double = StringToDouble(value)
                    Catch ex As Exception
                        Return False
                    End Try
                    Dim exception_note As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "exception_note")), "", Me.gvLines.GetRowCellValue(row_handle, "exception_note"))

                    ' For type 1, a value of 1 passes. A value of 0 passes only when
                    ' exception_note is not empty. Any other number, such as 2, is rejected
                    ' without a message.
                    If value_double = 1 Then
                        Return True
                    ElseIf value_double = 0 Then
                        If Not String.IsNullOrEmpty(exception_note) Then
                            Return True
                        Else
                            Return False
                        End If
                    Else
                        Return False
                    End If
                Else
                    If input_type_num = 2 Then

                        Dim value As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")), "", Me.gvLines.GetRowCellValue(row_handle, "entered_value"))
                        Dim value_double As Double
                        Try
                            value_double = StringToDouble(value)
                        Catch ex As Exception
                            Return False
                        End Try

                        ' Type 2 accepts exactly 0 or 1 and needs no exception note.
                        If value_double = 1 Or value_double = 0 Then
                            Return True
                        Else
                            Return False
                        End If
                    ElseIf input_type_num = 3 Then
                        Dim value As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")), "", Me.gvLines.GetRowCellValue(row_handle, "entered_value"))
                        ' Empty text was already accepted at the top of the method, so the check
                        ' here only sees non-empty values.
                        If Not String.IsNullOrEmpty(value) Then
                            Return True
                        Else
                            Return False
                        End If

                    ElseIf input_type_num = 4 Then
                        ' Type 4 entries are accepted without inspecting the value.
                        Return True
                    ElseIf input_type_num = 5 Then

                        Dim value As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")), "", Me.gvLines.GetRowCellValue(row_handle, "entered_value"))
                        Try
                            ' ParseExact with the invariant culture needs the exact pattern:
                            ' four-digit year, two-digit month, day, hour, minute and second.
                            ' Anything else throws and is caught below. The Nothing comparison
                            ' matches DateTime.MinValue.
                            Dim date_ As DateTime = DateTime.ParseExact(value, "yyyy-MM-dd HH:mm:ss",
                                                                        System.Globalization.CultureInfo.InvariantCulture)
                            If date_ = Nothing Then
                                MsgBox(value + " is not a valid date. Please enter the date as yyyy-MM-dd HH:mm:ss.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Format error")
                                Return False
                            Else
                                Return True
                            End If
                        Catch ex As Exception
                            MsgBox(value + " is not a valid date. Please enter the date as yyyy-MM-dd HH:mm:ss.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Format error")
                            Return False
                        End Try
                    ElseIf input_type_num = 6 Then

                        Dim value As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(row_handle, "entered_value")), "", Me.gvLines.GetRowCellValue(row_handle, "entered_value"))
                        Try
                            ' Type 6 tries the minute-precision pattern first. If that throws, it
                            ' retries with the seconds pattern below, so either form is accepted.
                            ' Each failure message lists both formats.
                            Dim date_ As DateTime = DateTime.ParseExact(value, "yyyy-MM-dd HH:mm",
                                                                        System.Globalization.CultureInfo.InvariantCulture)
                            If date_ = Nothing Then
                                MsgBox(value + " is not a valid date. Please enter the date as yyyy-MM-dd HH:mm or yyyy-MM-dd HH:mm:ss.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Format error")
                                Return False
                            Else
                                Return True
                            End If
                        Catch ex As Exception
                            Try
                                Dim date_ As DateTime = DateTime.ParseExact(value, "yyyy-MM-dd HH:mm:ss",
                                                                    System.Globalization.CultureInfo.InvariantCulture)
                                If date_ = Nothing Then
                                    MsgBox(value + " is not a valid date. Please enter the date as yyyy-MM-dd HH:mm or yyyy-MM-dd HH:mm:ss.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Format error")
                                    Return False
                                Else
                                    Return True
                                End If
                            Catch ex2 As Exception

                                MsgBox(value + " is not a valid date. Please enter the date as yyyy-MM-dd HH:mm or yyyy-MM-dd HH:mm:ss.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Format error")
                                Return False
                            End Try
                        End Try
                    End If
                End If
            Else
                Return True
            End If


        Catch ex As Exception
            ' Any unexpected error is logged and the row is treated as invalid.
            logg("Exception in frmInternal_activities_new - validate_entered_value, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try

        ' Reached through the Exit Try after the DataRowView check, or when input_type is a number
        ' no branch handles, such as 7. In both cases the row passes.
        Return True
    End Function

    ''' <summary>
    ''' Runs for each row the grid paints and sets e.Appearance.BackColor. It never changes data.
    ''' Locked rows are shown in Gainsboro first, and that colour then acts as their default for the
    ''' rules below.
    ''' </summary>
    Private Sub gvLines_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles gvLines.RowStyle
        Try


            Dim ix = e.RowHandle
            ' def_bg_color is the colour used for in-range values and for the "transparent" colour
            ' setting. For locked rows it is replaced with Gainsboro, so those rows keep the
            ' locked shade.
            Dim def_bg_color = Me.gvLines.Appearance.Row.BackColor

            Dim input_type_num As Integer = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "input_type")), 0, Me.gvLines.GetRowCellValue(ix, "input_type"))
            ' A missing verify_with becomes -1. For text rows that leads to the final branch,
            ' which only checks for blank text.
            Dim verify_with_num As Integer = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "verify_with")), -1, Me.gvLines.GetRowCellValue(ix, "verify_with"))
            Dim entered_val As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "entered_value")), "", Me.gvLines.GetRowCellValue(ix, "entered_value"))
            Dim row_locked As Boolean = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "checklist_row_locked")), False, Me.gvLines.GetRowCellValue(ix, "checklist_row_locked"))

            If row_locked Then
                e.Appearance.BackColor = Color.Gainsboro
                def_bg_color = e.Appearance.BackColor
                Dim x = Me.gvLines.GetRow(e.RowHandle)

            End If

            ' Types 0, 1 and 2 share the numeric colouring, using whatever limit columns the row
            ' holds.
            If input_type_num = 0 Or input_type_num = 1 Or input_type_num = 2 Then

                If Not IsDBNull(Me.gvLines.GetRowCellValue(ix, "entered_value")) Then
                    If Not Me.gvLines.GetRowCellValue(ix, "entered_value") = "" Then

                        Dim lower_limit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "lower_limit")), Double.MinValue, Me.gvLines.GetRowCellValue(ix, "lower_limit"))
                        Dim upper_limit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "upper_limit")), Double.MaxValue, Me.gvLines.GetRowCellValue(ix, "upper_limit"))
                        Dim UpperReasonableLimit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "upper_reasonable_limit")), Double.MaxValue, Me.gvLines.GetRowCellValue(ix, "upper_reasonable_limit"))
                        Dim lowerReasonableLimit As Double = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "lower_reasonable_limit")), Double.MinValue, Me.gvLines.GetRowCellValue(ix, "lower_reasonable_limit"))

                        Dim value_double As Double
                        Try
                            ' If parsing fails, the problem is logged and value_double stays 0,
                            ' and colouring goes on with that value. For example, text "abc" with
                            ' lower_limit 5 is coloured with lower_limit_color.
                            value_double = StringToDouble(entered_val)
                        Catch ex As Exception
                            logg("Unable to parse " & entered_val & " to double. Unable to evaluate row style of row " & ix, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        End Try

                        ' Missing colour names fall back to Yellow for the normal limits and Red
                        ' for the reasonable limits.
                        Dim lower_limit_color As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "lower_limit_color")), "Yellow", Me.gvLines.GetRowCellValue(ix, "lower_limit_color"))
                        Dim upper_limit_color As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "upper_limit_color")), "Yellow", Me.gvLines.GetRowCellValue(ix, "upper_limit_color"))
                        Dim upper_reasonable_limit_color As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "upper_reasonable_limit_color")), "Red", Me.gvLines.GetRowCellValue(ix, "upper_reasonable_limit_color"))
                        Dim lower_reasonable_limit_color As String = IIf(IsDBNull(Me.gvLines.GetRowCellValue(ix, "lower_reasonable_limit_color")), "Red", Me.gvLines.GetRowCellValue(ix, "lower_reasonable_limit_color"))

                        ' When all four limits are stored as -9999, the row is Yellow whatever its
                        ' value. Null limits do not reach this case, because they were turned into
                        ' MinValue or MaxValue above.
                        If lower_limit = -9999 And upper_limit = -9999 And UpperReasonableLimit = -9999 And lowerReasonableLimit = -9999 Then
                            e.Appearance.BackColor = Color.Yellow
                        ElseIf value_double > UpperReasonableLimit Then
                            Try
                                ' "transparent" in any letter case keeps the default background.
                                ' Other names go through Color.FromName. If that throws, the catch
                                ' uses Red for reasonable limits and Yellow for normal limits.
                                If upper_reasonable_limit_color.ToLower = "transparent" Then
                                    e.Appearance.BackColor = def_bg_color
                                Else
                                    e.Appearance.BackColor = Color.FromName(upper_reasonable_limit_color)
                                End If
                                Exit Try
                            Catch ex As Exception
                                e.Appearance.BackColor = Color.Red
                                Exit Try
                            End Try
                            ' The inner Exit Try only leaves the nested Try. This one leaves the
                            ' outer Try, which ends the handler.
                            Exit Try
                        ElseIf value_double < lowerReasonableLimit Then
                            Try
                                If lower_reasonable_limit_color.ToLower = "transparent" Then
                                    e.Appearance.BackColor = def_bg_color
                                Else
                                    e.Appearance.BackColor = Color.FromName(lower_reasonable_limit_color)
                                End If
                                Exit Try
                            Catch ex As Exception
                                e.Appearance.BackColor = Color.Red
                                Exit Try
                            End Try
                            Exit Try

                        ElseIf value_double > upper_limit Then
                            Try
                                If upper_limit_color.ToLower = "transparent" Then
                                    e.Appearance.BackColor = def_bg_color
                                Else
                                    e.Appearance.BackColor = Color.FromName(upper_limit_color)
                                End If
                                Exit Try
                            Catch ex As Exception
                                e.Appearance.BackColor = Color.Yellow
                                Exit Try
                            End Try
                            Exit Try

                        ElseIf value_double < lower_limit Then
                            Try
                                If lower_limit_color.ToLower = "transparent" Then
                                    e.Appearance.BackColor = def_bg_color
                                Else
                                    e.Appearance.BackColor = Color.FromName(lower_limit_color)
                                End If
                                Exit Try
                            Catch ex As Exception
                                e.Appearance.BackColor = Color.Yellow
                                Exit Try
                            End Try
                            Exit Try
                        ElseIf value_double <= upper_limit And value_double >= lower_limit Then
                            e.Appearance.BackColor = def_bg_color
                            Exit Try
                        End If
                    End If
                End If
            Else
                ' Text rows go Yellow when empty. With verify_with 0 or 1, the text is checked
                ' with contains_part_no or contains_work_order: a match keeps the default colour
                ' and a mismatch turns the row Red. Types 4, 5 and 6 get only the locked-row
                ' colouring.
                If input_type_num = 3 Then
                    If IsDBNull(Me.gvLines.GetRowCellValue(ix, "entered_value")) Then
                        e.Appearance.BackColor = Color.Yellow
                    Else
                        If String.IsNullOrEmpty(entered_val) Then
                            e.Appearance.BackColor = Color.Yellow
                        Else
                            If verify_with_num = 0 Then
                                If contains_part_no(entered_val) Then
                                    e.Appearance.BackColor = def_bg_color
                                Else
                                    e.Appearance.BackColor = Color.Red
                                End If
                            ElseIf verify_with_num = 1 Then
                                If contains_work_order(entered_val) Then
                                    e.Appearance.BackColor = def_bg_color
                                Else
                                    e.Appearance.BackColor = Color.Red
                                End If
                            Else
                                ' entered_val is non-empty here, so only whitespace-only text
                                ' turns Yellow. Any other text leaves the colour as it was.
                                If String.IsNullOrEmpty(Me.gvLines.GetRowCellValue(ix, "entered_value")) Or String.IsNullOrWhiteSpace(Me.gvLines.GetRowCellValue(ix, "entered_value")) Then
                                    e.Appearance.BackColor = Color.Yellow
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are logged and the row keeps whatever colour was already set.
            logg("Exception in frmInternal_activities_new - validate_entered_value, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub btnZoom_in_Click(sender As Object, e As EventArgs) Handles btnZoom_in.Click
        ' Each press adds 10 to ZoomFactor. The label shows the new factor rounded to a whole
        ' number.
        Me.pdfViewer.ZoomFactor += 10
        Me.lblCurrent_zoom.Text = Me.pdfViewer.ZoomFactor.ToString("F0")
    End Sub

    Private Sub btnZoom_out_Click(sender As Object, e As EventArgs) Handles btnZoom_out.Click
        ' Each press takes 10 off ZoomFactor. There is no lower bound here, so whatever the viewer
        ' does at small values applies.
        Me.pdfViewer.ZoomFactor -= 10
        Me.lblCurrent_zoom.Text = Me.pdfViewer.ZoomFactor.ToString("F0")
    End Sub

    Private Sub btnPane_left_Click(sender As Object, e As EventArgs) Handles btnPane_left.Click
        ' Negative amounts scroll left and positive amounts scroll right, in steps of 10.
        Me.pdfViewer.ScrollHorizontal(-10)
    End Sub

    Private Sub btnPane_right_Click(sender As Object, e As EventArgs) Handles btnPane_right.Click
        Me.pdfViewer.ScrollHorizontal(10)
    End Sub

    Private Sub btnPane_up_Click(sender As Object, e As EventArgs) Handles btnPane_up.Click
        ' Negative amounts scroll up and positive amounts scroll down, in steps of 10.
        Me.pdfViewer.ScrollVertical(-10)
    End Sub

    Private Sub btnPane_down_Click(sender As Object, e As EventArgs) Handles btnPane_down.Click
        Me.pdfViewer.ScrollVertical(10)
    End Sub

    ''' <summary>
    ''' One parameterless handler serves the ExitPressed event of all eight input pads. Visual Basic
    ''' allows dropping the event arguments here.
    ''' </summary>
    Private Sub btnExit_Click() Handles _
        keypad.ExitPressed,
        yes_no_pad.ExitPressed,
        text_input.ExitPressed,
        timestamp.ExitPressed,
        file_scanner.ExitPressed,
        no_input.ExitPressed,
        list_input.ExitPressed,
        measurement_input.ExitPressed

        Try
            ' The current row is saved before Close. If save_current_row throws, Close is skipped,
            ' the form stays open and the error is logged.
            save_current_row()
            Me.Close()
        Catch ex As Exception
            logg("Exception in frmInternal_activities_new - btnExit_click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
