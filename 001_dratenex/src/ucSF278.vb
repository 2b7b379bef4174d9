' Loads the materials of one production order into a grid, lets the user enter a trace number for
' each row, and sends the rows back through the web service. The caller sets p_order_no, owner and
' function_name, then calls show_form, which translates the captions and fills the grid. On Load,
' every column is hidden first, a saved layout is applied, and a standard column set is used if
' the layout leaves none visible. Clicking in the trace_number column raises a private event that
' opens the keyboard form and writes the result into that row. OK saves only when values_missing
' returns True, and then closes the parent form.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Public Class ucSF278
    Private dsWo_materials As New DataSet
    ''' <summary>
    ''' Created in Load and bound to gcSF278, so owner and function_name must be set before the
    ''' control loads.
    ''' </summary>
    Private WithEvents lhLayouthandler As Layout_Handler
    Private strLayout_Owner As String = ""
    Private strFunction_name As String = ""
    Private p_order As String
    ''' <summary>
    ''' When True, a successful save shows no confirmation message.
    ''' </summary>
    Private bolForce_row_creation As Boolean = False
    ''' <summary>
    ''' Raised only by gvGrid_view_RowClick and handled by sf278_trace_number_clicked, which Load
    ''' wires up.
    ''' </summary>
    Private Event evtSF278Trace_number_clicked(ByVal sender As Object,
                                                ByVal e As RowClickEventArgs)

    Public Sub New()

        InitializeComponent()
    End Sub

    Public Sub New(ByVal pbolForce_row_creation As Boolean)
        MyBase.New

        InitializeComponent()

        bolForce_row_creation = pbolForce_row_creation
    End Sub

    Public Property p_order_no As String
        Get
            Return p_order
        End Get
        Set(ByVal value As String)
            p_order = value
        End Set
    End Property
    Public Property owner As String
        Get
            Return strLayout_Owner
        End Get
        Set(value As String)
            strLayout_Owner = value
        End Set
    End Property
    Public Property function_name As String
        Get
            Return strFunction_name
        End Get
        Set(value As String)
            strFunction_name = value
        End Set
    End Property
    Public Property force_row_creation As Boolean
        Get
            Return bolForce_row_creation
        End Get
        Set(value As Boolean)
            bolForce_row_creation = value
        End Set
    End Property
    Private Sub gpbMain_Enter(sender As Object, e As EventArgs) Handles gpbMain.Enter

    End Sub

    ''' <summary>
    ''' An exception at any step here is swallowed and ends the setup at that step, so later steps
    ''' such as the standard layout fallback are skipped.
    ''' </summary>
    Private Sub ucSF278_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            AddHandler evtSF278Trace_number_clicked, AddressOf sf278_trace_number_clicked
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvGrid_view.Columns
                gc.Visible = False
            Next
            lhLayouthandler = New Layout_Handler(gcSF278)
            lhLayouthandler.Owner = owner
            lhLayouthandler.function_name = function_name
            lhLayouthandler.load_settings_to_grid(False)
            If gvGrid_view.VisibleColumns.Count = 0 Then load_standard_layout()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub sf278_trace_number_clicked(ByVal sender As Object, e As RowClickEventArgs)
        Dim strId As String = ""
        Dim strTitle As String = ""
        Try
            ' GetSelectedRows returns an empty array when no row is selected, so indexing it
            ' throws and the catch below ends the handler without opening the input form.
            Dim intFocusedRow As Integer = gvGrid_view.GetSelectedRows()(0)
            If intFocusedRow >= 0 Then
                ' IIf evaluates both branches; a DBNull cell becomes "" and any other value is
                ' converted to String.
                strId = IIf(IsDBNull(gvGrid_view.GetRowCellValue(intFocusedRow, "trace_number")), "", gvGrid_view.GetRowCellValue(intFocusedRow, "trace_number"))
                Dim strMaterial As String = IIf(IsDBNull(gvGrid_view.GetRowCellValue(intFocusedRow, "material_no")), "", gvGrid_view.GetRowCellValue(intFocusedRow, "material_no"))
                Dim strMaterial_desc As String = IIf(IsDBNull(gvGrid_view.GetRowCellValue(intFocusedRow, "material_desc")), "", gvGrid_view.GetRowCellValue(intFocusedRow, "material_desc"))

                Dim frmKeyBoard As New frmKeyboard

                strTitle = tlFensavo.Tl(5887) & " : " & strMaterial & " - " & strMaterial_desc
                ' strId goes in as the starting text, and whatever it holds after the call is
                ' written back to the row on the next line.
                frmKeyBoard.show_input_form(strId, "tabpInput_long_text", tlFensavo, Nothing, Nothing, 100, "Fensavo - eTouch", strTitle, 0, 0, Nothing, "", Nothing, Nothing, strId, False, False, Nothing, Nothing, False, True, False, 0, "", True)
                gvGrid_view.SetRowCellValue(intFocusedRow, "trace_number", strId)

            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub translate_form()

        Try
            lblHeader.Text = tlFensavo.Tl(5887)
            btnCancel.Text = tlFensavo.Tl(484)
            btnOK.Text = tlFensavo.Tl(644)

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' p_order_no must already be set, because load_grid uses it both for the query and to stamp
    ''' each row.
    ''' </summary>
    Public Sub show_form()

        Try
            translate_form()

            load_grid()
        Catch ex As Exception
        End Try

    End Sub
    Private Sub load_grid()

        Try

            dsWo_materials = objws.fensavo_SF278_get_wo_materials_by_p_order(StrCompany_id, StrCompany_key, p_order)
            If ds_is_valid(dsWo_materials) Then
                ' The trace_number column is added when the service does not return it, so the
                ' grid and the save both have a field for the user's input.
                If Not dsWo_materials.Tables(0).Columns.Contains("trace_number") Then
                    dsWo_materials.Tables(0).Columns.Add(New DataColumn("trace_number", Type.GetType("System.String")))
                End If
            End If
            If ds_is_valid(dsWo_materials) Then

                ' Every row gets p_order_no in its p_order column; if the table has no such
                ' column, the exception is logged and a message is shown.
                For Each dr As DataRow In dsWo_materials.Tables(0).Rows
                    dr("p_order") = p_order_no
                Next
            Else
                ' An invalid result shows a message and then closes the host form through
                ' btnCancel_Click.
                show_three_second_message(tlFensavo.Tl(6929), Me.Parent.Parent, Nothing, 3)
                btnCancel_Click(Nothing, Nothing)
            End If

            If ds_is_valid(dsWo_materials) Then gcSF278.DataSource = dsWo_materials.Tables(0)
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvGrid_view.Columns
                ' These three columns are matched by control Name, not FieldName, and are hidden
                ' whatever the saved layout says.
                If gc.Name = "coltos_pos_nr" Or gc.Name = "colinherited" Or gc.Name = "colgroup_number" Then
                    gc.Visible = False
                End If
            Next
        Catch ex As Exception
            logg("Exception occurred in ucSF278, load_grid, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            MsgBox(tlFensavo.Tl(6929), MsgBoxStyle.Critical, StrApp)
        End Try

    End Sub
    Private Sub load_standard_layout()

        Try
            ' Shows exactly six fields, matched by FieldName, and hides every other column.
            For Each gc As DevExpress.XtraGrid.Columns.GridColumn In gvGrid_view.Columns
                Select Case gc.FieldName
                    Case "work_order_no", "tos_pos_nr", "material_no", "material_desc", "trace_number", "card_no"
                        gc.Visible = True
                    Case Else
                        gc.Visible = False
                End Select

            Next


        Catch ex As Exception
            logg("Exception occurred in ucSF278, load_standard_layout, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.ParentForm.Dispose()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click


        Try
            ' values_missing returns False when any row lacks a trace number, so the user gets a
            ' message and the form stays open. Otherwise the rows are saved.
            If Not values_missing() Then
                show_three_second_message(tlFensavo.Tl(5919), Me.ParentForm, Nothing, 3)
                Exit Sub
            Else

                save_rows()

            End If
            ' Reached after save_rows whatever its result; a failed save shows its own error
            ' message first.
            Me.ParentForm.Dispose()

        Catch ex As Exception
        End Try

    End Sub
    Private Function save_rows() As Boolean
        Dim strResult As String = "error"

        Try
            ' Commits the edit still pending in the focused row, so the value being typed is
            ' included in the data that is sent.
            gvGrid_view.UpdateCurrentRow()

            ' After load_grid the DataSource is a DataTable, so the second branch runs and sends a
            ' copy of the table wrapped in a new DataSet.
            If TypeOf (gcSF278.DataSource) Is DataSet Then
                strResult = objws.fensavo_update_wo_material_trace_log(StrCompany_id, StrCompany_key, gcSF278.DataSource)
            ElseIf TypeOf (gcSF278.DataSource) Is DataTable Then
                Dim dsWo_materials As New DataSet
                dsWo_materials.Tables.Add(CType(gcSF278.DataSource, DataTable).Copy)
                strResult = objws.fensavo_update_wo_material_trace_log(StrCompany_id, StrCompany_key, dsWo_materials)
            Else
                strResult = "error. Datasource is invalid."
            End If

            ' The message test needs an exact "OK", while the return value below compares in upper
            ' case.
            If strResult <> "OK" Then
                MsgBox(tlFensavo.Tl(5890), MsgBoxStyle.Critical, StrApp)
            Else
                If Not bolForce_row_creation Then
                    show_three_second_message(tlFensavo.Tl(819), Me.ParentForm, Nothing, 3)
                End If
            End If
        Catch ex As Exception
            logg("Exception occurred in ucSF278, save_rows, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return IIf(UCase(strResult) = "OK", True, False)
    End Function
    Private Function values_missing() As Boolean
        Try
            ' The loop stops at the first empty trace number. For example, with three rows where
            ' row 1 is empty, it returns False when rownr is 1. DBNull.ToString gives "", so null
            ' cells count as empty.
            For rownr As Integer = 0 To gvGrid_view.DataRowCount - 1
                If gvGrid_view.GetRowCellValue(rownr, "trace_number").ToString = "" Then
                    Return False
                End If
            Next

        Catch ex As Exception
            logg("Exception occurred in ucSF278, all_values_entered, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return True
    End Function

    Private Sub gvGrid_view_RowClick(sender As Object, e As RowClickEventArgs) Handles gvGrid_view.RowClick
        Try
            ' The event is raised only when the focused column is trace_number, so clicks on other
            ' columns do nothing.
            If gvGrid_view.FocusedColumn.FieldName.Equals("trace_number") Then
                RaiseEvent evtSF278Trace_number_clicked(sender, e)
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub gvGrid_view_RowCellClick(sender As Object, e As RowCellClickEventArgs) Handles gvGrid_view.RowCellClick

    End Sub

    Private Sub gcSF278_Click(sender As Object, e As EventArgs) Handles gcSF278.Click

    End Sub
End Class
