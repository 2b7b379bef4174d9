' Lets a user pick a source and a target language, shows each text with its current translation in
' an editable grid, and saves the edited translations through the admin web service. One
' background worker fills both language lists. Each change of selection starts a second worker
' that loads the grid rows, and a pending flag makes a selection made during a load replace that
' load's result. Edits are tracked by saving the focused row's to_lang text when the row gains
' focus and comparing it when focus leaves or before a save. The changed data source indexes
' collect in list, which the update button sends. Translations come from Google Translate, either
' as a dropdown suggestion in the to_lang cell or one row per timer tick during "translate all".
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Google.Apis.Services
Imports Google.Apis.Translate.v2

Public Class ucFensavo_Translations
    Private ttTranslate As Translate_Tables

#Region "Properties"

    ''' <summary>
    ''' Bound to gcTranslations; restore_xml_settings uses it to load the saved grid layout before
    ''' the column rules are applied.
    ''' </summary>
    Private WithEvents lhLayout_handler As Layout_Handler
    Private dsLanguages As DataSet
    Private dsOriginal As DataSet

    ''' <summary>
    ''' Set together with strLanguage_to by the selection handler and read then cleared by the grid
    ''' worker, so an empty value means no load is waiting.
    ''' </summary>
    Private strLanguage_from As String = ""
    Private strLanguage_to As String = ""
    ''' <summary>
    ''' Grid row handle whose to_lang text is held in strFocused_text; -1 means no row is held, and
    ''' update_row_status then records nothing.
    ''' </summary>
    Private intFocused_row As Integer = -1
    ''' <summary>
    ''' Set when a selection changes while bgwLoad_grid is busy; the completed handler consumes it
    ''' and starts one more run.
    ''' </summary>
    Private blnReload_pending As Boolean = False
    ''' <summary>
    ''' The focused row's to_lang when it gained focus, with DBNull stored as "" so it compares
    ''' equal to an empty cell.
    ''' </summary>
    Private strFocused_text As String = ""

    ''' <summary>
    ''' Data source row indexes of rows whose to_lang changed since they gained focus. Duplicates are never
    ''' added. The list is cleared on a language change and after a successful save.
    ''' </summary>
    Private list As New List(Of Integer)

    ''' <summary>
    ''' Grid row handle of the next row the "translate all" timer examines; it is reset to 0 each
    ''' time the timer is started from the button.
    ''' </summary>
    Dim translate_all_iteration_counter As Integer = 0

#End Region

#Region "Initial functions"

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ttTranslate = New Translate_Tables
        ttTranslate.load_translation()

        lhLayout_handler = New Layout_Handler(gcTranslations)
        lhLayout_handler.Owner = usFensavo.Username
        lhLayout_handler.function_name = "admin_translations_table"
        lhLayout_handler.custom_overview_menu_name = "table" 'Because same grid control as custom table settings

    End Sub

    Private Sub load_form() Handles MyBase.Load

        translate_form()

        ' RunWorkerAsync throws if the worker is already running, so it only starts when idle.
        If Not bgwLanguages.IsBusy Then
            bgwLanguages.RunWorkerAsync()
        End If


    End Sub

    Private Sub translate_form()

        lblTitle.Text = tlFensavo.Tl(3809)

        lblFrom_language.Text = tlFensavo.Tl(3810)
        lblTo_language.Text = tlFensavo.Tl(3811)

        cbxFilter_translated.Text = tlFensavo.Tl(3873)

        btnTranslate_all.Text = tlFensavo.Tl(3812)

        btnUpdate.Text = tlFensavo.Tl(169)


    End Sub


#End Region

