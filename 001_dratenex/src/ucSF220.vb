''' <summary>
''' A user control that fetches warehouse data for one material on a background worker and shows it
''' in a grid. Load starts the worker first, then loads translations, creates the layout handler and
''' translates the close button. The worker's completion is marshalled to the UI thread, so it runs
''' after Load has set up the handler. On completion, the first table is bound to the grid, a saved
''' layout is restored or a default one is built, and the column captions are translated.
''' </summary>
Public Class ucSF220
    Dim dsData As New DataSet
    Dim ttTable As New Translate_Tables
    Dim lhLayout_handler As Layout_Handler
    WithEvents bgwLoad_data As New System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Set by the constructor and read on the worker thread, so it must hold its value before Load
    ''' starts the worker.
    ''' </summary>
    Dim strMaterial As String = ""

    Public Property material As String
        Get
            Return strMaterial
        End Get
        Set(value As String)
            strMaterial = value
        End Set
    End Property


    Sub New(warehouse_material As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        material = warehouse_material
    End Sub

    Private Sub ucSF220_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' RunWorkerAsync throws if the worker is still running, so a repeated Load does not
            ' start a second fetch.
            If Not bgwLoad_data.IsBusy Then
                bgwLoad_data.RunWorkerAsync()
            End If

            ttTable.load_translation()
            lhLayout_handler = New Layout_Handler(gcWarehouses)
            lhLayout_handler.Owner = strMachine_id
            lhLayout_handler.function_name = "eTouch_SF220"
            lhLayout_handler.alternative_standard_settings_file = System.IO.Directory.GetCurrentDirectory() & "\user_files\" & strMachine_id & "_SF220.xml"
            translate_form()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub translate_form()
        Try
            btnClose.Text = tlFensavo.Tl(792)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bgwLoad_data_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_data.DoWork
        Try
            ' Runs on the worker thread; on error dsData is emptied and the error is passed
            ' to RunWorkerCompleted.
            dsData = objws.fensavo_get_sf220_data(StrCompany_id, StrCompany_key, strMaterial)
        Catch ex As Exception
            dsData = New DataSet
            Throw
        End Try
    End Sub

    Private Sub bgwLoad_data_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_data.RunWorkerCompleted
        Try
            If e.Error IsNot Nothing Then
                logg("Errors occurred in ucSF220 - bgwLoad_data_DoWork message : " & e.Error.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            If ds_is_valid(dsData) Then
                gcWarehouses.DataSource = dsData.Tables(0)
            Else
                ' Invalid data leaves the grid without data; the layout restore
                ' below still runs in that case.
                logg("ucSF220 - no valid data returned for material : " & strMaterial, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If

            ' Restoring the layout after binding lets the saved layout apply to columns created
            ' from the bound table.
            restore_xml_settings(gcWarehouses, lhLayout_handler)


            ' Captions are translated after the restore, so they override any captions stored in
            ' the layout file.
            For Each column As DevExpress.XtraGrid.Columns.GridColumn In gvWarehouses.Columns
                column.Caption = ttTable.translate(column.FieldName)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Closing and disposing the hosting form also disposes this control, since it sits among
        ' the form's children.
        Me.ParentForm.Close()
        Me.ParentForm.Dispose()
    End Sub

    ''' <summary>
    ''' The restore and the fallback act on gcWarehouses directly; gcTable is only tested for
    ''' Nothing.
    ''' </summary>
    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try
            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            ' A saved XML layout takes precedence. Without one, every column is made visible,
            ' sized by best fit and then stretched to the grid width.
            If My.Computer.FileSystem.FileExists(lhLayout_handler.alternative_standard_settings_file) = True Then
                gcWarehouses.MainView.RestoreLayoutFromXml(lhLayout_handler.alternative_standard_settings_file)
            Else
                With CType(gcWarehouses.ViewCollection.Item(0), DevExpress.XtraGrid.Views.Grid.GridView)
                    For Each column As DevExpress.XtraGrid.Columns.GridColumn In .Columns
                        column.Visible = True
                        column.Caption = ttTable.translate(column.FieldName)
                    Next

                    .BestFitColumns()
                    .OptionsView.ColumnAutoWidth = True
                End With
            End If

        Catch ex As Exception
            logg("Errors occurred in ucSF220 - restore_xml_settings message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
