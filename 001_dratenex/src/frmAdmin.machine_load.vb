' Prepares the machine administration page of frmAdmin by binding its lookup controls to master
' data, filling its fixed-choice boxes with coded entries, and loading the machine list last.
' Binding works in three steps: a clsDataObjectContainer is created for a control, it is
' registered in dictDataManagerObjects under the control's Name, and DataManager.loadData is then
' called for that container's data type. Each registration sits behind a ContainsKey check, so a
' repeated call to load_machine_2 reuses the containers already registered and only reloads the
' data. When a helper loader fails, the form is disabled but the method keeps running, while an
' exception ends it early and is only logged and reported.
Imports DevExpress.Utils.Paint
Imports System.ComponentModel
Imports DevExpress.XtraCharts.FunctionArguments
Imports DevExpress.XtraReports.Parameters
Imports Microsoft.Office.Interop
Imports System.Net.Http

Imports Newtonsoft.Json.Linq

Imports alcvari.CVARI_ERROR
Imports alcvari
Imports System.Data.SqlClient

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the whole setup inside one Try block in a fixed order. For each data type, the
    ''' containers for that type are registered first and DataManager.loadData is called for it
    ''' afterwards. The Machine type has the most containers (the grid, the eight remap boxes, the
    ''' scrap machine box, the four template boxes and the planning resource box), and it is loaded
    ''' only at the very end. Keep any new registration above the loadData call for its type, as the
    ''' other registrations are.
    ''' </summary>
    Private Sub load_machine_2()
        Try
            ' The key is the control's Name. On a repeat call the container created the first time
            ' is kept, with its original options, and none of the property assignments in the
            ' block run again.
            If Me.dictDataManagerObjects.ContainsKey(Me.gcMachines.Name) = False Then
                'ej hozzaadva  eddig
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.gcMachines.Name, clsDataObjectContainer.enmContainerType.GridControl, clsData.enmDataType.Machine)
                ' The grid is linked to its container here, but its Machine data arrives only
                ' through the final loadData call, after all the other Machine-type containers
                ' exist.
                clsDataObjectContainer.setContainer(Me.gcMachines)
                Me.dictDataManagerObjects.Add(Me.gcMachines.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_department.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_department.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Department)
                clsDataObjectContainer.setContainer(Me.cmbMachine_department)
                ' skipSelection is set here and on every other container this method creates; only
                ' the grid container goes without it.
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_department.Name, clsDataObjectContainer)
            End If
            ' Department data is loaded right after its only container is registered, and the
            ' department box gets no none entry.
            Me.DataManager.loadData(clsData.enmDataType.Department)

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_category.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_category.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Category)
                clsDataObjectContainer.setContainer(Me.cmbMachine_category)
                clsDataObjectContainer.skipSelection = True
                ' AddNone gives the box one extra choice besides the loaded categories. Its text
                ' is translation 580, the same text used by the zone box and by the -1 entry of
                ' the force-stop box.
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(580)
                Me.dictDataManagerObjects.Add(Me.cmbMachine_category.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.Category)

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_zone.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_zone.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Zone)
                clsDataObjectContainer.setContainer(Me.cmbMachine_zone)
                clsDataObjectContainer.skipSelection = True
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(580)
                Me.dictDataManagerObjects.Add(Me.cmbMachine_zone.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.Zone)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_reset_stopreason_code.Name) = False Then
                ' The reset stop-reason box is filled from FunctionCode data, not StopReason data,
                ' and it offers only the loaded codes, with no none entry.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_reset_stopreason_code.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.FunctionCode)
                clsDataObjectContainer.setContainer(Me.cmbMachine_reset_stopreason_code)
                clsDataObjectContainer.skipSelection = True

                Me.dictDataManagerObjects.Add(Me.cmbMachine_reset_stopreason_code.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.FunctionCode)

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachines_automatic_stop_reasin_morder_zero.Name) = False Then
                ' This StopReason container and the next two have no loadData of their own. The
                ' single StopReason load after the third registration serves all three, so a
                ' fourth StopReason control belongs above that call.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachines_automatic_stop_reasin_morder_zero.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopReason)
                clsDataObjectContainer.setContainer(Me.cmbMachines_automatic_stop_reasin_morder_zero)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachines_automatic_stop_reasin_morder_zero.Name, clsDataObjectContainer)
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_automatic_stopreason.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_automatic_stopreason.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopReason)
                clsDataObjectContainer.setContainer(Me.cmbMachine_automatic_stopreason)
                clsDataObjectContainer.AddNone = True
                ' This box differs from the one above only in NoneValue, which is set explicitly
                ' to an empty string; the box above keeps whatever default the container class
                ' has.
                clsDataObjectContainer.NoneValue = ""
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_automatic_stopreason.Name, clsDataObjectContainer)
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cbxShort_stop_autocode.Name) = False Then
                ' This box has no none entry, unlike the two automatic stop-reason boxes above.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cbxShort_stop_autocode.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopReason)
                clsDataObjectContainer.setContainer(Me.cbxShort_stop_autocode)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cbxShort_stop_autocode.Name, clsDataObjectContainer)
            End If
            ' One StopReason load covers the three containers registered above it.
            Me.DataManager.loadData(clsData.enmDataType.StopReason)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_site.Name) = False Then
                ' Site and calendar each get a none entry but set neither NoneDescription nor
                ' NoneValue, so both use the container's defaults.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_site.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Site)
                clsDataObjectContainer.setContainer(Me.cmbMachine_site)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_site.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.Site)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_calendar.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_calendar.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Calendar)
                clsDataObjectContainer.setContainer(Me.cmbMachine_calendar)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_calendar.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.Calendar)

            ' The fixed lists are rebuilt on every call. Clearing first keeps repeated calls from
            ' appending duplicate entries. Each entry is a numeric code, then " : ", then the
            ' translated label; for example, the second entry is "2 : " followed by text 7108.
            Me.cmbMachine_order_qty_calc.Items.Clear()
            Me.cmbMachine_order_qty_calc.Items.Add("1 : " & tlFensavo.Tl(7107))
            Me.cmbMachine_order_qty_calc.Items.Add("2 : " & tlFensavo.Tl(7108))
            Me.cmbMachine_order_qty_calc.Items.Add("3 : " & tlFensavo.Tl(7109))

            ' The default entry is chosen by its full display string, so this string must be built
            ' exactly as the second Add above builds it. If the separator or the text number
            ' changes in only one place, the string no longer matches the entry.
            Me.cmbMachine_order_qty_calc.SelectedItem = "2 : " & tlFensavo.Tl(7108)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_stop_category.Name) = False Then
                ' The stop and scrap reason category boxes use AddAll rather than AddNone, and
                ' they are the only two containers in this method that do.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_stop_category.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.StopReasonCategory)
                clsDataObjectContainer.setContainer(Me.cmbMachine_stop_category)
                clsDataObjectContainer.AddAll = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_stop_category.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.StopReasonCategory)

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_scrap_category.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_scrap_category.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ScrapReasonCategory)
                clsDataObjectContainer.setContainer(Me.cmbMachine_scrap_category)
                clsDataObjectContainer.AddAll = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_scrap_category.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.ScrapReasonCategory)
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_checklist.Name) = False Then
                ' The checklist box has a none entry and is filled from InternalActivityChecklist
                ' data right after registration.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_checklist.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.InternalActivityChecklist)
                clsDataObjectContainer.setContainer(Me.cmbMachine_checklist)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_checklist.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.InternalActivityChecklist)

            ' The cycle calculation method codes run from 1 to 3. No default is set here, unlike
            ' the order quantity and cycle time unit boxes.
            Me.cmbMachine_cycle_calculate_method.Items.Clear()
            Me.cmbMachine_cycle_calculate_method.Items.Add("1 : " & tlFensavo.Tl(1056))
            Me.cmbMachine_cycle_calculate_method.Items.Add("2 : " & tlFensavo.Tl(1057))
            Me.cmbMachine_cycle_calculate_method.Items.Add("3 : " & tlFensavo.Tl(1058))

            ' The ERP connection type codes run from 0 to 6 in order, so each entry's position
            ' equals its code. No default is chosen.
            Me.cmbMachine_erp_connection_type.Items.Clear()
            Me.cmbMachine_erp_connection_type.Items.Add("0 : " & tlFensavo.Tl(579))
            Me.cmbMachine_erp_connection_type.Items.Add("1 : " & tlFensavo.Tl(3341))
            Me.cmbMachine_erp_connection_type.Items.Add("2 : " & tlFensavo.Tl(1392))
            Me.cmbMachine_erp_connection_type.Items.Add("3 : " & tlFensavo.Tl(3342))
            Me.cmbMachine_erp_connection_type.Items.Add("4 : " & tlFensavo.Tl(3587))
            Me.cmbMachine_erp_connection_type.Items.Add("5 : " & tlFensavo.Tl(4658))
            Me.cmbMachine_erp_connection_type.Items.Add("6 : " & tlFensavo.Tl(4659))

            Me.cmbMachine_cycle_time_unit.Items.Clear()
            Me.cmbMachine_cycle_time_unit.Items.Add("0 : " & tlFensavo.Tl(815))
            Me.cmbMachine_cycle_time_unit.Items.Add("1 : " & tlFensavo.Tl(206))
            ' Index 0 selects the "0 : " entry, which shows text 815.
            Me.cmbMachine_cycle_time_unit.SelectedIndex = 0

            ' load_collector_parameters reports failure through its return value. On False the
            ' user sees a critical message and disable_form is called, but the method does not
            ' exit, so the remaining lookups are still registered and loaded on the disabled form.
            If Not load_collector_parameters() Then
                ' Text 2188 serves as the dialog title and as the start of the message. It is
                ' followed by the failed step's name in brackets and by text 2189 on a new line.
                MsgBox(tlFensavo.Tl(2188) & "[load_collector_parameters]." & vbCrLf & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form("")
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap0.Name) = False Then
                ' The eight remap boxes, numbered 0 to 7, all list machines without a none entry.
                ' None of them has its own loadData; they are filled by the Machine load at the
                ' end.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap0.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap0)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap0.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap1.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap1.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap1)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap1.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap2.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap2.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap2)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap2.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap3.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap3.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap3)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap3.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap4.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap4.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap4)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap4.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap5.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap5.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap5)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap5.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap6.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap6.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap6)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap6.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_remap7.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_remap7.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_remap7)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_remap7.Name, clsDataObjectContainer)
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachines_use_io_io_diff_scrap_machine.Name) = False Then
                ' Unlike the remap boxes, this Machine box has a none entry, with an empty
                ' NoneValue and its own label, text 6151.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachines_use_io_io_diff_scrap_machine.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachines_use_io_io_diff_scrap_machine)
                clsDataObjectContainer.skipSelection = True
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneValue = ""
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(6151)
                Me.dictDataManagerObjects.Add(Me.cmbMachines_use_io_io_diff_scrap_machine.Name, clsDataObjectContainer)
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_auto_scrap_code.Name) = False Then
                ' This container is registered before the ScrapReason load just below. The
                ' setup-time scrap box is registered only after that load, which is why
                ' ScrapReason is loaded a second time further down.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_auto_scrap_code.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ScrapReason)
                clsDataObjectContainer.setContainer(Me.cmbMachine_auto_scrap_code)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_auto_scrap_code.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.ScrapReason)
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            If load_KPI_color(Me.cmbMachine_color_stopped) = False Then
                ' Each KPI color box is loaded and checked separately, and each failure shows its
                ' own message naming the control. In one run all three can fail, so disable_form
                ' can be called three times.
                MsgBox(tlFensavo.Tl(2188) & "[cmbMachine_color_stopped]." & vbCrLf & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form("")
            End If
            If load_KPI_color(Me.cmbMachine_color_off) = False Then
                MsgBox(tlFensavo.Tl(2188) & "[cmbMachine_color_off]." & vbCrLf & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form("")
            End If
            If load_KPI_color(Me.cmbMachine_color_running) = False Then
                MsgBox(tlFensavo.Tl(2188) & "[cmbMachine_color_running]." & vbCrLf & tlFensavo.Tl(2189), MsgBoxStyle.Critical, tlFensavo.Tl(2188))
                disable_form("")
            End If

            ' The three statistic value type boxes share the same seven codes, 0 to 6, with texts
            ' 1720 to 1726. A new type has to be added to all three boxes to keep them alike.
            cmbMachine_stat_value_1_type.Items.Clear()
            cmbMachine_stat_value_1_type.Items.Add("0 : " & tlFensavo.Tl(1720))
            cmbMachine_stat_value_1_type.Items.Add("1 : " & tlFensavo.Tl(1721))
            cmbMachine_stat_value_1_type.Items.Add("2 : " & tlFensavo.Tl(1722))
            cmbMachine_stat_value_1_type.Items.Add("3 : " & tlFensavo.Tl(1723))
            cmbMachine_stat_value_1_type.Items.Add("4 : " & tlFensavo.Tl(1724))
            cmbMachine_stat_value_1_type.Items.Add("5 : " & tlFensavo.Tl(1725))
            cmbMachine_stat_value_1_type.Items.Add("6 : " & tlFensavo.Tl(1726))

            cmbMachine_stat_value_2_type.Items.Clear()
            cmbMachine_stat_value_2_type.Items.Add("0 : " & tlFensavo.Tl(1720))
            cmbMachine_stat_value_2_type.Items.Add("1 : " & tlFensavo.Tl(1721))
            cmbMachine_stat_value_2_type.Items.Add("2 : " & tlFensavo.Tl(1722))
            cmbMachine_stat_value_2_type.Items.Add("3 : " & tlFensavo.Tl(1723))
            cmbMachine_stat_value_2_type.Items.Add("4 : " & tlFensavo.Tl(1724))
            cmbMachine_stat_value_2_type.Items.Add("5 : " & tlFensavo.Tl(1725))
            cmbMachine_stat_value_2_type.Items.Add("6 : " & tlFensavo.Tl(1726))

            cmbMachine_stat_value_3_type.Items.Clear()
            cmbMachine_stat_value_3_type.Items.Add("0 : " & tlFensavo.Tl(1720))
            cmbMachine_stat_value_3_type.Items.Add("1 : " & tlFensavo.Tl(1721))
            cmbMachine_stat_value_3_type.Items.Add("2 : " & tlFensavo.Tl(1722))
            cmbMachine_stat_value_3_type.Items.Add("3 : " & tlFensavo.Tl(1723))
            cmbMachine_stat_value_3_type.Items.Add("4 : " & tlFensavo.Tl(1724))
            cmbMachine_stat_value_3_type.Items.Add("5 : " & tlFensavo.Tl(1725))
            cmbMachine_stat_value_3_type.Items.Add("6 : " & tlFensavo.Tl(1726))

            ' The week start day codes run from 1 to 7, not from 0 like the lists above, and use
            ' texts 1837 to 1843.
            Me.cbxMachine_week_start_day.Items.Clear()
            Me.cbxMachine_week_start_day.Items.Add("1 : " & tlFensavo.Tl(1837))
            Me.cbxMachine_week_start_day.Items.Add("2 : " & tlFensavo.Tl(1838))
            Me.cbxMachine_week_start_day.Items.Add("3 : " & tlFensavo.Tl(1839))
            Me.cbxMachine_week_start_day.Items.Add("4 : " & tlFensavo.Tl(1840))
            Me.cbxMachine_week_start_day.Items.Add("5 : " & tlFensavo.Tl(1841))
            Me.cbxMachine_week_start_day.Items.Add("6 : " & tlFensavo.Tl(1842))
            Me.cbxMachine_week_start_day.Items.Add("7 : " & tlFensavo.Tl(1843))

            ' After the lists are built, focus goes to the cancel button rather than to an input
            ' field.
            Me.btnMachine_cancel.Focus()

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Me.cbxMachines_force_stop_io.Items.Clear()


            ' Unlike the plain string lists, these entries pair a code string with a label through
            ' TextToValue. The -1 entry carries the none text 580, while codes 0 to 7 show their
            ' own number as the label.
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("-1", tlFensavo.Tl(580)))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("0", "0"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("1", "1"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("2", "2"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("3", "3"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("4", "4"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("5", "5"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("6", "6"))
            Me.cbxMachines_force_stop_io.Items.Add(New TextToValue("7", "7"))

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            intRecord_no = -1

            ' Both image boxes are registered before the single Image load below, and each has a
            ' none entry.
            If Me.dictDataManagerObjects.ContainsKey(Me.cmbRun_image.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbRun_image.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Image)
                clsDataObjectContainer.setContainer(Me.cmbRun_image)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbRun_image.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbRun_image_2.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbRun_image_2.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Image)
                clsDataObjectContainer.setContainer(Me.cmbRun_image_2)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbRun_image_2.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.Image)

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbAdmin_machines_machine_line.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbAdmin_machines_machine_line.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.MachineLine)
                clsDataObjectContainer.setContainer(Me.cmbAdmin_machines_machine_line)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbAdmin_machines_machine_line.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.MachineLine)

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If Me.dictDataManagerObjects.ContainsKey(Me.cbxMachines_parameters6_template_eTouch_parameters.Name) = False Then
                ' The four template boxes list machines, each with a none entry labelled with text
                ' 6325. Like the remap boxes, they get their data only from the final Machine
                ' load.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cbxMachines_parameters6_template_eTouch_parameters.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cbxMachines_parameters6_template_eTouch_parameters)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(6325)
                clsDataObjectContainer.skipSelection = True

                Me.dictDataManagerObjects.Add(Me.cbxMachines_parameters6_template_eTouch_parameters.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cbxMachines_parameters6_template_scrap_reasons.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cbxMachines_parameters6_template_scrap_reasons.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cbxMachines_parameters6_template_scrap_reasons)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(6325)
                clsDataObjectContainer.skipSelection = True

                Me.dictDataManagerObjects.Add(Me.cbxMachines_parameters6_template_scrap_reasons.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cbxMachines_parameters6_template_special_functions.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cbxMachines_parameters6_template_special_functions.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cbxMachines_parameters6_template_special_functions)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(6325)
                clsDataObjectContainer.skipSelection = True

                Me.dictDataManagerObjects.Add(Me.cbxMachines_parameters6_template_special_functions.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cbxMachines_parameters6_template_stop_reasons.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cbxMachines_parameters6_template_stop_reasons.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cbxMachines_parameters6_template_stop_reasons)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneDescription = tlFensavo.Tl(6325)
                clsDataObjectContainer.skipSelection = True

                Me.dictDataManagerObjects.Add(Me.cbxMachines_parameters6_template_stop_reasons.Name, clsDataObjectContainer)
            End If
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If Me.dictDataManagerObjects.ContainsKey(Me.slueTotal_weight_process_value.Name) = False Then
                ' These three controls use the SearchLookUpEdit container type instead of
                ' ComboBox. All of them are bound to ProcessValue, and one loadData call after the
                ' third registration covers the set.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.slueTotal_weight_process_value.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.ProcessValue)
                clsDataObjectContainer.setContainer(Me.slueTotal_weight_process_value)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.slueTotal_weight_process_value.Name, clsDataObjectContainer)
            End If
            If Me.dictDataManagerObjects.ContainsKey(Me.slueUnit_weight_process_value.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.slueUnit_weight_process_value.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.ProcessValue)
                clsDataObjectContainer.setContainer(Me.slueUnit_weight_process_value)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.slueUnit_weight_process_value.Name, clsDataObjectContainer)
            End If
            If Me.dictDataManagerObjects.ContainsKey(Me.slueScrap_weight_process_value.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.slueScrap_weight_process_value.Name, clsDataObjectContainer.enmContainerType.SearchLookUpEdit, clsData.enmDataType.ProcessValue)
                clsDataObjectContainer.setContainer(Me.slueScrap_weight_process_value)
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.slueScrap_weight_process_value.Name, clsDataObjectContainer)
            End If

            Me.DataManager.loadData(clsData.enmDataType.ProcessValue)
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            Me.cmbMachine_resource_type.Items.Clear()
            ' The resource type codes are 0, 1, 2 and 9, skipping 3 to 8, so the last entry sits
            ' at index 3 but carries code 9. These labels join the code to the text with " - "
            ' instead of " : ".
            Me.cmbMachine_resource_type.Items.Add(New TextToValue("0", "0 - " & tlFensavo.Tl(6644)))
            Me.cmbMachine_resource_type.Items.Add(New TextToValue("1", "1 - " & tlFensavo.Tl(6643)))
            Me.cmbMachine_resource_type.Items.Add(New TextToValue("2", "2 - " & tlFensavo.Tl(2495)))
            Me.cmbMachine_resource_type.Items.Add(New TextToValue("9", "9 - " & tlFensavo.Tl(572)))

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_planning_resource.Name) = False Then
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_planning_resource.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.Machine)
                clsDataObjectContainer.setContainer(Me.cmbMachine_planning_resource)
                ' The filter limits the planning resource box to machines whose resource_type is
                ' 2, which is the code of the third resource type entry above. Renumbering those
                ' codes would mean changing this filter as well.
                clsDataObjectContainer.Filter = "resource_type = 2 "
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.NoneValue = ""
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_planning_resource.Name, clsDataObjectContainer)
            End If

            If Me.dictDataManagerObjects.ContainsKey(Me.cmbMachine_auto_scrap_code_setup_time.Name) = False Then
                ' This container is registered after the earlier ScrapReason load, so ScrapReason
                ' is loaded once more just below.
                Dim clsDataObjectContainer As New clsDataObjectContainer(Me.cmbMachine_auto_scrap_code_setup_time.Name, clsDataObjectContainer.enmContainerType.ComboBox, clsData.enmDataType.ScrapReason)
                clsDataObjectContainer.setContainer(Me.cmbMachine_auto_scrap_code_setup_time)
                clsDataObjectContainer.AddNone = True
                clsDataObjectContainer.skipSelection = True
                Me.dictDataManagerObjects.Add(Me.cmbMachine_auto_scrap_code_setup_time.Name, clsDataObjectContainer)
            End If
            Me.DataManager.loadData(clsData.enmDataType.ScrapReason)


            'form ujragemzesnek hivasa
            Me.DataManager.loadData(clsData.enmDataType.Machine, True)

        Catch ex As Exception
            ' An exception anywhere in the setup ends the method here. It is logged with a
            ' timestamp format, recorded as a breadcrumb and sent to Bugsnag, but it is not
            ' rethrown, so the caller gets no signal. Containers registered before the failure
            ' stay in dictDataManagerObjects, and on the next call the ContainsKey guards skip
            ' them while the remaining steps run.
            logg("Exception occured in frmAdmin - load_machine_2, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            'bugsnag
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_machine_2", Bugsnag.BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try

    End Sub

End Class
