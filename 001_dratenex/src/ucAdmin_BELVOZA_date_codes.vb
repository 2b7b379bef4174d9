' Maintains two grids of date codes: one keyed by year, the other by year, month and code. Load
' registers each grid in a container dictionary and asks the shared data manager for its data
' type. The dataLoaded event then routes each result to the loader for the matching grid. Each
' tab's Edit copies a row into its text boxes; Update, Create and Delete call the admin web
' service, passing True for the year tab and False for the month tab, then force a reload of that
' tab's data and clear the inputs. Update works only after Edit has been used on the same tab.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class ucAdmin_BELVOZA_date_codes
    ''' <summary>
    ''' Shared by both tabs; Edit or Delete on either tab overwrites it. Each Update handler sends
    ''' its own tab's record number instead. They stay -1 until a row is picked, and
    ''' clear_data_codes never resets them.
    ''' </summary>
    Private intSelected_record_no As Integer = -1
    ''' <summary>
    ''' Record number sent by the year tab's Update; only btnEdit sets it.
    ''' </summary>
    Private intSelected_year_record_no As Integer = -1
    ''' <summary>
    ''' Record number sent by the month tab's Update; only btnEdit_bosch sets it.
    ''' </summary>
    Private intSelected_month_record_no As Integer = -1
    ''' <summary>
    ''' Scratch values for the last row picked or input parsed; each Edit, Update and Create
    ''' overwrites them before use, so nothing depends on their earlier contents.
    ''' </summary>
    Private intYear As Integer = -1
    Private intMonth As Integer = -1
    Private strCode As String = ""

    Private strSelected_machine As String = ""
    ''' <summary>
    ''' Loaded in New and used only to turn column field names into grid captions.
    ''' </summary>
    Private ttTranslate As New Translate_Tables

    ''' <summary>
    ''' Declared WithEvents so DataManagerDataLoaded receives dataLoaded from the object taken from
    ''' usFensavo.dataManager; every loadData call in this control is answered through that event.
    ''' </summary>
    Private WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Keyed by grid control name; the ContainsKey checks in Load stop a second Load from calling
    ''' Add with an existing key, which Dictionary would reject with an exception.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Built in Load around the year grid, yet LoadGridControl2 also hands it to
    ''' restore_xml_settings for the month grid.
    ''' </summary>
    Private WithEvents lhModule_settings_layout_handler As Layout_Handler
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate.load_translation()
        ' Labels and buttons are translated once here; column captions are set later, each time
        ' data is bound.
        translate_uc()
    End Sub

    ''' <summary>
    ''' Each grid's container is put in the dictionary before its loadData call, so the dataLoaded
    ''' handler can find a matching container whenever the event is raised.
    ''' </summary>
    Private Sub ucAdmin_BELVOZA_date_codes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Any failure here is logged, and the steps after it are skipped.
        Try

            If Not dictDataManagerObjects.ContainsKey(gcBELVOZA_date_codes.Name) Then
                Dim newDataObjectContainer As New clsDataObjectContainer(gcBELVOZA_date_codes.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.BELVOZA_data_codes)
                newDataObjectContainer.setContainer(gcBELVOZA_date_codes)

                dictDataManagerObjects.Add(gcBELVOZA_date_codes.Name, newDataObjectContainer)
            End If


            DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes)


            If Not dictDataManagerObjects.ContainsKey(gcBELVOZA_date_codes_bosch.Name) Then
                Dim newDataObjectContainer As New clsDataObjectContainer(gcBELVOZA_date_codes_bosch.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.BELVOZA_data_codes_bosch)
                newDataObjectContainer.setContainer(gcBELVOZA_date_codes_bosch)

                dictDataManagerObjects.Add(gcBELVOZA_date_codes_bosch.Name, newDataObjectContainer)
            End If
            DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes_bosch)

            ' The layout handler exists only from this point, after both loadData calls have been
            ' made.
            lhModule_settings_layout_handler = New Layout_Handler(gcBELVOZA_date_codes)

            lhModule_settings_layout_handler.Owner = usFensavo.Username
            lhModule_settings_layout_handler.function_name = "BELVOZA_date_codes"
            lhModule_settings_layout_handler.custom_overview_menu_name = "table"
            ' RunWorkerAsync throws InvalidOperationException if the worker is already busy; the
            ' Catch below would log that.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            logg("Exception in ucAdmin_BELVOZA_date_codes - Load, message: " & ex.Message)
        End Try

    End Sub
    Private Sub load_grid_2()

    End Sub
    ''' <summary>
    ''' Empties the inputs of both tabs whichever tab's action called it; any exception is swallowed
    ''' without logging.
    ''' </summary>
    Private Sub clear_data_codes()
        Try


            txtCode.Text = ""
            txtYear_bosch.Text = ""
            txtMonth_bosch.Text = ""
            txtYear.Text = ""
            txtCode_bosch.Text = ""

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Matching labels and buttons on the two tabs use the same text ids, so both tabs show
    ''' identical wording. A failure silently skips the remaining assignments.
    ''' </summary>
    Public Sub translate_uc()
        Try
            lblHeader.Text = tlFensavo.Tl(5918)
            lblYear.Text = tlFensavo.Tl(1798)
            lblCode.Text = tlFensavo.Tl(2690)
            lblYear_bosch.Text = tlFensavo.Tl(1798)
            lblMonth.Text = tlFensavo.Tl(912)
            lblCode_bosch.Text = tlFensavo.Tl(2690)

            btnDelete.Text = tlFensavo.Tl(5206)
            btnEdit.Text = tlFensavo.Tl(506)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnCreate.Text = tlFensavo.Tl(4895)

            btnDel_bosch.Text = tlFensavo.Tl(5206)
            btnEdit_bosch.Text = tlFensavo.Tl(506)
            btnUpdate_bosch.Text = tlFensavo.Tl(169)
            btnCreate_bosch.Text = tlFensavo.Tl(4895)


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' A container is loaded only if it has not yet been stamped with this data's tmsLastUpdate and
    ''' its data type matches. Example: an event for BELVOZA_data_codes_bosch skips the year grid's
    ''' container on the type test and loads the month grid. Any other data type falls through both
    ''' Select blocks and changes nothing.
    ''' </summary>
    Private Sub DataManagerDataLoaded(data As clsData) Handles DataManager.dataLoaded

        Try


            For Each pair As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects

                'Säkerställ att den aktuella containern lyssnar efter denna datatabs data (och att datan inte redan är laddad (om man använder flera olika containers för samma data))
                If Not pair.Value.DataTimeStamp = data.tmsLastUpdate Then

                    If pair.Value.dataType = data.getDataType Then

                        ' Only GridControl containers are handled; any other container type is
                        ' ignored.
                        Select Case pair.Value.getContainerType
                            Case clsDataObjectContainer.enmContainerType.GridControl
                                Select Case data.getDataType
                                    Case clsData.enmDataType.BELVOZA_data_codes
                                        LoadGridControl(data, pair.Value)
                                    Case clsData.enmDataType.BELVOZA_data_codes_bosch
                                        LoadGridControl2(data, pair.Value)
                                End Select


                        End Select

                    End If


                End If

            Next

        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Binds the year grid in two passes. The first binds the container to the table named by
    ''' dataTableName, restores the saved layout and stamps the container. The second rebinds the
    ''' grid to the first table, hides the key columns, translates captions and sizes columns. If
    ''' the dataset is Nothing or has no tables, the grid is cleared.
    ''' </summary>
    Private Sub LoadGridControl(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)

        Try


            Dim ds As DataSet
            Dim dt As DataTable

            ds = data.getData


            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then


                ' Looking up a table by a name that is not in the collection returns Nothing, and
                ' that Nothing becomes the DataSource.
                dt = ds.Tables(data.dataTableName)

                'Ladda upp data i containerObjektet, baserat på typen av containerobjekt vilken sedan är av typen av kontroll som ska laddas upp
                If TypeOf (ContainerObject.getContainer) Is GridControl Then
                    DirectCast(ContainerObject.getContainer, GridControl).DataSource = dt

                    If ContainerObject.name = gcBELVOZA_date_codes.Name Then
                        restore_xml_settings(gcBELVOZA_date_codes, lhModule_settings_layout_handler)
                    End If

                    ' Stamping after binding makes DataManagerDataLoaded skip this container for
                    ' later events with the same tmsLastUpdate.
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If

            End If




            ' This pass always uses Tables(0), whatever dataTableName names, and its binding
            ' replaces the one made above.
            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                gcBELVOZA_date_codes.DataSource = ds.Tables(0)
                ' Columns are read from the grid's first view after binding, so they reflect the
                ' fields of the table just set.
                Dim gv As GridView = gcBELVOZA_date_codes.ViewCollection(0)
                For Each col As GridColumn In gv.Columns
                    If col.FieldName = "record_no" Then
                        col.Visible = False
                    End If
                    If col.FieldName = "company_id" Then
                        col.Visible = False
                    End If

                    ' Every column gets a translated caption, hidden ones included.
                    col.Caption = ttTranslate.translate(col.FieldName)
                Next

                ' BestFitColumns sizes each column to its content; turning ColumnAutoWidth off
                ' afterwards keeps those widths instead of stretching columns to the grid's width.
                gvBELVOZA_data_codes.BestFitColumns()
                gvBELVOZA_data_codes.OptionsView.ColumnAutoWidth = False
            Else
                gcBELVOZA_date_codes.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_BELVOZA_data_codes - LoadGridControl, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same two-pass binding as LoadGridControl, but for the month grid and its view.
    ''' </summary>
    Private Sub LoadGridControl2(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)

        Try


            Dim ds As DataSet
            Dim dt As DataTable

            ds = data.getData


            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then


                dt = ds.Tables(data.dataTableName)

                'Ladda upp data i containerObjektet, baserat på typen av containerobjekt vilken sedan är av typen av kontroll som ska laddas upp
                If TypeOf (ContainerObject.getContainer) Is GridControl Then
                    DirectCast(ContainerObject.getContainer, GridControl).DataSource = dt

                    If ContainerObject.name = gcBELVOZA_date_codes_bosch.Name Then
                        ' Reuses the layout handler that Load built around the year grid.
                        restore_xml_settings(gcBELVOZA_date_codes_bosch, lhModule_settings_layout_handler)
                    End If

                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If

            End If

            If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
                gcBELVOZA_date_codes_bosch.DataSource = ds.Tables(0)
                Dim gv As GridView = gcBELVOZA_date_codes_bosch.ViewCollection(0)
                For Each col As GridColumn In gv.Columns
                    If col.FieldName = "record_no" Then
                        col.Visible = False
                    End If
                    If col.FieldName = "company_id" Then
                        col.Visible = False
                    End If

                    col.Caption = ttTranslate.translate(col.FieldName)
                Next

                gvBELVOZA_date_codes_bosch.BestFitColumns()
                gvBELVOZA_date_codes_bosch.OptionsView.ColumnAutoWidth = False
            Else
                gcBELVOZA_date_codes_bosch.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_BELVOZA_data_codes - LoadGridControl2, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the first selected row. With no selection, GetSelectedRows returns an empty array,
    ''' indexing it throws, and the exception is logged. Sets the shared record number and the year
    ''' tab's own number.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            Dim dr As DataRow
            dr = gvBELVOZA_data_codes.GetDataRow(gvBELVOZA_data_codes.GetSelectedRows()(0))
            If Not dr Is Nothing Then
                intSelected_record_no = dr("record_no")
                intSelected_year_record_no = intSelected_record_no
                ' Field values convert implicitly to Integer and String; a DBNull value throws,
                ' and the exception is logged.
                intYear = dr("year")
                strCode = dr("code")

                txtYear.Text = intYear
                txtCode.Text = strCode


            End If

        Catch ex As Exception
            logg("Exception in ucModule_settings - btnEdit_module_settings_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' CInt runs before the emptiness checks, so a blank year box throws InvalidCastException and
    ''' shows the numeric-year message. The later test on txtYear.Text therefore only matters for a
    ''' blank code.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click

        Try

            Try

                ' Examples: "2024" gives 2024; "12.6" rounds to 13; "20x4" throws
                ' InvalidCastException; "99999999999" throws OverflowException. The two exceptions
                ' are caught by the filtered Catch below.
                intYear = CInt(txtYear.Text.Trim)

                strCode = txtCode.Text.Trim
                If intSelected_year_record_no = -1 Then
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                ElseIf Not (txtYear.Text = "" Or strCode = "") Then
                    ' Month is passed as -1 and the final True selects the year table; the record
                    ' number is this tab's own, not the shared field.
                    Dim blnSuccess = objwsAdmin.fensavo_update_BELVOZA_date_codes(StrCompany_id, StrCompany_key, intYear, -1, strCode, intSelected_year_record_no, True)
                    If blnSuccess Then

                        ' The True forces a reload that rebinds the grid through dataLoaded. The
                        ' record number is kept, so a second Update without a new Edit targets the
                        ' same record.
                        DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes, True)
                        clear_data_codes()
                    Else
                        MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
                End If

            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                MsgBox("År måste anges i sifferform")
            End Try
        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnUpdate_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Needs no selected record; parsing and validation follow the same order as btnUpdate_Click.
    ''' </summary>
    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click


        Try

            Try

                intYear = CInt(txtYear.Text.Trim)

                strCode = txtCode.Text.Trim
                If Not (txtYear.Text = "" Or strCode = "") Then
                    Dim blnSuccess = objwsAdmin.fensavo_save_BELVOZA_date_codes(StrCompany_id, StrCompany_key, intYear, -1, strCode, True)
                    If blnSuccess Then

                        DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes, True)
                        clear_data_codes()
                    Else
                        MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
                End If

            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                MsgBox("År måste anges i sifferform")
            End Try

        Catch ex As Exception
            logg("Exception in ucModule_settings - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the focused row, while Edit uses the first selected row; with several rows selected
    ''' these can differ. The reload and clear run whether or not the service reports success, and
    ''' the failure message appears after them.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Try

            Dim drFocusedRow As DataRow
            drFocusedRow = gvBELVOZA_data_codes.GetFocusedDataRow
            If Not drFocusedRow Is Nothing Then

                intSelected_record_no = drFocusedRow("record_no")
                Dim strMsgReply As MsgBoxResult
                strMsgReply = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, tlFensavo.Tl(1981))
                If strMsgReply = MsgBoxResult.Yes Then
                    ' True targets the year table; the month tab calls the same method with False.
                    Dim blnSuccess = objwsAdmin.fensavo_delete_BELVOZA_date_notes(StrCompany_id, StrCompany_key, intSelected_record_no, True)

                    DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes, True)
                    clear_data_codes()

                    If Not blnSuccess Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp)
                    End If
                End If

            End If


        Catch ex As Exception
            logg("Exception in ucModule_settings - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the first selected row of the month grid, so an empty selection throws and is logged,
    ''' as on the year tab.
    ''' </summary>
    Private Sub btnEdit_bosch_Click(sender As Object, e As EventArgs) Handles btnEdit_bosch.Click
        Try
            Dim dr As DataRow
            dr = gvBELVOZA_date_codes_bosch.GetDataRow(gvBELVOZA_date_codes_bosch.GetSelectedRows()(0))
            If Not dr Is Nothing Then
                ' intSelected_record_no is shared with the per-year tab, whose Update uses its own
                ' record number.
                intSelected_record_no = dr("record_no")
                intSelected_month_record_no = intSelected_record_no
                intYear = dr("year")
                strCode = dr("code")
                ' Month goes through the same implicit Integer conversion as year.
                intMonth = dr("month")
                txtYear_bosch.Text = intYear
                txtCode_bosch.Text = strCode
                txtMonth_bosch.Text = intMonth

            End If

        Catch ex As Exception
            logg("Exception in ucAdmin_BELVOZA_date_codes - btnEdit_bosch_Click, message: " & ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Year is parsed before month, so a bad year stops parsing before the month is read. Either
    ''' failure shows the same year-only message. The month's range is not checked here; a parsed 13
    ''' goes to the service as it is.
    ''' </summary>
    Private Sub btnUpdate_bosch_Click(sender As Object, e As EventArgs) Handles btnUpdate_bosch.Click

        Try

            Try

                intYear = CInt(txtYear_bosch.Text.Trim)
                intMonth = CInt(txtMonth_bosch.Text.Trim)
                strCode = txtCode_bosch.Text.Trim
                ' The check uses the month tab's own record number, so an Edit on the year tab
                ' does not enable this Update.
                If intSelected_month_record_no = -1 Then
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                ElseIf Not (txtYear_bosch.Text = "" Or strCode = "" Or txtMonth_bosch.Text = "") Then
                    Dim blnSuccess = objwsAdmin.fensavo_update_BELVOZA_date_codes(StrCompany_id, StrCompany_key, intYear, intMonth, strCode, intSelected_month_record_no, False)
                    If blnSuccess Then

                        ' Reloads only the month data type, so the year grid is not rebound.
                        DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes_bosch, True)
                        clear_data_codes()
                    Else
                        MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
                End If

            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                MsgBox("År måste anges i sifferform")
            End Try
        Catch ex As Exception
            logg("Exception in ucAdmin_stop_statistic_group - btnUpdate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a new year-month row without a record number; the conversion message here names both
    ''' year and month.
    ''' </summary>
    Private Sub btnCreate_bosch_Click(sender As Object, e As EventArgs) Handles btnCreate_bosch.Click


        Try

            Try

                intYear = CInt(txtYear_bosch.Text.Trim)
                intMonth = CInt(txtMonth_bosch.Text.Trim)
                strCode = txtCode_bosch.Text.Trim
                If Not (txtYear_bosch.Text = "" Or strCode = "" Or txtMonth_bosch.Text = "") Then
                    ' False targets the month table, and the parsed month replaces the year tab's
                    ' fixed -1.
                    Dim blnSuccess = objwsAdmin.fensavo_save_BELVOZA_date_codes(StrCompany_id, StrCompany_key, intYear, intMonth, strCode, False)
                    If blnSuccess Then

                        DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes_bosch, True)
                        clear_data_codes()
                    Else
                        MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5307), MsgBoxStyle.Exclamation, StrApp)
                End If

            Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                MsgBox("År måste och månad måste anges i sifferform")
            End Try

        Catch ex As Exception
            logg("Exception in ucModule_settings - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors btnDelete_Click for the month grid: it uses the focused row, asks for confirmation,
    ''' and reloads and clears whatever the service returns.
    ''' </summary>
    Private Sub btnDel_bosch_Click(sender As Object, e As EventArgs) Handles btnDel_bosch.Click
        Try

            Dim drFocusedRow As DataRow
            drFocusedRow = gvBELVOZA_date_codes_bosch.GetFocusedDataRow
            If Not drFocusedRow Is Nothing Then

                intSelected_record_no = drFocusedRow("record_no")
                Dim strMsgReply As MsgBoxResult
                strMsgReply = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, tlFensavo.Tl(1981))
                If strMsgReply = MsgBoxResult.Yes Then
                    ' False targets the month table; the record number is written into the field
                    ' the year tab also uses.
                    Dim blnSuccess = objwsAdmin.fensavo_delete_BELVOZA_date_notes(StrCompany_id, StrCompany_key, intSelected_record_no, False)

                    DataManager.loadData(clsData.enmDataType.BELVOZA_data_codes_bosch, True)
                    clear_data_codes()

                    If Not blnSuccess Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation, StrApp)
                    End If
                End If

            End If


        Catch ex As Exception
            logg("Exception in ucModule_settings - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
