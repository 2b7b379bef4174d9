' Part of the admin form for smart charts and grids: it fills grids, labels, buttons and pick
' lists with translated text and data. Two loaders fetch one company's gauge and web records from
' objwsAdmin, using the shared StrCompany_id and StrCompany_key, and bind the first returned table
' to a grid. translate_form captions the controls on every tab page. init_mixed_slide narrows the
' form to the mixed-slide page and then runs its loaders, including load_config_options and
' load_config_pictures, which fill two combo boxes and dictConfig_pictures with the same string
' keys. Each method has one Try, so the first exception skips the rest of that method, goes to
' logg, and is not passed on to the caller.
#Region "Imports"

Imports System.IO
Imports dratenex.modShared
Imports DevExpress.XtraBars
Imports DevExpress.Utils

#End Region ' Imports

Partial Public Class frmAdmin_smart_chart_and_grid
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Translation"

    ''' <summary>
    ''' Binds the company's gauge records to dgvGauge and gives each visible column a header built
    ''' from translated strings, so the grid reads in the user's language.
    ''' </summary>
    Private Sub load_gauge_records()
        Dim ds As New DataSet
        Try
            ' The empty DataSet made above is replaced by the service result. If the call throws,
            ' the grid keeps whatever it showed before and the error is only logged.
            ds = objwsAdmin.fensavo_gauge_records(StrCompany_id, StrCompany_key)
            ' When the result fails ds_is_valid, nothing is bound and no headers change, so an
            ' earlier binding stays on screen.
            If ds_is_valid(ds) Then
                ' Only the first table is shown. Columns are looked up by the table's column
                ' names, so the header lines below only work after this binding. A renamed or
                ' missing column makes its line fail, and every header after it is left unset.
                dgvGauge.DataSource = ds.Tables(0)
                ' The two key columns stay in the bound table but are hidden from the user.
                dgvGauge.Columns("company_id").Visible = False
                dgvGauge.Columns("record_no").Visible = False
                dgvGauge.Columns("object_id").HeaderText = tlFensavo.Tl(116)
                dgvGauge.Columns("min_value").HeaderText = tlFensavo.Tl(4845)
                dgvGauge.Columns("max_value").HeaderText = tlFensavo.Tl(4846)
                dgvGauge.Columns("major_tickcount").HeaderText = tlFensavo.Tl(4847)
                dgvGauge.Columns("minor_tickcount").HeaderText = tlFensavo.Tl(4848)
                ' Each range header joins three translated pieces with spaces. All six range
                ' headers share the middle code 4840. The first code (4841, 4842 or 4843) matches
                ' the column's colour name, and the last code is 110 for the _start columns and
                ' 1566 for the _end columns.
                dgvGauge.Columns("green_range_start").HeaderText = tlFensavo.Tl(4841) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(110)
                dgvGauge.Columns("green_range_end").HeaderText = tlFensavo.Tl(4841) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(1566)
                dgvGauge.Columns("yellow_range_start").HeaderText = tlFensavo.Tl(4842) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(110)
                dgvGauge.Columns("yellow_range_end").HeaderText = tlFensavo.Tl(4842) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(1566)
                dgvGauge.Columns("red_range_start").HeaderText = tlFensavo.Tl(4843) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(110)
                dgvGauge.Columns("red_range_end").HeaderText = tlFensavo.Tl(4843) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(1566)
                dgvGauge.Columns("header_text").HeaderText = tlFensavo.Tl(39)
                ' LCase lowers the appended translated word so the compound header reads as one
                ' phrase. This line and the others starting with Tl(39) share the same leading
                ' text.
                dgvGauge.Columns("header_font").HeaderText = tlFensavo.Tl(39) + LCase(tlFensavo.Tl(2461))
                dgvGauge.Columns("header_fontsize").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(1604))
                dgvGauge.Columns("header_bold").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4837))
                dgvGauge.Columns("header_italics").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4838))
                dgvGauge.Columns("header_underline").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4839))
                dgvGauge.Columns("header_size").HeaderText = tlFensavo.Tl(4815)
                dgvGauge.Columns("description").HeaderText = tlFensavo.Tl(2257)
                dgvGauge.Columns("number_of_decimals_shown").HeaderText = tlFensavo.Tl(2160)
                dgvGauge.Columns("is_digital").HeaderText = tlFensavo.Tl(2881)
                dgvGauge.Columns("value_from_SQL_query").HeaderText = tlFensavo.Tl(2485)
            End If
        Catch ex As Exception
            ' The logged message does not name the method, unlike the logs of the other methods
            ' below.
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Binds the company's smart web records to dgvWeb in the same way as the gauge loader: one
    ''' service call, a validity check, the first table, hidden key columns and translated headers.
    ''' </summary>
    Private Sub load_smart_web_records()
        Dim ds As New DataSet
        Try
            ' As above, a throwing call or an invalid result leaves dgvWeb as it was.
            ds = objwsAdmin.fensavo_get_smart_web_records(StrCompany_id, StrCompany_key)
            If ds_is_valid(ds) Then
                ' The header lines below depend on the returned column names. A missing column,
                ' such as a differently spelled web_adress, stops the remaining headers from being
                ' set.
                dgvWeb.DataSource = ds.Tables(0)
                dgvWeb.Columns("company_id").Visible = False
                dgvWeb.Columns("record_no").Visible = False
                dgvWeb.Columns("object_id").HeaderText = tlFensavo.Tl(116)
                dgvWeb.Columns("header_text").HeaderText = tlFensavo.Tl(39)
                ' The font header joins its two texts with ", ", but the font size header uses
                ' Tl(1604) alone. The label for the same field in translate_form adds the Tl(39)
                ' text instead.
                dgvWeb.Columns("header_font").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(2461))
                dgvWeb.Columns("header_fontsize").HeaderText = tlFensavo.Tl(1604)
                dgvWeb.Columns("header_size").HeaderText = tlFensavo.Tl(4815)
                dgvWeb.Columns("web_adress").HeaderText = tlFensavo.Tl(812)
                dgvWeb.Columns("description").HeaderText = tlFensavo.Tl(2257)
                dgvWeb.Columns("web_header_bold").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4837))
                dgvWeb.Columns("web_header_italics").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4838))
                dgvWeb.Columns("web_header_underline").HeaderText = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4839))
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the window title and the caption of each label and button on all tab pages from
    ''' tlFensavo. Calling it again just reapplies the same texts.
    ''' </summary>
    Private Sub translate_form()
        Try
            ' The title and the main header label get the same text here. init_mixed_slide later
            ' writes both again.
            Me.Text = tlFensavo.Tl(4769)
            lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(4769)
            lblAdmin_smartchart_and_grid_sql_query_link_header.Text = tlFensavo.Tl(2249)
            lblAdmin_smartchart_and_grid_chart_heading.Text = tlFensavo.Tl(2459)
            lblAdmin_smartchart_and_grid_heading_font.Text = tlFensavo.Tl(2464)
            lblAdmin_smartchart_and_grid_heading_fontsize.Text = tlFensavo.Tl(2460)
            lblAdmin_smartchart_and_grid_header_bold.Text = tlFensavo.Tl(2462)
            lblAdmin_smartchart_and_grid_header_italics.Text = tlFensavo.Tl(2463)
            ' The ID labels upper-case the appended text with UCase, while the description labels
            ' lower-case theirs with LCase. Both append it straight after the base text, with no
            ' space.
            lblAdmin_smart_chart_and_grid_chart_ID.Text = tlFensavo.Tl(2465) + UCase(tlFensavo.Tl(2258))
            lblAdmin_smart_chart_and_grid_chart_desc.Text = tlFensavo.Tl(2465) + LCase(tlFensavo.Tl(2257))
            lblAdmin_smartgrid_grid_id.Text = tlFensavo.Tl(4766) + UCase(tlFensavo.Tl(2258))
            lblAdmin_smartgrid_grid_description.Text = tlFensavo.Tl(4766) + LCase(tlFensavo.Tl(2257))
            lblAdmin_smartgrid_query_link.Text = tlFensavo.Tl(2249)
            lblAdmin_smartgrid_grid_heading.Text = tlFensavo.Tl(4766) + LCase(tlFensavo.Tl(39))
            lblAdmin_smartgrid_grid_heading_font.Text = tlFensavo.Tl(4778)
            lblAdmin_smartgrid_heading_fontsize.Text = tlFensavo.Tl(4777)
            lblAdmin_smartgrid_grid_font.Text = tlFensavo.Tl(2253)
            lblAdmin_smartgrid_grid_fontsize.Text = tlFensavo.Tl(2255)
            lblAdmin_smartgrid_backdrop.Text = tlFensavo.Tl(1610)
            lblAdmin_smartgrid_padding.Text = tlFensavo.Tl(2244)
            lblAdmin_smartgrid_color1.Text = tlFensavo.Tl(2329)
            lblAdmin_smartgrid_color2.Text = tlFensavo.Tl(2330)
            lblAdmin_smartgrid_headersize_pixels.Text = tlFensavo.Tl(4815)
            lblAdmin_smartgrid_heading.Text = tlFensavo.Tl(4776)
            lblAdmin_smartgrid_textcolor_grid.Text = tlFensavo.Tl(2333)
            lblAdmin_smartgrid_grid_header_backgroundcolor.Text = tlFensavo.Tl(2335)
            lblMixedSlide_slide_description.Text = tlFensavo.Tl(19)
            lblMixedSlide_slide_ID.Text = tlFensavo.Tl(373)
            ' The six type labels share one base text and differ only by the suffix " 1" to " 6".
            ' The object-ID labels follow the same pattern, so slot n on screen matches suffix n.
            lblMixed_slide_type_1.Text = tlFensavo.Tl(4767) + " 1"
            lblMixed_slide_object_ID_1.Text = tlFensavo.Tl(11) + UCase(tlFensavo.Tl(2258)) + " 1"
            lblMixed_slide_type_2.Text = tlFensavo.Tl(4767) + " 2"
            lblMixed_slide_object_ID_2.Text = tlFensavo.Tl(11) + UCase(tlFensavo.Tl(2258)) + " 2"
            lblMixed_slide_type_3.Text = tlFensavo.Tl(4767) + " 3"
            lblMixed_slide_object_ID_3.Text = tlFensavo.Tl(11) + UCase(tlFensavo.Tl(2258)) + " 3"
            lblMixed_slide_type_4.Text = tlFensavo.Tl(4767) + " 4"
            lblMixed_slide_object_ID_4.Text = tlFensavo.Tl(11) + UCase(tlFensavo.Tl(2258)) + " 4"
            lblMixed_slide_type_5.Text = tlFensavo.Tl(4767) + " 5"
            lblMixed_slide_object_ID_5.Text = tlFensavo.Tl(11) + UCase(tlFensavo.Tl(2258)) + " 5"
            lblMixed_slide_type_6.Text = tlFensavo.Tl(4767) + " 6"
            lblMixed_slide_object_ID_6.Text = tlFensavo.Tl(11) + UCase(tlFensavo.Tl(2258)) + " 6"
            lblMixed_smart_chart_config.Text = tlFensavo.Tl(4816)
            lblPDF_object_id.Text = tlFensavo.Tl(3153)
            lblPDF_description.Text = tlFensavo.Tl(19)
            lblPDF_file_category.Text = tlFensavo.Tl(3236)
            lblPDF_file.Text = tlFensavo.Tl(3235)
            lblPDF_header_bold.Text = tlFensavo.Tl(2807)
            lblPDF_header_italics.Text = tlFensavo.Tl(2808)
            lblPDF_header_underline.Text = tlFensavo.Tl(2809)
            lblPDF_header_text.Text = tlFensavo.Tl(39)
            lblPDF_header_font.Text = tlFensavo.Tl(2805)
            lblPDF_header_fontsize.Text = tlFensavo.Tl(2812)
            lblPDF_header_size.Text = tlFensavo.Tl(4815)
            btnAdmin_attention_smartgrid_update.Text = tlFensavo.Tl(169)
            btnAdmin_attention_smartgrid_edit.Text = tlFensavo.Tl(506)
            btnAdmin_attention_smartgrid_delete.Text = tlFensavo.Tl(281)
            btnAdmin_attention_smartgrid_save.Text = tlFensavo.Tl(515)
            btnAdmin_attention_smartgrid_cancel.Text = tlFensavo.Tl(484)
            lblWeb_object_id.Text = tlFensavo.Tl(116)
            lblWeb_description.Text = tlFensavo.Tl(2257)
            lblWebheader_text.Text = tlFensavo.Tl(39)
            ' The web labels reverse the order of the gauge labels. Here the field text comes
            ' first and the lower-cased Tl(39) text follows after ", ".
            lblWeb_header_font.Text = tlFensavo.Tl(2461) + ", " + LCase(tlFensavo.Tl(39))
            lblWeb_heading_fontsize.Text = tlFensavo.Tl(1604) + ", " + LCase(tlFensavo.Tl(39))
            lblWeb_header_size_pixels.Text = tlFensavo.Tl(4815)
            lblWeb_adress.Text = tlFensavo.Tl(812)
            lblWeb_header_bold.Text = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4837))
            lblWeb_header_italics.Text = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4838))
            lblWeb_header_underline.Text = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(4839))
            lblGauge_object_id.Text = tlFensavo.Tl(116)
            lblGauge_description.Text = tlFensavo.Tl(2257)
            ' The gauge range labels below use the same three-part texts as the matching dgvGauge
            ' column headers, so a label and its column read alike.
            lblGauge_header_text.Text = tlFensavo.Tl(39) + LCase(tlFensavo.Tl(366))
            lblGauge_header_font.Text = tlFensavo.Tl(39) + LCase(tlFensavo.Tl(2461))
            lblGauge_header_font_size.Text = tlFensavo.Tl(39) + ", " + LCase(tlFensavo.Tl(1604))
            ' Unlike the web labels, these gauge style labels put the style text first and do not
            ' lower-case the Tl(39) text.
            lblGauge_header_bold.Text = tlFensavo.Tl(4837) + ", " + tlFensavo.Tl(39)
            lblGauge_header_italics.Text = tlFensavo.Tl(4838) + ", " + tlFensavo.Tl(39)
            lblGauge_header_underline.Text = tlFensavo.Tl(4839) + ", " + tlFensavo.Tl(39)
            lblGauge_green_range_start.Text = tlFensavo.Tl(4841) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(110)
            lblGauge_green_range_end.Text = tlFensavo.Tl(4841) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(1566)
            lblGauge_yellow_range_start.Text = tlFensavo.Tl(4842) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(110)
            lblGauge_yellow_range_end.Text = tlFensavo.Tl(4842) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(1566)
            lblGauge_red_range_start.Text = tlFensavo.Tl(4843) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(110)
            lblGauge_red_range_end.Text = tlFensavo.Tl(4843) + " " + tlFensavo.Tl(4840) + " " + tlFensavo.Tl(1566)
            lblGauge_major_tickcount.Text = tlFensavo.Tl(4847)
            lblGauge_minor_tickcount.Text = tlFensavo.Tl(4848)
            lblGauge_header_size.Text = tlFensavo.Tl(4815)
            lblGauge_sql_query.Text = tlFensavo.Tl(2249)
            lblGauge_min_value.Text = tlFensavo.Tl(4845)
            lblGauge_max_value.Text = tlFensavo.Tl(4846)
            lblGauge_decimals_shown.Text = tlFensavo.Tl(2160)
            lblGauge_digital_value.Text = tlFensavo.Tl(2881)
            lblGauge_component_background_color.Text = tlFensavo.Tl(3154)
            lblFour_pack_object_id.Text = tlFensavo.Tl(116)
            lblFour_pack_description.Text = tlFensavo.Tl(2257)
            lblFour_pack_config.Text = tlFensavo.Tl(4816)
            ' The four-pack object labels reuse Tl(116), the text on the single-object ID labels,
            ' and add the slot number 1 to 4.
            lblFour_pack_object_1.Text = tlFensavo.Tl(116) + " 1"
            lblFour_pack_object_2.Text = tlFensavo.Tl(116) + " 2"
            lblFour_pack_object_3.Text = tlFensavo.Tl(116) + " 3"
            lblFour_pack_object_4.Text = tlFensavo.Tl(116) + " 4"
            lblFour_pack_type_1.Text = tlFensavo.Tl(903) + " 1"
            lblFour_pack_type_2.Text = tlFensavo.Tl(903) + " 2"
            lblFour_pack_type_3.Text = tlFensavo.Tl(903) + " 3"
            lblFour_pack_type_4.Text = tlFensavo.Tl(903) + " 4"
            lblThree_step_indicator_object_ID.Text = tlFensavo.Tl(116)
            lblThree_step_indicator_description.Text = tlFensavo.Tl(19)
            lblThree_step_indicator_header_text.Text = tlFensavo.Tl(39)
            lblThree_step_indicator_header_font.Text = tlFensavo.Tl(2461)
            lblThree_step_indicator_header_font_size.Text = tlFensavo.Tl(1604)
            lblThree_step_indicator_header_size.Text = tlFensavo.Tl(4815)
            lblThree_step_indicator_sql_query.Text = tlFensavo.Tl(2485)
            lblThree_step_indicator_bold_header.Text = tlFensavo.Tl(2807)
            lblThree_step_indicator_italics_header.Text = tlFensavo.Tl(2808)
            lblThree_step_indicator_underline_header.Text = tlFensavo.Tl(2809)
            ' The three indicator value labels share Tl(2958) and differ only by the slot suffix.
            lblThree_step_indicator_value_1.Text = tlFensavo.Tl(2958) + " 1"
            lblThree_step_indicator_value_2.Text = tlFensavo.Tl(2958) + " 2"
            lblThree_step_indicator_value_3.Text = tlFensavo.Tl(2958) + " 3"


        Catch ex As Exception
            ' One failed assignment, for example on a control that is not yet created, leaves
            ' every later label untranslated.
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, translate_form, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. The tab pages are narrowed before the grid and boxes load, and the header
    ''' label and window title are set to text 4781 here, replacing whatever translate_form set.
    ''' A failure in one step skips every later step, and the error is logged.
    ''' </summary>
    Private Sub init_mixed_slide()
        ' Each step runs only if the step before it did not throw.
        Try
            Me.Text = tlFensavo.Tl(4781)
            ' The tab control and tpMixed_slide are passed together so that tpMixed_slide is the
            ' page kept while the others are hidden. This is done before any data loads.
            hide_all_tabpages_except_this(tabcAdmin_smartchart_and_grid, tpMixed_slide)
            load_mixed_slide_grid()
            load_type_boxes()
            lblAdmin_smartgrid_and_chart_header.Text = tlFensavo.Tl(4781)
            ' The pick lists are filled before the pictures are loaded. Both use the same key
            ' strings, so an option text from cbxMixed_slide_config can be used directly as a key
            ' into dictConfig_pictures.
            load_config_options()
            load_config_pictures()
        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, init_mixed_slide, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the mixed-slide configuration list with 14 codes and the four-pack list with 8. The
    ''' texts are the keys that load_config_pictures uses for dictConfig_pictures.
    ''' </summary>
    Private Sub load_config_options()
        Try
            ' Clearing first lets the method run again without listing each code twice.
            cbxMixed_slide_config.Items.Clear()
            cbxMixed_slide_config.Items.Add("1")
            cbxMixed_slide_config.Items.Add("2")
            ' The codes are strings added in this fixed order: each leading digit is followed by
            ' its variants, such as 2 then 21. Sorting them as text or as numbers would give a
            ' different order.
            cbxMixed_slide_config.Items.Add("21")
            cbxMixed_slide_config.Items.Add("3")
            cbxMixed_slide_config.Items.Add("31")
            cbxMixed_slide_config.Items.Add("32")
            cbxMixed_slide_config.Items.Add("4")
            cbxMixed_slide_config.Items.Add("41")
            cbxMixed_slide_config.Items.Add("42")
            cbxMixed_slide_config.Items.Add("5")
            cbxMixed_slide_config.Items.Add("51")
            cbxMixed_slide_config.Items.Add("52")
            cbxMixed_slide_config.Items.Add("53")
            cbxMixed_slide_config.Items.Add("6")


            ' The four-pack list is a subset of the mixed-slide codes: 31, 5, 51, 52, 53 and 6 are
            ' left out. Every four-pack option still has a picture in dictConfig_pictures.
            cbxFour_pack_config.Items.Clear()
            cbxFour_pack_config.Items.Add("1")
            cbxFour_pack_config.Items.Add("2")
            cbxFour_pack_config.Items.Add("21")
            cbxFour_pack_config.Items.Add("3")
            cbxFour_pack_config.Items.Add("32")
            cbxFour_pack_config.Items.Add("4")
            cbxFour_pack_config.Items.Add("41")
            cbxFour_pack_config.Items.Add("42")

        Catch ex As Exception
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, load_config_options, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Loads one preview image for each of the 14 configuration codes into dictConfig_pictures,
    ''' keyed by the same strings as the combo box items. For example, code "21" maps to
    ''' images\Attention_smartchart_config_21.jpg.
    ''' </summary>
    Private Sub load_config_pictures()
        Try
            ' Dictionary.Add throws on a key that already exists, so the dictionary is cleared
            ' first and a repeated call starts empty.
            dictConfig_pictures.Clear()
            ' Each path is built from the process's current working directory, not the program
            ' folder. If that directory changes, Image.FromFile throws for the first file. Then no
            ' images are added, and a failure part way leaves only the earlier codes in the
            ' dictionary.
            dictConfig_pictures.Add("1", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_1.jpg"))
            dictConfig_pictures.Add("2", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_2.jpg"))
            dictConfig_pictures.Add("21", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_21.jpg"))
            dictConfig_pictures.Add("3", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_3.jpg"))
            dictConfig_pictures.Add("31", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_31.jpg"))
            dictConfig_pictures.Add("32", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_32.jpg"))
            dictConfig_pictures.Add("4", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_4.jpg"))
            dictConfig_pictures.Add("41", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_41.jpg"))
            dictConfig_pictures.Add("42", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_42.jpg"))
            dictConfig_pictures.Add("5", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_5.jpg"))
            dictConfig_pictures.Add("51", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_51.jpg"))
            dictConfig_pictures.Add("52", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_52.jpg"))
            dictConfig_pictures.Add("53", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_53.jpg"))
            dictConfig_pictures.Add("6", Image.FromFile(Directory.GetCurrentDirectory() + "\images\Attention_smartchart_config_6.jpg"))
        Catch ex As Exception
            ' After a failure here, codes loaded before the error stay in dictConfig_pictures and
            ' later codes have no picture.
            logg("Errors occurred in frmAdmin_smart_chart_and_grid, load_config_pictures, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

#End Region ' Translation

End Class
