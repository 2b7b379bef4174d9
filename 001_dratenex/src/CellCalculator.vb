''' <summary>
''' Keeps one grid cell equal to the sum, average or difference of two other cells in a DevExpress
''' GridView. After activate attaches the handlers, each edit to either source cell rereads both
''' values, writes the result into the output cell and raises CellValueUpdated with the output row
''' handle. The ShowingEditor handler keeps the user from opening an editor on the output cell, so
''' that cell changes only through this calculation. A locked output row is left untouched, and
''' deactivate detaches both handlers.
''' </summary>
Public Class CellCalculator
    Private gvGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Private strColumnOutput As String
    Private strColumnCell_1, strColumnCell_2 As String
    Private intRow_output, intRowCell_1, intRowCell_2 As Integer
    Public CalculationMethod As Method

    Public Event CellValueUpdated(ByVal rowHandler As Integer)

    Public Enum Method
        Sum
        Average
        Difference
    End Enum

    Public Sub New(ByRef gvGrid As DevExpress.XtraGrid.Views.Grid.GridView, ByVal CalculationMethod As Method, ByVal strColumnOutput As String, ByVal intRow_output As Integer, ByVal strColumnCell_1 As String, ByVal intRowCell_1 As Integer, ByVal strColumnCell_2 As String, ByVal intRowCell_2 As Integer)
        Me.gvGrid = gvGrid
        Me.strColumnCell_1 = strColumnCell_1
        Me.strColumnCell_2 = strColumnCell_2
        Me.strColumnOutput = strColumnOutput
        Me.intRow_output = intRow_output
        Me.intRowCell_1 = intRowCell_1
        Me.intRowCell_2 = intRowCell_2
        Me.CalculationMethod = CalculationMethod
    End Sub

    Public Function isOutput(ByVal strColumn_name As String, ByVal intRow_handler As Integer) As Boolean
        Return strColumn_name = strColumnOutput And intRow_handler = intRow_output
    End Function

    ''' <summary>
    ''' Call this once per instance, because attaching again subscribes each handler a second time
    ''' and every edit would then be processed twice. It returns False only if subscribing threw.
    ''' </summary>
    Public Function activate() As Boolean
        Try
            AddHandler gvGrid.CellValueChanged, AddressOf CellValueChanged
            AddHandler gvGrid.ShowingEditor, AddressOf ShowingEditor
            Return True
        Catch ex As Exception
            logg("Exception in CellCalculator - activate, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function
    Public Function deactivate() As Boolean
        Try
            RemoveHandler gvGrid.CellValueChanged, AddressOf CellValueChanged
            RemoveHandler gvGrid.ShowingEditor, AddressOf ShowingEditor
            Return True
        Catch ex As Exception
            logg("Exception in CellCalculator - deactivate, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return False
    End Function

    Private Function IsRowLocked(ByVal rowHandle As Integer) As Boolean
        Try
            ' A row counts as locked when checklist_row_locked or locked is true, or when
            ' allow_user_edit is false. A DBNull in any of these fields is read as not locked and
            ' edit allowed. Any exception while reading them is swallowed, and the row is then
            ' treated as unlocked.
            Return (IIf(IsDBNull(gvGrid.GetRowCellValue(rowHandle, "checklist_row_locked")), False, gvGrid.GetRowCellValue(rowHandle, "checklist_row_locked")) Or
                    IIf(IsDBNull(gvGrid.GetRowCellValue(rowHandle, "locked")), False, gvGrid.GetRowCellValue(rowHandle, "locked"))) Or
                    Not IIf(IsDBNull(gvGrid.GetRowCellValue(rowHandle, "allow_user_edit")), True, gvGrid.GetRowCellValue(rowHandle, "allow_user_edit"))

        Catch ex As Exception
        End Try


        Return False
    End Function

    Private Sub CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Try
            ' The lock check is made on the output row, not on the edited row, so a locked output
            ' row keeps its value even while the source cells change.
            If IsRowLocked(intRow_output) Then
                Exit Sub
            End If
            ' Only an edit to one of the two configured source cells starts a recalculation.
            If (e.RowHandle = intRowCell_1 And e.Column.FieldName = strColumnCell_1) Or _
             (e.RowHandle = intRowCell_2 And e.Column.FieldName = strColumnCell_2) Then
                Dim dblValue_1, dblValue_2, dblNewValue As Double
                Try
                    ' Both values are read again from the grid rather than taken from the event
                    ' arguments, so the result uses the current pair of source cells.
                    dblValue_1 = dratenex.StringToDouble(gvGrid.GetRowCellValue(intRowCell_1, strColumnCell_1))
                    dblValue_2 = dratenex.StringToDouble(gvGrid.GetRowCellValue(intRowCell_2, strColumnCell_2))
                    ' For sources 4 and 6, Average gives 5, Difference gives 4 - 6 = -2 (first
                    ' minus second) and Sum gives 10.
                    Select Case CalculationMethod
                        Case Method.Average
                            dblNewValue = (dblValue_1 + dblValue_2) / 2
                        Case Method.Difference
                            dblNewValue = dblValue_1 - dblValue_2
                        Case Method.Sum
                            dblNewValue = dblValue_1 + dblValue_2
                        Case Else

                    End Select
                    gvGrid.SetRowCellValue(intRow_output, strColumnOutput, dblNewValue)
                Catch ex As Exception
                    ' If reading, converting or writing fails, the output is cleared to an empty
                    ' string instead of keeping a stale result.
                    gvGrid.SetRowCellValue(intRow_output, strColumnOutput, "")
                End Try
                ' This is raised after the output is set or cleared, but not when the output row
                ' is locked.
                RaiseEvent CellValueUpdated(intRow_output)
            End If
        Catch ex As Exception
            logg("Exception in CellCalculator - CellValueChanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Cancelling here stops the in-place editor from opening when the output cell has focus.
    ''' </summary>
    Private Sub ShowingEditor(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Try
            If gvGrid.FocusedColumn.FieldName = strColumnOutput And gvGrid.FocusedRowHandle = intRow_output Then
                e.Cancel = True
            End If
        Catch ex As Exception
            logg("Exception in CellCalculator - ShowingEditor, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
