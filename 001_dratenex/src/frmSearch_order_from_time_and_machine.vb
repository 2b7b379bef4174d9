''' <summary>
''' Dialog for picking work orders that ran within a time window for one part type, with the
''' department filter taken from the company id. On show, it sets the window to the previous full
''' day and loads the column translations. Search calls the web service, binds the result to the
''' grid, and trims the grid to five columns. OK copies the work order number and operation number
''' of every selected row into the public WorkOrder list, which the caller reads after the form
''' closes. Exceptions in the handlers are logged instead of being raised.
''' </summary>
Public Class frmSearch_order_from_time_and_machine
    Private ttTranslate_table As New Translate_Tables

    Private strPart_type_id As String
    Private strDepartment As String
    ''' <summary>
    ''' Filled only by btnOk_Click, so it stays empty when the dialog is cancelled or closed without
    ''' a selection.
    ''' </summary>
    Public WorkOrder As New List(Of TextToValue)

    Sub New(strPart_type_id As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.strPart_type_id = strPart_type_id


        Dim strReal_company_id As String

        ' Company 1001 maps to department "FS". Otherwise the id goes through real_or_test, and
        ' 5072 maps to "1". Any other company leaves strDepartment as Nothing, and the search
        ' still passes it on.
        If StrCompany_id = "1001" Then
            strDepartment = "FS"
        Else
            strReal_company_id = real_or_test(StrCompany_id)
            If strReal_company_id = "5072" Then
                strDepartment = "1"
            End If
        End If

    End Sub

    Private Sub frmSearch_order_from_time_and_machine_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Owner)
    End Sub

    Private Sub frmSearch_order_from_time_and_machine_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Shown at 14:30 on some day, the range runs from the previous day at 00:00 to that
            ' day at 00:00, covering exactly one day.
            deDate.DateTime = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0).AddDays(-1)
            deTime_to.DateTime = New Date(Now.Year, Now.Month, Now.Day, 0, 0, 0)

            translate_form()

            ' Must run before any search, because adjust_grid takes column captions from this
            ' table.
            ttTranslate_table.load_translation()
        Catch ex As Exception
            logg("Exception in frmSearch_order_from_time_and_machine - Shown, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' Date.MinValue means the date editor was cleared.
            If deDate.DateTime = Date.MinValue Then
                MsgBox(tlFensavo.Tl(5587), MsgBoxStyle.Exclamation, tlFensavo.Tl(415))
                Exit Sub
            End If

            If deTime_to.DateTime = Date.MinValue Then
                MsgBox(tlFensavo.Tl(5588), MsgBoxStyle.Exclamation, tlFensavo.Tl(415))
                Exit Sub
            End If

            ' Both ends are sent as minute-precision text, and nothing checks that the start
            ' precedes the end.
            Dim ds As DataSet = objws.fensavo_get_work_order_during_date(StrCompany_id, StrCompany_key, deDate.DateTime.ToString("yyyy-MM-dd HH:mm"), deTime_to.DateTime.ToString("yyyy-MM-dd HH:mm"), strPart_type_id, strDepartment)

            ' The grid is rebound before the validity check, so an empty result still replaces the
            ' previous rows.
            gcWork_orders.DataSource = ds.Tables(0)

            adjust_grid()

            If Not ds_is_valid(ds) Then
                MsgBox(tlFensavo.Tl(5589), MsgBoxStyle.Information, tlFensavo.Tl(415))
                Exit Sub
            End If
        Catch ex As Exception
            logg("Exception in frmSearch_order_from_time_and_machine - btnSearch_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub adjust_grid()
        Try
            ' Every column is captioned from its field name and hidden. Setting VisibleIndex below
            ' then shows only the five named columns, in that order. If a named column is absent,
            ' the exception is logged and the columns after it stay hidden.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvWork_orders.Columns
                'for each column translate it
                column.Caption = ttTranslate_table.translate(column.FieldName)
                'hide all columns
                column.Visible = False
            Next
            '' and highlight the important ones
            gvWork_orders.Columns("machine_id").VisibleIndex = 0
            gvWork_orders.Columns("work_order_no").VisibleIndex = 1
            gvWork_orders.Columns("part_no").VisibleIndex = 2
            gvWork_orders.Columns("start_time").VisibleIndex = 3
            gvWork_orders.Columns("end_time").VisibleIndex = 4

        Catch ex As Exception
            logg("Exception in frmSearch_order_from_time_and_machine - adjust_grid, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            If gvWork_orders.SelectedRowsCount = 0 Then
                MsgBox(tlFensavo.Tl(5590), MsgBoxStyle.Information, tlFensavo.Tl(415))
                Exit Sub
            End If

            ' GetSelectedRows gives row handles. Each selected row adds one work order and
            ' operation number pair.
            For i As Integer = 0 To gvWork_orders.SelectedRowsCount - 1
                WorkOrder.Add(New TextToValue(CStr(gvWork_orders.GetRowCellValue(gvWork_orders.GetSelectedRows()(i), "work_order_no")), CStr(gvWork_orders.GetRowCellValue(gvWork_orders.GetSelectedRows()(i), "op_number"))))
            Next

            Me.Close()
        Catch ex As Exception
            logg("Exception in frmSearch_order_from_time_and_machine - btnOk_Click, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ' Translate form
    Private Sub translate_form()
        ' Text 415 is shared by the panel caption, the search button and the message box titles.
        Me.Text = tlFensavo.Tl(3378)
        gcpSearch_work_orders.Text = tlFensavo.Tl(415)

        lblDate.Text = tlFensavo.Tl(5585)
        lblTime_to.Text = tlFensavo.Tl(5586)
        btnSearch.Text = tlFensavo.Tl(415)

        btnCancel.Text = tlFensavo.Tl(484)
    End Sub
End Class
