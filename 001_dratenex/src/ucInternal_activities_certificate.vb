' Maintains certificate records on an internal-activities screen. A grid lists the existing
' certificates, and a form beside it creates, edits, updates and deletes them through the
' objwsAdmin web service. The grid and the two part combo boxes are registered in
' dictDataManagerObjects under their control names, together with the data type each one shows.
' The constructor asks the shared DataManager to load those types, and the dataLoaded handler
' pushes each arriving data set into the matching controls. Edit copies the selected grid row into
' the form and keeps its record_no for Update. After a successful create or update, or after any
' delete attempt, the certificate data is requested again and the form is cleared.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Public Class ucInternal_activities_certificate
    ''' <summary>
    ''' Translates grid column captions from their field names; its table is loaded in the
    ''' constructor before any data is requested.
    ''' </summary>
    Dim ttTranslate As New Translate_Tables
    ''' <summary>
    ''' Instance of DataManager
    ''' </summary>
    ''' <remarks></remarks>
    WithEvents DataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Instance of DictDataManager which replace DataManager in the future
    ''' </summary>
    ''' <remarks></remarks>
    Dim dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' An instance of the Layout Handler class which controls which XML layout to load from a file.
    ''' </summary>
    ''' <remarks></remarks>
    WithEvents lhCertificate_layout_handler As Layout_Handler

    ''' <summary>
    ''' Scratch copies of the form values, refilled from the controls at the start of each create
    ''' and update.
    ''' </summary>
    Dim strCertificate_id As String
    Dim strDescription As String
    Dim strPart_no As String
    Dim strPart_type As String
    ''' <summary>
    ''' Key of the row last loaded by Edit or last deleted, and the key Update sends; it is 0 until
    ''' one of those runs and clear_form does not reset it.
    ''' </summary>
    Dim intRecord_no As Integer
    Dim strDatafield1 As String
    Dim strDatafield2 As String
    Dim strDatafield3 As String
    Dim strDatafield4 As String
    Dim strDatafield5 As String

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Call translate_form()
        ttTranslate.load_translation()

        ' The grid must be registered before loadData so the dataLoaded handler finds a
        ' Certificate container to fill.
        If Not dictDataManagerObjects.ContainsKey(gcCertificate.Name) Then
            Dim cont As New clsDataObjectContainer(gcCertificate.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.Certificate)
            cont.setContainer(gcCertificate)
            dictDataManagerObjects.Add(gcCertificate.Name, cont)
        End If
        Me.DataManager.loadData(clsData.enmDataType.Certificate)

        ' The handler is configured after the certificate load request; LoadGridControl passes it
        ' to restore_xml_settings.
        lhCertificate_layout_handler = New Layout_Handler(gcCertificate)
        lhCertificate_layout_handler.Owner = usFensavo.Username
        lhCertificate_layout_handler.function_name = "certificate"
        lhCertificate_layout_handler.custom_overview_menu_name = "table"

        Call load_comboboxes()
    End Sub

    Private Sub translate_form()
        Try
            ' The ID label reuses the header text with " ID" appended. Any exception is swallowed,
            ' so labels that fail keep their designer text.
            lblHeader_certificate.Text = tlFensavo.Tl(5242)
            lblCertificate_id.Text = tlFensavo.Tl(5242) & " ID"
            lblDescription.Text = tlFensavo.Tl(19)
            lblPart_no.Text = tlFensavo.Tl(1594)
            lblPart_type.Text = tlFensavo.Tl(3646)

            btnCreate.Text = tlFensavo.Tl(515)
            btnDelete.Text = tlFensavo.Tl(281)
            btnUpdate.Text = tlFensavo.Tl(169)
            btnEdit.Text = tlFensavo.Tl(506)

            lblDatafield1.Text = tlFensavo.Tl(6010)
            lblDatafield2.Text = tlFensavo.Tl(6011)
            lblDatafield3.Text = tlFensavo.Tl(6012)
            lblDatafield4.Text = tlFensavo.Tl(6013)
            lblDatafield5.Text = tlFensavo.Tl(6014)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the inputs only; intRecord_no and the str fields keep their previous values.
    ''' </summary>
    Private Sub clear_form()
        txtCertificate_id.Text = ""
        txtDescription.Text = ""
        ' Assigning an empty string relies on the combo box matching it against its items, such as
        ' the none entry whose value is "".
        cmbPart_no.SelectedItem = ""
        cmbPart_type.SelectedItem = ""
        txtDatafield1.Text = ""
        txtDatafield2.Text = ""
        txtDatafield3.Text = ""
        txtDatafield4.Text = ""
        txtDatafield5.Text = ""
    End Sub

    Private Sub load_comboboxes()
        Try
            If Not dictDataManagerObjects.ContainsKey(cmbPart_no.Name) Then
                Dim cont As New clsDataObjectContainer(cmbPart_no.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Part)
                cont.setContainer(cmbPart_no)
                cont.AddNone = True
                cont.NoneValue = ""
                dictDataManagerObjects.Add(cmbPart_no.Name, cont)
            End If
            Me.DataManager.loadData(clsData.enmDataType.Part)

            ' Part type is restricted to list entries by hiding the text editor; cmbPart_no keeps
            ' its editor style untouched.
            cmbPart_type.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
            If Not dictDataManagerObjects.ContainsKey(cmbPart_type.Name) Then
                Dim cont As New clsDataObjectContainer(cmbPart_type.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.PartType)
                cont.setContainer(cmbPart_type)
                cont.AddNone = True
                cont.NoneValue = ""
                dictDataManagerObjects.Add(cmbPart_type.Name, cont)
            End If
            Me.DataManager.loadData(clsData.enmDataType.PartType)
        Catch ex As Exception
            logg("error load_comboboxes(), IA certificate " & ex.Message)
        End Try
    End Sub

    Private Sub DataManagerDataLoaded(ByVal data As clsData) Handles DataManager.dataLoaded
        Try
            For Each entry As KeyValuePair(Of String, clsDataObjectContainer) In dictDataManagerObjects
                ' A container is refilled only when the event's data type matches its own and its
                ' stamp differs from the data's last update. For example, a Part event touches
                ' cmbPart_no but leaves the grid and cmbPart_type alone, and a second event with
                ' the same tmsLastUpdate is skipped.
                If entry.Value.DataTimeStamp <> data.tmsLastUpdate AndAlso entry.Value.dataType = data.getDataType Then
                    Select Case entry.Value.getContainerType
                        Case clsDataObjectContainer.enmContainerType.ComboBox
                            LoadComboBox(data, entry.Value)
                        Case clsDataObjectContainer.enmContainerType.GridControl
                            LoadGridControl(data, entry.Value)
                    End Select
                End If
            Next
        Catch ex As Exception
            logg("Exception in frmAdmin - DataManagerDataLoaded, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadComboBox(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)
        Try
            Dim data_set As DataSet = data.getData()
            If data_set IsNot Nothing AndAlso data_set.Tables.Count > 0 Then
                ' The table is looked up by data.dataTableName, not by position.
                Dim data_table = data_set.Tables(data.dataTableName)

                Dim container As Object = ContainerObject.getContainer
                If TypeOf container Is DevExpress.XtraEditors.ComboBoxEdit Then
                    Dim cmbContainer As DevExpress.XtraEditors.ComboBoxEdit = container
                    If ContainerObject.AddNone Then
                        ' The none and all entries come before the data rows, so index 0 is the
                        ' none entry whenever AddNone is set.
                        cmbContainer.Properties.Items.Add(New TextToValue(ContainerObject.NoneValue, "<" & tlFensavo.Tl(580) & ">", "{v} - {t}"))
                    End If
                    If ContainerObject.AddAll Then
                        cmbContainer.Properties.Items.Add(New TextToValue(ContainerObject.AllValue, "<" & tlFensavo.Tl(570) & ">", "{v} - {t}"))
                    End If

                    For Each dataRow As DataRow In data_table.Rows
                        ' Each row becomes an item whose value is the code column and whose text
                        ' is the description column.
                        cmbContainer.Properties.Items.Add(New TextToValue(dataRow(data.codeName), dataRow(data.descriptionName)))
                    Next
                    If Not ContainerObject.skipSelection Then
                        ' Index 0 is the none entry when AddNone is set, otherwise the first data
                        ' row.
                        cmbContainer.SelectedIndex = 0
                    End If

                End If
                ' The stamp is recorded even when the container is not a ComboBoxEdit, so the same
                ' data is not offered to it again.
                ContainerObject.DataTimeStamp = data.tmsLastUpdate
            End If

        Catch ex As Exception
            logg("Exception in frmAdmin - LoadComboboxes, message: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadGridControl(ByVal data As clsData, ByVal ContainerObject As clsDataObjectContainer)
        Try
            Dim data_set As DataSet = data.getData()
            If data_set IsNot Nothing AndAlso data_set.Tables.Count > 0 Then
                Dim data_table = data_set.Tables(data.dataTableName)

                If TypeOf ContainerObject.getContainer Is GridControl Then
                    ' Binding the named table to the registered grid comes first; the layout
                    ' restore that follows applies to the columns this binding creates.
                    CType(ContainerObject.getContainer, GridControl).DataSource = data_table
                    If ContainerObject.name = gcCertificate.Name Then
                        restore_xml_settings(gcCertificate, lhCertificate_layout_handler, "certificate")
                    End If
                    ContainerObject.DataTimeStamp = data.tmsLastUpdate
                End If
            End If

            ' Runs for every grid load and rebinds gcCertificate to the first table, then reworks
            ' its columns. If no data set or no table arrives, the grid is emptied.
            If Not data_set Is Nothing AndAlso data_set.Tables.Count > 0 Then
                gcCertificate.DataSource = data_set.Tables(0)
                Dim gridView As Views.Grid.GridView = gcCertificate.ViewCollection.Item(0)

                For Each gCol As Columns.GridColumn In gridView.Columns
                    ' The internal keys record_no and company_id are hidden but stay in the rows,
                    ' so Edit and Delete can still read record_no.
                    If gCol.FieldName = "record_no" Then gCol.Visible = False
                    If gCol.FieldName = "company_id" Then gCol.Visible = False
                    gCol.Caption = ttTranslate.translate(gCol.FieldName)
                Next

                gvCertificate.BestFitColumns()
                ' Column widths are fitted to content first; turning auto width off afterwards
                ' keeps those widths instead of stretching the columns to the grid.
                gvCertificate.OptionsView.ColumnAutoWidth = False
            Else
                gcCertificate.DataSource = Nothing
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_certificate - LoadGridControl, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            strCertificate_id = txtCertificate_id.Text.Trim()
            strDescription = txtDescription.Text.Trim
            strDatafield1 = txtDatafield1.Text.Trim()
            strDatafield2 = txtDatafield2.Text.Trim()
            strDatafield3 = txtDatafield3.Text.Trim()
            strDatafield4 = txtDatafield4.Text.Trim()
            strDatafield5 = txtDatafield5.Text.Trim()

            ' A selected item supplies its stored value; with no selection the typed text is used
            ' instead.
            If cmbPart_no.SelectedIndex >= 0 Then
                strPart_no = CType(cmbPart_no.SelectedItem, TextToValue).value
            Else
                strPart_no = cmbPart_no.Text
            End If
            If cmbPart_type.SelectedIndex >= 0 Then
                strPart_type = CType(cmbPart_type.SelectedItem, TextToValue).value
            Else
                strPart_type = cmbPart_type.Text
            End If

            If strPart_no = "<" & tlFensavo.Tl(580) & ">" Then
                strPart_no = ""
            End If
            If strPart_type = "<" & tlFensavo.Tl(580) & ">" Then
                strPart_type = ""
            End If

            If strCertificate_id <> "" Then
                ' The certificate id is the only required field; the other values may be empty
                ' strings.
                If objwsAdmin.fensavo_save_certificate_20_0_19(StrCompany_id, StrCompany_key, strCertificate_id, strDescription, strPart_no, strPart_type, strDatafield1, strDatafield2, strDatafield3, strDatafield4, strDatafield5) Then
                    ' The second argument True is passed on every reload after a change, so the
                    ' grid picks up the new row through the dataLoaded handler.
                    Call Me.DataManager.loadData(clsData.enmDataType.Certificate, True)
                    Call clear_form()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                End If
            Else
                MsgBox(tlFensavo.Tl(5828), MsgBoxStyle.Exclamation, StrApp) 'Please enter certification id in order to create
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_certificate - btnCreate_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the form the same way as Create but sends intRecord_no, so Edit must have loaded the
    ''' target row first; otherwise the key stays 0 or holds the last deleted record.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try

            strCertificate_id = txtCertificate_id.Text.Trim()
            strDescription = txtDescription.Text.Trim
            strDatafield1 = txtDatafield1.Text.Trim()
            strDatafield2 = txtDatafield2.Text.Trim()
            strDatafield3 = txtDatafield3.Text.Trim()
            strDatafield4 = txtDatafield4.Text.Trim()
            strDatafield5 = txtDatafield5.Text.Trim()

            If cmbPart_no.SelectedIndex >= 0 Then
                strPart_no = CType(cmbPart_no.SelectedItem, TextToValue).value
            Else
                strPart_no = cmbPart_no.Text
            End If
            If cmbPart_type.SelectedIndex >= 0 Then
                strPart_type = CType(cmbPart_type.SelectedItem, TextToValue).value
            Else
                strPart_type = cmbPart_type.Text
            End If

            If strCertificate_id <> "" Then
                If objwsAdmin.fensavo_update_certificate_20_0_19(StrCompany_id, StrCompany_key, strCertificate_id, strDescription, strPart_no, strPart_type, intRecord_no, strDatafield1, strDatafield2, strDatafield3, strDatafield4, strDatafield5) Then
                    Call Me.DataManager.loadData(clsData.enmDataType.Certificate, True)
                    Call clear_form()
                Else
                    MsgBox(tlFensavo.Tl(4494), MsgBoxStyle.Exclamation, StrApp)
                End If
            Else
                MsgBox(tlFensavo.Tl(5828), MsgBoxStyle.Exclamation, StrApp) 'Please enter certification id in order to create
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_certificate - btnCreate_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Try
            ' Uses the first selected row handle. If nothing is selected, indexing the empty array
            ' throws, and the catch only logs it.
            Dim editrow As DataRow = gvCertificate.GetDataRow(gvCertificate.GetSelectedRows(0))

            If editrow IsNot Nothing Then
                ' The key is kept for btnUpdate_Click, since record_no is hidden in the grid and
                ' not shown on the form.
                intRecord_no = editrow.Item("record_no")
                txtCertificate_id.Text = editrow.Item("certificate_id")
                txtDescription.Text = editrow.Item("description")

                ' Null data fields are shown as empty text so that Update sends "" back for them.
                If Not IsDBNull(editrow.Item("datafield1")) Then
                    txtDatafield1.Text = editrow.Item("datafield1")
                Else
                    txtDatafield1.Text = ""
                End If
                If Not IsDBNull(editrow.Item("datafield2")) Then
                    txtDatafield2.Text = editrow.Item("datafield2")
                Else
                    txtDatafield2.Text = ""
                End If
                If Not IsDBNull(editrow.Item("datafield3")) Then
                    txtDatafield3.Text = editrow.Item("datafield3")
                Else
                    txtDatafield3.Text = ""
                End If
                If Not IsDBNull(editrow.Item("datafield4")) Then
                    txtDatafield4.Text = editrow.Item("datafield4")
                Else
                    txtDatafield4.Text = ""
                End If
                If Not IsDBNull(editrow.Item("datafield5")) Then
                    txtDatafield5.Text = editrow.Item("datafield5")
                Else
                    txtDatafield5.Text = ""
                End If

                ' An empty part_no selects index 0, the none entry added by LoadComboBox.
                If editrow.Item("part_no") = "" Then
                    cmbPart_no.SelectedIndex = 0
                Else
                    Dim partNo As String = editrow.Item("part_no")
                    cmbPart_no.SelectedItem = partNo
                    ' If the assignment leaves index 0 selected while a part number exists, the
                    ' raw number is written into the text so it still shows.
                    If cmbPart_no.SelectedIndex = 0 And partNo <> "" Then
                        cmbPart_no.Text = partNo
                    End If
                End If

                If editrow.Item("part_type") = "" Then
                    cmbPart_type.SelectedIndex = 0
                Else
                    ' Part type has no text fallback, because its editor is hidden and only list
                    ' entries can be shown.
                    cmbPart_type.SelectedItem = editrow.Item("part_type")
                End If

            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_certificate - btnEdit_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Delete acts on the focused row, while Edit acts on the first selected row; these can
            ' differ when several rows are selected.
            Dim dr As DataRow = gvCertificate.GetFocusedDataRow()

            If dr IsNot Nothing Then
                Dim svar As MsgBoxResult = MsgBox(tlFensavo.Tl(4563), MsgBoxStyle.YesNo, tlFensavo.Tl(1981))
                If svar = MsgBoxResult.Yes Then
                    ' Overwrites intRecord_no with the deleted key, so a later Update without a
                    ' new Edit would send this record_no.
                    intRecord_no = dr("record_no")
                    Dim b As Boolean = objwsAdmin.fensavo_delete_certificate(StrCompany_id, StrCompany_key, intRecord_no)
                    ' The reload and form reset happen whether or not the service reports success;
                    ' the message is shown only afterwards on failure.
                    Call Me.DataManager.loadData(clsData.enmDataType.Certificate, True)
                    Call clear_form()
                    If Not b Then
                        MsgBox(tlFensavo.Tl(5203), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, StrApp)
                    End If
                End If
            End If
        Catch ex As Exception
            logg("Exception in ucInternal_activities_certificate - btnDelete_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
