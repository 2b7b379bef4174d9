' A user control for trying out a formula: the user types a value for each of the formula's
' parameters in a grid, and the control evaluates the formula with NCalc. The constructor stores
' the parameter names and the formula text. It builds a table with one row per name, then binds
' that table to the grid and sets up the editors and captions; the table must exist before the
' binding step. Evaluating reads every grid row into retVal, checks that each parameter has
' exactly one kind of value, and shows the result in the label. Editing or selection events put
' the raw formula back in the label, and the key handlers move Tab along the value column.
Imports DevExpress.XtraEditors.Repository
Imports NCalc
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.Linq
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars

Public Class ucFormula_test
    Private dsSource As New DataSet
    ''' <summary>
    ''' Parameter names passed to the constructor; each entry becomes one grid row, in list order,
    ''' so duplicates give duplicate rows.
    ''' </summary>
    Private lstParameters As List(Of String)
    ''' <summary>
    ''' Table bound to the grid; create_data_table_source_from_list replaces it, so it must run
    ''' before init_form binds it.
    ''' </summary>
    Private dt As New DataTable
    Private ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Raw formula text, shown in the label until a result is computed and passed to NCalc on
    ''' evaluation.
    ''' </summary>
    Private formula As String

    ''' <summary>
    ''' One parameter's input; numvalue is Double.MinValue when no number was typed, and bolValue
    ''' holds either DBNull or a Boolean.
    ''' </summary>
    Public Structure parameter_values
        Dim parameter As String
        Dim numvalue As Double
        Dim bolValue As Object
        Dim strValue As String
    End Structure

    ''' <summary>
    ''' Rebuilt on each Evaluate click; if a check stops evaluation early, it holds only the rows
    ''' read before that point.
    ''' </summary>
    Public retVal As List(Of parameter_values)

    Public Sub New(ByVal lstParams As List(Of String), ByVal strFormula As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lstParameters = lstParams
        formula = strFormula
        create_data_table_source_from_list()
        init_form()

    End Sub

    Private Sub init_form()
        Try
            gcFormula_values.DataSource = dt
            '' for every column if the parameter name, the grid column editor must be locked
            For Each col As GridColumn In gvFormula_values.Columns
                ' Only the name column is locked, so the three value columns stay editable.
                If col.FieldName = "parameter" Then
                    col.OptionsColumn.ReadOnly = True
                Else
                    col.OptionsColumn.ReadOnly = False
                End If
            Next

            '' defining the boolean column editor for the bool_value grid column
            Dim boolEdit As New RepositoryItemCheckEdit
            boolEdit.AllowGrayed = True '' thus adding an additional third state (null)
            ' The check editor is registered with the grid control before a column can use it.
            gcFormula_values.RepositoryItems.Add(boolEdit)
            gvFormula_values.Columns("bool_value").ColumnEdit = boolEdit

            ' Translations are loaded before the loop, which uses each column's field name as the
            ' lookup key for its caption.
            ttTranslate.load_translation()
            For Each col As GridColumn In gvFormula_values.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next

            btnClose.Text = tlFensavo.Tl(792)
            btnEvaluate.Text = tlFensavo.Tl(7661)
            lblEvaluatedResult.Text = formula

            ' Focus starts on the first row's num_value cell so the user can type the first value
            ' at once.
            gvFormula_values.FocusedRowHandle = 0
            gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
            gvFormula_values.SelectCell(0, gvFormula_values.Columns(1))

        Catch ex As Exception
            logg("Exception in ucFormula_test.init_form, message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the schema parameter (String), num_value (Double), bool_value (Boolean) and
    ''' string_value (String); the value cells start as DBNull. If the list is Nothing, the
    ''' exception is logged and the table keeps its columns but has no rows.
    ''' </summary>
    Private Sub create_data_table_source_from_list()
        Try
            dt = New DataTable
            Dim col As New DataColumn
            col.ColumnName = "parameter"
            col.DataType = Type.GetType("System.String")
            dt.Columns.Add(col)
            col = New DataColumn
            col.ColumnName = "num_value"
            col.DataType = Type.GetType("System.Double")
            dt.Columns.Add(col)
            col = New DataColumn
            col.ColumnName = "bool_value"
            col.DataType = Type.GetType("System.Boolean")
            dt.Columns.Add(col)
            col = New DataColumn
            col.ColumnName = "string_value"
            col.DataType = Type.GetType("System.String")
            dt.Columns.Add(col)

            Dim dr As DataRow

            For Each str As String In lstParameters
                dr = dt.NewRow
                dr("parameter") = str
                dt.Rows.Add(dr)
            Next
        Catch ex As Exception
            logg("Exception in ucFormula_test.create_data_table_source_from_list, message : " & ex.Message)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closes the whole host form, not only this control.
        Me.ParentForm.Close()
    End Sub

    Private Sub btnEvaluate_Click(sender As Object, e As EventArgs) Handles btnEvaluate.Click
        Dim evaluate As Boolean = True
        Dim sMissingParameter As String = ""
        retVal = New List(Of parameter_values)
        Try
            '' get the values from the formula parameter grid
            For i As Integer = 0 To gvFormula_values.RowCount - 1
                '' Acquiring the row object from the row index.
                Dim row As DataRow = gvFormula_values.GetDataRow(i)
                ' Rows with no underlying DataRow are skipped.
                If Not row Is Nothing Then
                    '' two values provided for the same parameter else one value provided
                    If Not String.IsNullOrEmpty(row("num_value").ToString()) AndAlso Not IsDBNull(row("bool_value")) Then
                        show_three_second_message(tlFensavo.Tl(7713), Me.ParentForm)
                        Exit Sub
                    End If

                    If Not String.IsNullOrEmpty(row("num_value").ToString()) AndAlso Not IsDBNull(row("string_value")) AndAlso Not String.IsNullOrEmpty(row("string_value").ToString()) Then
                        show_three_second_message(tlFensavo.Tl(7713), Me.ParentForm)
                        Exit Sub
                    End If

                    If Not String.IsNullOrEmpty(row("string_value").ToString()) AndAlso Not IsDBNull(row("bool_value")) Then
                        show_three_second_message(tlFensavo.Tl(7713), Me.ParentForm)
                        Exit Sub
                    End If


                    ' At least one value is filled. Otherwise the row's name is kept, the loop
                    ' stops at that first empty row, and the message names it.
                    If Not String.IsNullOrEmpty(row("num_value").ToString()) OrElse Not IsDBNull(row("bool_value")) OrElse Not String.IsNullOrEmpty(row("string_value").ToString()) Then
                        Dim strParameter As String = row("parameter").ToString
                        Dim strStringValue As String = Convert.ToString(row("string_value"))
                        '' in verify that the numeric value is not db null
                        Dim numValue As Double
                        ' Double.MinValue marks "no number"; a typed value exactly equal to it
                        ' would be treated as absent.
                        If IsDBNull(row("num_value")) Then
                            numValue = Double.MinValue
                        Else
                            numValue = Convert.ToDouble(row("num_value"))
                        End If

                        Dim objBoolVAle As Object
                        Dim boolValue As Boolean


                        objBoolVAle = row("bool_value")

                        ' The column is Boolean-typed, so in practice the cell holds DBNull or a
                        ' Boolean; the other branches fall back to False.
                        If IsDBNull(objBoolVAle) OrElse objBoolVAle Is Nothing OrElse (TypeOf objBoolVAle Is String AndAlso String.IsNullOrWhiteSpace(objBoolVAle.ToString())) Then
                            boolValue = False
                        ElseIf TypeOf objBoolVAle Is Boolean Then
                            boolValue = CBool(objBoolVAle)
                        ElseIf TypeOf objBoolVAle Is String Then
                            boolValue = Boolean.TryParse(objBoolVAle.ToString(), boolValue)
                        Else
                            boolValue = False

                        End If

                        Dim par As New parameter_values
                        par.parameter = strParameter
                        par.numvalue = numValue
                        ' An untouched (grayed) box stays DBNull, so it can still be told apart
                        ' from an explicit False.
                        par.bolValue = IIf(IsDBNull(objBoolVAle), DBNull.Value, boolValue)
                        par.strValue = strStringValue

                        retVal.Add(par)
                    Else
                        ' The row had no value in any column, so evaluation is cancelled.
                        sMissingParameter = row("parameter").ToString
                        evaluate = False
                        Exit For
                    End If
                End If
            Next

            If Not evaluate Then
                show_three_second_message(tlFensavo.Tl(7658).Replace("[X]", sMissingParameter), Me.ParentForm)
            Else
                ' Each parameter is passed with one type, in this order: number, then string, then
                ' Boolean. For example, a row with only the box checked has numvalue = MinValue
                ' and strValue = "", because Convert.ToString of DBNull is empty, so True is
                ' added.
                Dim mathExpr As New NCalc.Expression(formula)
                For Each p As parameter_values In retVal
                    If p.numvalue <> Double.MinValue Then
                        mathExpr.Parameters.Add(p.parameter, p.numvalue)
                    ElseIf p.strValue <> "" Then
                        mathExpr.Parameters.Add(p.parameter, p.strValue)
                    Else
                        mathExpr.Parameters.Add(p.parameter, IIf(p.bolValue, True, False))
                    End If
                Next

                ' NCalc errors such as bad syntax or an unknown parameter throw here; the Catch
                ' logs them and shows a generic message instead of a result.
                lblEvaluatedResult.Text = tlFensavo.Tl(2209) & ":" & mathExpr.Evaluate().ToString()
            End If
        Catch ex As Exception
            logg("Exception in btnEvaluate_Click.btnOk_Click, message : " & ex.Message)

            show_three_second_message(tlFensavo.Tl(7689), Me.ParentForm)
        End Try

    End Sub

    Private Sub gvFormula_values_MouseDown(sender As Object, e As MouseEventArgs) Handles gvFormula_values.MouseDown
        ' Clicking the grid puts the raw formula back in the label, so an old result is not left
        ' beside changed inputs.
        lblEvaluatedResult.Text = formula
    End Sub

    Private Sub gcFormula_values_KeyDown(sender As Object, e As KeyEventArgs) Handles gcFormula_values.KeyDown
        ' Ctrl+Tab leaves the grid and goes to the Evaluate button instead of moving between
        ' cells.
        If e.KeyCode = Keys.Tab AndAlso e.Control Then
            btnEvaluate.Focus()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Tab and Shift+Tab are redirected so focus moves up and down the second column, num_value,
    ''' and opens its editor, instead of moving across columns.
    ''' </summary>
    Private Sub gvFormula_values_KeyDown(sender As Object, e As KeyEventArgs) Handles gvFormula_values.KeyDown
        Try
            If e.KeyCode = Keys.Tab AndAlso e.Shift = False Then

                ' From the name column, Tab moves to column 1 of the same row; the ReadOnly test
                ' does not depend on i, so the first row that is not a new-item row is used.
                If gvFormula_values.FocusedColumn.VisibleIndex = 0 Then
                    Try
                        For i As Integer = gvFormula_values.FocusedRowHandle To gvFormula_values.RowCount - 1
                            If Not gvFormula_values.IsNewItemRow(i) Then
                                If gvFormula_values.Columns(1).OptionsColumn.ReadOnly = False Then
                                    gvFormula_values.FocusedRowHandle = i
                                    gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
                                    gvFormula_values.SelectCell(i, gvFormula_values.Columns(1))
                                    gvFormula_values.ShowEditor()
                                    e.Handled = True
                                    Exit Sub
                                End If
                            End If
                        Next
                        Exit Sub
                    Catch ex As Exception
                        gvFormula_values.FocusedRowHandle = 0
                        gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
                        gvFormula_values.SelectCell(1, gvFormula_values.Columns(1))
                        e.Handled = True
                        Exit Sub
                    End Try
                End If

                Try
                    ' From any other column, Tab focuses column 1 of the next row and wraps from
                    ' the last row to row 0; with 3 rows, focused row 2 goes to row 0.
                    For i As Integer = gvFormula_values.FocusedRowHandle To gvFormula_values.RowCount - 1
                        If Not gvFormula_values.IsNewItemRow(i) Then
                            If gvFormula_values.Columns(1).OptionsColumn.ReadOnly = False Then
                                If gvFormula_values.RowCount - 1 = i Then
                                    gvFormula_values.FocusedRowHandle = 0
                                Else
                                    gvFormula_values.FocusedRowHandle = i + 1
                                End If

                                gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
                                gvFormula_values.SelectCell(i, gvFormula_values.Columns(1))
                                gvFormula_values.ShowEditor()
                                e.Handled = True
                                Exit Sub
                            End If
                        End If
                    Next
                Catch ex As Exception
                    gvFormula_values.FocusedRowHandle = 0
                    gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
                    gvFormula_values.SelectCell(1, gvFormula_values.Columns(1))
                    gvFormula_values.ShowEditor()
                    e.Handled = True
                    Exit Sub
                End Try

            End If

            ' Shift+Tab focuses the previous row, and wraps from row 0 to the last row.
            If e.KeyCode = Keys.Tab AndAlso e.Shift = True Then
                Try
                    For i As Integer = gvFormula_values.FocusedRowHandle To gvFormula_values.RowCount - 1
                        If Not gvFormula_values.IsNewItemRow(i) Then
                            If gvFormula_values.Columns(1).OptionsColumn.ReadOnly = False Then
                                If gvFormula_values.FocusedRowHandle = 0 Then
                                    gvFormula_values.FocusedRowHandle = gvFormula_values.RowCount - 1
                                Else
                                    gvFormula_values.FocusedRowHandle = i - 1
                                End If

                                gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
                                gvFormula_values.SelectCell(i, gvFormula_values.Columns(1))
                                gvFormula_values.ShowEditor()
                                e.Handled = True
                                Exit Sub
                            End If
                        End If
                    Next
                Catch ex As Exception
                    gvFormula_values.FocusedRowHandle = 0
                    gvFormula_values.FocusedColumn = gvFormula_values.Columns(1)
                    gvFormula_values.SelectCell(1, gvFormula_values.Columns(1))
                    gvFormula_values.ShowEditor()
                    e.Handled = True
                    Exit Sub
                End Try

            End If

        Catch ex As Exception
            logg("Exception in ucFormula_test.gvFormula_values.KeyDown, message : " & ex.Message)
        Finally
            ' Every Tab is marked handled, even after an exception, so the grid's own Tab
            ' navigation never runs.
            If e.KeyCode = Keys.Tab Then e.Handled = True

        End Try

    End Sub

    Private Sub ucFormula_test_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

    End Sub

    Private Sub gvFormula_values_RowUpdated(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles gvFormula_values.RowUpdated
        ' Committing a row edit clears any shown result back to the raw formula.
        lblEvaluatedResult.Text = formula
    End Sub

    Private Sub gvFormula_values_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles gvFormula_values.SelectionChanged
        ' A change of selection also puts the raw formula back in the label.
        lblEvaluatedResult.Text = formula
    End Sub

    Private Sub btnClose_MouseClick(sender As Object, e As MouseEventArgs) Handles btnClose.MouseClick

    End Sub

    Private Sub gcFormula_values_Click(sender As Object, e As EventArgs) Handles gcFormula_values.Click

    End Sub

    Private Sub gvFormula_values_CustomUnboundColumnData(sender As Object, e As CustomColumnDataEventArgs) Handles gvFormula_values.CustomUnboundColumnData

    End Sub
End Class
