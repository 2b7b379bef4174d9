' Shows production test records for one machine over a chosen time range in a banded grid, fetched
' from the web service on background workers. The constructor loads translations and fills the
' band-to-field map; the Shown event starts the machine-list load, whose completion fills the
' machine combo and re-enables Search. A search click copies the criteria into form fields, the
' worker reads them, and the completion handler binds the table, then builds bands, column order
' and visibility for that machine, then sets captions and formats. Double-clicking a row or
' pressing Edit opens an edit dialog and then reruns the last search, and the column-header menu
' exports the grid to PDF or Excel.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.XtraEditors.Controls

Public Class frmFenbenix_overview
    ''' <summary>
    ''' Written by bgwLoad_machines on its worker thread and read afterwards by the completion
    ''' handler on the UI thread.
    ''' </summary>
    Dim dsMachines As DataSet
    ''' <summary>
    ''' Sets the default range on Shown: the From date is this many days before the To date, both at
    ''' the same minute.
    ''' </summary>
    Private intNumber_of_days_back As Integer = 7
    ''' <summary>
    ''' Written by bgwSearch on its worker thread and bound to the grid in the completion handler;
    ''' if the service call throws, it keeps whatever it held before.
    ''' </summary>
    Dim dsData As DataSet
    ''' <summary>
    ''' Snapshot of the criteria taken when Search is clicked. The worker reads these fields instead
    ''' of the controls, and adjust_grid, the result caption and the refresh after editing reuse
    ''' them, so a refresh repeats the last search even if the controls have changed since.
    ''' </summary>
    Dim strSearched_machine_id As String
    Dim strSearched_from_date As String
    Dim strSearched_to_date As String
    ''' <summary>
    ''' Value of the radio group at search time, or 0 when it cannot be converted to an integer.
    ''' </summary>
    Dim intSearched_filter As Integer

    ''' <summary>
    ''' Gives every result column its default caption in translate_columns_and_bands before the
    ''' specific overrides are applied.
    ''' </summary>
    Dim ttTranslate As Translate_Tables

    ''' <summary>
    ''' Visible columns for one machine, in display order. adjust_grid chooses the list by the
    ''' searched machine id, and this first list is also the fallback for any id without its own
    ''' case.
    ''' </summary>
    Dim strL1_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "zon_c", "zon_d", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    Dim strL2_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "zon_c", "zon_d", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    ''' <summary>
    ''' Stops at f_grad_average, so all coating, test, visual, microscopy, density and other bands
    ''' end up hidden for this machine.
    ''' </summary>
    Dim strL3_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "zon_c", "zon_d", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average"}
    ''' <summary>
    ''' Same as the full list but without zon_c and zon_d.
    ''' </summary>
    Dim strL4_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    Dim strL5_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "zon_c", "zon_d", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average"}
    Dim strL6_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "zon_c", "zon_d", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    Dim strL7_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    ''' <summary>
    ''' Omits zon_c and zon_d and also the coating_four and coating_five columns.
    ''' </summary>
    Dim strL8_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    Dim strL9_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "zon_c", "zon_d", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}
    ''' <summary>
    ''' A different set from every other list: it adds color, g/m, visual control, microscopy,
    ''' density and other fields, and shows no zone, f_grad, coating or test columns.
    ''' </summary>
    Dim strL10_visible_columns() As String = {"time_stamp", "tag", "dimension", "color", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "k_tron_g_per_m", "visual_control_outside", "visual_control_dimension", "visual_control_color", "micro_x_max", "micro_y_max", "density_intern", "density_sintef", "other_dispersing", "other_mfr_pipe", "other_mfr_mtrl"}
    Dim strL12_visible_columns() As String = {"time_stamp", "tag", "dimension", "zon_a", "zon_b", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness", "speed", "k_tron", "f_grad_average", "glue_coating_min", "glue_coating_max", "glue_coating_average", "barrier_coating_min", "barrier_coating_max", "barrier_coating_average", "coating_four_min", "coating_four_max", "coating_four_average", "coating_five_min", "coating_five_max", "coating_five_average", "homogenity", "pressure_test_sigma", "pressure_test_time", "oxidation", "shrinkage", "bending"}

    ''' <summary>
    ''' Band order in the grid. Each name must match a key of dictFields_in_bands and the band names
    ''' looked up in translate_columns_and_bands.
    ''' </summary>
    Dim strBands() As String = {"pipe_information", "production_data", "f_grad", "glue_coating", "barrier_coating", "coating_four", "coating_five", "homogenity", "pressure_test", "oxidation", "shrinkage", "bending", "visual_control", "microscopy", "density_test", "other"}
    ''' <summary>
    ''' Band name to the field names placed in that band. It is filled once by add_fields_to_band;
    ''' Dictionary.Add throws on a duplicate key, so filling it a second time would fail.
    ''' </summary>
    Dim dictFields_in_bands As New Dictionary(Of String, String())
    ''' <summary>
    ''' Only machines whose department column equals this value are offered, unless none match.
    ''' </summary>
    Dim strDepartment As String = "1"
    ''' <summary>
    ''' When True, Edit is relabelled and every opened test is forced to locked.
    ''' </summary>
    Dim bolRead_only As Boolean

    ''' <summary>
    ''' Combo item that displays Text and carries the machine object_no as Value, which the search
    ''' sends to the service.
    ''' </summary>
    Private Class TextToValue

        Public Text As String
        Public Value As String

        Public Sub New(Text As String, Value As String)
            Me.Text = Text
            Me.Value = Value
        End Sub

        Public Overrides Function ToString() As String
            Return Text
        End Function

        ''' <summary>
        ''' Equality looks only at Value, never at Text. A plain string equals the item when it
        ''' holds the same Value, so an item ("3: X", "3") equals "3".
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            End If

            If TypeOf obj Is String Then
                Return obj.ToString() = Value
            Else
                ' Any object that is neither a string nor a TextToValue makes CType throw, and the
                ' comparison then falls back to that object's ToString.
                Try
                    Return CType(obj, TextToValue).Value = Value
                Catch
                    Return obj.ToString() = Value
                End Try

            End If

        End Function

    End Class


    ''' <summary>
    ''' Translations must be loaded before translate_form runs. The band map must exist before the
    ''' first search, because adjust_grid reads it.
    ''' </summary>
    Public Sub New(ByVal bolRead_only As Boolean)

        ' This call is required by the designer.
        InitializeComponent()
        Me.bolRead_only = bolRead_only

        ' The translation tables loaded here are what ttTranslate.translate uses later for column
        ' captions.
        ttTranslate = New Translate_Tables()
        ttTranslate.load_translation()

        translate_form()
        add_fields_to_band()
        ' Must come after translate_form, because that method sets btnEdit's text and this call
        ' overwrites it in read-only mode.
        initialize_security()

    End Sub

    ''' <summary>
    ''' Only relabels the Edit button. The actual read-only behaviour comes from open_test forcing
    ''' the locked flag.
    ''' </summary>
    Private Sub initialize_security()
        Try
            If bolRead_only Then
                btnEdit.Text = tlFensavo.Tl(516)
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - initialize_security, message: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each field appears in exactly one band. machine_id is attached to pipe_information but is
    ''' not in any visible-column list. has_comment, has_deviation, deviation_color and locked
    ''' belong to no band and are used only for captions, row colouring or editing.
    ''' </summary>
    Private Sub add_fields_to_band()
        Dim arrFields() As String
        Try


            arrFields = {"machine_id", "time_stamp", "tag", "dimension", "color"}
            dictFields_in_bands.Add("pipe_information", arrFields)

            arrFields = {"zon_a", "zon_b", "zon_c", "zon_d", "speed", "k_tron", "k_tron_g_per_m", "outer_diameter", "inner_diameter", "min_wall_thickness", "max_wall_thickness"}
            dictFields_in_bands.Add("production_data", arrFields)

            arrFields = {"f_grad_average"}
            dictFields_in_bands.Add("f_grad", arrFields)

            arrFields = {"glue_coating_min", "glue_coating_max", "glue_coating_average"}
            dictFields_in_bands.Add("glue_coating", arrFields)

            arrFields = {"barrier_coating_min", "barrier_coating_max", "barrier_coating_average"}
            dictFields_in_bands.Add("barrier_coating", arrFields)

            arrFields = {"coating_four_min", "coating_four_max", "coating_four_average"}
            dictFields_in_bands.Add("coating_four", arrFields)

            arrFields = {"coating_five_min", "coating_five_max", "coating_five_average"}
            dictFields_in_bands.Add("coating_five", arrFields)

            arrFields = {"homogenity"}
            dictFields_in_bands.Add("homogenity", arrFields)

            arrFields = {"pressure_test_sigma", "pressure_test_time"}
            dictFields_in_bands.Add("pressure_test", arrFields)

            arrFields = {"oxidation"}
            dictFields_in_bands.Add("oxidation", arrFields)

            arrFields = {"shrinkage"}
            dictFields_in_bands.Add("shrinkage", arrFields)

            arrFields = {"bending"}
            dictFields_in_bands.Add("bending", arrFields)

            arrFields = {"visual_control_outside", "visual_control_dimension", "visual_control_color"}
            dictFields_in_bands.Add("visual_control", arrFields)

            arrFields = {"micro_x_max", "micro_y_max"}
            dictFields_in_bands.Add("microscopy", arrFields)

            arrFields = {"density_intern", "density_sintef"}
            dictFields_in_bands.Add("density_test", arrFields)

            arrFields = {"other_dispersing", "other_mfr_pipe", "other_mfr_mtrl"}
            dictFields_in_bands.Add("other", arrFields)
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - add_fields_to_band, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The IsBusy guard means a second call while a load is running is ignored. Search stays
    ''' disabled until the completion handler re-enables it.
    ''' </summary>
    Private Sub load_machines()
        Try
            If bgwLoad_machines.IsBusy <> True Then
                btnSearch.Enabled = False
                ' Start the asynchronous operation.
                bgwLoad_machines.RunWorkerAsync()
            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - load_machines, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs off the UI thread and only stores the result; all control updates happen in
    ''' RunWorkerCompleted.
    ''' </summary>
    Private Sub bgwLoad_machines_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwLoad_machines.DoWork
        Try
            dsMachines = objws.fensavo_get_machine_list_3_0(StrCompany_id, StrCompany_key)
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - bgwLoad_machines_DoWork, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs on the UI thread once the worker finishes. The machine list is rebuilt from scratch
    ''' each time, and Search is re-enabled in Finally even when filling the list fails.
    ''' </summary>
    Private Sub bgwLoad_machines_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwLoad_machines.RunWorkerCompleted
        Try
            Dim ci As ComboBoxItemCollection = cbxMachine.Properties.Items
            ' Clearing before BeginUpdate means the emptied list can repaint once before the new
            ' items are added.
            ci.Clear()

            ci.BeginUpdate()
            Try

                If ds_is_valid(dsMachines) Then
                    ' ToTable copies the filtered and sorted view, so the loop walks rows only for
                    ' the department in strDepartment, ordered by object_no.
                    Dim dtToView As DataTable = New DataView(dsMachines.Tables(0)) With {
                        .RowFilter = "department = '" & strDepartment & "'",
                        .Sort = "object_no ASC"
                    }.ToTable()
                    ' If no machine belongs to the department, every machine from the service is
                    ' listed instead, with no filter and no sort.
                    If dtToView.Rows.Count = 0 Then
                        dtToView = dsMachines.Tables(0)
                    End If
                    For Each dr As DataRow In dtToView.Rows

                        ' Rows missing either the number or the description are left out, so they
                        ' can never be selected.
                        If Not IsDBNull(dr("object_no")) And Not IsDBNull(dr("object_description")) Then
                            ' The display text is "number: description" and the value is the
                            ' number. For example, object_no 3 with description X shows "3: X" and
                            ' searches with "3".
                            ci.Add(New TextToValue((dr("object_no") & ": " & dr("object_description")), dr("object_no")))

                        End If

                    Next
                End If
            Finally
                ci.EndUpdate()
            End Try



            ' Preselects the first machine so a search can run without any further choice.
            cbxMachine.SelectedIndex = 0
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - bgwLoad_machine_RunWorkerCompleted, message: " & ex.Message)
        Finally
            btnSearch.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' The machine load is started first so that it runs while the dates are being set.
    ''' </summary>
    Private Sub frmFenbenix_overview_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try

            load_machines()
            ' Seconds are dropped, so 14:35:27 becomes 14:35:00, which matches the minute
            ' precision of the date editors.
            deTo_date.EditValue = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0)
            ' With the default 7, the From date is the same minute seven days earlier.
            deFrom_date.EditValue = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, 0).AddDays(-intNumber_of_days_back)
            gpcResult.Text = ""
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - Shown, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: dates first, then machine, then the parsed values. Each
    ''' failure shows its own message, and nothing is searched.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Try
            ' A To date equal to the From date is rejected as well, because the test is strictly
            ' greater.
            If deTo_date.EditValue > deFrom_date.EditValue Then
                If Not cbxMachine.SelectedItem Is Nothing Then
                    Try
                        ' If the selected item is not a TextToValue, the id stays empty and the
                        ' later emptiness check shows the message.
                        strSearched_machine_id = CType(cbxMachine.SelectedItem, TextToValue).Value
                    Catch ex As Exception
                        strSearched_machine_id = ""
                    End Try

                    Try
                        ' Sent to the service as text in yyyy-MM-dd HH:mm:ss form; an empty string
                        ' here blocks the search.
                        strSearched_from_date = CDate(deFrom_date.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
                    Catch ex As Exception
                        strSearched_from_date = ""
                    End Try
                    Try
                        strSearched_to_date = CDate(deTo_date.EditValue).ToString("yyyy-MM-dd HH:mm:ss")
                    Catch ex As Exception
                        strSearched_to_date = ""
                    End Try
                    Try
                        ' The filter is not validated; a value that cannot be converted silently
                        ' becomes 0.
                        intSearched_filter = CInt(rgRadio.EditValue)
                    Catch ex As Exception
                        intSearched_filter = 0
                    End Try


                    ' All three strings must be non-empty. If a search is already running, the
                    ' click does nothing and shows no message.
                    If Not String.IsNullOrEmpty(strSearched_from_date) And Not String.IsNullOrEmpty(strSearched_machine_id) And Not String.IsNullOrEmpty(strSearched_to_date) Then
                        If bgwSearch.IsBusy <> True Then
                            btnSearch.Enabled = False
                            ' Start the asynchronous operation.
                            bgwSearch.RunWorkerAsync()
                        End If
                    Else
                        MsgBox(tlFensavo.Tl(5580), MsgBoxStyle.Information, tlFensavo.Tl(415))
                    End If
                Else
                    MsgBox(tlFensavo.Tl(5581), MsgBoxStyle.Information, tlFensavo.Tl(415))
                End If

            Else
                MsgBox(tlFensavo.Tl(5583), MsgBoxStyle.Information, tlFensavo.Tl(415))
            End If


        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - btnSearch_Click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses only the snapshot fields, so changes to the controls during the call have no effect on
    ''' it.
    ''' </summary>
    Private Sub bgwSearch_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwSearch.DoWork
        Try
            dsData = objws.fensavo_get_fenbenix_test_overview(StrCompany_id, StrCompany_key, strSearched_machine_id, strSearched_from_date, strSearched_to_date, intSearched_filter)
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - bgwSearch_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. Binding creates the columns that adjust_grid arranges; adjust_grid
    ''' creates the named bands whose captions are set next; BestFitColumns comes last so widths fit
    ''' the final captions.
    ''' </summary>
    Private Sub bgwSearch_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwSearch.RunWorkerCompleted
        Try


            ' If dsData is Nothing or has no table, the exception is logged, the grid keeps its
            ' previous contents, and Finally still re-enables Search.
            gcResult.DataSource = dsData.Tables(0)
            adjust_grid()
            translate_columns_and_bands()
            gvResult.BestFitColumns()


            ' The panel title shows the machine id and the searched range joined by a translated
            ' word, for example "3: from-date <word> to-date".
            gpcResult.Text = strSearched_machine_id & ": " & strSearched_from_date & " " & tlFensavo.Tl(1072) & " " & strSearched_to_date
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - bgwSearch_RunWorkerCompleted, message: " & ex.Message)
        Finally
            btnSearch.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' Columns are addressed by name, so the bound table must contain each one. The first missing
    ''' name raises an exception, which skips every later caption and format in this method, and the
    ''' exception is logged.
    ''' </summary>
    Private Sub translate_columns_and_bands()
        Try


            For Each gc As GridColumn In gvResult.Columns
                ' Gives every column a generic translated caption; the lines below replace it for
                ' columns whose band caption already names the measurement.
                gc.Caption = ttTranslate.translate(gc.FieldName)
            Next
            gvResult.Columns("f_grad_average").Caption = tlFensavo.Tl(1773) 'Medeltal
            gvResult.Columns("glue_coating_min").Caption = "Min"
            gvResult.Columns("glue_coating_max").Caption = "Max"
            gvResult.Columns("glue_coating_average").Caption = tlFensavo.Tl(1773) 'Medeltal
            gvResult.Columns("barrier_coating_min").Caption = "Min"
            gvResult.Columns("barrier_coating_max").Caption = "Max"
            gvResult.Columns("barrier_coating_average").Caption = tlFensavo.Tl(1773) 'Medeltal
            gvResult.Columns("coating_four_min").Caption = "Min"
            gvResult.Columns("coating_four_max").Caption = "Max"
            gvResult.Columns("coating_four_average").Caption = tlFensavo.Tl(1773) 'Medeltal
            gvResult.Columns("coating_five_min").Caption = "Min"
            gvResult.Columns("coating_five_max").Caption = "Max"
            gvResult.Columns("coating_five_average").Caption = tlFensavo.Tl(1773) 'Medeltal
            gvResult.Columns("homogenity").Caption = tlFensavo.Tl(5593) 'Resultat
            gvResult.Columns("pressure_test_sigma").Caption = "σ"
            gvResult.Columns("pressure_test_time").Caption = tlFensavo.Tl(27) 'Tid
            gvResult.Columns("oxidation").Caption = tlFensavo.Tl(5593) 'Resultat
            gvResult.Columns("shrinkage").Caption = "%"
            gvResult.Columns("bending").Caption = tlFensavo.Tl(5593) 'Resultat
            gvResult.Columns("k_tron_g_per_m").Caption = "g/m"
            gvResult.Columns("visual_control_outside").Caption = tlFensavo.Tl(5594) & ", Sintef 6.4" 'Utsida, Sintef 6.4
            gvResult.Columns("visual_control_dimension").Caption = "Dimension"
            gvResult.Columns("visual_control_color").Caption = tlFensavo.Tl(5595)
            gvResult.Columns("micro_x_max").Caption = "X-max, %"
            gvResult.Columns("micro_y_max").Caption = "Y-max, %"
            gvResult.Columns("density_intern").Caption = tlFensavo.Tl(5596)    ' Värde
            gvResult.Columns("density_sintef").Caption = "Sintef 6.9"
            gvResult.Columns("other_dispersing").Caption = tlFensavo.Tl(5597)
            gvResult.Columns("other_mfr_pipe").Caption = "MFR " & tlFensavo.Tl(5598).ToLower() & ", 190°C" 'Rör
            gvResult.Columns("other_mfr_mtrl").Caption = "MFR mtrl, 190°C"
            gvResult.Columns("outer_diameter").Caption = tlFensavo.Tl(5599) & ", " & tlFensavo.Tl(5600).ToLower ' Medeltal utvändig,diameter
            ' Has its own Try, so a failing translation lookup falls back to a fixed caption
            ' instead of aborting the rest of the method.
            Try
                gvResult.Columns("inner_diameter").Caption = tlFensavo.Tl(5599) & ", " & tlFensavo.Tl(6772).ToLower ' Medelvärde, inre
            Catch ex As Exception
                gvResult.Columns("inner_diameter").Caption = "Medeldiameter, inre"
            End Try
            gvResult.Columns("min_wall_thickness").Caption = tlFensavo.Tl(3731) & ", min" 'Väggtjocklek min.
            gvResult.Columns("max_wall_thickness").Caption = tlFensavo.Tl(3731) & ", max" 'Väggtjocklek max.

            ' These two columns get captions even though no band or visible-column list includes
            ' them.
            gvResult.Columns("has_comment").Caption = tlFensavo.Tl(5601) ' Har kommentar
            gvResult.Columns("has_deviation").Caption = tlFensavo.Tl(5602) 'Har avvikelse

            ' Bands are found by the Name that adjust_grid gave them, so this must run after
            ' adjust_grid on each search.
            gvResult.Bands.Item("pipe_information").Caption = tlFensavo.Tl(5603) ' Rör, information
            gvResult.Bands.Item("production_data").Caption = tlFensavo.Tl(5297) 'Produktionsdata
            gvResult.Bands.Item("f_grad").Caption = "F-Grad"
            gvResult.Bands.Item("glue_coating").Caption = tlFensavo.Tl(5604) 'Vidhäftningsskikt
            gvResult.Bands.Item("barrier_coating").Caption = tlFensavo.Tl(5605) 'Barriärskikt
            gvResult.Bands.Item("coating_four").Caption = tlFensavo.Tl(5606) & " 4" ' Skikt
            gvResult.Bands.Item("coating_five").Caption = tlFensavo.Tl(5606) & " 5" 'Skikt
            gvResult.Bands.Item("homogenity").Caption = "HG"
            gvResult.Bands.Item("pressure_test").Caption = tlFensavo.Tl(5607) 'Tryckprovning
            gvResult.Bands.Item("oxidation").Caption = "Ox."
            gvResult.Bands.Item("shrinkage").Caption = tlFensavo.Tl(2647) 'Kontraktion
            gvResult.Bands.Item("bending").Caption = tlFensavo.Tl(5608) 'Böjning
            gvResult.Bands.Item("visual_control").Caption = tlFensavo.Tl(5609) 'Visuell kontroll
            gvResult.Bands.Item("microscopy").Caption = tlFensavo.Tl(5610) 'Mikroskopi
            gvResult.Bands.Item("density_test").Caption = tlFensavo.Tl(5611) 'Densitetstest
            gvResult.Bands.Item("other").Caption = tlFensavo.Tl(572) 'Övrigt

            ' Shows the timestamp to the minute, one step coarser than the seconds used in the
            ' search and when opening a test.
            gvResult.Columns("time_stamp").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            gvResult.Columns("time_stamp").DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"

            gvResult.Columns("f_grad_average").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ' n1 rounds to one decimal, for example 12.345 shows as 12.3, with the current
            ' culture's separators.
            gvResult.Columns("f_grad_average").DisplayFormat.FormatString = "n1"

            gvResult.Columns("speed").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ' n3 shows three decimals, so 1.23456 displays as 1.235.
            gvResult.Columns("speed").DisplayFormat.FormatString = "n3"

            gvResult.Columns("outer_diameter").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            gvResult.Columns("outer_diameter").DisplayFormat.FormatString = "n1"

            gvResult.Columns("inner_diameter").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            gvResult.Columns("inner_diameter").DisplayFormat.FormatString = "n1"

            gvResult.Columns("min_wall_thickness").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            ' Wall thickness is shown with two decimals, for example 3.456 as 3.46.
            gvResult.Columns("min_wall_thickness").DisplayFormat.FormatString = "n2"

            gvResult.Columns("max_wall_thickness").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            gvResult.Columns("max_wall_thickness").DisplayFormat.FormatString = "n2"
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - translate_columns, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid layout after every bind: it hides all columns, recreates the bands from
    ''' strBands with their fields, then shows the searched machine's columns in list order and
    ''' hides bands with nothing visible.
    ''' </summary>
    Private Sub adjust_grid()
        Dim strVisible_columns() As String
        Dim strColumnList_for_band() As String
        Try

            ' Starting with everything hidden means only names in the chosen list become visible;
            ' columns such as locked or machine_id stay hidden.
            For Each gc As GridColumn In gvResult.Columns
                gc.Visible = False
            Next

            ' Bands are recreated on every search, so repeated searches do not pile up duplicate
            ' bands, and bands hidden for one machine reappear for another.
            gvResult.Bands.Clear()

            For Each strBand As String In strBands
                Dim bandtList As GridBand = gvResult.Bands.AddBand(strBand)
                bandtList.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                bandtList.Name = strBand
                If dictFields_in_bands.ContainsKey(strBand) Then
                    strColumnList_for_band = dictFields_in_bands(strBand)

                    For Each field_in_band As String In strColumnList_for_band
                        ' A field that is not in the result table fails to attach and is silently
                        ' skipped, leaving the band without it.
                        Try

                            bandtList.Columns.Add(gvResult.Columns(field_in_band))
                        Catch ex As Exception
                        End Try

                    Next
                End If

            Next

            ' The id comes from the searched snapshot, not from the current combo selection. Ids
            ' "1" and "11", or any other unlisted id, fall through to the first list.
            Select Case strSearched_machine_id
                Case "2"
                    strVisible_columns = strL2_visible_columns
                Case "3"
                    strVisible_columns = strL3_visible_columns
                Case "4"
                    strVisible_columns = strL4_visible_columns
                Case "5"
                    strVisible_columns = strL5_visible_columns
                Case "6"
                    strVisible_columns = strL6_visible_columns
                Case "7"
                    strVisible_columns = strL7_visible_columns
                Case "8"
                    strVisible_columns = strL8_visible_columns
                Case "9"
                    strVisible_columns = strL9_visible_columns
                Case "10"
                    strVisible_columns = strL10_visible_columns
                Case "12"
                    strVisible_columns = strL12_visible_columns
                Case Else
                    strVisible_columns = strL1_visible_columns
            End Select
            ' A column's position in the list becomes its VisibleIndex, which makes it visible and
            ' orders it within its band. Names missing from the table are skipped.
            For intVisible_index As Integer = 0 To strVisible_columns.Length - 1
                Try
                    gvResult.Columns(strVisible_columns(intVisible_index)).VisibleIndex = intVisible_index
                Catch ex As Exception
                End Try
            Next

            ' For example, machine "3" shows columns only in pipe_information, production_data and
            ' f_grad, so the other thirteen bands are hidden.
            For Each cb As GridBand In gvResult.Bands
                Dim bolVisible As Boolean = False
                For Each bg As BandedGridColumn In cb.Columns
                    If bg.Visible Then
                        bolVisible = True
                    End If
                Next
                If Not bolVisible Then
                    cb.Visible = False
                End If
            Next



        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - adjust_grid, message: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Centres this form relative to the form that owns it.
    ''' </summary>
    Private Sub frmFenbenix_overview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        Try
            ' At least one row must be selected; only the first selected row is opened.
            If gvResult.SelectedRowsCount > 0 Then
                open_test()


            Else
                MsgBox(tlFensavo.Tl(5584), MsgBoxStyle.Information, tlFensavo.Tl(506))
            End If

        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - btnEdit_click, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads time_stamp, machine_id and locked from the first selected row. It opens the edit
    ''' dialog modally and, once the dialog closes, reruns the last search to refresh the grid.
    ''' </summary>
    Private Sub open_test()
        Try
            Dim strTail_time As String
            Dim strMachine_id As String
            Dim bolLocked As Boolean
            Try
                ' Formatted the same way as the search dates. An unreadable value becomes Nothing,
                ' and nothing is opened.
                strTail_time = CDate(gvResult.GetRowCellValue(gvResult.GetSelectedRows()(0), "time_stamp")).ToString("yyyy-MM-dd HH:mm:ss")
            Catch ex As Exception
                strTail_time = Nothing
            End Try
            Try
                strMachine_id = gvResult.GetRowCellValue(gvResult.GetSelectedRows()(0), "machine_id")
            Catch ex As Exception
                strMachine_id = Nothing
            End Try

            Try
                ' A missing or DBNull locked value makes CBool throw, and the row is then treated
                ' as unlocked.
                bolLocked = CBool(gvResult.GetRowCellValue(gvResult.GetSelectedRows()(0), "locked"))
            Catch ex As Exception
                bolLocked = False
            End Try

            ' Read-only mode overrides the row's own flag, so the dialog is always opened locked.
            If bolRead_only Then
                bolLocked = True
            End If



            ' Both values are required. A row without a time or machine is ignored, with no
            ' message.
            If Not String.IsNullOrEmpty(strTail_time) And Not String.IsNullOrEmpty(strMachine_id) Then
                Dim objfrmadd As New frmFenbenix_overview_edit(strTail_time, strMachine_id, bolLocked)
                objfrmadd.ShowDialog(Me)

                ' The refresh uses the stored strSearched_* criteria. If a search is already
                ' running, no refresh is started.
                If bgwSearch.IsBusy <> True Then
                    btnSearch.Enabled = False
                    ' Start the asynchronous operation.
                    bgwSearch.RunWorkerAsync()
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - open_test, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Colours only data rows; group and other special rows have negative handles and keep the
    ''' default look. A deviation takes precedence over a comment.
    ''' </summary>
    Private Sub gvResult_RowStyle(sender As Object, e As RowStyleEventArgs) Handles gvResult.RowStyle
        Try
            If e.RowHandle >= 0 Then
                ' DBNull is treated as False. IIf evaluates both branches, so the cell is read
                ' twice.
                Dim bolHas_comment As Boolean = IIf(IsDBNull(gvResult.GetRowCellValue(e.RowHandle, "has_comment")), False, gvResult.GetRowCellValue(e.RowHandle, "has_comment"))
                Dim bolHas_deviation As Boolean = IIf(IsDBNull(gvResult.GetRowCellValue(e.RowHandle, "has_deviation")), False, gvResult.GetRowCellValue(e.RowHandle, "has_deviation"))
                ' The colour is a name resolved with Color.FromName, such as "Red"; DBNull becomes
                ' an empty string.
                Dim strDeviation_color As String = IIf(IsDBNull(gvResult.GetRowCellValue(e.RowHandle, "deviation_color")), "", gvResult.GetRowCellValue(e.RowHandle, "deviation_color"))

                If bolHas_deviation Then
                    Try

                        ' An empty name or "transparent" in any letter case keeps the view's
                        ' normal row colour instead of a named colour.
                        If String.IsNullOrEmpty(strDeviation_color) OrElse strDeviation_color.ToLower = "transparent" Then
                            e.Appearance.BackColor = gvResult.Appearance.Row.BackColor
                        Else
                            e.Appearance.BackColor = Drawing.Color.FromName(strDeviation_color)
                        End If
                    Catch ex As Exception
                        e.Appearance.BackColor = gvResult.Appearance.Row.BackColor
                    End Try
                    ' The second gradient colour is reset to the normal row value, so deviation
                    ' rows show a flat colour.
                    e.Appearance.BackColor2 = gvResult.Appearance.Row.BackColor2
                ElseIf bolHas_comment Then
                    ' A commented row without a deviation gets a gold-to-light-yellow gradient.
                    e.Appearance.BackColor = Drawing.Color.Gold
                    e.Appearance.BackColor2 = Drawing.Color.LightGoldenrodYellow
                End If

            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - gvResult_RowStyle, message: " & ex.Message)
        End Try

    End Sub

    Private Sub gvResult_DoubleClick(sender As Object, e As EventArgs) Handles gvResult.DoubleClick
        Dim View As GridView = sender
        Dim clickpoint As Point = View.GridControl.PointToClient(Control.MousePosition)
        ' Clicks on headers, bands or empty space are ignored; only a row or cell opens the test.
        If ClickIsRowOrCell(View, clickpoint) Then
            open_test()
        End If
    End Sub

    ' This method executes a Hit Test using the CalcHitInfo method.
    Private Function ClickIsRowOrCell(ByVal view As GridView, ByVal pt As Point) As Boolean
        Dim info = view.CalcHitInfo(pt)
        Return info.InRow OrElse info.InRowCell
    End Function

    ''' <summary>
    ''' The export submenu is added only to the column-header menu, and only when the menu belongs
    ''' to an actual column.
    ''' </summary>
    Private Sub gvResult_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles gvResult.PopupMenuShowing
        Try
            Dim view As GridView = sender

            If e.MenuType = DevExpress.XtraGrid.Views.Grid.GridMenuType.Column AndAlso Not CType(e.Menu, GridViewColumnMenu).Column Is Nothing Then

                Dim rowHandle As Integer = e.HitInfo.RowHandle
                e.Menu.Items.Add(getExportMenu(view, rowHandle))

            End If
        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - gvResult_RowStyle, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the "save as" submenu whose two items call the PDF and Excel export handlers; each
    ''' item carries a RowInfo in its Tag.
    ''' </summary>
    Private Function getExportMenu(ByVal view As GridView, ByVal rowHandle As Integer) As DXMenuItem

        Dim menuSub As New DXSubMenuItem(tlFensavo.Tl(2072)) 'Spara som

        Dim menuItem As New DXMenuItem("PDF", AddressOf btnSave_to_pdf_Click)
        menuItem.Tag = New RowInfo(view, rowHandle)
        menuSub.Items.Add(menuItem)

        menuItem = New DXMenuItem("Excel", AddressOf btnSave_to_excel_Click)
        menuItem.Tag = New RowInfo(view, rowHandle)
        menuSub.Items.Add(menuItem)


        Return menuSub

    End Function

    ''' <summary>
    ''' Exports the whole grid, not a single row, as landscape A4. Turning AutoWidth off keeps the
    ''' on-screen column widths instead of squeezing every column onto one page width.
    ''' </summary>
    Private Sub btnSave_to_pdf_Click(sender As Object, e As EventArgs)

        Try

            Dim sfdSave_As As New SaveFileDialog()

            sfdSave_As.AddExtension = True
            sfdSave_As.DefaultExt = "pdf"
            sfdSave_As.Filter = "PDF(*.pdf) | *.pdf"
            sfdSave_As.Title = tlFensavo.Tl(2077)
            ' Set the initial directory.
            sfdSave_As.InitialDirectory = "C:"

            ' Show the SaveFileDialog form.
            If sfdSave_As.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' The file is written only when the chosen name ends in ".pdf" exactly, in lower
                ' case; otherwise the dialog closes without any export.
                If sfdSave_As.FileName.EndsWith(".pdf") Then

                    Using ps As New DevExpress.XtraPrinting.PrintingSystem()
                    Using link As New DevExpress.XtraPrinting.PrintableComponentLink()
                    Dim options As New DevExpress.XtraPrinting.PdfExportOptions

                    gvResult.OptionsPrint.AutoWidth = False
                    link.Component = gcResult
                    link.PaperKind = System.Drawing.Printing.PaperKind.A4
                    link.Landscape = True
                    link.CreateDocument(ps)
                    ps.ShowPrintStatusDialog = True
                    ps.PageSettings.Landscape = True
                    ps.ExportToPdf(sfdSave_As.FileName.ToString)
                    End Using
                    End Using
                End If
            End If

        Catch ex As Exception
            logg("Exception in frmFenbenix_overview - btnSave_to_file_Click, message: " & ex.Message)
        End Try

    End Sub

    Private Sub btnSave_to_excel_Click(sender As Object, e As EventArgs)

        Try

            Dim sfdSave_As As New SaveFileDialog()

            sfdSave_As.AddExtension = True
            sfdSave_As.DefaultExt = "xlsx"
            sfdSave_As.Filter = "Excel 2007 (*.xlsx) | *.xlsx|Excel (*.xls)| *.xls"
            sfdSave_As.Title = tlFensavo.Tl(2077)
            ' Set the initial directory.
            sfdSave_As.InitialDirectory = "C:"

            ' Show the SaveFileDialog form.
            If sfdSave_As.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' ".xls" is tested first without risk, because a name such as report.xlsx ends in
                ' "xlsx", not ".xls", and so falls to the next branch. Any other ending writes
                ' nothing.
                If sfdSave_As.FileName.EndsWith(".xls") Then
                    gcResult.ExportToXls(sfdSave_As.FileName.ToString)
                ElseIf sfdSave_As.FileName.EndsWith(".xlsx") Then
                    gcResult.ExportToXlsx(sfdSave_As.FileName.ToString)
                End If

            End If

        Catch ex As Exception
            logg("Exception in btnSave_to_file_Click, message: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Replaces the designer texts with translations. The radio items are changed only while their
    ''' description still equals the designer's literal text, so any other items are left as they
    ''' are.
    ''' </summary>
    Private Sub translate_form()
        Try
            Me.Text = tlFensavo.Tl(5240)
            gpcSearch_group.Text = tlFensavo.Tl(415)
            btnEdit.Text = tlFensavo.Tl(506)
            btnClose.Text = tlFensavo.Tl(792)
            btnSearch.Text = tlFensavo.Tl(415)
            lblFrom_date.Text = tlFensavo.Tl(4014)
            lblTo_date.Text = tlFensavo.Tl(4012)
            lblMachine.Text = tlFensavo.Tl(1)
            For Each rgi As DevExpress.XtraEditors.Controls.RadioGroupItem In rgRadio.Properties.Items
                If rgi.Description = "Alla" Then
                    rgi.Description = tlFensavo.Tl(570) 'Alla
                End If
                If rgi.Description = "Ställartester" Then
                    rgi.Description = tlFensavo.Tl(5400) 'Ställartester
                End If
                If rgi.Description = "Labbtester" Then
                    rgi.Description = tlFensavo.Tl(5401) 'Labbtester
                End If

            Next
        Catch ex As Exception
            logg("Exception in translate_form, message: " & ex.Message)
        End Try
    End Sub

End Class
