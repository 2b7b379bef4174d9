Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports System.Data.SqlClient

Partial Public Class frmPart_settings_main
    Inherits XtraForm

    ' store the grid view state after load

    ' datasets

    ' controls

    ' classes
    Private Class TextToId
        ''' <summary>
        ''' pairs a display text with an id. ToString returns the text, so list controls show it.
        ''' </summary>
        Public Text As String
        Public Id As Integer
        Public Sub New(Text As String, Id As Integer)
            Me.Text = Text
            Me.Id = Id
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
        Public Overrides Function Equals(obj As Object) As Boolean

            ' this is needed so we can compare id and this class (store text and id) !
            If obj Is Nothing Then
                Return False
            ElseIf TypeOf obj Is TextToId Then
                Return DirectCast(obj, TextToId).Id = Me.Id
            Else
                Dim i As Integer

                ' if int then parse! (probably this is inside dxcombo)
                If Integer.TryParse(obj.ToString, i) Then
                    Return i = Me.Id

                    ' else assume object is textToId class!
                Else
                    Try
                        Return (DirectCast(obj, TextToId).Id = Me.Id)

                        ' if all else failed then we return false!
                    Catch ex As Exception
                        Return False

                    End Try

                End If
            End If

        End Function

    End Class

    ' class to store text and value
    Private Class TextToValue
        ''' <summary>
        ''' pairs a display text with a string value. ToString returns the text.
        ''' </summary>
        Public Text As String
        Public Value As String
        Public Sub New(ByVal Text As String, Value As String)
            Me.Text = Text
            Me.Value = Value
        End Sub
        Public Overrides Function ToString() As String
            Return Text
        End Function
        Public Overrides Function Equals(obj As Object) As Boolean

            ' this is needed so we can compare value and this class (store text and value) !
            If obj Is Nothing Then
                Return False

            ElseIf TypeOf obj Is String Then
                Return obj.ToString = Value

                ' else assume object is textToValue class!
            Else
                Try
                    Return (DirectCast(obj, TextToValue).Value = Value)

                    ' if all else failed then we compare as string!
                Catch ex As Exception
                    Return obj.ToString = Value

                End Try

            End If

        End Function

    End Class

    ' process data after load
    Private Sub bgwLoad_default_setting_part_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_default_setting_part.RunWorkerCompleted

        Try
            ' datasource grid
            If ds_is_valid(dsDefault_tool_settings_available) Then
                gcAvailable_default_part_settings.DataSource = dsDefault_tool_settings_available.Tables(0)
            Else
                gcAvailable_default_part_settings.DataSource = Nothing
            End If

            If ds_is_valid(dsDefault_tool_settings_selected) Then
                gcSelected_default_part_settings.DataSource = dsDefault_tool_settings_selected.Tables(0)
            Else
                gcSelected_default_part_settings.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Exception in bgwLoad_default_setting_tool_RunWorkerCompleted, message: " & ex.Message)

        Finally
            ' enable form
            btnApply_all.Enabled = True
            btnAdd_selected_default_part_settings.Enabled = True
            btnRemove_selected_default_part_settings.Enabled = True

        End Try

        ' this is a separate Try, so the captions and grid state are still set when binding failed
        ' above.
        Try
            ' translate column headers
            For Each c As GridColumn In gvAvailable_default_part_settings.Columns
                If c.FieldName = "description" Then
                    c.Caption = tlFensavo.Tl(19) ' description
                ElseIf c.FieldName = "group_description" Then
                    c.Caption = tlFensavo.Tl(905) ' group
                Else
                    ' record_no is hidden here, but the add and remove handlers still read it from
                    ' the row.
                    c.Visible = False
                End If
            Next

            For Each c As GridColumn In gvSelected_default_part_settings.Columns
                If c.FieldName = "description" Then
                    c.Caption = tlFensavo.Tl(19) ' description
                ElseIf c.FieldName = "group_description" Then
                    c.Caption = tlFensavo.Tl(905) ' group
                Else
                    c.Visible = False
                End If
            Next

            ' set the grid state to what it was before load
            gvAvailable_default_part_settings.FocusedRowHandle = AvailableFocusedRowHandle
            gvAvailable_default_part_settings.TopRowIndex = AvailableTopRowIndex
            gvSelected_default_part_settings.FocusedRowHandle = SelectedFocusedRowHandle
            gvSelected_default_part_settings.TopRowIndex = SelectedTopRowIndex

        Catch ex As Exception
            logg("Exception in frmTool_settings_main - bgwLoad_default_setting_tool_RunWorkerCompleted, message: " & ex.Message)

        End Try

    End Sub

    Private Sub btnAdd_selected_default_part_settings_Click(sender As Object, e As EventArgs) Handles btnAdd_selected_default_part_settings.Click

        Try
            If gvAvailable_default_part_settings.SelectedRowsCount() > 0 Then
                For Each ir As Integer In gvAvailable_default_part_settings.GetSelectedRows()
                    ' CInt throws on an empty record_no. The Catch then reloads the grid, and rows
                    ' sent before that stay added on the server.
                    Dim record_no As Integer = CInt(gvAvailable_default_part_settings.GetRowCellValue(ir, "record_no"))

                    ' Add the setting to default settings
                    objwsAdmin.fensavo_add_default_part_setting(StrCompany_id, StrCompany_key, record_no)

                Next

                ' Refresh grid
                load_default_part_settings()

            End If

        Catch ex As Exception
            logg("Exception in btnAdd_selected_default_part_settings_Click, message: " & ex.Message)
            MsgBox(ex.Message, vbExclamation)
            load_default_part_settings()

        End Try

    End Sub

    Private Sub btnRemove_selected_default_part_settings_Click(sender As Object, e As EventArgs) Handles btnRemove_selected_default_part_settings.Click

        Try
            If gvSelected_default_part_settings.SelectedRowsCount() > 0 Then
                For Each ir As Integer In gvSelected_default_part_settings.GetSelectedRows()
                    ' each row is its own service call. If one fails, the rows before it stay
                    ' removed and the Catch reloads the grid.
                    Dim record_no As Integer = CInt(gvSelected_default_part_settings.GetRowCellValue(ir, "record_no"))

                    ' Remove the setting from default settings
                    objwsAdmin.fensavo_delete_default_part_setting(StrCompany_id, StrCompany_key, record_no)

                Next

                ' Refresh grid
                load_default_part_settings()

            End If

        Catch ex As Exception
            logg("Exception in btnRemove_selected_default_part_settings_Click, message: " & ex.Message)
            MsgBox(ex.Message, vbExclamation)
            load_default_part_settings()

        End Try

    End Sub

    Private Sub btnApply_all_Click(sender As Object, e As EventArgs) Handles btnApply_all.Click

        ' Make it possible for very big companies with many items to process the request successfully
        Dim oldTimeout As Integer = objws.Timeout
        Try
            ' 600000 ms is 10 minutes. Only objws gets this timeout, and the Finally below puts
            ' the old value back even when the call fails, so later calls on objws keep their
            ' usual timeout.
            objws.Timeout = 600000  ' 10 minutes
            objws.fensavo_apply_default_part_settings_to_all_parts(StrCompany_id, StrCompany_key)
            ' the success message only shows after the service call returns without an exception.
            MsgBox(tlFensavo.Tl(6184), vbInformation, tlFensavo.Tl(5691))

        Catch ex As Exception
            logg("Exception in frmPart_settings_main - btnApply_all_click, message: " & ex.Message)
            MsgBox(tlFensavo.Tl(6183), vbExclamation, tlFensavo.Tl(5691))

        Finally
            objws.Timeout = oldTimeout

        End Try

    End Sub

End Class