#Region "Background worker: Languages"

    Private Sub bgwLoad_languages_do_work() Handles bgwLanguages.DoWork

        ' Runs on the worker thread and only stores the result; the combo boxes are filled in the
        ' completed handler on the UI thread.
        dsLanguages = objwsAdmin.fensavo_get_language(StrCompany_id, StrCompany_key)

    End Sub

    Private Sub bgwLoad_languages_load_complete() Handles bgwLanguages.RunWorkerCompleted

        If ds_is_valid(dsLanguages) Then

            For Each dr As DataRow In dsLanguages.Tables(0).Rows
                ' The from list is limited to SWE and ENG, while the to list gets every language
                ' the service returns.
                If dr("code") = "SWE" Or dr("code") = "ENG" Then

                    ' The code is stored as the item's value, which the rest of the control reads
                    ' back as the language code sent to the service and to the translator.
                    cmbLanguage_from.Properties.Items.Add(New TextToValue(dr("code"), dr("description")))
                End If
                cmbLanguage_to.Properties.Items.Add(New TextToValue(dr("code"), dr("description")))

            Next

            ' Each assignment raises SelectedIndexChanged, and the grid load starts once both
            ' boxes hold a selection.
            cmbLanguage_from.SelectedIndex = 0
            cmbLanguage_to.SelectedIndex = 0

        End If
    End Sub
#End Region

#Region "Background worker: Load translation"

    Private Sub bgwLoad_grid_do_work() Handles bgwLoad_grid.DoWork

        Try
            ' Both codes are needed. The fields are copied and cleared first, so a later run without
            ' a new selection keeps the previous dsOriginal.
            Dim from_lang As String = strLanguage_from
            Dim to_lang As String = strLanguage_to

            strLanguage_from = ""
            strLanguage_to = ""

            If from_lang <> "" And to_lang <> "" Then
                ' dsOriginal is replaced only when this call returns; if it throws, the previous
                ' data set stays and the completed handler shows it again.
                dsOriginal = objwsAdmin.fensavo_load_languages_for_translations(StrCompany_id, StrCompany_key, from_lang, to_lang)
            End If
        Catch ex As Exception
            logg("Exception in ucFensavo_translations - bgwLoad_grid_do_work, message: " & ex.Message)
        End Try

    End Sub

    Private Sub bgwLoad_grid_complete() Handles bgwLoad_grid.RunWorkerCompleted

        If blnReload_pending Then
            ' A newer selection arrived during the run, so load it instead of showing this result.
            blnReload_pending = False
            ' The worker is no longer busy inside RunWorkerCompleted, so it can be restarted here
            ' and read the newest language fields.
            bgwLoad_grid.RunWorkerAsync()
            Return
        End If

        If ds_is_valid(dsOriginal) Then

            ' Binding the table makes DefaultView indexes match the data source row indexes that
            ' list stores and btnUpdate_Click reads.
            gcTranslations.DataSource = dsOriginal.Tables(0)

            ' Reapplies the saved layout, column rules and the untranslated filter after every
            ' rebind.
            update_grid()

            ' A new combo box editor is made for to_lang on each successful load. Its QueryPopUp
            ' hook fills the suggestions only when the dropdown is opened.
            Dim comboBox As New RepositoryItemComboBox()
            comboBox.ReadOnly = False
            comboBox.Appearance.TextOptions.WordWrap = WordWrap.NoWrap
            AddHandler CType(comboBox, RepositoryItemPopupBase).QueryPopUp, AddressOf combobox_clicked

            gvTranslations.GridControl.RepositoryItems.Add(comboBox)
            gvTranslations.Columns("to_lang").ColumnEdit = comboBox

        End If

    End Sub
#End Region

