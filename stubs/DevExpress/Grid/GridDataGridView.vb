' Stand-in for DevExpress XtraGrid (namespace DevExpress.XtraGrid; not served by any registry):
' the WinForms DataGridView that a GridControl hosts to show its main view's rows. It passes the
' user's clicks, keys, focus and selection changes to the view.
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Friend Class GridDataGridView
        Inherits DataGridView

        Private ReadOnly m_owner As GridControl
        ''' True while the user's mouse or key input is being handled.
        Friend UserInput As Boolean

        Public Sub New(owner As GridControl)
            m_owner = owner
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            RowHeadersWidth = 24
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            MultiSelect = False
            Me.ReadOnly = True
            BackgroundColor = SystemColors.Window
        End Sub

        Private ReadOnly Property View As ColumnView
            Get
                Return TryCast(m_owner.MainView, ColumnView)
            End Get
        End Property

        ' The handlers see the mouse down first; one that sets Handled keeps the grid from moving
        ' the focus and selection.
        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            Dim dx As New DevExpress.Utils.DXMouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            m_owner.ForwardMouseDown(dx)
            Dim v = View
            If v IsNot Nothing Then v.RaiseMouseDown(dx)
            If dx.Handled OrElse (e.Button <> MouseButtons.Left AndAlso OnHeader(e)) Then Return
            UserInput = True
            Try
                MyBase.OnMouseDown(e)
            Finally
                UserInput = False
            End Try
        End Sub

        Private Function OnHeader(e As MouseEventArgs) As Boolean
            Dim t = HitTest(e.X, e.Y).Type
            Return t = DataGridViewHitTestType.ColumnHeader OrElse t = DataGridViewHitTestType.TopLeftHeader
        End Function

        Protected Overrides Sub OnColumnHeaderMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnColumnHeaderMouseClick(e)
            Dim v = View
            If v IsNot Nothing AndAlso e.Button = MouseButtons.Left AndAlso e.ColumnIndex >= 0 Then v.OnHeaderClick(TryCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn))
        End Sub

        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            If e.Button = MouseButtons.Left OrElse Not OnHeader(e) Then MyBase.OnMouseUp(e)
            m_owner.ForwardMouseUp(e)
            Dim v = View
            If v IsNot Nothing AndAlso e.Button = MouseButtons.Right Then v.ShowContextMenu(e.Location)
        End Sub

        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            m_owner.ForwardMouseMove(e)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            m_owner.ForwardClick(e)
            Dim v = View
            If v IsNot Nothing Then v.RaiseClick(e)
        End Sub

        Protected Overrides Sub OnDoubleClick(e As EventArgs)
            MyBase.OnDoubleClick(e)
            m_owner.ForwardDoubleClick(e)
            Dim v = View
            If v IsNot Nothing Then
                Dim p = PointToClient(Control.MousePosition)
                Dim mouseArgs = TryCast(e, MouseEventArgs)
                If mouseArgs IsNot Nothing Then p = mouseArgs.Location
                v.RaiseDoubleClick(New DevExpress.Utils.DXMouseEventArgs(MouseButtons.Left, 2, p.X, p.Y, 0))
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            UserInput = True
            Try
                m_owner.RaiseProcessGridKey(e)
                If Not e.Handled Then
                    m_owner.ForwardKeyDown(e)
                    Dim v = View
                    If v IsNot Nothing Then v.RaiseKeyDown(e)
                End If
                If Not e.Handled Then MyBase.OnKeyDown(e)
            Finally
                UserInput = False
            End Try
        End Sub

        Protected Overrides Function ProcessDataGridViewKey(e As KeyEventArgs) As Boolean
            UserInput = True
            Try
                Return MyBase.ProcessDataGridViewKey(e)
            Finally
                UserInput = False
            End Try
        End Function

        Protected Overrides Sub OnLostFocus(e As EventArgs)
            MyBase.OnLostFocus(e)
            Dim v = View
            If v IsNot Nothing Then v.RaiseLostFocus(e)
        End Sub

        Protected Overrides Sub OnCurrentCellChanged(e As EventArgs)
            MyBase.OnCurrentCellChanged(e)
            Dim v = View
            If v IsNot Nothing AndAlso UserInput AndAlso CurrentCell IsNot Nothing Then
                v.OnGridFocusChanged(CurrentCell.RowIndex, TryCast(Columns(CurrentCell.ColumnIndex).Tag, Columns.GridColumn), SelectedRowIndexes())
            End If
        End Sub

        Private Function SelectedRowIndexes() As List(Of Integer)
            Dim rowHandles As New List(Of Integer)
            For Each r As DataGridViewRow In SelectedRows
                rowHandles.Add(r.Index)
            Next
            For Each c As DataGridViewCell In SelectedCells
                If Not rowHandles.Contains(c.RowIndex) Then rowHandles.Add(c.RowIndex)
            Next
            rowHandles.Sort()
            Return rowHandles
        End Function

        Protected Overrides Sub OnSelectionChanged(e As EventArgs)
            MyBase.OnSelectionChanged(e)
            Dim v = View
            If v IsNot Nothing AndAlso UserInput Then v.OnGridSelectionChanged(SelectedRowIndexes())
        End Sub

        Protected Overrides Sub OnCellMouseClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            Dim v = View
            If v IsNot Nothing AndAlso e.RowIndex >= 0 Then
                Dim col As Columns.GridColumn = Nothing
                If e.ColumnIndex >= 0 Then col = TryCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn)
                v.RaiseRowClick(e.RowIndex, col, e.Button, e.Clicks, PointToClient(Control.MousePosition))
            End If
        End Sub

        Protected Overrides Sub OnCellMouseDoubleClick(e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseDoubleClick(e)
            Dim v = View
            If v IsNot Nothing AndAlso e.RowIndex >= 0 Then
                Dim col As Columns.GridColumn = Nothing
                If e.ColumnIndex >= 0 Then col = TryCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn)
                v.RaiseRowClick(e.RowIndex, col, e.Button, 2, PointToClient(Control.MousePosition))
            End If
        End Sub

        Protected Overrides Sub OnCellFormatting(e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim v = View
            If v Is Nothing OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim col = TryCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn)
            If col Is Nothing Then Return
            Try
                If TypeOf Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
                    e.Value = If(ToImage(v.GetRowCellValue(e.RowIndex, col)), s_noImage)
                ElseIf TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn Then
                    Dim b = v.GetRowCellValue(e.RowIndex, col)
                    e.Value = b IsNot Nothing AndAlso b IsNot DBNull.Value AndAlso CBool(b)
                Else
                    e.Value = v.GetRowCellDisplayText(e.RowIndex, col)
                End If
                e.FormattingApplied = True
                v.ApplyCellStyle(e.RowIndex, col, e.CellStyle)
            Catch ex As Exception
            End Try
        End Sub

        Private Shared Function ToImage(value As Object) As Image
            If TypeOf value Is Image Then Return DirectCast(value, Image)
            Dim bytes = TryCast(value, Byte())
            If bytes Is Nothing OrElse bytes.Length = 0 Then Return Nothing
            Return s_images.GetValue(bytes, Function(b)
                                                Try
                                                    Return Image.FromStream(New IO.MemoryStream(b))
                                                Catch ex As Exception
                                                    Return Nothing
                                                End Try
                                            End Function)
        End Function

        Private Shared ReadOnly s_noImage As New Bitmap(1, 1)

        ' Images made from byte arrays, kept while the array lives.
        Private Shared ReadOnly s_images As New System.Runtime.CompilerServices.ConditionalWeakTable(Of Byte(), Image)

        ' A user's edit of a cell: ShowingEditor may cancel it; while it lasts the view's ActiveEditor
        ' holds the cell's old and new value; CellValueChanging comes before the value is written to
        ' the row, CellValueChanged after (an unbound column's value goes to CustomUnboundColumnData).
        Private m_editColumn As Columns.GridColumn
        Private m_editRow As Integer = -1

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            MyBase.OnCellBeginEdit(e)
            Dim v = View
            If v Is Nothing OrElse e.Cancel OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim ce As New System.ComponentModel.CancelEventArgs()
            v.RaiseShowingEditor(ce)
            e.Cancel = ce.Cancel
            If e.Cancel Then Return
            m_editColumn = TryCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn)
            m_editRow = e.RowIndex
            If m_editColumn IsNot Nothing Then
                Dim ed As New DevExpress.XtraEditors.TextEdit()
                ed.EditValue = v.GetRowCellValue(e.RowIndex, m_editColumn)
                v.ActiveEditor = ed
            End If
        End Sub

        Private Sub EditorValueChanging(newValue As Object)
            Dim v = View
            If v Is Nothing OrElse m_editColumn Is Nothing OrElse m_editRow < 0 Then Return
            If v.ActiveEditor IsNot Nothing Then v.ActiveEditor.EditValue = newValue
            v.RaiseCellValueChanging(m_editRow, m_editColumn, newValue)
        End Sub

        ' A check box's new state is written at once.
        Private Sub CommitCheckBox()
            Dim v = View
            If v Is Nothing OrElse m_editColumn Is Nothing OrElse Not TypeOf CurrentCell Is DataGridViewCheckBoxCell Then Return
            Dim newValue = CBool(CurrentCell.EditedFormattedValue)
            Dim old = v.GetRowCellValue(m_editRow, m_editColumn)
            If old IsNot Nothing AndAlso old IsNot DBNull.Value AndAlso CBool(old) = newValue Then Return
            EditorValueChanging(newValue)
            CommitEdit(DataGridViewDataErrorContexts.Commit)
        End Sub

        Protected Overrides Sub OnCurrentCellDirtyStateChanged(e As EventArgs)
            MyBase.OnCurrentCellDirtyStateChanged(e)
            If IsCurrentCellDirty Then CommitCheckBox()
        End Sub

        Protected Overrides Sub OnCellContentClick(e As DataGridViewCellEventArgs)
            MyBase.OnCellContentClick(e)
            CommitCheckBox()
        End Sub

        Protected Overrides Sub OnCellValidating(e As DataGridViewCellValidatingEventArgs)
            MyBase.OnCellValidating(e)
            If e.Cancel OrElse m_editColumn Is Nothing OrElse e.RowIndex <> m_editRow OrElse Not IsCurrentCellInEditMode Then Return
            If TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn OrElse Not IsCurrentCellDirty Then Return
            EditorValueChanging(e.FormattedValue)
        End Sub

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            Dim v = View
            If v Is Nothing OrElse m_editColumn Is Nothing OrElse e.RowIndex <> m_editRow OrElse e.ColumnIndex < 0 Then Return
            Dim col = TryCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn)
            If col Is Nothing Then Return
            Dim ed = v.ActiveEditor
            If ed IsNot Nothing AndAlso Not TypeOf Columns(e.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso Not Object.Equals(ed.EditValue, Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
                ed.EditValue = Rows(e.RowIndex).Cells(e.ColumnIndex).Value
            End If
            If String.IsNullOrEmpty(Columns(e.ColumnIndex).DataPropertyName) Then
                v.SetRowCellValue(e.RowIndex, col, Rows(e.RowIndex).Cells(e.ColumnIndex).Value)
            Else
                v.RaiseCellValueChanged(e.RowIndex, col, v.GetRowCellValue(e.RowIndex, col))
            End If
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            m_editColumn = Nothing
            m_editRow = -1
            Dim v = View
            If v IsNot Nothing AndAlso v.ActiveEditor IsNot Nothing Then
                Dim ed = v.ActiveEditor
                v.ActiveEditor = Nothing
                ed.Dispose()
            End If
        End Sub

        Protected Overrides Sub OnScroll(e As ScrollEventArgs)
            MyBase.OnScroll(e)
            Dim v = View
            If v IsNot Nothing AndAlso e.ScrollOrientation = ScrollOrientation.VerticalScroll Then v.RaiseTopRowChanged()
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            Dim v = View
            If v IsNot Nothing Then v.PushStateToGrid()
        End Sub

        Protected Overrides Sub OnDataError(displayErrorDialogIfNoHandler As Boolean, e As DataGridViewDataErrorEventArgs)
            e.ThrowException = False
        End Sub
    End Class

End Namespace
