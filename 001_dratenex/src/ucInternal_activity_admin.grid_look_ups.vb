' Fills this control's search lookups and combo boxes with tools, parts, checklists, machines,
' operation numbers and input groups. The search lookups take a DataSet, add a computed display
' column and a leading placeholder row once, then bind through a DataView with popup columns
' defined by hand. The combo boxes are cleared and refilled item by item, and blank values are
' skipped. The loaders fetch data from the data manager or the web services and log any exception
' instead of raising it.
Imports DevExpress.Utils.Menu
Imports dorvario

Partial Public Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Binds tools by tool_id, with a leading row whose tool_id is "" so the user can pick no tool.
    ''' </summary>
    Private Sub add_tools_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsTools As DataSet)
        Dim row As DataRow
        If ds_is_valid(dsTools) Then
            ' The display column marks the table as already prepared, so a second call with the
            ' same DataSet adds no second placeholder row.
            If Not dsTools.Tables(0).Columns.Contains("tool_display_member") Then
                dsTools.Tables(0).Columns.Add("tool_display_member", GetType(String))
                row = dsTools.Tables(0).NewRow()
                row("tool_id") = ""
                dsTools.Tables(0).Rows.InsertAt(row, 0)
                ' The loop covers the inserted row too, so its display text becomes "".
                For Each row In dsTools.Tables(0).Rows
                    row("tool_display_member") = IIf(IsDBNull(row("tool_id")), "", row("tool_id"))
                Next
            End If
        End If
        ' Clearing the source and turning off auto-populate before rebinding stops columns from
        ' being generated from the table, because the popup columns are built explicitly below.
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsTools.Tables(0))
        sleSearch_look_up_edit.Properties.DisplayMember = "tool_display_member"
        sleSearch_look_up_edit.Properties.ValueMember = "tool_id"

        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()
        ' Only tool_id appears in the popup, so the display column is never shown as a grid
        ' column.
        Dim i As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("tool_id")
        i.VisibleIndex = 0
        i.Caption = "Id"

        sleSearch_look_up_edit.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        ' The popup is twice the editor's width but no wider than the control, e.g. editor 200 and
        ' control 350 gives Min(400, 350) = 350.
        sleSearch_look_up_edit.Properties.PopupFormWidth = (Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width))
    End Sub

    ''' <summary>
    ''' Parts go into a plain combo as strings. Items are cleared even when the DataSet is not
    ''' valid, but EditValue is reset only when it is valid.
    ''' </summary>
    Private Sub add_parts_to_grid_look_up(ByRef cmbSearch_look_up_edit As DevExpress.XtraEditors.ComboBoxEdit, ByRef dsParts As DataSet)
        Dim row As DataRow
        Dim part_no As String
        cmbSearch_look_up_edit.Properties.Items.Clear()
        If ds_is_valid(dsParts) Then
            For Each row In dsParts.Tables(0).Rows
                ' A null part_no becomes "" and is then skipped by the check below.
                part_no = IIf(IsDBNull(row("part_no")), "", row("part_no"))
                If Not String.IsNullOrEmpty(part_no) Then
                    cmbSearch_look_up_edit.Properties.Items.Add(part_no)
                End If
            Next
            cmbSearch_look_up_edit.EditValue = ""
        End If
    End Sub

    ''' <summary>
    ''' Checklists are bound by record_no. The placeholder row has record_no -1 and a translated
    ''' description in angle brackets, so picking it yields -1. The display column keeps the
    ''' tool_display_member name that the other lookups use.
    ''' </summary>
    Private Sub add_checklists_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsChecklists As DataSet)
        Dim row As DataRow
        If ds_is_valid(dsChecklists) Then
            If Not dsChecklists.Tables(0).Columns.Contains("tool_display_member") Then
                dsChecklists.Tables(0).Columns.Add("tool_display_member", GetType(String))
                row = dsChecklists.Tables(0).NewRow()
                row("record_no") = -1
                row("description") = "<" & tlFensavo.Tl(4906) & ">"
                dsChecklists.Tables(0).Rows.InsertAt(row, 0)
                For Each row In dsChecklists.Tables(0).Rows
                    ' Display text is "record_no: description", e.g. record 12 with description
                    ' "Daily" gives "12: Daily", and the placeholder gives "-1: <…>".
                    row("tool_display_member") = IIf(IsDBNull(row("record_no")), "", row("record_no")) & ": " &
                        IIf(IsDBNull(row("description")), "", row("description"))
                Next
            End If
        End If
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsChecklists.Tables(0))
        sleSearch_look_up_edit.Properties.DisplayMember = "tool_display_member"
        sleSearch_look_up_edit.Properties.ValueMember = "record_no"

        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()
        Dim i As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("record_no")
        i.VisibleIndex = 0
        i.Caption = "Id"
        ' Unlike the tools popup, this one shows both the id and the description.
        Dim c As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("description")
        c.VisibleIndex = 1
        c.Caption = "Description"

        sleSearch_look_up_edit.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        sleSearch_look_up_edit.Properties.PopupFormWidth = (Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width))
    End Sub

    ''' <summary>
    ''' Loads machines synchronously through the data manager. Any exception is logged with its
    ''' message only, and cbxMachines is left as it was.
    ''' </summary>
    Private Sub load_machines()
        Dim ds As DataSet
        With Me
            Try
                ds = dmDataManager.loadSynchronusData(New clsDataDescriptor(clsData.enmDataType.Machine, False))
                add_machines_to_grid_look_up(.cbxMachines, ds)
            Catch ex As Exception
                logg("Exception in ucInternal_activity_admin - load_machines, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Machines are bound by object_no. The placeholder's object_no is translated text with an
    ''' empty description, so its display is that text followed by ": ".
    ''' </summary>
    Private Sub add_machines_to_grid_look_up(ByRef sleSearch_look_up_edit As DevExpress.XtraEditors.SearchLookUpEdit, ByRef dsMachines As DataSet)
        Dim row As DataRow
        If ds_is_valid(dsMachines) Then
            If Not dsMachines.Tables(0).Columns.Contains("tool_display_member") Then
                dsMachines.Tables(0).Columns.Add("tool_display_member", GetType(String))
                row = dsMachines.Tables(0).NewRow()
                row("object_no") = tlFensavo.Tl(570)
                row("object_description") = ""
                dsMachines.Tables(0).Rows.InsertAt(row, 0)
                For Each row In dsMachines.Tables(0).Rows
                    ' Null object_no or object_description become "", so the separator is always
                    ' present.
                    row("tool_display_member") = IIf(IsDBNull(row("object_no")), "", row("object_no")) & ": " &
                    IIf(IsDBNull(row("object_description")), "", row("object_description"))
                Next
            End If
        End If
        sleSearch_look_up_edit.Properties.DataSource = Nothing
        sleSearch_look_up_edit.Properties.PopupView.OptionsBehavior.AutoPopulateColumns = False
        sleSearch_look_up_edit.Properties.DataSource = New DataView(dsMachines.Tables(0))
        sleSearch_look_up_edit.Properties.DisplayMember = "tool_display_member"
        sleSearch_look_up_edit.Properties.ValueMember = "object_no"

        sleSearch_look_up_edit.Properties.PopupView.Columns.Clear()
        Dim i As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("object_no")
        i.VisibleIndex = 0
        i.Caption = "Id"
        Dim c As DevExpress.XtraGrid.Columns.GridColumn = sleSearch_look_up_edit.Properties.PopupView.Columns.AddField("object_description")
        c.VisibleIndex = 1
        c.Caption = "Description"

        sleSearch_look_up_edit.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFitResizePopup
        sleSearch_look_up_edit.Properties.PopupFormWidth = (Math.Min(sleSearch_look_up_edit.Width * 2, Me.Width))
    End Sub


    ''' <summary>
    ''' Rebuilds the operation-number list for the part number currently typed in cbxPart_no. A
    ''' blank item comes first, so the list is never empty even if the service call fails.
    ''' </summary>
    Private Sub load_op_no()
        Dim ds As DataSet
        Dim op_no As String
        Try
            cbxOp_no.Items.Clear()
            cbxOp_no.Items.Add("")
            ' The web service does the filtering by part number, and rows come back already
            ' restricted.
            ds = objws.fensavo_get_operation_numbers_by_part_no(StrCompany_id, StrCompany_key, cbxPart_no.Text)
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    op_no = IIf(IsDBNull(row("op_number")), "", row("op_number"))
                    If (Not String.IsNullOrEmpty(op_no) And Not String.IsNullOrEmpty(op_no)) Then
                        cbxOp_no.Items.Add(op_no)
                    End If
                Next
            End If
            ' Selects the leading blank item, so no operation is chosen after a reload.
            cbxOp_no.SelectedItem = ""
        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - load_op_no, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills input groups as IDToText items. A placeholder with id -1 comes first, and rows follow
    ''' in the order the service returns them.
    ''' </summary>
    Private Sub load_input_groups()
        Dim ds As DataSet
        Dim setting As String
        Dim id As Integer
        Dim input As Boolean
        Try
            cbxInput_group.Items.Clear()
            cbxInput_group.Items.Add(New IDToText(-1, "<" & tlFensavo.Tl(580) & ">"))
            ds = objwsAdmin.fensavo_get_setting_input_groups(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                For Each row As DataRow In ds.Tables(0).Rows
                    setting = IIf(IsDBNull(row("description")), "", row("description"))
                    ' A null record_no maps to -1, which the filter below then excludes, so -1
                    ' stays reserved for the placeholder.
                    id = IIf(IsDBNull(row("record_no")), -1, row("record_no"))
                    input = IIf(IsDBNull(row("input")), False, row("input"))
                    ' A row is added only when it has a description, a real id and its input flag
                    ' set.
                    If (Not String.IsNullOrEmpty(setting)) And (id <> -1) And (input = True) Then
                        cbxInput_group.Items.Add(New IDToText(id, setting))
                    End If
                Next
            End If
            cbxInput_group.SelectedItem = -1
        Catch ex As Exception
            logg("Exception in ucInternal_activity_admin - load_input_groups, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

End Class
