''' <summary>
''' A user control for editing the display format of one column in a grid view or one field in a
''' pivot grid. The host sets bolPivotgrid and the matching grid and column, or pivot and field,
''' before Load. Load then fills three combo boxes and preselects the current column, format string
''' and format type. Save writes the chosen type and string onto the column or field and raises
''' FormatChanged or FieldFormatChanged, Reset clears them to None, and Exit raises Close. The
''' private entry classes wrap list items, and their Equals overrides also accept raw strings,
''' format types and columns, so the code can assign those directly to SelectedItem.
''' </summary>
Public Class ucColumn_settings
    ''' <summary>
    ''' Selected_Column and Selected_Grid are read only when bolPivotgrid is False; selected_pivot
    ''' and selected_pivot_column only when it is True.
    ''' </summary>
    Public Selected_Column As DevExpress.XtraGrid.Columns.GridColumn
    Public Selected_Grid As DevExpress.XtraGrid.Views.Grid.GridView
    Public bolPivotgrid As Boolean = False
    Public selected_pivot As DevExpress.XtraPivotGrid.PivotGridControl
    Public selected_pivot_column As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' Raised after Save has already written the format onto the grid column, passing the format
    ''' string that was applied.
    ''' </summary>
    Public Event FormatChanged(ByVal sender As Object, ByVal f As String, ByVal col As DevExpress.XtraGrid.Columns.GridColumn)
    Public Event FieldFormatChanged(ByVal sender As Object, ByVal f As String, ByVal col As DevExpress.XtraPivotGrid.PivotGridField)
    Public Event Close(ByVal sender As Object)
    ''' <summary>
    ''' Item in the format combo, pairing a .NET format specifier with its translated caption, shown
    ''' as "caption (specifier)".
    ''' </summary>
    Private Class FormatEntry
        Public format As String
        Public text As String
        Public Sub New(ByVal format As String, ByVal text As String)
            Me.format = format
            Me.text = text
        End Sub

        Public Overrides Function ToString() As String
            Return text & " (" & format & ")"
        End Function
        ''' <summary>
        ''' Matches either another FormatEntry or a bare format string. Casting a String to
        ''' FormatEntry throws, so the Catch compares obj.ToString to the specifier with
        ''' case-sensitive String.Equals. For example, "T" matches only the "T" entry, not the "t"
        ''' entry.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                'If the obj is nothing then False
                If obj Is Nothing Then
                    Return False
                Else
                    'Try to compare to the id
                    Return (CType(obj, FormatEntry).format = format)
                End If
            Catch
                'it was not an object of the right origin, compare on id
                Return obj.ToString.Equals(format)
            End Try
        End Function
    End Class
    ''' <summary>
    ''' Item in the format-type combo, showing only the translated caption.
    ''' </summary>
    Private Class FormatTypeEntry
        Public format As DevExpress.Utils.FormatType
        Public text As String
        Public Sub New(ByVal format As DevExpress.Utils.FormatType, ByVal text As String)
            Me.format = format
            Me.text = text
        End Sub
        Public Overrides Function ToString() As String
            Return text
        End Function
        ''' <summary>
        ''' The first cast succeeds when a bare FormatType is passed, which is how
        ''' set_selected_column, Reset and the column handler select an entry. The nested Try
        ''' handles comparison with another FormatTypeEntry.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                'If the obj is nothing then False
                If obj Is Nothing Then
                    Return False
                Else
                    Return (CType(obj, DevExpress.Utils.FormatType).Equals(format))
                End If
            Catch
                Try
                    'Try to compare to the id
                    Return (CType(obj, FormatTypeEntry).format = format)
                Catch
                    'it was not an object of the right origin, compare on id
                    Return obj.ToString.Equals(format)
                End Try
            End Try
        End Function
    End Class
    ''' <summary>
    ''' Item in the column combo for normal grids, shown by the column caption.
    ''' </summary>
    Private Class ColumnEntry
        Public Column As DevExpress.XtraGrid.Columns.GridColumn
        Public Sub New(ByVal Column As DevExpress.XtraGrid.Columns.GridColumn)
            Me.Column = Column
        End Sub
        Public Overrides Function ToString() As String
            Return Column.Caption
        End Function

        ''' <summary>
        ''' Accepts a bare GridColumn so that set_selected_column can assign Selected_Column
        ''' straight to SelectedItem. Otherwise it compares the wrapped columns, and finally falls
        ''' back to reference equality.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return CType(obj, DevExpress.XtraGrid.Columns.GridColumn).Equals(Column)
            Catch
                Try
                    Return CType(obj, ColumnEntry).Column.Equals(Column)
                Catch
                    Return MyBase.Equals(obj)
                End Try
            End Try
        End Function
    End Class
    ''' <summary>
    ''' Pivot-grid counterpart of ColumnEntry, wrapping a PivotGridField.
    ''' </summary>
    Private Class FieldEntry
        Public Field As DevExpress.XtraPivotGrid.PivotGridField
        Public Sub New(ByVal Field As DevExpress.XtraPivotGrid.PivotGridField)
            Me.Field = Field
        End Sub
        Public Overrides Function ToString() As String
            Return Field.Caption
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Try
                Return CType(obj, DevExpress.XtraPivotGrid.PivotGridField).Equals(Field)
            Catch
                Try
                    Return CType(obj, FieldEntry).Field.Equals(Field)
                Catch
                    Return MyBase.Equals(obj)
                End Try
            End Try
        End Function
    End Class
    ''' <summary>
    ''' Does nothing unless a column is selected. Both branches follow the same steps, differing
    ''' only in CellFormat for pivot fields and DisplayFormat for grid columns.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            If cbxColumns.SelectedItem IsNot Nothing Then
                If bolPivotgrid Then
                    Dim strFormatString As String
                    ' If a preset is selected, its specifier is used. If the user typed free text,
                    ' SelectedItem is Nothing, reading .format throws, and the typed text (for
                    ' example "#,##0.00") becomes the format string.
                    Try
                        strFormatString = CType(cbxFormat.SelectedItem, FormatEntry).format
                    Catch ex As Exception
                        strFormatString = cbxFormat.Text
                    End Try
                    ' If no format type is selected, fittpe is Nothing, so the assignment below
                    ' throws before the field is changed and the outer Catch logs it.
                    Dim fittpe As FormatTypeEntry = cbxFormat_type.SelectedItem
                    Dim ficole As FieldEntry = cbxColumns.SelectedItem
                    ficole.Field.CellFormat.FormatType = fittpe.format
                    ficole.Field.CellFormat.FormatString = strFormatString
                    RaiseEvent FieldFormatChanged(Me, strFormatString, ficole.Field)
                Else
                    Dim strFormatString As String
                    Try
                        strFormatString = CType(cbxFormat.SelectedItem, FormatEntry).format
                    Catch ex As Exception
                        strFormatString = cbxFormat.Text
                    End Try
                    Dim fittpe As FormatTypeEntry = cbxFormat_type.SelectedItem
                    Dim fiCole As ColumnEntry = cbxColumns.SelectedItem
                    fiCole.Column.DisplayFormat.FormatType = fittpe.format
                    fiCole.Column.DisplayFormat.FormatString = strFormatString
                    RaiseEvent FormatChanged(Me, strFormatString, fiCole.Column)
                End If
            End If
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The control does not hide itself; the host handles Close.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        RaiseEvent Close(Me)
    End Sub
    Private Sub fill_format_type_list()
        Try
            ' The order of these entries fixes their order in the combo; matching relies on
            ' FormatTypeEntry.Equals, not on position.
            cbxFormat_type.Items.Add(New FormatTypeEntry(DevExpress.Utils.FormatType.None, tlFensavo.Tl(4475)))
            cbxFormat_type.Items.Add(New FormatTypeEntry(DevExpress.Utils.FormatType.Numeric, tlFensavo.Tl(5110)))
            cbxFormat_type.Items.Add(New FormatTypeEntry(DevExpress.Utils.FormatType.DateTime, tlFensavo.Tl(41)))
            cbxFormat_type.Items.Add(New FormatTypeEntry(DevExpress.Utils.FormatType.Custom, tlFensavo.Tl(4124)))
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - fill_format_type_list, message: " & ex.Message)
        End Try
    End Sub
    Private Sub fill_format_list()
        Try
            ' Standard .NET specifiers: n = number with the given decimals, e = exponential, c =
            ' currency, t/T = short/long time, d/D = short/long date, g/G = general.
            cbxFormat.Items.Add(New FormatEntry("n0", tlFensavo.Tl(2902)))
            cbxFormat.Items.Add(New FormatEntry("n1", tlFensavo.Tl(2903)))
            cbxFormat.Items.Add(New FormatEntry("e1", tlFensavo.Tl(2904)))
            cbxFormat.Items.Add(New FormatEntry("e2", tlFensavo.Tl(2905)))
            cbxFormat.Items.Add(New FormatEntry("c0", tlFensavo.Tl(2906)))
            cbxFormat.Items.Add(New FormatEntry("c2", tlFensavo.Tl(2907)))
            cbxFormat.Items.Add(New FormatEntry("t", tlFensavo.Tl(2908)))
            cbxFormat.Items.Add(New FormatEntry("T", tlFensavo.Tl(2909)))
            cbxFormat.Items.Add(New FormatEntry("d", tlFensavo.Tl(2910)))
            cbxFormat.Items.Add(New FormatEntry("D", tlFensavo.Tl(2911)))
            cbxFormat.Items.Add(New FormatEntry("g", tlFensavo.Tl(2912)))
            cbxFormat.Items.Add(New FormatEntry("G", tlFensavo.Tl(2913)))
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - fill_format_list, message: " & ex.Message)
        End Try
    End Sub
    Private Sub translate_form()
        lblColumn.Text = tlFensavo.Tl(2899)
        lblFormat.Text = tlFensavo.Tl(2721)
        lblFormat_type.Text = tlFensavo.Tl(2900)
        btnExit.Text = tlFensavo.Tl(428)
        btnReset.Text = tlFensavo.Tl(2901)
        btnSave.Text = tlFensavo.Tl(43)
    End Sub
    ''' <summary>
    ''' Only visible columns or fields are listed, so a hidden column can never be selected or
    ''' edited here. If the grid or pivot reference is not set, the loop throws and the list stays
    ''' empty.
    ''' </summary>
    Private Sub fill_column_list()
        Try
            If bolPivotgrid Then
                For Each piviee As DevExpress.XtraPivotGrid.PivotGridField In selected_pivot.Fields
                    If piviee.Visible = True Then
                        cbxColumns.Items.Add(New FieldEntry(piviee))
                    End If
                Next
            Else
                For Each gced As DevExpress.XtraGrid.Columns.GridColumn In Selected_Grid.Columns
                    If gced.Visible = True Then
                        cbxColumns.Items.Add(New ColumnEntry(gced))
                    End If
                Next
            End If
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - fill_column_list, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Public so the host can call it again after changing Selected_Column. Setting cbxColumns
    ''' first fires cbxColumns_SelectedIndexChanged, which already loads the format and type. The
    ''' two lines after it then reselect the preset and type through the Equals overrides.
    ''' </summary>
    Public Sub set_selected_column()
        Try
            If bolPivotgrid Then
                cbxColumns.SelectedItem = selected_pivot_column
                cbxFormat.SelectedItem = selected_pivot_column.CellFormat.FormatString
                cbxFormat_type.SelectedItem = selected_pivot_column.CellFormat.FormatType
            Else
                cbxColumns.SelectedItem = Selected_Column
                cbxFormat.SelectedItem = Selected_Column.DisplayFormat.FormatString
                cbxFormat_type.SelectedItem = Selected_Column.DisplayFormat.FormatType
            End If
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - set_selected_column, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Changes the column immediately without raising FormatChanged or FieldFormatChanged. With no
    ''' column selected, the cast yields Nothing and the resulting exception is only logged.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            If bolPivotgrid Then
                Dim ficole As FieldEntry = cbxColumns.SelectedItem
                ficole.Field.CellFormat.FormatString = ""
                ficole.Field.CellFormat.FormatType = DevExpress.Utils.FormatType.None
                cbxFormat.Text = ""
                ' Selects the None entry by passing the FormatType value that was just written,
                ' which FormatTypeEntry.Equals matches.
                cbxFormat_type.SelectedItem = ficole.Field.CellFormat.FormatType
            Else

                Dim ziloc As ColumnEntry = cbxColumns.SelectedItem
                ziloc.Column.DisplayFormat.FormatString = ""
                ziloc.Column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.None
                cbxFormat.Text = ""
                cbxFormat_type.SelectedItem = ziloc.Column.DisplayFormat.FormatType
            End If
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - btnReset_click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' set_selected_column must run after all three lists are filled, because it selects existing
    ''' entries by equality. The captions are translated last.
    ''' </summary>
    Private Sub ucColumn_settings_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            fill_format_list()
            fill_column_list()
            fill_format_type_list()
            set_selected_column()
            translate_form()
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - Load, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the format and type boxes from the newly chosen column so that Save starts from
    ''' that column's current settings.
    ''' </summary>
    Private Sub cbxColumns_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxColumns.SelectedIndexChanged
        Try
            If bolPivotgrid Then
                ' Clearing first stops the previous column's text or preset from carrying over
                ' when the new column's format is not matched.
                cbxFormat.Text = ""
                cbxFormat.SelectedItem = Nothing
                Dim ficole As FieldEntry = cbxColumns.SelectedItem
                Dim strFormat = ficole.Field.CellFormat.FormatString
                ' If the string matches a preset, such as "n1", that entry is selected. If it does
                ' not, such as "0.00%", SelectedItem stays Nothing and the next line shows the raw
                ' string, which Save later reads back through its fallback.
                cbxFormat.SelectedItem = strFormat
                If cbxFormat.SelectedItem Is Nothing Then cbxFormat.Text = strFormat
                cbxFormat_type.SelectedItem = ficole.Field.CellFormat.FormatType
            Else
                ' Same steps as the pivot branch, using the grid column's DisplayFormat.
                cbxFormat.Text = ""
                cbxFormat.SelectedItem = Nothing
                Dim fiCole As ColumnEntry = cbxColumns.SelectedItem
                Dim strFormat = fiCole.Column.DisplayFormat.FormatString
                cbxFormat.SelectedItem = strFormat
                If cbxFormat.SelectedItem Is Nothing Then cbxFormat.Text = strFormat
                cbxFormat_type.SelectedItem = fiCole.Column.DisplayFormat.FormatType
            End If
        Catch ex As Exception
            modShared.logg("Exception in ucColumn_settings - cbxColumns_SelectedIndexChanged, message: " & ex.Message)
        End Try
    End Sub
End Class
