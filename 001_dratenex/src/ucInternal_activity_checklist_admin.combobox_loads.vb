' Fills the admin control's choice lists. Some lists are fixed, built from numeric IDs paired with
' text from tlFensavo.Tl. Others come from machine, part and tool tables. Each load_* method that
' calls dmDataManager.loadData only requests data; the matching *_to_list method then reads the
' dsMachines, dtPart_no or dtTool_id field and copies its rows into both a single-choice editor
' and a checked multi-choice editor. Every list is cleared before it is filled, so a repeated call
' rebuilds it rather than appending duplicates. Most methods catch exceptions and pass the message
' to logg. load_part_infor_combobox and add_machines_to_grid_look_up do not, so their exceptions
' reach the caller.
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ucInternal_activity_checklist_admin
    Inherits System.Windows.Forms.UserControl

    'Common data tables

#Region "Private subs"

#Region "Load comboboxes"
    ''' <summary>
    ''' Fills any passed combo box with 101 fixed entries: ID -1 followed by IDs 1 to 100. Each
    ''' caption comes from tlFensavo.Tl using a number that rises in step with the ID within three
    ''' blocks. There is no Try here, so a failure in Tl or TextToID reaches the caller with the
    ''' list partly filled.
    ''' </summary>
    Private Sub load_part_infor_combobox(ByRef comboBox As ComboBoxEdit)
        comboBox.Properties.Items.Clear()

        ' ID -1 sits outside the 1 to 100 range and is listed first.
        comboBox.Properties.Items.Add(New TextToID(-1, tlFensavo.Tl(6325)))
        ' IDs 1 to 10 use caption number ID + 2296, so ID 1 takes 2297 and ID 10 takes 2306.
        comboBox.Properties.Items.Add(New TextToID(1, tlFensavo.Tl(2297)))
        comboBox.Properties.Items.Add(New TextToID(2, tlFensavo.Tl(2298)))
        comboBox.Properties.Items.Add(New TextToID(3, tlFensavo.Tl(2299)))
        comboBox.Properties.Items.Add(New TextToID(4, tlFensavo.Tl(2300)))
        comboBox.Properties.Items.Add(New TextToID(5, tlFensavo.Tl(2301)))
        comboBox.Properties.Items.Add(New TextToID(6, tlFensavo.Tl(2302)))
        comboBox.Properties.Items.Add(New TextToID(7, tlFensavo.Tl(2303)))
        comboBox.Properties.Items.Add(New TextToID(8, tlFensavo.Tl(2304)))
        comboBox.Properties.Items.Add(New TextToID(9, tlFensavo.Tl(2305)))
        comboBox.Properties.Items.Add(New TextToID(10, tlFensavo.Tl(2306)))

        ' IDs 11 to 25 use caption number ID + 4601, so ID 11 takes 4612 and ID 25 takes 4626.
        comboBox.Properties.Items.Add(New TextToID(11, tlFensavo.Tl(4612)))
        comboBox.Properties.Items.Add(New TextToID(12, tlFensavo.Tl(4613)))
        comboBox.Properties.Items.Add(New TextToID(13, tlFensavo.Tl(4614)))
        comboBox.Properties.Items.Add(New TextToID(14, tlFensavo.Tl(4615)))
        comboBox.Properties.Items.Add(New TextToID(15, tlFensavo.Tl(4616)))
        comboBox.Properties.Items.Add(New TextToID(16, tlFensavo.Tl(4617)))
        comboBox.Properties.Items.Add(New TextToID(17, tlFensavo.Tl(4618)))
        comboBox.Properties.Items.Add(New TextToID(18, tlFensavo.Tl(4619)))
        comboBox.Properties.Items.Add(New TextToID(19, tlFensavo.Tl(4620)))
        comboBox.Properties.Items.Add(New TextToID(20, tlFensavo.Tl(4621)))
        comboBox.Properties.Items.Add(New TextToID(21, tlFensavo.Tl(4622)))
        comboBox.Properties.Items.Add(New TextToID(22, tlFensavo.Tl(4623)))
        comboBox.Properties.Items.Add(New TextToID(23, tlFensavo.Tl(4624)))
        comboBox.Properties.Items.Add(New TextToID(24, tlFensavo.Tl(4625)))
        comboBox.Properties.Items.Add(New TextToID(25, tlFensavo.Tl(4626)))

        ' IDs 26 to 100 use caption number ID + 6324, so ID 26 takes 6350 and ID 100 takes 6424.
        ' Adding an ID 101 here would break the run unless its caption number is 6425.
        comboBox.Properties.Items.Add(New TextToID(26, tlFensavo.Tl(6350)))
        comboBox.Properties.Items.Add(New TextToID(27, tlFensavo.Tl(6351)))
        comboBox.Properties.Items.Add(New TextToID(28, tlFensavo.Tl(6352)))
        comboBox.Properties.Items.Add(New TextToID(29, tlFensavo.Tl(6353)))
        comboBox.Properties.Items.Add(New TextToID(30, tlFensavo.Tl(6354)))
        comboBox.Properties.Items.Add(New TextToID(31, tlFensavo.Tl(6355)))
        comboBox.Properties.Items.Add(New TextToID(32, tlFensavo.Tl(6356)))
        comboBox.Properties.Items.Add(New TextToID(33, tlFensavo.Tl(6357)))
        comboBox.Properties.Items.Add(New TextToID(34, tlFensavo.Tl(6358)))
        comboBox.Properties.Items.Add(New TextToID(35, tlFensavo.Tl(6359)))
        comboBox.Properties.Items.Add(New TextToID(36, tlFensavo.Tl(6360)))
        comboBox.Properties.Items.Add(New TextToID(37, tlFensavo.Tl(6361)))
        comboBox.Properties.Items.Add(New TextToID(38, tlFensavo.Tl(6362)))
        comboBox.Properties.Items.Add(New TextToID(39, tlFensavo.Tl(6363)))
        comboBox.Properties.Items.Add(New TextToID(40, tlFensavo.Tl(6364)))
        comboBox.Properties.Items.Add(New TextToID(41, tlFensavo.Tl(6365)))
        comboBox.Properties.Items.Add(New TextToID(42, tlFensavo.Tl(6366)))
        comboBox.Properties.Items.Add(New TextToID(43, tlFensavo.Tl(6367)))
        comboBox.Properties.Items.Add(New TextToID(44, tlFensavo.Tl(6368)))
        comboBox.Properties.Items.Add(New TextToID(45, tlFensavo.Tl(6369)))
        comboBox.Properties.Items.Add(New TextToID(46, tlFensavo.Tl(6370)))
        comboBox.Properties.Items.Add(New TextToID(47, tlFensavo.Tl(6371)))
        comboBox.Properties.Items.Add(New TextToID(48, tlFensavo.Tl(6372)))
        comboBox.Properties.Items.Add(New TextToID(49, tlFensavo.Tl(6373)))
        comboBox.Properties.Items.Add(New TextToID(50, tlFensavo.Tl(6374)))
        comboBox.Properties.Items.Add(New TextToID(51, tlFensavo.Tl(6375)))
        comboBox.Properties.Items.Add(New TextToID(52, tlFensavo.Tl(6376)))
        comboBox.Properties.Items.Add(New TextToID(53, tlFensavo.Tl(6377)))
        comboBox.Properties.Items.Add(New TextToID(54, tlFensavo.Tl(6378)))
        comboBox.Properties.Items.Add(New TextToID(55, tlFensavo.Tl(6379)))
        comboBox.Properties.Items.Add(New TextToID(56, tlFensavo.Tl(6380)))
        comboBox.Properties.Items.Add(New TextToID(57, tlFensavo.Tl(6381)))
        comboBox.Properties.Items.Add(New TextToID(58, tlFensavo.Tl(6382)))
        comboBox.Properties.Items.Add(New TextToID(59, tlFensavo.Tl(6383)))
        comboBox.Properties.Items.Add(New TextToID(60, tlFensavo.Tl(6384)))
        comboBox.Properties.Items.Add(New TextToID(61, tlFensavo.Tl(6385)))
        comboBox.Properties.Items.Add(New TextToID(62, tlFensavo.Tl(6386)))
        comboBox.Properties.Items.Add(New TextToID(63, tlFensavo.Tl(6387)))
        comboBox.Properties.Items.Add(New TextToID(64, tlFensavo.Tl(6388)))
        comboBox.Properties.Items.Add(New TextToID(65, tlFensavo.Tl(6389)))
        comboBox.Properties.Items.Add(New TextToID(66, tlFensavo.Tl(6390)))
        comboBox.Properties.Items.Add(New TextToID(67, tlFensavo.Tl(6391)))
        comboBox.Properties.Items.Add(New TextToID(68, tlFensavo.Tl(6392)))
        comboBox.Properties.Items.Add(New TextToID(69, tlFensavo.Tl(6393)))
        comboBox.Properties.Items.Add(New TextToID(70, tlFensavo.Tl(6394)))
        comboBox.Properties.Items.Add(New TextToID(71, tlFensavo.Tl(6395)))
        comboBox.Properties.Items.Add(New TextToID(72, tlFensavo.Tl(6396)))
        comboBox.Properties.Items.Add(New TextToID(73, tlFensavo.Tl(6397)))
        comboBox.Properties.Items.Add(New TextToID(74, tlFensavo.Tl(6398)))
        comboBox.Properties.Items.Add(New TextToID(75, tlFensavo.Tl(6399)))
        comboBox.Properties.Items.Add(New TextToID(76, tlFensavo.Tl(6400)))
        comboBox.Properties.Items.Add(New TextToID(77, tlFensavo.Tl(6401)))
        comboBox.Properties.Items.Add(New TextToID(78, tlFensavo.Tl(6402)))
        comboBox.Properties.Items.Add(New TextToID(79, tlFensavo.Tl(6403)))
        comboBox.Properties.Items.Add(New TextToID(80, tlFensavo.Tl(6404)))
        comboBox.Properties.Items.Add(New TextToID(81, tlFensavo.Tl(6405)))
        comboBox.Properties.Items.Add(New TextToID(82, tlFensavo.Tl(6406)))
        comboBox.Properties.Items.Add(New TextToID(83, tlFensavo.Tl(6407)))
        comboBox.Properties.Items.Add(New TextToID(84, tlFensavo.Tl(6408)))
        comboBox.Properties.Items.Add(New TextToID(85, tlFensavo.Tl(6409)))
        comboBox.Properties.Items.Add(New TextToID(86, tlFensavo.Tl(6410)))
        comboBox.Properties.Items.Add(New TextToID(87, tlFensavo.Tl(6411)))
        comboBox.Properties.Items.Add(New TextToID(88, tlFensavo.Tl(6412)))
        comboBox.Properties.Items.Add(New TextToID(89, tlFensavo.Tl(6413)))
        comboBox.Properties.Items.Add(New TextToID(90, tlFensavo.Tl(6414)))
        comboBox.Properties.Items.Add(New TextToID(91, tlFensavo.Tl(6415)))
        comboBox.Properties.Items.Add(New TextToID(92, tlFensavo.Tl(6416)))
        comboBox.Properties.Items.Add(New TextToID(93, tlFensavo.Tl(6417)))
        comboBox.Properties.Items.Add(New TextToID(94, tlFensavo.Tl(6418)))
        comboBox.Properties.Items.Add(New TextToID(95, tlFensavo.Tl(6419)))
        comboBox.Properties.Items.Add(New TextToID(96, tlFensavo.Tl(6420)))
        comboBox.Properties.Items.Add(New TextToID(97, tlFensavo.Tl(6421)))
        comboBox.Properties.Items.Add(New TextToID(98, tlFensavo.Tl(6422)))
        comboBox.Properties.Items.Add(New TextToID(99, tlFensavo.Tl(6423)))
        comboBox.Properties.Items.Add(New TextToID(100, tlFensavo.Tl(6424)))

        comboBox.SelectedItem = -1
    End Sub
    ''' <summary>
    ''' Builds the four standard value type choices, IDs 0 to 3, and preselects 0. Only the ID 0
    ''' caption is wrapped in angle brackets, which is the same marking used for the blank entries
    ''' in the machine, part and tool lists. A caught exception is only logged, so the list may be
    ''' left with fewer than four items.
    ''' </summary>
    Private Sub load_standard_value_types()
        Try
            cbxStandard_value_type.Items.Clear()

            cbxStandard_value_type.Items.Add(New TextToID(0, "<" & tlFensavo.Tl(580) & ">"))
            cbxStandard_value_type.Items.Add(New TextToID(1, tlFensavo.Tl(1650)))
            cbxStandard_value_type.Items.Add(New TextToID(2, tlFensavo.Tl(4521)))
            cbxStandard_value_type.Items.Add(New TextToID(3, tlFensavo.Tl(4522)))

            cbxStandard_value_type.SelectedItem = 0

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_standard_value_types, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds three verify choices with IDs -1, 0 and 1. Code that reads the selection must
    ''' therefore treat -1 as a valid ID, not as a missing index.
    ''' </summary>
    Private Sub load_verify_with()
        Try
            cbxVerify_with.Items.Clear()
            cbxVerify_with.Items.Add(New TextToID(-1, tlFensavo.Tl(580)))
            cbxVerify_with.Items.Add(New TextToID(0, tlFensavo.Tl(1594)))
            cbxVerify_with.Items.Add(New TextToID(1, tlFensavo.Tl(67)))
            cbxVerify_with.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_verify_with, message: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds three value calculation choices with IDs 0 to 2 and preselects 0. The logged text
    ''' names load_input_types, so search the log for that name when tracing failures here.
    ''' </summary>
    Private Sub load_value_calculations()
        Try
            cbxValue_calculation.Items.Clear()

            cbxValue_calculation.Items.Add(New TextToID(0, tlFensavo.Tl(580)))
            cbxValue_calculation.Items.Add(New TextToID(1, tlFensavo.Tl(3137)))
            cbxValue_calculation.Items.Add(New TextToID(2, tlFensavo.Tl(3792)))

            cbxValue_calculation.SelectedItem = 0

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_input_types, message: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Load machines"
    ''' <summary>
    ''' Only asks dmDataManager to load machine data and fills no editor. load_machines_to_list
    ''' reads dsMachines, so it yields machine rows only once that field holds data.
    ''' </summary>
    Private Sub load_machines()
        Try
            dmDataManager.loadData(clsData.enmDataType.Machine)

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_machines, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the checked multi-machine list from the first table of dsMachines. If dsMachines is
    ''' Nothing, only the blank entry remains. If it has no table, the exception is logged and the
    ''' list again holds only the blank entry.
    ''' </summary>
    Private Sub load_machines_to_list()
        Try
            cmbMulti_condition_machines.Properties.Items.Clear()
            ' The blank entry has the value "" and is added with True as the second argument, so
            ' it starts out checked.
            cmbMulti_condition_machines.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(570) & ">"), True)

            Dim object_no As String

            Dim object_description As String

            If dsMachines IsNot Nothing Then
                For Each drRow As DataRow In dsMachines.Tables(0).Rows

                    ' IIf evaluates both branches, so the IsDBNull test is what turns a DBNull
                    ' into "" before the String conversion.
                    object_no = IIf(IsDBNull(drRow("object_no")), "", drRow("object_no"))

                    object_description = IIf(IsDBNull(drRow("object_description")), "", drRow("object_description"))

                    ' A row is skipped if either its number or its description is empty. A machine
                    ' with no description therefore never appears, even though its number is set.
                    If Not String.IsNullOrEmpty(object_no) AndAlso Not String.IsNullOrEmpty(object_description) Then
                        ' The value is the bare object number and the caption joins number and
                        ' description. For example, "A12" and "Press" give "A12 - Press".
                        cmbMulti_condition_machines.Properties.Items.Add(New TextToValue(object_no, object_no & " - " & object_description))
                    End If

                Next
            End If

            ' Resets the single-machine editor to an empty value so it does not keep a choice from
            ' before the rebuild.
            cmbCondition_machine_id.EditValue = ""

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_machines_to_list, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Binds the passed search look-up to the machine table through a new DataView and shows two
    ''' columns. At the end it disables cmbCondition_machine_id, whichever editor was passed. The
    ''' passed DataSet is changed in place, because its first table gains a column and a leading
    ''' row.
    ''' </summary>
    Private Sub add_machines_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsMachines As DataSet)

        'Add Tool display member + add a blank choice
        If ds_is_valid(dsMachines) AndAlso Not dsMachines.Tables(0).Columns.Contains("tool_display_member") Then
            ' Runs only when the display column is absent. This ensures a second call with the
            ' same DataSet neither inserts a second blank row nor adds the column twice.
            dsMachines.Tables(0).Columns.Add("tool_display_member", GetType(String))

            ' The blank row goes in at index 0 so it heads the popup. Its object_no is the
            ' angle-bracketed text rather than "", so choosing it sets that text as the editor
            ' value.
            Dim drNew As DataRow = dsMachines.Tables(0).NewRow
            drNew("object_no") = "<" & tlFensavo.Tl(570) & ">"
            drNew("object_description") = ""
            dsMachines.Tables(0).Rows.InsertAt(drNew, 0)

            For Each drRow As DataRow In dsMachines.Tables(0).Rows
                ' Every row, including the blank one, gets the display text number + ": " +
                ' description. For example, "A12" and "Press" give "A12: Press", and the blank row
                ' ends in ": ".
                drRow("tool_display_member") = IIf(IsDBNull(drRow("object_no")), "", drRow("object_no")) & ": " & IIf(IsDBNull(drRow("object_description")), "", drRow("object_description"))
            Next

        End If

        With sleSearch_look_up_edit
            'Clear any previous settings
            .Properties.DataSource = Nothing
            ' With auto-population off, only the two columns added below appear, so the new
            ' tool_display_member column stays hidden in the popup.
            .Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False

            'Assign settings to grid look up
            .Properties.DataSource = New DataView(dsMachines.Tables(0))
            ' The editor shows the combined text but stores object_no as its value, so code
            ' reading EditValue gets the bare machine number.
            .Properties.DisplayMember = "tool_display_member"
            .Properties.ValueMember = "object_no"

            'Add columns
            .Properties.PopupView.Columns.Clear()

            ' The columns are cleared first, so repeated binding does not stack duplicate Id and
            ' Description columns.
            Dim col1 As GridColumn = .Properties.PopupView.Columns.AddField("object_no")
            col1.VisibleIndex = 0
            col1.Caption = "Id"

            Dim col2 As GridColumn = .Properties.PopupView.Columns.AddField("object_description")
            col2.VisibleIndex = 1
            col2.Caption = "Description"

            .Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit
            ' The popup is twice the editor's width, capped at this control's width. For example,
            ' an editor 200 wide inside a control 350 wide gives min(400, 350) = 350.
            .Properties.PopupFormWidth = Math.Min(.Width * 2, Me.Width)
        End With

        'Disable combobox
        cmbCondition_machine_id.Enabled = False

    End Sub
#End Region

#Region "Load parts"
    ''' <summary>
    ''' Only asks dmDataManager to load part data. load_parts_to_list reads dtPart_no to fill the
    ''' editors.
    ''' </summary>
    Private Sub load_parts()
        Try
            dmDataManager.loadData(clsData.enmDataType.Part)

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_parts, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Fills both the single part editor, with plain strings, and the checked multi-part editor,
    ''' whose blank "" entry starts checked. A part number becomes both the value and the caption.
    ''' Rows are not deduplicated, so a repeated part_no appears twice.
    ''' </summary>
    Private Sub load_parts_to_list()
        Try
            cmbCondition_part_no.Items.Clear()
            cmbMulti_condition_part_no.Properties.Items.Clear()
            cmbMulti_condition_part_no.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(570) & ">"), True)

            Dim part_no As String

            If dtPart_no IsNot Nothing Then
                For Each drRow As DataRow In dtPart_no.Rows

                    part_no = IIf(IsDBNull(drRow("part_no")), "", drRow("part_no"))

                    ' Empty or DBNull part numbers are skipped in both editors, which keeps the
                    ' two lists holding the same part numbers.
                    If Not String.IsNullOrEmpty(part_no) Then
                        cmbCondition_part_no.Items.Add(part_no)
                        cmbMulti_condition_part_no.Properties.Items.Add(New TextToValue(part_no, part_no))
                    End If

                Next
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_parts_to_list, message: " & ex.Message)

        End Try
    End Sub
