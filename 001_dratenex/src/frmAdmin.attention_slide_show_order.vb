' Drives the attention slide editor and the slide-show order view of the admin form, filling its
' controls from web service calls made with StrCompany_id and StrCompany_key. Changing the slide
' type combo sets intAttention_type, hides the optional controls and then shows only those the
' chosen type uses. Several helpers refill a given combo with "id : text" items built row by row
' from a returned DataSet. load_attention_slide_show_order fetches slide types, slides and the
' order rows of the slide show in intAttention_slide_show_id, in that order, into parallel arrays,
' a combo and the grid. Every failure is logged through logg, left as a breadcrumb and sent with
' bugsnagClient.Notify rather than rethrown.
Imports System.Data.SqlClient
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports Newtonsoft.Json
Imports NCalc
Imports System.Web.Services.Description
Imports Bugsnag

Partial Public Class frmAdmin
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables for Attention slide show order list"

    ''' <summary>
    ''' Parallel arrays for the slides list, indexed by the row position in the slides table:
    ''' arrAttention_slide_id(i), arrAttention_slide_content(i) and arrAttention_slide_slide_type(i)
    ''' all describe the same row. They are resized and filled in load_attention_slide_show_order.
    ''' </summary>
    Dim arrAttention_slide_id() As Integer
    Dim arrAttention_slide_content() As String
    Dim arrAttention_slide_slide_type() As Integer
    ''' <summary>
    ''' Parallel pair for the slide type list: arrAttention_slide_type(i) holds a slide_type_id and
    ''' arrAttention_slide_type_description(i) holds that row's description.
    ''' </summary>
    Dim arrAttention_slide_type() As Integer
    Dim arrAttention_slide_type_description() As String

#End Region

#Region "Attention slides"

    ''' <summary>
    ''' Reshapes the slide editor to suit the selected slide type. It first hides every optional
    ''' control (backdrop, KPI and background controls), then each Case turns on what its type needs
    ''' and fills the content combo. The id, content, heading and description controls are not part
    ''' of that reset, so cases that don't set them keep whatever visibility the previous type left.
    ''' </summary>
    Private Sub cmbAttention_slides_slide_type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbAttention_slides_slide_type.SelectedIndexChanged
        Try
            ' The type number is element 0 of what divide returns for the combo text split on ":".
            ' If this throws, the Catch below logs it and none of the visibility changes are made.
            intAttention_type = divide(cmbAttention_slides_slide_type.Text, ":")(0)
            lblAttention_slides_backdrop.Visible = False
            lblAttention_slides_KPI1.Visible = False : lblAttention_slides_KPI2.Visible = False : lblAttention_slides_KPI3.Visible = False : lblAttention_slides_KPI4.Visible = False
            cmbAttention_slides_KPI1.Visible = False : cmbAttention_slides_KPI2.Visible = False : cmbAttention_slides_KPI3.Visible = False : cmbAttention_slides_KPI4.Visible = False
            txtAttention_slides_backdrop.Visible = False
            lblAttention_slides_backdropsize_height.Visible = False : txtAttention_slides_backdropsize_height.Visible = False : lblAttention_slides_backdropsize_width.Visible = False : txtAttention_slides_backdropsize_width.Visible = False
            btnAttention_slides_backdrop_path.Visible = False
            cmbAttention_slides_DB_backgrounds.Visible = False
            ' Apart from the Case Else, each branch leaves intAttention_type as parsed. Only Case
            ' Else turns it into -1, so other code can tell a type this editor doesn't handle from
            ' one it does.
            Select Case intAttention_type '' id in slide_type table ( fensavo service )
                Case 1 '' headline + subtitle
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    ' The content caption and heading caption come from tlFensavo.Tl with numeric
                    ' keys. The same keys recur in most cases, so a caption change for the common
                    ' layout must be made in every branch.
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    ' The heading box is limited to 50 characters here. Cases 6 and 7 allow 100.
                    ' The box is emptied after the Select, so no existing text ever exceeds the
                    ' new limit.
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True

                    get_department_list(1, cmbAttention_slides_text_dep) '' assembly line
                Case 2 '' headline + subtitle ( headline from text list )
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(2, cmbAttention_slides_text_dep) '' assembly
                Case 3 '' headline + subtitle ( headline from text list )
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(3, cmbAttention_slides_text_dep) '' post
                Case 4 '' Headline from text list
                    ' Only this type hides the slide id controls, and it fills the content combo
                    ' from the fixed attention texts instead of a department list.
                    lblAttention_slides_slide_id.Visible = False : txtAttention_slides_slide_id.Visible = False
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_attention_text(cmbAttention_slides_text_dep)
                Case 5 '' Headline + subtitle + photo  ( headline from text list )
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(1, cmbAttention_slides_text_dep)
                Case 6 '' Headline + photo
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    ' A headline-and-photo slide has no content selection: the content label and
                    ' combo are hidden and nothing is loaded into the combo.
                    lblAttention_slides_slide_content.Visible = False : cmbAttention_slides_text_dep.Visible = False
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(812) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 100
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                Case 7 '' KPI ( display on what kind of screen, list of KPI's )
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 100
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    ' For KPI slides the content combo gets a different caption and is filled with
                    ' four fixed entries below instead of a department list.
                    lblAttention_slides_slide_content.Text = tlFensavo.Tl(908) '' screen details
                    lblAttention_slides_slide_content.Visible = True
                    lblAttention_slides_KPI1.Visible = True : lblAttention_slides_KPI2.Visible = True : lblAttention_slides_KPI3.Visible = True : lblAttention_slides_KPI4.Visible = True
                    ' load_KPI is called once per combo, so the KPI list is fetched from the web
                    ' service four times. If a fetch returns Nothing, that combo keeps its earlier
                    ' items.
                    cmbAttention_slides_KPI1.Visible = True : load_KPI(cmbAttention_slides_KPI1)
                    cmbAttention_slides_KPI2.Visible = True : load_KPI(cmbAttention_slides_KPI2)
                    cmbAttention_slides_KPI3.Visible = True : load_KPI(cmbAttention_slides_KPI3)
                    cmbAttention_slides_KPI4.Visible = True : load_KPI(cmbAttention_slides_KPI4)
                    ' Items are cleared before the four entries are added, so switching back to
                    ' this type twice does not duplicate them. The entries follow the same "number
                    ' : text" form as the service-filled lists.
                    cmbAttention_slides_text_dep.Visible = True : cmbAttention_slides_text_dep.Items.Clear()
                    cmbAttention_slides_text_dep.Items.Add("1 : KPI 1 st")
                    cmbAttention_slides_text_dep.Items.Add("2 : KPI 2 st")
                    cmbAttention_slides_text_dep.Items.Add("3 : KPI 3 st")
                    cmbAttention_slides_text_dep.Items.Add("4 : KPI 4 st")
                Case 8 '' Machine list static from same table

                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True

                    get_department_list(1, cmbAttention_slides_text_dep) '' assembly line (machine list / description)
                Case 9 '' Assembly list static from same table

                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(2, cmbAttention_slides_text_dep) '' assembly list / description
                Case 10 '' Post line list static from same table

                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(3, cmbAttention_slides_text_dep) '' post
                Case 11 '' speeksheet database background photo
                    ' This type shows the database background combo. Its items are filled by
                    ' load_attention_background_list, which this handler does not call.
                    lblAttention_slides_slide_id.Visible = True : cmbAttention_slides_DB_backgrounds.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = False : cmbAttention_slides_text_dep.Visible = False
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    ' Only the backdrop label and the height/width boxes are shown. The backdrop
                    ' text box and the path button stay hidden, because the image comes from the
                    ' background combo.
                    lblAttention_slides_backdrop.Visible = True : txtAttention_slides_backdrop.Visible = False
                    lblAttention_slides_backdropsize_height.Visible = True : txtAttention_slides_backdropsize_height.Visible = True : lblAttention_slides_backdropsize_width.Visible = True : txtAttention_slides_backdropsize_width.Visible = True
                    btnAttention_slides_backdrop_path.Visible = False
                    ' The content combo is hidden for this type yet still filled with the
                    ' department list.
                    get_department_list(3, cmbAttention_slides_text_dep) '' post
                Case 12 '' Supplier
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(1, cmbAttention_slides_text_dep) '' assembly line

                Case 13 '' Executives photo + name
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(2, cmbAttention_slides_text_dep) '' assembly
                Case 14
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(3, cmbAttention_slides_text_dep) '' post
                Case 15
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(1, cmbAttention_slides_text_dep) '' assembly line
                Case 16
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(3, cmbAttention_slides_text_dep) '' post

                Case 17
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(2, cmbAttention_slides_text_dep) '' assembly

                Case 18
                    lblAttention_slides_slide_id.Visible = True : txtAttention_slides_slide_id.Visible = True
                    lblAttention_slides_slide_content.Visible = True : lblAttention_slides_slide_content.Text = tlFensavo.Tl(374) : cmbAttention_slides_text_dep.Visible = True
                    lblAttention_slides_slide_heading.Visible = True : lblAttention_slides_slide_heading.Text = tlFensavo.Tl(39) : txtAttention_slides_slide_heading.Visible = True : txtAttention_slides_slide_heading.MaxLength = 50
                    lblAttention_slides_slide_description.Visible = True : txtAttention_slides_slide_description.Visible = True
                    get_department_list(1, cmbAttention_slides_text_dep) '' assembly line
                ' Only the slide id label and box are turned on. Every other editor control keeps
                ' its state from the previous selection, apart from the optional controls already
                ' hidden above.
                Case 29 '' headline + subtitle
                    txtAttention_slides_slide_id.Visible = True : lblAttention_slides_slide_id.Visible = True

                ' These types change nothing beyond the reset at the top, but they keep their
                ' parsed number in intAttention_type, unlike Case Else.
                Case 0 '' Outside time
                Case 19
                Case 20
                Case 21
                Case 22

                Case Else
                    intAttention_type = -1
            End Select
        Catch ex As Exception
            ' The handler swallows the error after reporting it, so the combo change never
            ' surfaces an exception to the user.
            logg("Errors occurred in cmbAttention_slides_slide_type, SelectedIndexChange, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - cmbAttention_slides_slide_type", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
        ' These run after End Try, so the id, description and heading boxes are emptied on every
        ' type change, even when parsing or loading failed.
        txtAttention_slides_slide_id.Text = ""
        txtAttention_slides_slide_description.Text = ""
        txtAttention_slides_slide_heading.Text = ""
    End Sub

    ''' <summary>
    ''' Fills the given combo with one "code : description" item for each row of the object_KPI
    ''' table. intIndex moves in step with the For Each, so Rows(intIndex) is always the current row
    ''' r. The Clear is inside the null check, so a Nothing result leaves the old items in place.
    ''' </summary>
    Private Sub load_KPI(ByVal chosen_combobox As ComboBox)
        Dim ds As DataSet
        Dim intIndex As Integer = 0
        Try
            ds = objws.fensavo_get_KPI_list(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                chosen_combobox.Items.Clear()
                For Each r As DataRow In ds.Tables("object_KPI").Rows
                    chosen_combobox.Items.Add(ds.Tables("object_KPI").Rows(intIndex)("code") & " : " & ds.Tables("object_KPI").Rows(intIndex)("description"))
                    intIndex += 1
                Next
            End If
        Catch ex As Exception
            ' The error text and breadcrumb here carry a different method name from this one, so a
            ' search of the logs for load_KPI will not find these entries.
            logg("error get_attention_list(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - get_attention_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Lists stored files of category 0 as "file_collection_ID : name" items taken from the first
    ''' table. The combo is cleared and gets a blank first entry before the result is checked, so
    ''' even a failed or empty fetch leaves it holding just "" and no stale items. With two rows the
    ''' combo ends up with three items, the blank at index 0.
    ''' </summary>
    Private Sub load_attention_background_list(ByVal chosen_combobox As ComboBox)
        Dim ds As DataSet
        Dim intIndex As Integer = 0
        Try
            ' This call goes through objwsAdmin, not objws, which the other loaders here use.
            ds = objwsAdmin.fensavo_get_file_storage_files_by_category(StrCompany_id, StrCompany_key, 0)
            chosen_combobox.Items.Clear()
            chosen_combobox.Items.Add("")
            If ds_is_valid(ds) Then
                For Each r As DataRow In ds.Tables(0).Rows
                    chosen_combobox.Items.Add(ds.Tables(0).Rows(intIndex)("file_collection_ID") & " : " & ds.Tables(0).Rows(intIndex)("name"))
                    intIndex += 1
                Next
            End If
        Catch ex As Exception
            logg("error load_attention_background_list(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_background_list", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the given combo with "text_id : name" items from the object_attention_fixed_text
    ''' table, in the same row-by-index way as load_KPI. As there, a Nothing result leaves the
    ''' existing items untouched.
    ''' </summary>
    Private Sub get_attention_text(ByVal chosen_combobox As ComboBox) '' static text for text dep
        Dim ds As DataSet
        Dim intIndex As Integer = 0
        Try
            ds = objws.fensavo_get_attention_text_list(StrCompany_id, StrCompany_key)
            If Not ds Is Nothing Then
                chosen_combobox.Items.Clear()
                For Each r As DataRow In ds.Tables("object_attention_fixed_text").Rows
                    chosen_combobox.Items.Add(ds.Tables("object_attention_fixed_text").Rows(intIndex)("text_id") & " : " & ds.Tables("object_attention_fixed_text").Rows(intIndex)("name"))

                    intIndex += 1
                Next
            End If
        Catch ex As Exception
            logg("error get_attention_text(), " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - get_attention_text", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the slide-show order edit fields. For the content combo only the displayed text is
    ''' cleared; its item list stays loaded.
    ''' </summary>
    Private Sub empty_attention_slide_show_order()
        lblAttention_slide_show_order_slide_id_text.Text = ""
        txtAttention_slide_show_order_slide_order.Text = ""
        cmbAttention_slide_show_order_slide_content.Text = ""
        lblAttention_slide_show_order_slide_heading_text.Text = ""
        txtAttention_slide_show_order_slide_time.Text = ""
        lblAttention_slide_show_order_slide_type_description_text.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the slide-show order view in three steps. First the slide types go into the type
    ''' arrays. Next the slides go into the slide arrays and the content combo. Last the order rows
    ''' of intAttention_slide_show_id go into the grid. The combo and grid are cleared first, so a
    ''' failed fetch leaves them empty rather than stale.
    ''' </summary>
    Private Sub load_attention_slide_show_order()
        ' As a local with no initializer, ds starts as Nothing. When no slide show is selected, it
        ' stays Nothing and the grid block below is skipped.
        Dim ds, ds_1, ds_2 As DataSet
        Dim intIndex As Integer = 0
        Dim intArray As Integer
        Try
            cmbAttention_slide_show_order_slide_content.Items.Clear()
            dgvAttention_slide_show_order.DataSource = Nothing


            ' If this returns Nothing, the type arrays are not resized and keep whatever an
            ' earlier load put in them.
            ds_2 = objws.fensavo_get_attention_slide_type_list(StrCompany_id, StrCompany_key)
            If Not ds_2 Is Nothing Then
                intArray = ds_2.Tables("object_attention_slide_types").Rows.Count
                ' ReDim to Count - 1 gives exactly one slot per row. For example, 3 rows give
                ' indices 0 to 2, and 0 rows give ReDim (-1), an empty array rather than an error.
                ReDim arrAttention_slide_type(intArray - 1)
                ReDim arrAttention_slide_type_description(intArray - 1)
                For Each r As DataRow In ds_2.Tables("object_attention_slide_types").Rows
                    arrAttention_slide_type(intIndex) = ds_2.Tables("object_attention_slide_types").Rows(intIndex)("slide_type_id")
                    arrAttention_slide_type_description(intIndex) = ds_2.Tables("object_attention_slide_types").Rows(intIndex)("slide_type_description")
                    intIndex += 1
                Next
            End If
            ' The slides loop reuses intIndex as its row index. Without this reset it would start
            ' at the type count and read past the end of the slides table.
            intIndex = 0
            ds_1 = objws.fensavo_get_attention_slides_list(StrCompany_id, StrCompany_key)
            If Not ds_1 Is Nothing Then
                intArray = ds_1.Tables("object_attention_slides").Rows.Count
                ReDim arrAttention_slide_content(intArray - 1)
                ReDim arrAttention_slide_id(intArray - 1)
                ReDim arrAttention_slide_slide_type(intArray - 1)
                For Each r As DataRow In ds_1.Tables("object_attention_slides").Rows
                    arrAttention_slide_id(intIndex) = ds_1.Tables("object_attention_slides").Rows(intIndex)("slide_id")
                    ' DBNull cells are replaced before storing. A missing heading becomes "" and a
                    ' missing slide type becomes -1, so the arrays never hold DBNull. IIf
                    ' evaluates both arguments, and reading a DBNull cell itself does not throw.
                    arrAttention_slide_content(intIndex) = IIf(IsDBNull(ds_1.Tables("object_attention_slides").Rows(intIndex)("heading")) = True, "", ds_1.Tables("object_attention_slides").Rows(intIndex)("heading"))
                    arrAttention_slide_slide_type(intIndex) = IIf(IsDBNull(ds_1.Tables("object_attention_slides").Rows(intIndex)("slide_type_id")) = True, -1, ds_1.Tables("object_attention_slides").Rows(intIndex)("slide_type_id"))

                    ' The combo item is built from the raw heading cell, not from the
                    ' DBNull-checked array value, using the same "id : text" form as the other
                    ' combos.
                    cmbAttention_slide_show_order_slide_content.Items.Add(ds_1.Tables("object_attention_slides").Rows(intIndex)("slide_id") & " : " & ds_1.Tables("object_attention_slides").Rows(intIndex)("heading"))
                    intIndex += 1
                Next
            End If

            ' -1 in intAttention_slide_show_id means no slide show is chosen, and then no order
            ' list is requested.
            If Not intAttention_slide_show_id = -1 Then
                ds = objws.fensavo_get_attention_slide_show_order_list(StrCompany_id, StrCompany_key, intAttention_slide_show_id)
            End If
            If Not ds Is Nothing Then
                ' The label pairs the current slide show id with
                ' strAttention_slide_show_id_description, which must already be set for the same
                ' show.
                lblAttention_slide_show_order_slide_id_text.Text = intAttention_slide_show_id & " : " & strAttention_slide_show_id_description
                ' The grid binds directly to the first returned table. Each column named below
                ' must exist in it; a missing one makes the column access fail, and the Catch then
                ' logs it after the earlier steps have already run.
                dgvAttention_slide_show_order.DataSource = ds.Tables(0)
                ' record_no and company_id stay bound but hidden. The remaining columns get
                ' captions from tlFensavo.Tl.
                dgvAttention_slide_show_order.Columns("record_no").Visible = False
                dgvAttention_slide_show_order.Columns("company_id").Visible = False
                dgvAttention_slide_show_order.Columns("slide_id").HeaderText = tlFensavo.Tl(373)                       '' slide id
                dgvAttention_slide_show_order.Columns("slide_show_id").HeaderText = tlFensavo.Tl(381)                  '' slide show id
                dgvAttention_slide_show_order.Columns("slide_duration").HeaderText = tlFensavo.Tl(385)                 '' slide duration
                dgvAttention_slide_show_order.Columns("slide_order").HeaderText = tlFensavo.Tl(382)                    '' slide order
                dgvAttention_slide_show_order.Columns("slide_content").HeaderText = tlFensavo.Tl(374)                  '' slide content
                dgvAttention_slide_show_order.Columns("heading").HeaderText = tlFensavo.Tl(39)                         '' slide name
                dgvAttention_slide_show_order.Columns("slide_type_id").HeaderText = tlFensavo.Tl(361)                  '' Slide type id
                dgvAttention_slide_show_order.Columns("slide_type_description").HeaderText = tlFensavo.Tl(375)         '' Slide type description
                ' Clearing the current cell leaves no row selected after the load, and
                ' intRecord_no is reset to -1 at the same moment to match.
                dgvAttention_slide_show_order.CurrentCell = Nothing
                intRecord_no = -1
            End If
        Catch ex As Exception
            ' Any failure in the three fetches ends the load at that point. Arrays and combo items
            ' filled before the failure are kept.
            logg("Error load_attention_slide_show_order, " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred frmAdmin - load_attention_slide_show_order", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

#End Region

End Class
