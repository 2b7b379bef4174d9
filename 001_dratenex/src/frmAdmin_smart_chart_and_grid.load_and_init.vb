' Sets up an administration form that edits one kind of display item at a time, chosen by the
' run_mode string before the form loads. On load, the form translates itself and then dispatches
' to an init routine. Each routine keeps only its own tab page, fills that page's grid from a web
' service call keyed by StrCompany_id and StrCompany_key, and loads its combo box choices. Finally
' the tab headers are shrunk so the user sees a single page with no tab strip.
Imports DevExpress.XtraEditors

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub tpGrid_Click(sender As Object, e As EventArgs) Handles tpGrid.Click

    End Sub

    ''' <summary>
    ''' Reads and writes strRun_mode, the value the Load handler switches on, so it must be set
    ''' before the form is shown.
    ''' </summary>
    Public Property run_mode As String
        Get
            Return strRun_mode
        End Get
        Set(ByVal Value As String)
            strRun_mode = Value
        End Set
    End Property
    ''' <summary>
    ''' Layout is suspended while pages are hidden and grids are bound, and resumed after the Try
    ''' block so it is resumed even when an error is logged.
    ''' </summary>
    Private Sub frmAdmin_smart_chart_and_grid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.SuspendLayout()

            translate_form()
            ' UCase makes the match case-insensitive, so "grid" selects init_grid; an unknown or
            ' empty mode runs no init routine, but the tab strip is still hidden below.
            Select Case UCase(run_mode)
                Case "GRID"
                    init_grid()
                Case "CHART"
                    init_chart()
                Case "MIXED_SLIDE"
                    init_mixed_slide()
                Case "WEB"
                    init_web()
                Case "GAUGE"
                    init_gauge()
                Case "FOUR_PACK"
                    init_four_pack()
                Case "THREE_STEP_INDICATOR"
                    init_three_step_indicator()
                Case "PDF"
                    init_PDF()
            End Select
            ' Flat buttons with a fixed 0 by 1 item size make the tab headers practically
            ' invisible. If an init routine without its own Try throws, these lines are skipped
            ' and the headers stay visible.
            tabcAdmin_smartchart_and_grid.Appearance = TabAppearance.FlatButtons
            tabcAdmin_smartchart_and_grid.TabPages(0).Text = ""
            tabcAdmin_smartchart_and_grid.ItemSize = New Size(0, 1)
            tabcAdmin_smartchart_and_grid.SizeMode = TabSizeMode.Fixed
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid_Load, message : " + ex.Message)
        End Try
        Me.ResumeLayout()
    End Sub

    Private Sub init_four_pack()
        ' Has no Try of its own, so any exception here reaches the Load handler's Catch and skips
        ' the rest of the sequence.
        hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tabpFour_pack)
        load_four_pack_records()
        load_config_options()
        load_config_pictures()
        load_type_boxes()
        ' The header is built from translated text: Tl(532), a space, then lowercased Tl(4789) and
        ' Tl(4859) joined by ", ".
        lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(532) & " " & LCase(tlFensavo.Tl(4789)) & ", " & LCase(tlFensavo.Tl(4859))
    End Sub

    Private Sub init_three_step_indicator()
        Try
            hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tpThree_step_indicator)
            load_three_step_indicator_records()
            load_three_step_indicator_value_pictures()
            load_sql_query_choice(cbxThree_step_indicator_sql_query)
            load_chart_header_font_choice(cbxThree_step_indicator_header_font)
            ' Only this mode also sets the window caption, and its own Try keeps a failure here
            ' from skipping the tab setup in Load.
            Me.Text = tlFensavo.Tl(3041)
            lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(532) & " " & LCase(tlFensavo.Tl(4789)) & ", " & LCase(tlFensavo.Tl(2957))

        Catch ex As Exception
            logg("Errors occurred in init_three_step_indicator, message : " + ex.Message)
        End Try
    End Sub

    Private Sub load_three_step_indicator_value_pictures()
        ' The folder is resolved against the process's current working directory, not the
        ' executable's folder, so it depends on where the program was started.
        Dim myDir As String = System.IO.Directory.GetCurrentDirectory & "\images\Attention_three_step_indicator\"
        Try
            cbxThree_step_indicator_value_1.Items.Clear()
            cbxThree_step_indicator_value_2.Items.Clear()
            cbxThree_step_indicator_value_3.Items.Clear()
            ' A blank first entry lets each of the three steps be left without a picture.
            cbxThree_step_indicator_value_1.Items.Add("")
            cbxThree_step_indicator_value_2.Items.Add("")
            cbxThree_step_indicator_value_3.Items.Add("")
            ' All three combos get the same file names, without paths. If the folder is missing,
            ' GetFiles throws and the combos keep only the blank entry.
            For Each FI In New IO.DirectoryInfo(myDir).GetFiles("*.*")
                cbxThree_step_indicator_value_1.Items.Add(IO.Path.GetFileName(FI.FullName))
                cbxThree_step_indicator_value_2.Items.Add(IO.Path.GetFileName(FI.FullName))
                cbxThree_step_indicator_value_3.Items.Add(IO.Path.GetFileName(FI.FullName))
            Next
        Catch ex As Exception
            logg("Errors occurred in load_three_step_indicator_value_pictures, message : " + ex.Message)
        End Try
    End Sub

    Private Sub load_three_step_indicator_records()
        Dim dsThree_step_indicator_records As New DataSet
        Try
            ' The result is bound only when ds_is_valid accepts it; otherwise the grid keeps
            ' whatever DataSource it already had.
            dsThree_step_indicator_records = objwsAdmin.fensavo_attention_get_three_step_indicator_records(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsThree_step_indicator_records) = True Then
                ' The columns are looked up by name after binding. A missing column throws, so the
                ' grid stays bound but the remaining headers are left untranslated.
                dgvThree_step_indicator.DataSource = dsThree_step_indicator_records.Tables(0)
                ' company_id and record_no stay in the bound table but are hidden from the user.
                dgvThree_step_indicator.Columns("company_id").Visible = False
                dgvThree_step_indicator.Columns("record_no").Visible = False
                dgvThree_step_indicator.Columns("object_id").HeaderText = tlFensavo.Tl(371)
                dgvThree_step_indicator.Columns("description").HeaderText = tlFensavo.Tl(2257)

                dgvThree_step_indicator.Columns("header_text").HeaderText = tlFensavo.Tl(39)
                dgvThree_step_indicator.Columns("header_font").HeaderText = tlFensavo.Tl(2805)
                dgvThree_step_indicator.Columns("header_fontsize").HeaderText = tlFensavo.Tl(2806)
                dgvThree_step_indicator.Columns("header_size").HeaderText = tlFensavo.Tl(4815)
                dgvThree_step_indicator.Columns("header_bold").HeaderText = tlFensavo.Tl(2807)
                dgvThree_step_indicator.Columns("header_italics").HeaderText = tlFensavo.Tl(2463)
                dgvThree_step_indicator.Columns("header_underline").HeaderText = tlFensavo.Tl(2809)

                dgvThree_step_indicator.Columns("SQL_query").HeaderText = tlFensavo.Tl(2485)
                dgvThree_step_indicator.Columns("value1_path").HeaderText = tlFensavo.Tl(2959)
                dgvThree_step_indicator.Columns("value2_path").HeaderText = tlFensavo.Tl(2960)
                dgvThree_step_indicator.Columns("value3_path").HeaderText = tlFensavo.Tl(2961)
            End If

        Catch ex As Exception
            logg("Errors occurred in load_four_pack, message : " + ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Like init_four_pack, this routine relies on the Load handler's Catch for its errors.
    ''' </summary>
    Private Sub init_gauge()
        hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tpGauge)
        load_gauge_records()
        load_chart_header_font_choice(cbxGauge_header_font)
        load_background_color_choices(cbxGauge_component_background_color)
        load_sql_query_choice(cbxGauge_sql_query)
        lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(532) & " " & LCase(tlFensavo.Tl(4789)) & " " & LCase(tlFensavo.Tl(4844))
    End Sub
    ''' <summary>
    ''' Clears the combo first so repeated calls don't duplicate items, then hands it to
    ''' load_KPI_color.
    ''' </summary>
    Private Sub load_background_color_choices(ByRef cbxCombo As ComboBox)
        Try
            cbxCombo.Items.Clear()
            load_KPI_color(cbxCombo)
        Catch ex As Exception
            logg("Errors occurred in load_background_color_choices, message : " + ex.Message)
        End Try
    End Sub

    Private Sub init_web()
        hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tabpWeb)
        load_smart_web_records()
        load_chart_header_font_choice(cbxWeb_header_font)
        ' The web and gauge headers join their last part with a space, whereas the four-pack and
        ' three-step headers use ", ".
        lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(532) & " " & LCase(tlFensavo.Tl(4789)) & " " & LCase(tlFensavo.Tl(812))
    End Sub

    Private Sub load_four_pack_records()
        Dim dsFour_pack_records As New DataSet
        Try
            ' Uses the same company id and key as the other record loaders, and binds only the
            ' first table of the returned DataSet.
            dsFour_pack_records = objwsAdmin.fensavo_get_four_pack_records(StrCompany_id, StrCompany_key)
            If ds_is_valid(dsFour_pack_records) = True Then
                dgvFour_pack.DataSource = dsFour_pack_records.Tables(0)
                dgvFour_pack.Columns("company_id").Visible = False
                dgvFour_pack.Columns("record_no").Visible = False
                dgvFour_pack.Columns("object_id").HeaderText = tlFensavo.Tl(371)
                dgvFour_pack.Columns("description").HeaderText = tlFensavo.Tl(2257)
                ' The four type and object column pairs share one translated label each, numbered
                ' by a suffix; for example, type_id_3 gets Tl(903) followed by " 3".
                dgvFour_pack.Columns("type_id_1").HeaderText = tlFensavo.Tl(903) & " 1"
                dgvFour_pack.Columns("object_id_1").HeaderText = tlFensavo.Tl(116) & " 1"
                dgvFour_pack.Columns("type_id_2").HeaderText = tlFensavo.Tl(903) & " 2"
                dgvFour_pack.Columns("object_id_2").HeaderText = tlFensavo.Tl(116) & " 2"
                dgvFour_pack.Columns("type_id_3").HeaderText = tlFensavo.Tl(903) & " 3"
                dgvFour_pack.Columns("object_id_3").HeaderText = tlFensavo.Tl(116) & " 3"
                dgvFour_pack.Columns("type_id_4").HeaderText = tlFensavo.Tl(903) & " 4"
                dgvFour_pack.Columns("object_id_4").HeaderText = tlFensavo.Tl(116) & " 4"
                dgvFour_pack.Columns("config_no").HeaderText = tlFensavo.Tl(4816)

            End If
        Catch ex As Exception
            logg("Errors occurred in load_four_pack, message : " + ex.Message)
        End Try
    End Sub
End Class