#End Region

#Region "Load tools"
    ''' <summary>
    ''' Only asks dmDataManager to load tool data. load_tools_to_list reads dtTool_id to fill the
    ''' editors.
    ''' </summary>
    Private Sub load_tools()
        Try
            dmDataManager.loadData(clsData.enmDataType.Tool)

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_tools, message: " & ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as load_parts_to_list for tool IDs. It clears both editors, adds the
    ''' checked blank entry, then adds each non-empty tool_id to both editors without deduplication.
    ''' </summary>
    Private Sub load_tools_to_list()
        Try
            cmbCondition_tool_id.Items.Clear()
            cmbMulti_condition_tool_id.Properties.Items.Clear()
            cmbMulti_condition_tool_id.Properties.Items.Add(New TextToValue("", "<" & tlFensavo.Tl(570) & ">"), True)

            Dim tool_id As String

            If dtTool_id IsNot Nothing Then
                For Each drRow As DataRow In dtTool_id.Rows

                    tool_id = IIf(IsDBNull(drRow("tool_id")), "", drRow("tool_id"))

                    If Not String.IsNullOrEmpty(tool_id) Then
                        cmbCondition_tool_id.Items.Add(tool_id)
                        cmbMulti_condition_tool_id.Properties.Items.Add(New TextToValue(tool_id, tool_id))
                    End If

                Next
            End If

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_tools_to_list, message: " & ex.Message)

        End Try
    End Sub
#End Region

#Region "Load part_type"
    ''' <summary>
    ''' Only asks dmDataManager to load part type data. No editor in this file is filled from it.
    ''' </summary>
    Private Sub load_part_type()
        Try
            dmDataManager.loadData(clsData.enmDataType.PartType)

        Catch ex As Exception
            logg("Exception in ucInternal_activity_checklist_admin - load_part_type, message: " & ex.Message)

        End Try
    End Sub
#End Region

#End Region

End Class
