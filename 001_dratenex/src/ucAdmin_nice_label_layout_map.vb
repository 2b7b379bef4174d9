' Administration control for the table that maps a code to a layout. The constructor asks the
' shared data manager for CodeLayout data, and the grid is filled whenever its dataLoaded event
' hands that data back. Edit copies the selected grid row into the two text boxes and remembers
' its record_no. Save updates that record, Save new creates one and Delete removes the selected
' row, all through the web service. After each success the form is cleared and a forced reload
' runs, which refreshes the grid through the same event.
Imports dratenex.dorvario

Public Class ucAdmin_nice_label_layout_map

#Region "Variables"
    ''' <summary>
    ''' WithEvents lets DataManagerDataLoaded receive dataLoaded events from the shared manager.
    ''' </summary>
    Private WithEvents dataManager As clsDataManager = usFensavo.dataManager
    Private ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Holds -1 while no row has been picked with Edit; btnSave_Click refuses to update until it is
    ''' set.
    ''' </summary>
    Private intSelected_record_no As Integer = -1
    Private dsCode_layout As DataSet
#End Region

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        LoadData()

        ttTranslate.load_translation()
        TranslateForm()
    End Sub

    Private Sub TranslateForm()
        lblCode.Text = tlFensavo.Tl(2690)
        lblLayout.Text = tlFensavo.Tl(2062)
        btnEdit.Text = tlFensavo.Tl(506)
        btnSave.Text = tlFensavo.Tl(169)
        btnSave_new.Text = tlFensavo.Tl(515)
        btnDelete.Text = tlFensavo.Tl(281)
    End Sub

#Region "Load Data"
    Private Sub DataManagerDataLoaded(data As clsData) Handles dataManager.dataLoaded
        Try
            ' The event is raised for every data type the manager loads, so only CodeLayout
            ' results rebind this grid.
            If data.getDataType = clsData.enmDataType.CodeLayout Then
                dsCode_layout = data.getData
                LoadGrid()
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_nice_label_layout_map - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadGrid()
        Try
            ' Scroll position and focused row are saved before rebinding and restored afterwards,
            ' so a reload after a save does not jump the user back to the top.
            Dim gvIndex As Integer = gvLayout_mapping.TopRowIndex
            Dim gvFocused As Integer = gvLayout_mapping.FocusedRowHandle

            If Not dsCode_layout Is Nothing Then
                If dsCode_layout.Tables.Count > 0 Then
                    ' Only the first table is shown; a missing dataset or one with no tables
                    ' empties the grid.
                    gcLayout_mapping.DataSource = dsCode_layout.Tables(0)
                Else
                    gcLayout_mapping.DataSource = Nothing
                End If
            Else
                gcLayout_mapping.DataSource = Nothing
            End If

            'Translate all headers
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In gvLayout_mapping.Columns
                col.Caption = ttTranslate.translate(col.FieldName)
            Next

            gvLayout_mapping.TopRowIndex = gvIndex
            gvLayout_mapping.FocusedRowHandle = gvFocused
        Catch ex As Exception
            logg("Exception in ucAdmin_nice_label_layout_map - LoadGrid, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Database Functions"
    Private Sub Clear()
        intSelected_record_no = -1
        teLayout.Text = ""
        teCode.Text = ""
    End Sub

    Private Sub LoadData(Optional force_reload As Boolean = False)
        dataManager.loadData(clsData.enmDataType.CodeLayout, force_reload)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Save only works on the record chosen by Edit, and both fields must be filled,
            ' otherwise an information message is shown.
            If intSelected_record_no > -1 Then
                If Not String.IsNullOrEmpty(teCode.Text) AndAlso Not String.IsNullOrEmpty(teLayout.Text) Then
                    If Not objwsAdmin.fensavo_update_code_layouts(StrCompany_id, StrCompany_key, intSelected_record_no, teCode.Text, teLayout.Text) Then
                        MsgBox(tlFensavo.Tl(6084) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(169))
                    Else
                        ' Clear sets the record number back to -1, so another Save needs a fresh
                        ' Edit first.
                        Clear()
                        LoadData(True)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(6085) & ".", MsgBoxStyle.Information, tlFensavo.Tl(169))
                End If
            Else
                MsgBox(tlFensavo.Tl(6086) & ".", MsgBoxStyle.Information, tlFensavo.Tl(169))
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_nice_label_layout_map - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_new_Click(sender As Object, e As EventArgs) Handles btnSave_new.Click
        Try
            If Not String.IsNullOrEmpty(teCode.Text) AndAlso Not String.IsNullOrEmpty(teLayout.Text) Then
                ' The remembered record number is ignored here, so even during an edit this adds a
                ' new row from the text box values.
                If Not objwsAdmin.fensavo_create_code_layout(StrCompany_id, StrCompany_key, teCode.Text, teLayout.Text) Then
                    MsgBox(tlFensavo.Tl(6084) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(515))
                Else
                    Clear()
                    LoadData(True)
                End If
            Else
                MsgBox(tlFensavo.Tl(6085) & ".", MsgBoxStyle.Information, tlFensavo.Tl(515))
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_nice_label_layout_map - btnSave_new_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            If gvLayout_mapping.SelectedRowsCount > 0 Then
                ' When several rows are selected, only the first one is used.
                Dim intSelectedRow As Integer = gvLayout_mapping.GetSelectedRows()(0)
                intSelected_record_no = gvLayout_mapping.GetRowCellValue(intSelectedRow, "record_no")
                ' DBNull cells become empty strings.
                teCode.Text = IIf(IsDBNull(gvLayout_mapping.GetRowCellValue(intSelectedRow, "code")), "", gvLayout_mapping.GetRowCellValue(intSelectedRow, "code"))
                teLayout.Text = IIf(IsDBNull(gvLayout_mapping.GetRowCellValue(intSelectedRow, "layout")), "", gvLayout_mapping.GetRowCellValue(intSelectedRow, "layout"))
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_nice_label_layout_map - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If gvLayout_mapping.SelectedRowsCount > 0 Then
                Dim intSelectedRow As Integer = gvLayout_mapping.GetSelectedRows()(0)
                ' This local copy shadows the field; Me. on the comparison below refers to the
                ' field.
                Dim intSelected_record_no As Integer = gvLayout_mapping.GetRowCellValue(intSelectedRow, "record_no")

                If Not objwsAdmin.fensavo_delete_code_layout(StrCompany_id, StrCompany_key, intSelected_record_no) Then
                    MsgBox(tlFensavo.Tl(6084) & ".", MsgBoxStyle.Exclamation, tlFensavo.Tl(281))
                Else
                    ' If the deleted row is the one being edited, the form is cleared so Save
                    ' cannot target the removed record.
                    If intSelected_record_no = Me.intSelected_record_no Then Clear()
                    LoadData(True)
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucAdmin_nice_label_layout_map - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub
#End Region

End Class
