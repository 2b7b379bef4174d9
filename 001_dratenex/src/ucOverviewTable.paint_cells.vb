' Custom painting and tooltips for the overview grid's cells. Each paint routine takes the view
' and the custom-draw arguments of one cell, reads that cell's value plus threshold or colour
' columns from the same row, and picks a brush. Most routines then draw the display text and paint
' a square, as wide as the cell is high, over the cell's left edge before setting Handled so the
' grid skips its default drawing. Colour names from the data go through get_desired_color, which
' keeps brushes in a shared cache. The tooltip handler hit-tests the mouse over gcGrid_control and
' builds text from the gvGrid_view row under it.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports System.Windows.Forms
Imports System.Collections.Generic
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Brushes built from colour names, keyed by the exact string passed in, so "Red" and "red" are
    ''' separate entries. The field is Shared, so every instance of the control uses the same cache,
    ''' and cached brushes are kept for as long as the process runs.
    ''' </summary>
    Private Shared desiredColorCache As New Dictionary(Of String, Brush)

    ''' <summary>
    ''' Replaces the cell text with a translated label for four transaction values. Any other value
    ''' draws nothing at all, because Handled is still set at the end.
    ''' </summary>
    Private Sub paint_translated_transaction_type(currentView As GridView, e As RowCellCustomDrawEventArgs, strField_name As String)
        'scrive il tipo di movimento tradotto nella lingua selezionata.
        Try
            ' Object, so the comparisons below use late-bound string equality with the raw cell
            ' value.
            Dim transaction As Object
            If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, "transaction_type")) Then
                transaction = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("trans_type"))
                'riscrive il valore da visualizzare nel formato desiderato
                If transaction = "internal_activity" Then
                    e.Appearance.DrawString(e.Cache, tlFensavo.Tl(2864), e.Bounds)
                ElseIf transaction = "uncoded_stops" Then
                    e.Appearance.DrawString(e.Cache, tlFensavo.Tl(1255), e.Bounds)
                ElseIf transaction = "order_finish" Then
                    e.Appearance.DrawString(e.Cache, tlFensavo.Tl(1490), e.Bounds)
                ElseIf transaction = "machine_stopped" Then
                    e.Appearance.DrawString(e.Cache, tlFensavo.Tl(625), e.Bounds)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucOverviewTable paint_translated_transaction_type, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Set outside the Try, so default drawing is suppressed even after a logged exception.
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Paints only a coloured square, with no text, using the colour name stored in the column
    ''' strField_name. A DBNull, empty or unreadable value leaves the square light gray. Any other
    ''' name goes through get_desired_color, so "SteelBlue" gives a cached SteelBlue brush.
    ''' </summary>
    Private Sub paint_color_field(currentView As GridView, e As RowCellCustomDrawEventArgs, strField_name As String)
        'scrive il testo del colore impostato nella relativa cella
        Try
            Dim rc As Rectangle = Nothing
            Dim currentColor As Brush = Brushes.LightGray 'il colore di default alla fine sarà grigio
            Dim strColor As String
            Dim CurrentItemText As String
            If e Is Nothing Then Return
            rc = e.Bounds
            Try
                If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns(strField_name))) Then
                    CurrentItemText = currentView.GetRowCellValue(e.RowHandle, currentView.Columns(strField_name))
                    If Not String.IsNullOrEmpty(CurrentItemText) Then
                        strColor = CurrentItemText
                        currentColor = get_desired_color(strColor)
                    End If
                End If
            Catch ex As Exception
                logg("Exception in ucOverviewTable paint_status, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                ' A failed read falls back to the same gray as an empty value, so the square is
                ' still drawn.
                currentColor = Brushes.LightGray
            End Try
            'disegna il rettangolo colorato
            rc.Width = rc.Height
            e.Graphics.FillRectangle(currentColor, rc)
            e.Handled = True
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Status square. "R" gives green. "S" with stop_code "-" and a colour text that trims and
    ''' lowercases to "automatic" gives yellow. "S" with any other non-blank colour text uses that
    ''' colour. Every other case, including "S" with a blank colour, stays red. Example: "S",
    ''' stop_code "A1", colour "Orange" gives an orange square.
    ''' </summary>
    Private Sub paint_status(currentView As GridView, e As RowCellCustomDrawEventArgs)
        'scrive il testo e il colore nella relativa cella
        Try
            Dim rc As Rectangle = Nothing
            Dim currentColor As Brush = Brushes.Red
            Dim strStop_reason_color As String
            If e Is Nothing Then Return
            rc = e.Bounds
            Try
                Dim status As String
                Dim stop_code As String
                ' If status is DBNull or Nothing, the conversion or the Equals calls below throw,
                ' and the inner catch turns the square red.
                status = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("status"))
                stop_code = ""
                If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_code"))) Then
                    stop_code = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_code"))
                End If
                strStop_reason_color = ""
                If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_reason_color"))) Then
                    strStop_reason_color = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("stop_reason_color"))
                End If
                ' Keeps the comparison with "-" on a real string even if the value converted to
                ' Nothing.
                If stop_code Is Nothing Then
                    stop_code = ""
                End If

                If status.Equals("R") Then
                    currentColor = Brushes.Green
                ElseIf status.Equals("S") AndAlso stop_code = "-" AndAlso Trim(strStop_reason_color).ToLower() = "automatic" Then
                    'caso stop e automatica
                    currentColor = Brushes.Yellow
                ElseIf status.Equals("S") And Trim(strStop_reason_color) <> "" Then
                    ' "Automatic" with a stop_code other than "-" lands here, and
                    ' get_desired_color maps that exact spelling to red.
                    currentColor = get_desired_color(strStop_reason_color)
                End If
            Catch ex As Exception
                logg("Exception in ucOverviewTable paint_status, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                currentColor = Brushes.Red
            End Try
            ' The text is drawn first over the whole cell, so the square painted next covers its
            ' left edge.
            e.Appearance.DrawString(e.Cache, e.DisplayText, rc)
            rc.Width = rc.Height
            e.Graphics.FillRectangle(currentColor, rc)
            e.Handled = True
        Catch ex As Exception
            logg("Exception in ucOverviewTable paint_status 2, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Colours the value against the row's own q_yellow_limit and q_green_limit. Zero is gray.
    ''' Otherwise the colour starts red, turns yellow at or above the yellow limit, and green at or
    ''' above the green limit. The green test comes last, so it wins. Example: limits 60 and 85 give
    ''' 70 yellow and 90 green.
    ''' </summary>
    Private Sub paint_K_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)
        'disegna il quadrato colorato e scrive il valore
        Try
            Dim currentColor As Brush = Brushes.Red
            Dim rc As Rectangle = e.Bounds
            Try
                Dim currentItemValue As Integer
                Dim q_yellow_limit As Integer
                Dim q_green_limit As Integer

                ' The cell value and both limits convert to Integer, so a DBNull in any of them
                ' throws, and the catch paints gray.
                currentItemValue = e.CellValue
                q_yellow_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("q_yellow_limit"))
                q_green_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("q_green_limit"))
                If currentItemValue = 0 Then
                    currentColor = Brushes.Gray
                Else
                    currentColor = Brushes.Red
                    'caso giallo (in base alla configurazione della macchina)
                    If currentItemValue >= q_yellow_limit Then
                        currentColor = Brushes.Yellow
                    End If
                    'caso verde
                    If currentItemValue >= q_green_limit Then
                        currentColor = Brushes.Green
                    End If
                End If
            Catch ex As Exception
                currentColor = Brushes.Gray
            End Try
            e.Appearance.DrawString(e.Cache, e.DisplayText, rc)
            rc.Width = rc.Height
            e.Graphics.FillRectangle(currentColor, rc)
            e.Handled = True
        Catch ex As Exception
            logg("Exception in ucOverviewTable paint_K_percent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Same scheme as paint_K_percent, but with the machine_oee_yellow_limit and
    ''' machine_oee_green_limit columns. Example: limits 50 and 80 give 40 red, 65 yellow and 80
    ''' green; 0 or an unreadable value gives gray.
    ''' </summary>
    Private Sub paint_TAK_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)
        'disegna il quadrato colorato e scrive il valore
        Try
            Dim currentColor As Brush = Brushes.Red
            Dim rc As Rectangle = e.Bounds
            Try
                Dim currentItemValue As Integer
                Dim machine_oee_yellow_limit As Integer
                Dim machine_oee_green_limit As Integer

                currentItemValue = e.CellValue
                machine_oee_yellow_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("machine_oee_yellow_limit"))
                machine_oee_green_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("machine_oee_green_limit"))
                If currentItemValue = 0 Then
                    currentColor = Brushes.Gray
                Else
                    currentColor = Brushes.Red
                    'caso giallo (in base alla configurazione della macchina)
                    If currentItemValue >= machine_oee_yellow_limit Then
                        currentColor = Brushes.Yellow
                    End If
                    'caso verde
                    If currentItemValue >= machine_oee_green_limit Then
                        currentColor = Brushes.Green
                    End If
                End If
            Catch ex As Exception
                currentColor = Brushes.Gray
            End Try
            e.Appearance.DrawString(e.Cache, e.DisplayText, rc)
            rc.Width = rc.Height
            e.Graphics.FillRectangle(currentColor, rc)
            e.Handled = True
        Catch ex As Exception
            logg("Exception in ucOverviewTable paint_TAK_percent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Colours by how far the value is from 100, in either direction. Gray for 0. Otherwise red,
    ''' yellow when the distance is within speed_deviation_yellow_limit, and green when it is within
    ''' speed_deviation_green_limit. A DBNull limit skips that test.
    ''' </summary>
    Private Sub paint_A_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)
        'disegna il quadrato colorato e scrive il valore
        Try
            Dim rc As Rectangle = e.Bounds
            Dim currentColor As Brush = Brushes.Gray
            Dim currentItemValue As Double
            Dim speed_deviation_percent_under_top_per2 As Integer
            Dim speed_deviation_percent_under_top_per As Integer
            Try
                currentItemValue = e.CellValue
                If currentItemValue = 0 Then
                    currentColor = Brushes.Gray
                Else
                    currentColor = Brushes.Red
                    ' The Double result is stored in an Integer, so it is rounded. Example: 93.6
                    ' gives 6.4, stored as 6, and a value of 108 gives a distance of 8.
                    speed_deviation_percent_under_top_per2 = 100 - currentItemValue
                    speed_deviation_percent_under_top_per2 = Math.Abs(speed_deviation_percent_under_top_per2)
                    speed_deviation_percent_under_top_per = 100 - currentItemValue
                    speed_deviation_percent_under_top_per = Math.Abs(speed_deviation_percent_under_top_per)
                    If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_deviation_yellow_limit"))) Then
                        'valore giallo
                        If speed_deviation_percent_under_top_per2 <= currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_deviation_yellow_limit")) Then
                            currentColor = Brushes.Yellow
                        End If
                    End If
                    'valore verde
                    If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_deviation_green_limit"))) Then
                        ' Checked after yellow, so a distance inside both limits ends green.
                        ' Example: yellow 10, green 5, distance 8 gives yellow.
                        If speed_deviation_percent_under_top_per <= currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_deviation_green_limit")) Then
                            currentColor = Brushes.Green
                        End If
                    End If
                    ' When the row has speed_over_100 True, any value above 100 is green whatever
                    ' its distance. Example: 108 would otherwise be yellow above, but becomes
                    ' green.
                    If Not IsDBNull(currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_over_100"))) Then
                        If currentView.GetRowCellValue(e.RowHandle, currentView.Columns("speed_over_100")) = True Then
                            If currentItemValue > 100 Then
                                currentColor = Brushes.Green
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                logg("Exception in ucOverviewTable - paint_A_percent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                currentColor = Brushes.Gray
            End Try
            e.Appearance.DrawString(e.Cache, e.DisplayText, rc)
            rc.Width = rc.Height
            e.Graphics.FillRectangle(currentColor, rc)
            e.Handled = True
        Catch ex As Exception
            logg("Exception in ucOverviewTable paint_A_percent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Red, yellow at or above bar_yellow_limit, and green at or above bar_green_limit. A limit
    ''' that is zero or cannot be read falls back to 90 for green and 50 for yellow. Example: with
    ''' both limits zero, 70 is yellow and 95 is green.
    ''' </summary>
    Private Sub paint_T_percent(currentView As GridView, e As RowCellCustomDrawEventArgs)
        'disegna il quadrato colorato e scrive il valore
        Try
            Dim rc As Rectangle = e.Bounds
            Dim bar_green_limit As Integer
            Dim bar_yellow_limit As Integer
            Try
                bar_green_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("bar_green_limit"))
            Catch ex As Exception
                bar_green_limit = 0
            End Try
            If bar_green_limit = 0 Then
                bar_green_limit = 90
            End If
            Try
                bar_yellow_limit = currentView.GetRowCellValue(e.RowHandle, currentView.Columns("bar_yellow_limit"))
            Catch ex As Exception
                bar_yellow_limit = 0
            End Try
            If bar_yellow_limit = 0 Then
                bar_yellow_limit = 50
            End If
            Dim currentColor As Brush = Brushes.Red 'default rosso
            ' e.CellValue is compared late-bound. If that comparison throws, the outer catch logs
            ' it before Handled is set, so the grid paints the cell its usual way.
            If e.CellValue >= bar_yellow_limit Then currentColor = Brushes.Yellow
            If e.CellValue >= bar_green_limit Then currentColor = Brushes.Green
            e.Appearance.DrawString(e.Cache, e.DisplayText, rc)
            rc.Width = rc.Height
            e.Graphics.FillRectangle(currentColor, rc)
            e.Handled = True
        Catch ex As Exception
            logg("Exception in ucOverviewTable paint_T_percent, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    ''' <summary>
    ''' Turns a colour name into a brush. Nothing, "Automatic" (exact case), "-" and "" all give
    ''' red. Any other string is resolved once with Color.FromName and then served from
    ''' desiredColorCache, so repeated paints of the same name share one SolidBrush.
    ''' </summary>
    Private Function get_desired_color(strStop_reason_color As String) As Brush
        'aggiorna il codice che definisce il colore in formato .NET color name.
        Dim desiredColor As Brush
        Try
            'verifica che la stringa passata appartenga ad una delle strutture saldate all'applicazione
            If strStop_reason_color Is Nothing Then
                desiredColor = Brushes.Red
                ' Jumps past the Try to the shared assignment, so a Nothing name never reaches
                ' Equals.
                GoTo end_step
            End If
            If strStop_reason_color.Equals("Automatic") Then
                desiredColor = Brushes.Red
            ElseIf strStop_reason_color.Equals("-") Or strStop_reason_color.Equals("") Then
                desiredColor = Brushes.Red
            Else
                If Not desiredColorCache.TryGetValue(strStop_reason_color, desiredColor) Then
                    desiredColor = New SolidBrush(Color.FromName(strStop_reason_color))
                    desiredColorCache(strStop_reason_color) = desiredColor
                End If
            End If
        Catch ex As Exception
            'colore ragionevole in caso di errore
            desiredColor = Brushes.Red
        End Try
end_step:
        get_desired_color = desiredColor
    End Function
    ''' <summary>
    ''' Supplies tooltips only for data cells of gcGrid_control. For any other control, a view that
    ''' is not a GridView, or a point that is not a row cell, e.Info is left as it was.
    ''' </summary>
    Private Sub tooltipController1_GetActiveObjectInfo(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerGetActiveObjectInfoEventArgs) Handles ToolTipController1.GetActiveObjectInfo
        Try
            If Not e.SelectedControl Is gcGrid_control Then Return
            Dim info As ToolTipControlInfo = Nothing
            Dim view As GridView = TryCast(gcGrid_control.GetViewAt(e.ControlMousePosition), GridView)
            If view Is Nothing Then Return
            Dim hi As GridHitInfo = view.CalcHitInfo(e.ControlMousePosition)
            If hi.HitTest = GridHitTest.RowCell Then
                Dim currentObject As Object
                Dim strColumn As String
                Dim handle As Integer
                Dim strCode As String = ""
                ' The tooltip's identifying object is the hit-test name plus the row handle, for
                ' example "RowCell3". It names the row but not the column.
                currentObject = hi.HitTest.ToString & hi.RowHandle.ToString
                strColumn = hi.Column.FieldName
                handle = hi.RowHandle
                ' For two fixed company ids, and when strFunction_name starts with
                ' "own_overview_", the whole tooltip comes from Calculate5091OwnOverviewTooltip
                ' and the per-column cases below are skipped.
                If StrCompany_id = "1001" OrElse StrCompany_id = "5091" Then
                    If strFunction_name.StartsWith("own_overview_") Then
                        strCode = Calculate5091OwnOverviewTooltip(handle, strColumn)
                        info = New ToolTipControlInfo(currentObject, strCode)
                        GoTo footer
                    End If
                End If
                ' Columns without a case, and cases whose conditions fail, keep strCode as "", so
                ' an empty tooltip object is still assigned.
                If strColumn.Equals("unbound_warning") Then
                    If gvGrid_view.GetRow(handle)("last_id_key").Equals("drec") Then
                        strCode = tlFensavo.Tl(74) & "!"
                    End If
                ElseIf strColumn.Equals("A_percent") Then
                    strCode = calculate_a_percent_tooltip(handle)
                ElseIf strColumn.Equals("unbound_s") Then
                    ' CStr of a DBNull throws here, so the outer catch logs it and no tooltip is
                    ' set.
                    Dim status As String = CStr(gvGrid_view.GetRow(handle)("status"))
                    Dim stop_description As String = CStr(gvGrid_view.GetRow(handle)("stop_description"))
                    ' A running machine, or a stop with a real description, shows last_update. A
                    ' stop whose description is "-" or empty shows previous_stop_time. Any other
                    ' status leaves the text empty.
                    If status.Equals("R") Then
                        strCode = gvGrid_view.GetRow(handle)("last_update")
                    ElseIf status.Equals("S") And (Not stop_description.Equals("-") And Not stop_description.Equals("")) Then
                        strCode = gvGrid_view.GetRow(handle)("last_update")
                    ElseIf status.Equals("S") And (stop_description.Equals("-") Or stop_description.Equals("")) Then
                        strCode = gvGrid_view.GetRow(handle)("previous_stop_time")
                    End If
                ElseIf strColumn.Equals("O") Then
                    Dim strJalvonor As String
                    Dim dblRemaining_order_time As Double
                    ' A missing remaining time counts as 0, which takes the branch that shows " -
                    ' " instead of order_finished.
                    If Not IsDBNull(gvGrid_view.GetRow(handle)("remaining_order_time")) Then
                        dblRemaining_order_time = gvGrid_view.GetRow(handle)("remaining_order_time")
                    Else
                        dblRemaining_order_time = 0
                    End If
                    ' First line is a translated label plus the remaining time rounded to two
                    ' decimals, for example 3.14159 shown as 3.14. A finish line and a part-number
                    ' line follow.
                    strJalvonor = tlFensavo.Tl(397) & " " & Math.Round(dblRemaining_order_time, 2) & vbCrLf
                    If dblRemaining_order_time <= 0 Then
                        strJalvonor = strJalvonor & tlFensavo.Tl(593) & " - " & vbCrLf & tlFensavo.Tl(604) & " " & gvGrid_view.GetRow(handle)("part_no")
                    Else
                        strJalvonor = strJalvonor & tlFensavo.Tl(593) & " " & gvGrid_view.GetRow(handle)("order_finished") & vbCrLf & tlFensavo.Tl(604) & " " & gvGrid_view.GetRow(handle)("part_no")
                    End If
                    strCode = strJalvonor
                ElseIf strColumn.Equals("unbound_mp") Then
                    ' Default text, used when machine_priority is empty or matches no code.
                    strCode = tlFensavo.Tl(752)
                    If Not gvGrid_view.GetRow(handle)("machine_priority").Equals("") Then
                        ' The loop bound comes from imgPriority_company, while codes and
                        ' descriptions are read at the same index from strPriority_code and
                        ' strPriority_description. Those arrays must hold at least as many
                        ' entries, or the IndexOutOfRange is logged and no tooltip appears. The
                        ' first matching code wins.
                        For index As Integer = 0 To imgPriority_company.Length - 1
                            If strPriority_code(index) = gvGrid_view.GetRow(handle)("machine_priority") Then
                                strCode = tlFensavo.Tl(702) & " " & strPriority_description(index)
                                Exit For
                            End If
                        Next
                    End If
                End If
                info = New ToolTipControlInfo(currentObject, strCode)
            End If
footer:
            ' info stays Nothing when the mouse is not over a row cell, so e.Info is only replaced
            ' for cell hits.
            If info IsNot Nothing Then e.Info = info
        Catch ex As Exception
            logg("Error in ucOverview_table.GetActiveObjectInfo: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