#Region "Form manipulation"

    Private Sub load_grid_settings()

        ' The saved layout is restored first, so the edit flags and captions set below always
        ' override whatever the layout stored.
        restore_xml_settings(gcTranslations, lhLayout_handler)

        gvTranslations.Columns("record_no").OptionsColumn.AllowEdit = False
        gvTranslations.Columns("from_lang").OptionsColumn.AllowEdit = False
        gvTranslations.Columns("to_lang").OptionsColumn.AllowEdit = True


        'grid specific column properties
        gvTranslations.Columns("record_no").Caption = tlFensavo.Tl(177) 'No
        gvTranslations.Columns("from_lang").Caption = tlFensavo.Tl(3810) 'From language
        gvTranslations.Columns("to_lang").Caption = tlFensavo.Tl(3811) 'To language

        gvTranslations.OptionsView.ColumnAutoWidth = False
        gvTranslations.ShowFindPanel()

    End Sub

    ''' <summary>
    ''' Handles a change in either box; nothing happens until both have a selection.
    ''' </summary>
    Private Sub cmbLanguage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLanguage_from.SelectedIndexChanged, cmbLanguage_to.SelectedIndexChanged

        'Checks to see if both boxes has a value, if true then reset all flags and populate table
        If cmbLanguage_from.SelectedIndex <> -1 And cmbLanguage_to.SelectedIndex <> -1 Then

            strLanguage_from = CType(cmbLanguage_from.SelectedItem, TextToValue).value
            strLanguage_to = CType(cmbLanguage_to.SelectedItem, TextToValue).value
            intFocused_row = -1
            ' Tracked edits from the previous language pair are dropped without being saved.
            list.Clear()

            update_row_status()

            If Not bgwLoad_grid.IsBusy Then
                bgwLoad_grid.RunWorkerAsync()
            Else
                blnReload_pending = True
            End If
        End If
    End Sub


    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' The focused row has not lost focus yet, so its change is recorded here before the
            ' rows are collected.
            update_row_status()

            Dim updated_table As New DataTable

            Dim to_lang As String = CType(cmbLanguage_to.SelectedItem, TextToValue).value
            ' Clone copies only the schema, so the table sent holds just the tracked rows. For
            ' example, list {3, 7} sends DefaultView rows 3 and 7.
            updated_table = dsOriginal.Tables(0).Clone()

            If list.Count > 0 Then

                For Each i As Integer In list
                    updated_table.ImportRow(dsOriginal.Tables(0).DefaultView(i).Row)
                Next

                If updated_table.Rows.Count > 0 Then

                    objwsAdmin.fensavo_update_multiple_translations(StrCompany_id, StrCompany_key, updated_table, to_lang)

                    ' list is cleared only after the service call returns; if the call throws, the
                    ' indexes stay for the next save.
                    list.Clear()

                End If

            End If

        Catch ex As Exception
            logg("Exception in ucFensavo_translations - btnUpdate_Click, Exception: " & ex.Message)
        End Try

    End Sub

    Private Sub restore_xml_settings(ByRef gcTable As DevExpress.XtraGrid.GridControl, ByRef lhLayout_handler As Layout_Handler)
        Try

            If gcTable IsNot Nothing AndAlso lhLayout_handler IsNot Nothing Then
                lhLayout_handler.load_settings()
            End If

            ' A saved overview XML file takes priority; without one the columns are sized to fit
            ' their content.
            If My.Computer.FileSystem.FileExists(usFensavo.Overview_xml_filename) Then
                gcTable.MainView.RestoreLayoutFromXml(usFensavo.Overview_xml_filename)
            Else
                gvTranslations.BestFitColumns()
            End If


        Catch ex As Exception
            logg("Errors occurred in ucFensavo_translations - load_xml_settings message : " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Missing translations"

    Private Sub cbxFilter_translated_Checked_changed(sender As Object, e As EventArgs) Handles cbxFilter_translated.CheckedChanged
        update_grid()
    End Sub

    Private Sub update_grid()
        load_grid_settings()
        If cbxFilter_translated.Checked Then
            ' In DevExpress criteria syntax this shows only rows whose to_lang is null or an empty
            ' string, which are the rows still to translate.
            gvTranslations.ActiveFilterString = "[to_lang] is null or [to_lang] = ''"
        Else
            gvTranslations.ActiveFilterString = ""
        End If
    End Sub

    ''' <summary>
    ''' Converts both codes to two-letter form, sends one text to Google Translate v2 and returns
    ''' the first translation. Any exception is logged and "" is returned, so callers write an empty
    ''' text instead of failing.
    ''' </summary>
    Private Function translate_word(text As String, from_lang As String, to_lang As String) As String
        Try
            from_lang = convert_lang_code(from_lang)
            to_lang = convert_lang_code(to_lang)

            Dim init = New BaseClientService.Initializer()
            init.ApiKey = "YOUR_GOOGLE_API_KEY"
            init.ApplicationName = "Tranlsate API test"

            ' Using disposes the service after the single request.
            Using translationService = New TranslateService(init)
                Dim request = translationService.Translations.List({text}, to_lang)
                request.Source = from_lang

                Dim response = request.Execute()

                Return response.Translations(0).TranslatedText
            End Using
        Catch ex As Exception
            logg("Errors occurred in ucFensavo_translations - Translate_word message : " & ex.Message & ", translated text: " & text)
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Maps the stored three-letter codes to the two-letter codes the translator takes, for example
    ''' "GER" to "de". Any code not listed is returned unchanged.
    ''' </summary>
    Private Function convert_lang_code(code As String) As String

        Select Case code

            Case "SWE"
                Return "sv"
            Case "ENG"
                Return "en"
            Case "GER"
                Return "de"
            Case "EST"
                Return "et"
            Case "TUR"
                Return "tr"
            Case "POL"
                Return "pl"
            Case "POR"
                Return "pt"
            Case "ESP"
                Return "es"
            Case "ARA"
                Return "ar"
            Case "DUT"
                Return "nl"
            Case "FRE"
                Return "fr"
            Case "NOR"
                Return "no"
            Case "LAV"
                Return "lv"
            Case "DAN"
                Return "da"
            Case "FIN"
                Return "fi"

            Case Else

                Return code
        End Select
    End Function

    ''' <summary>
    ''' QueryPopUp handler for the to_lang editor. It fills the dropdown with the cell's current
    ''' text followed by a machine translation of the row's from_lang text.
    ''' </summary>
    Private Sub combobox_clicked(sender As Object, e As CancelEventArgs)
        Try
            Dim dr As DataRow = gvTranslations.GetFocusedDataRow()

            Dim origin_lang As String = CType(cmbLanguage_from.SelectedItem, TextToValue).value
            Dim target_lang As String = CType(cmbLanguage_to.SelectedItem, TextToValue).value

            Dim text_change As String = dr("from_lang")
            Dim translated_text As String
            Dim target_combobox As ComboBoxEdit = CType(sender, ComboBoxEdit)

            ' Once the editor's list has two or more items it is left as it is, so no new
            ' translation request is made on later opens.
            If target_combobox.Properties.Items.Count < 2 Then
                target_combobox.Properties.Items.Add(CType(sender, ComboBoxEdit).Text)
                translated_text = translate_word(text_change, origin_lang, target_lang)
                target_combobox.Properties.Items.Add(translated_text)
            End If

            e.Cancel = False
        Catch ex As Exception
            logg("Errors occurred in ucFensavo_translations - convert_lang_code message : " & ex.Message)
            ' Setting Cancel on failure keeps the dropdown from opening.
            e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' Supplies the value of the unbound column unbound_row_updated, which is always reported as
    ''' False.
    ''' </summary>
    Private Sub load_unbound_column_data(sender As Object, e As CustomColumnDataEventArgs) Handles gvTranslations.CustomUnboundColumnData
        Try

            If IsDBNull(e.Column.FieldName) = False Then
                If e.Column.FieldName = "unbound_row_updated" Then
                    e.Value = False
                End If
            End If
        Catch ex As Exception
            logg("Error in ucFensavo_translations - load_unbound_column_data, message: " & ex.Message)
        End Try
    End Sub

    Private Sub gvTranslations_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles gvTranslations.FocusedRowChanged
        Try
            ' The old row must be checked before change_row_values overwrites intFocused_row and
            ' strFocused_text with the new row.
            update_row_status()
            change_row_values()
        Catch ex As Exception
            logg("Error in ucFensavo_translations - gvTranslations_FocusedRowChanged, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Compares the held row's current to_lang with the text saved when it gained focus. For
    ''' example, "" becoming "Hej" adds that row's data source index to list once.
    ''' </summary>
    Private Sub update_row_status()
        Try
            If intFocused_row <> -1 Then
                Dim dr As DataRow = gvTranslations.GetDataRow(intFocused_row)
                Dim rv As DataRowView = gvTranslations.GetRow(intFocused_row)

                If IIf(IsDBNull(dr("to_lang")), "", dr("to_lang")) <> strFocused_text Then
                    ' The data source index, not the grid handle, is stored because handles change
                    ' with sorting and filtering while DefaultView indexes follow the bound table.
                    Dim source_index As Integer = gvTranslations.GetDataSourceRowIndex(intFocused_row)
                    If Not list.Contains(source_index) Then
                        list.Add(source_index)
                    End If
                End If
            End If

        Catch ex As Exception
            logg("Error in ucFensavo_translations - update_row_status, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the newly focused row's handle and its to_lang text, with DBNull as "", as the
    ''' baseline for the next comparison.
    ''' </summary>
    Private Sub change_row_values()
        Try
            Dim dr As DataRow = gvTranslations.GetFocusedDataRow()

            intFocused_row = gvTranslations.FocusedRowHandle
            strFocused_text = IIf(IsDBNull(dr("to_lang")), "", dr("to_lang"))


        Catch ex As Exception
            logg("Error in ucFensavo_translations - change_row_values, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The same button starts and stops "translate all"; each start begins again at row handle 0.
    ''' </summary>
    Private Sub btnTranslate_all_Click(sender As Object, e As EventArgs) Handles btnTranslate_all.Click
        Try
            If tmrUpdate_translation.Enabled Then
                tmrUpdate_translation.Stop()
            Else
                translate_all_iteration_counter = 0
                tmrUpdate_translation.Start()
            End If

        Catch ex As Exception
            logg("Error in ucFensavo_translations - btnTranslate_all_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub tmrUpdate_translation_Tick() Handles tmrUpdate_translation.Tick
        Try

            If translate_all_iteration_counter < gvTranslations.RowCount Then

                Dim from_lang As String = CType(cmbLanguage_from.SelectedItem, TextToValue).value
                Dim to_lang As String = CType(cmbLanguage_to.SelectedItem, TextToValue).value

                Dim from_text_row As String = ""
                Dim to_text_row As String = ""


                Dim dr As DataRow
                ' The counter is decremented first so the loop's first increment examines the row
                ' at the counter itself.
                translate_all_iteration_counter -= 1

                ' Moves past rows where both texts are filled and stops at the first row with an
                ' empty side. For example, if rows 0 and 1 are filled and row 2 has no to_lang, it
                ' stops at 2.
                Do
                    translate_all_iteration_counter += 1
                    dr = gvTranslations.GetDataRow(translate_all_iteration_counter)
                    from_text_row = IIf(IsDBNull(dr("from_lang")), "", dr("from_lang"))
                    to_text_row = IIf(IsDBNull(dr("to_lang")), "", dr("to_lang"))

                Loop While translate_all_iteration_counter < gvTranslations.RowCount And from_text_row <> "" And to_text_row <> ""


                ' The timer stops on its own once the scan reaches the last row.
                If translate_all_iteration_counter < gvTranslations.RowCount Then
                    get_translation(from_text_row, to_text_row, from_lang, to_lang, dr)


                Else

                    tmrUpdate_translation.Stop()
                End If


            Else
                tmrUpdate_translation.Stop()
            End If

        Catch ex As Exception
            logg("Error in ucFensavo_translations - tmrUpdate_translation_Tick, message: " & ex.Message)
            tmrUpdate_translation.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' The counter moves past this row, or stays when the row has left the filtered view, so the
    ''' next tick starts after this row. Rows with
    ''' an empty source are passed over untranslated.
    ''' </summary>
    Private Sub get_translation(from_text As String, to_text As String, from_lang As String, to_lang As String, row As DataRow)

        If from_text <> "" And to_text = "" Then
            ' Focusing the row raises FocusedRowChanged, which records the previously translated
            ' row in list and saves this row's empty text as its baseline. The translation written
            ' below is then saved by a later focus move or by the update button.
            gvTranslations.FocusedRowHandle = translate_all_iteration_counter

            to_text = translate_word(from_text, from_lang, to_lang)
            row("to_lang") = to_text
            If gvTranslations.GetDataRow(translate_all_iteration_counter) Is row Then
                translate_all_iteration_counter += 1
            End If
            ' After each translation the tick interval becomes 500 ms, so the service gets one
            ' request per tick.
            tmrUpdate_translation.Interval = 500

        Else
            translate_all_iteration_counter += 1

        End If

    End Sub
#End Region


End Class
