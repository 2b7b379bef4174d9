''' <summary>
''' Edits one overview row, identified by a machine id and a time stamp, and lists the activities
''' recorded against it. When the form is first shown, two background workers fetch the activities
''' and the row from the web service at the same time. Each DoWork stores its DataSet in a field,
''' and the matching RunWorkerCompleted handler, on the UI thread, binds the grid or fills the text
''' boxes. The lock flag comes in through the constructor and may then be replaced by the row's own
''' locked value. That flag decides whether opened activities are editable and is sent back on save,
''' where every text box goes to the service as a string in one call.
''' </summary>
Public Class frmFenbenix_overview_edit

#Region "Variables"

    ''' <summary>
    ''' Together with strMachine_id this identifies the row; the two service reads take them in
    ''' opposite argument order (time stamp first for activities, machine first for the row).
    ''' </summary>
    Dim strTime_stamp As String
    Dim strMachine_id As String
    ''' <summary>
    ''' Starts as the caller's value and is overwritten once the row loads, so later reads see the
    ''' stored locked state.
    ''' </summary>
    Dim bolLocked As Boolean = False

    Dim dsActivities As DataSet
    Dim dsOverview As DataSet
    ''' <summary>
    ''' Set only when the row request throws; a request that returns no data without throwing leaves
    ''' it False.
    ''' </summary>
    Dim bolOverview_load_failed As Boolean = False
#End Region

    Public Sub New(strTime_stamp As String, strMachine_id As String, bolLocked As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.strTime_stamp = strTime_stamp
        Me.strMachine_id = strMachine_id
        Me.bolLocked = bolLocked
    End Sub

    Private Sub frmFenbenix_overview_edit_Load(sender As Object, e As EventArgs) Handles Me.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmFenbenix_overview_edit_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            If (Not bgwLoad_activities.IsBusy) Then
                bgwLoad_activities.RunWorkerAsync()
            End If

            If (Not bgwLoad_overview_row.IsBusy) Then
                bgwLoad_overview_row.RunWorkerAsync()
            End If

            ' Appends the key to the existing caption, for example "Caption - <time stamp> -
            ' <machine id>", so each open edit window can be told apart.
            Me.Text = Me.Text & " - " & strTime_stamp & " - " & strMachine_id

            ' Uses the constructor's flag here because the row's own value is not known until its
            ' worker completes.
            If bolLocked Then
                lockOverviewRow()
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - Shown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub lockOverviewRow()

    End Sub

    Private Sub bgwLoad_activities_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_activities.DoWork
        Try
            ' Runs on the worker thread; if the call throws, the field keeps its previous value,
            ' normally Nothing, and the completed handler then clears the grid.
            dsActivities = objws.fensavo_get_activities_with_timestamp(StrCompany_id, StrCompany_key, strTime_stamp, strMachine_id)
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - bgwLoad_activities_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_overview_row_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_overview_row.DoWork
        Try
            ' If this call fails, dsOverview stays Nothing and the text boxes stay empty. A save
            ' after that is refused, so empty strings are not sent for every field.
            dsOverview = objws.fensavo_get_fenbenix_overview_row(StrCompany_id, StrCompany_key, strMachine_id, strTime_stamp)
        Catch ex As Exception
            ' This flag is what btnSave_Click checks before sending anything.
            bolOverview_load_failed = True
            logg("Exception in frmFenbenix_overview_edit - bgwLoad_overview_row_DoWork, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_activities_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_activities.RunWorkerCompleted
        Try
            If dsActivities IsNot Nothing Then
                ' Grid columns come from the table's fields, so the loop below keeps only three
                ' visible and hides the rest, including record_no, which open_activity still reads
                ' from the hidden column.
                gcTests.DataSource = dsActivities.Tables(0)

                For Each Column As DevExpress.XtraGrid.Columns.GridColumn In gvTests.Columns
                    If Column.FieldName = "action_description" Then
                        Column.Caption = tlFensavo.Tl(19) '-->Activity
                    ElseIf Column.FieldName = "create_date" Then
                        Column.Caption = tlFensavo.Tl(5650) 'Date time
                        Column.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                        ' "G" is the general date/time pattern of the current culture: short date
                        ' plus long time.
                        Column.DisplayFormat.FormatString = "G"
                    ElseIf Column.FieldName = "owner" Then
                        Column.Caption = tlFensavo.Tl(778) 'Owner
                    Else
                        Column.Visible = False
                    End If
                Next
                ' Fixes the display order to date, activity, owner whatever the service's column
                ' order; it assumes all three fields exist, and any failure lands in the Catch and
                ' is logged.
                gvTests.Columns("create_date").VisibleIndex = 0
                gvTests.Columns("action_description").VisibleIndex = 1
                gvTests.Columns("owner").VisibleIndex = 2

                gvTests.BestFitColumns()
            Else
                gcTests.DataSource = Nothing
            End If

        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - bgwLoad_activities_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub bgwLoad_overview_row_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_overview_row.RunWorkerCompleted
        Try
            ' Only the first row of the first table is used; the With block reads by field name,
            ' so a renamed column fails into the Catch and leaves the remaining boxes unfilled.
            If ds_is_valid(dsOverview) Then
                With dsOverview.Tables(0).Rows(0)
                    ' IIf evaluates both branches, which is harmless here because reading a DBNull
                    ' item does not throw; a null field becomes an empty string and any other
                    ' value is converted to text.
                    txtK_tron_g_per_m.Text = IIf(IsDBNull(.Item("k_tron_g_per_m")), "", .Item("k_tron_g_per_m"))
                    txtPressure_test_sigma.Text = IIf(IsDBNull(.Item("pressure_test_sigma")), "", .Item("pressure_test_sigma"))
                    txtPressure_test_time.Text = IIf(IsDBNull(.Item("pressure_test_time")), "", .Item("pressure_test_time"))
                    txtOxidation.Text = IIf(IsDBNull(.Item("oxidation")), "", .Item("oxidation"))
                    txtShrinkage.Text = IIf(IsDBNull(.Item("shrinkage")), "", .Item("shrinkage"))
                    txtBending.Text = IIf(IsDBNull(.Item("bending")), "", .Item("bending"))

                    txtExtra_field_1.Text = IIf(IsDBNull(.Item("extra_field_1")), "", .Item("extra_field_1"))
                    txtExtra_field_2.Text = IIf(IsDBNull(.Item("extra_field_2")), "", .Item("extra_field_2"))
                    txtExtra_field_3.Text = IIf(IsDBNull(.Item("extra_field_3")), "", .Item("extra_field_3"))
                    txtExtra_field_4.Text = IIf(IsDBNull(.Item("extra_field_4")), "", .Item("extra_field_4"))
                    txtExtra_field_5.Text = IIf(IsDBNull(.Item("extra_field_5")), "", .Item("extra_field_5"))
                    txtExtra_field_6.Text = IIf(IsDBNull(.Item("extra_field_6")), "", .Item("extra_field_6"))
                    txtExtra_field_7.Text = IIf(IsDBNull(.Item("extra_field_7")), "", .Item("extra_field_7"))
                    txtExtra_field_8.Text = IIf(IsDBNull(.Item("extra_field_8")), "", .Item("extra_field_8"))
                    txtExtra_field_9.Text = IIf(IsDBNull(.Item("extra_field_9")), "", .Item("extra_field_9"))
                    txtExtra_field_10.Text = IIf(IsDBNull(.Item("extra_field_10")), "", .Item("extra_field_10"))

                    txtVisual_control_color.Text = IIf(IsDBNull(.Item("visual_control_color")), "", .Item("visual_control_color"))
                    txtVisual_control_dimension.Text = IIf(IsDBNull(.Item("visual_control_dimension")), "", .Item("visual_control_dimension"))
                    txtVisual_control_outside.Text = IIf(IsDBNull(.Item("visual_control_outside")), "", .Item("visual_control_outside"))

                    txtMicro_x_max.Text = IIf(IsDBNull(.Item("micro_x_max")), "", .Item("micro_x_max"))
                    txtMicro_y_max.Text = IIf(IsDBNull(.Item("micro_y_max")), "", .Item("micro_y_max"))

                    txtDensity_intern.Text = IIf(IsDBNull(.Item("density_intern")), "", .Item("density_intern"))
                    txtDensity_sintef.Text = IIf(IsDBNull(.Item("density_sintef")), "", .Item("density_sintef"))

                    txtOther_dispersing.Text = IIf(IsDBNull(.Item("other_dispersing")), "", .Item("other_dispersing"))
                    txtOther_mfr_mtrl.Text = IIf(IsDBNull(.Item("other_mfr_mtrl")), "", .Item("other_mfr_mtrl"))
                    txtOther_mfr_pipe.Text = IIf(IsDBNull(.Item("other_mfr_pipe")), "", .Item("other_mfr_pipe"))

                    txtColor.Text = IIf(IsDBNull(.Item("color")), "", .Item("color"))

                    ' A null locked column counts as unlocked; otherwise the stored value replaces
                    ' the flag passed to the constructor.
                    bolLocked = IIf(IsDBNull(.Item("locked")), False, .Item("locked"))
                    If bolLocked Then
                        lockOverviewRow()
                    End If
                End With
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - bgwLoad_overview_row_RunWorkerCompleted, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Starts False so that a thrown exception and a service reply of False reach the same
        ' warning below.
        Dim bolSaveSuccess As Boolean = False

        ' Stops before the call so a form whose row never loaded does not send its empty text
        ' boxes over the stored values.
        If bolOverview_load_failed Then
            MsgBox(tlFensavo.Tl(5651), MsgBoxStyle.Exclamation, tlFensavo.Tl(43))
            Exit Sub
        End If

        Try
            ' Arguments are positional and must follow the service's parameter order, not the form
            ' layout: for example the visual controls go outside, dimension, color, and the
            ' manufacturer fields go pipe before material. The lock flag is sent as "True" or
            ' "False".
            bolSaveSuccess = objws.fensavo_save_fenbenix_overview_row_16_1_52(StrCompany_id, StrCompany_key,
                                     strMachine_id, strTime_stamp,
                                     txtK_tron_g_per_m.Text,
                                     txtPressure_test_sigma.Text,
                                     txtPressure_test_time.Text,
                                     txtOxidation.Text,
                                     txtShrinkage.Text,
                                     txtBending.Text,
                                     txtExtra_field_1.Text,
                                     txtExtra_field_2.Text,
                                     txtExtra_field_3.Text,
                                     txtExtra_field_4.Text,
                                     txtExtra_field_5.Text,
                                     txtExtra_field_6.Text,
                                     txtExtra_field_7.Text,
                                     txtExtra_field_8.Text,
                                     txtExtra_field_9.Text,
                                     txtExtra_field_10.Text,
                                     bolLocked.ToString,
                                        txtVisual_control_outside.Text,
                                        txtVisual_control_dimension.Text,
                                        txtVisual_control_color.Text,
                    txtMicro_x_max.Text,
                    txtMicro_y_max.Text,
                    txtDensity_intern.Text,
                    txtDensity_sintef.Text,
                    txtOther_dispersing.Text,
                    txtOther_mfr_pipe.Text,
                    txtOther_mfr_mtrl.Text,
                    txtColor.Text
                    )
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - btnSave_Click, message: " & ex.Message)
            bolSaveSuccess = False
        End Try

        If Not bolSaveSuccess Then
            ' Uses the same message as a failed load, so the user sees one warning for either
            ' case; nothing is shown on success and the form stays open.
            MsgBox(tlFensavo.Tl(5651), MsgBoxStyle.Exclamation, tlFensavo.Tl(43))
        End If
    End Sub

    Private Sub btnOpen_test_Click(sender As Object, e As EventArgs) Handles btnOpen_test.Click
        Try
            ' Guards open_activity, which reads the first selected row and would have nothing to
            ' read with no selection.
            If gvTests.SelectedRowsCount > 0 Then
                open_activity()
            Else
                MsgBox(tlFensavo.Tl(5540), MsgBoxStyle.Information, tlFensavo.Tl(5399)) 'Marker en rad för att öppna den., Markera en rad
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overivew_edit - btnOpen_test_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub open_activity()
        Try
            ' Takes only the first selected row handle and converts its record_no cell to Integer.
            Dim intRecord_no As Integer = gvTests.GetRowCellValue(gvTests.GetSelectedRows(0), "record_no")

            Dim frmI_activities As New frmInternal_activities_chooser("client", "", -1)
            ' A locked overview opens its activity read-only; this uses the flag as last set, so
            ' it reflects the row's stored value once the load has finished.
            frmI_activities.Editable = Not bolLocked
            frmI_activities.Machine_Name = strMachine_id
            frmI_activities.record_no = intRecord_no
            frmI_activities.ShowDialog()
            ' ShowDialog blocks until the chooser closes; disposing right after frees it, since a
            ' modal form is not disposed on close.
            frmI_activities.Dispose()
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview_edit - open_activity, message: " & ex.Message)
        End Try
    End Sub


#Region "faster double click"

    ''' <summary>
    ''' Hit-tests a client-area point and answers True only over a data row or one of its cells, so
    ''' double clicks on headers, empty space or other grid parts are ignored.
    ''' </summary>
    Private Function ClickIsRowOrCell(view As DevExpress.XtraGrid.Views.Grid.GridView, pt As Point) As Boolean
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = view.CalcHitInfo(pt)
        Return hitInfo.InRow OrElse hitInfo.InRowCell
    End Function

    Private Sub gvTests_DoubleClick(sender As Object, e As EventArgs) Handles gvTests.DoubleClick
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' MousePosition is in screen coordinates; CalcHitInfo needs the grid control's client
        ' coordinates, hence the conversion first.
        Dim pt As Point = view.GridControl.PointToClient(MousePosition)
        If (ClickIsRowOrCell(view, pt)) Then
            open_activity()
        End If
    End Sub

#End Region

End Class
