' Sets up the checklist administration control and fills its lookup lists. The constructor ties a
' layout handler to the lines grid. reset then runs every list loader before loading the checklist
' and clearing the line editor. Each loader rebuilds a combo box from translated texts or from a
' web-service dataset. Most lists begin with a placeholder, translation 4475 in angle brackets,
' keyed -1 or an empty string so that "nothing chosen" has its own value. Checklist_line_id
' doubles as the edit state and switches the save button.
Imports dratenex.modLogin
Imports dratenex.modShared
Imports Newtonsoft.Json

Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

Imports DevExpress.Utils.Extensions
Imports DevExpress.Office
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.Spreadsheet

Imports DevExpress.XtraRichEdit
Imports DevExpress.Data.Linq.Helpers
Imports DevExpress.XtraBars.ViewInfo

Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' -1 means no checklist is selected; record numbers from the service are compared against this
    ''' sentinel.
    ''' </summary>
    Private intChecklist_id As Integer = -1
    ''' <summary>
    ''' Backing field for Checklist_line_id. Set it through the property so the buttons stay in step
    ''' with it.
    ''' </summary>
    Private intChecklist_line_id As Integer = -1
    Private pdf_Picker As New ucPDF_picker
    Private ttTranslate_Table As New Translate_Tables
    ''' <summary>
    ''' -1 marks that no multi-condition record is linked.
    ''' </summary>
    Private intMulti_condition_record_link As Integer = -1
    ''' <summary>
    ''' WithEvents lets this class handle events raised by the shared data manager from usFensavo
    ''' rather than by a private instance.
    ''' </summary>
    Private WithEvents dmDataManager As clsDataManager = usFensavo.dataManager
    ''' <summary>
    ''' Data object containers, keyed by a string name, that are kept for the data manager.
    ''' </summary>
    Private dictDataManagerObjects As New Dictionary(Of String, clsDataObjectContainer)
    ''' <summary>
    ''' Stays -1 until a checklist record has been created.
    ''' </summary>
    Private CreatedChecklistRecord_no As Integer = -1

    ''' <summary>
    ''' Only btnSave depends on the value. It is disabled for -1, which means no saved line, because
    ''' there is nothing to overwrite. Save-as-new, delete and edit are enabled in both branches.
    ''' </summary>
    Public Property Checklist_line_id As Integer
        Get
            Return intChecklist_line_id
        End Get
        Set(value As Integer)
            intChecklist_line_id = value
            If intChecklist_line_id = -1 Then
                btnSave.Enabled = False
                btnSave_new.Enabled = True
                btnDelete_checklist.Enabled = True
                btnEdit.Enabled = True
            Else
                btnSave.Enabled = True
                btnSave_new.Enabled = True
                btnDelete_checklist.Enabled = True
                btnEdit.Enabled = True
            End If
        End Set
    End Property

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' The handler has to be built after InitializeComponent, because gcLines is created there
        ' and would still be Nothing before it.
        lhLayout_handler = New Layout_Handler(gcLines)
        lhLayout_handler.Owner = usFensavo.Username
        ' function_name and custom_overview_menu_name key the saved grid layouts, together with
        ' the owner set just above.
        lhLayout_handler.function_name = "admin_internal_activity_checklist"
        lhLayout_handler.custom_overview_menu_name = "admin_internal_activity_checklist"
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' A single Try wraps every step, so an exception in any loader skips all later loads. The
    ''' numbered logg markers show which step was the last to start.
    ''' </summary>
    Public Sub reset()
        Try
            logg("ucInternal_activity_checklist_admin, 1")
            load_verify_with()
            logg("ucInternal_activity_checklist_admin, 2")
            load_input_types()
            logg("ucInternal_activity_checklist_admin, 3")
            load_part_info_lists()
            logg("ucInternal_activity_checklist_admin, 4")
            load_process_value_groups()
            logg("ucInternal_activity_checklist_admin, 5")
            load_standard_value_types()
            logg("ucInternal_activity_checklist_admin, 6")
            load_value_calculations()

            logg("ucInternal_activity_checklist_admin, 7")
            ' The lookup lists are filled before the checklist is loaded and the lines are
            ' cleared.
            load_checklist()
            logg("ucInternal_activity_checklist_admin, 8")
            clear_lines()
            logg("ucInternal_activity_checklist_admin, 9")

            load_machines_to_list()
            logg("ucInternal_activity_checklist_admin, 10")
            load_activities()
            logg("ucInternal_activity_checklist_admin, 11")
            load_pallet_flag_fields()
            logg("ucInternal_activity_checklist_admin, 12")
            load_measurement_methods()
            logg("ucInternal_activity_checklist_admin, 12")
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - reset, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_pallet_flag_fields()
        Try
            cbeUpdate_pallet_flag_field.Properties.Items.Clear()
            ' The empty-string value is the choice that names no pallet field.
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(4475) & ">"))

            ' Each entry pairs a field name with its label. pallet_other_info_1 to _10 map to the
            ' consecutive translations 5922 to 5931.
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_1", tlFensavo.Tl(5922)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_2", tlFensavo.Tl(5923)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_3", tlFensavo.Tl(5924)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_4", tlFensavo.Tl(5925)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_5", tlFensavo.Tl(5926)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_6", tlFensavo.Tl(5927)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_7", tlFensavo.Tl(5928)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_8", tlFensavo.Tl(5929)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_9", tlFensavo.Tl(5930)))
            cbeUpdate_pallet_flag_field.Properties.Items.Add(New TextToValue("pallet_other_info_10", tlFensavo.Tl(5931)))

            cbeUpdate_pallet_flag_field.SelectedItem = ""
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_pallet_flag_fields, message: " & ex.Message)
        End Try
    End Sub
    Private Sub load_measurement_methods()
        Try
            Dim ds As DataSet = objwsAdmin.fensavo_get_measurement_methods(modShared.StrCompany_id, modShared.StrCompany_key)
            ' The list is cleared and refilled only when the service returns at least one table.
            ' Otherwise the items already in the combo box remain.
            If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
                cbeMeasurement_method.Properties.Items.Clear()
                cbeMeasurement_method.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4475) & ">"))
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim reference_no As Integer = dr("record_no")
                    ' A DBNull name becomes "", and rows with an empty name are skipped. Their
                    ' record_no never appears as a choice.
                    Dim reference_text As String = IIf(IsDBNull(dr("name")), "", dr("name"))
                    If reference_text <> "" Then cbeMeasurement_method.Properties.Items.Add(New TextToID(reference_no, reference_text))

                Next
                ' -1 matches the key of the placeholder added above.
                cbeMeasurement_method.SelectedItem = -1
            End If


        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_pallet_flag_fields, message: " & ex.Message)
        End Try

    End Sub
    Private Sub load_activities()

        Try
            Dim ds As DataSet = objwsAdmin.fensavo_get_internal_activities_3_0_S(modShared.StrCompany_id, modShared.StrCompany_key, True)
            ' Unlike load_measurement_methods, both lists are cleared and given their placeholder
            ' before the dataset is checked. An invalid result therefore leaves only the
            ' placeholder.
            cmbActivity_to_create_yes.Properties.Items.Clear()
            cmbActivity_to_create_no.Properties.Items.Clear()
            cmbActivity_to_create_yes.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4475) & ">"))
            cmbActivity_to_create_no.Properties.Items.Add(New TextToID(-1, "<" & tlFensavo.Tl(4475) & ">"))
            If ds_is_valid(ds) = True Then
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim record_no As Integer = dr("record_no")
                    Dim activity_name As String = IIf(IsDBNull(dr("description")), "", dr("description"))
                    If activity_name <> "" Then
                        ' The yes and no combo boxes always receive identical entries, so either
                        ' outcome can point at any activity.
                        cmbActivity_to_create_yes.Properties.Items.Add(New TextToID(record_no, activity_name))
                        cmbActivity_to_create_no.Properties.Items.Add(New TextToID(record_no, activity_name))
                    End If
                Next
            End If


            cmbActivity_to_create_yes.SelectedItem = -1
            cmbActivity_to_create_no.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_activities, message: " & ex.Message)
        End Try
    End Sub



    ''' <summary>
    ''' Entries are listed in display order, not by key. The numeric IDs run 8, 7, 0, 1 to 6, 9, 11,
    ''' 10, 12, so read a selection by its ID, never by its position.
    ''' </summary>
    Private Sub load_input_types()
        Try
            cbxInput_type.Items.Clear()
            cbxInput_type.Items.Add(New TextToID(8, tlFensavo.Tl(4357)))
            cbxInput_type.Items.Add(New TextToID(7, tlFensavo.Tl(4299)))
            cbxInput_type.Items.Add(New TextToID(0, tlFensavo.Tl(327)))
            ' Keys 1 and 2 share the same two-part label and differ only in the third translated
            ' word.
            cbxInput_type.Items.Add(New TextToID(1, tlFensavo.Tl(4907) & "/" & tlFensavo.Tl(4908) & " " & tlFensavo.Tl(3322)))
            cbxInput_type.Items.Add(New TextToID(2, tlFensavo.Tl(4907) & "/" & tlFensavo.Tl(4908) & " " & tlFensavo.Tl(3323)))
            cbxInput_type.Items.Add(New TextToID(3, tlFensavo.Tl(3325)))
            cbxInput_type.Items.Add(New TextToID(4, tlFensavo.Tl(3324)))
            ' Keys 5 and 6 show the date-time format in the label, with and without seconds.
            cbxInput_type.Items.Add(New TextToID(5, tlFensavo.Tl(3364) & " - yyyy-MM-dd HH:mm:ss"))
            cbxInput_type.Items.Add(New TextToID(6, tlFensavo.Tl(3364) & " - yyyy-MM-dd HH:mm"))
            cbxInput_type.Items.Add(New TextToID(9, tlFensavo.Tl(5846)))
            cbxInput_type.Items.Add(New TextToID(11, tlFensavo.Tl(5850)))
            cbxInput_type.Items.Add(New TextToID(10, tlFensavo.Tl(460)))
            cbxInput_type.Items.Add(New TextToID(12, tlFensavo.Tl(6514)))
            cbxInput_type.SelectedItem = 0
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_input_types, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' One shared loader fills the five limit combo boxes and the condition source combo box. All
    ''' six therefore offer the same part-information choices.
    ''' </summary>
    Private Sub load_part_info_lists()
        load_part_infor_combobox(cbeParts_upper_reasonable_limit)
        load_part_infor_combobox(cbeParts_upper_limit)
        load_part_infor_combobox(cbeParts_nominal_limit)
        load_part_infor_combobox(cbeParts_lower_limit)
        load_part_infor_combobox(cbeParts_lower_reasonable_limit)
        load_part_infor_combobox(cbeCondition_from_part_info)
    End Sub
End Class
