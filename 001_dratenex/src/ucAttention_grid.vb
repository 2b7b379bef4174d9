''' <summary>
''' Shows a headed data grid whose rows come from a stored query run once, when the control loads.
''' Callers set the size, location, header, colors, settings files, query number and machine id
''' through the properties before the control loads, because the Load handler reads them only then.
''' On load, the handler sizes the control, styles the embedded objGrid and sets the machine_id tag.
''' It then runs the numbered query and binds the first returned table, or Nothing, through
''' grid_data before placing objGrid under the header label. The settings files and grid_data are
''' passed to objGrid as soon as they are set, while the colors and fonts are only stored until
''' init_grid applies them. load_grid_settings and show_me can be called separately to restore saved
''' grid layout and to force an immediate repaint.
''' </summary>
Public Class ucAttention_grid
    ''' <summary>
    ''' Created with the field, so settings files and data can be passed to it through the setters
    ''' before it is placed in the layout during Load.
    ''' </summary>
    Public objGrid As ucOverviewTable = New ucOverviewTable(ucOverviewTable.OVERVIEW_STANDARD, "ucAttention_grid")
    ''' <summary>
    ''' Starts as an empty DataSet, so if the query call throws on the first load, ds_is_valid sees
    ''' this empty set rather than Nothing.
    ''' </summary>
    Private dsComponent_data As DataSet = New DataSet()
    Private strGrid_header_text As String
    Private fntGrid_header_font As Font
    ''' <summary>
    ''' A number identifying a stored query for the web service call, not SQL text.
    ''' </summary>
    Private intSql_query As Integer
    Private iComponent_height As Integer
    Private iHeader_height As Integer
    Private tblGrid_data As DataTable
    Private ptLocation As Point
    Private ptSize As Size
    Private ctrlParent As Control
    Private iObject_ID As Integer
    Private strFunction_specific_settings_file As String
    Private strAlternative_standard_settings_file As String
    Private strComponent_machine_id As String
    ''' <summary>
    ''' The colors are read only by init_grid during Load; setting them later stores the value
    ''' without restyling the grid.
    ''' </summary>
    Private colGrid_color1 As Color
    Private colGrid_color2 As Color
    Private colGrid_header_background_color As Color
    Private colGrid_header_color As Color
    Private colGrid_text_color As Color

    Public Property grid_text_color As Color
        Get
            Return colGrid_text_color
        End Get
        Set(value As Color)
            colGrid_text_color = value
        End Set
    End Property

    Public Property grid_header_color As Color
        Get
            Return colGrid_header_color
        End Get
        Set(value As Color)
            colGrid_header_color = value
        End Set
    End Property

    Public Property grid_header_background As Color
        Get
            Return colGrid_header_background_color
        End Get
        Set(value As Color)
            colGrid_header_background_color = value
        End Set
    End Property

    Public Property grid_color1 As Color
        Get
            Return colGrid_color1
        End Get
        Set(value As Color)
            colGrid_color1 = value
        End Set
    End Property
    Public Property grid_color2 As Color
        Get
            Return colGrid_color2
        End Get
        Set(value As Color)
            colGrid_color2 = value
        End Set
    End Property

    Public Property component_machine_id As String
        Get
            Return strComponent_machine_id
        End Get
        Set(value As String)
            strComponent_machine_id = value
        End Set
    End Property

    Public Property alternative_standard_settings_file As String
        Get
            Return strAlternative_standard_settings_file
        End Get
        Set(value As String)
            strAlternative_standard_settings_file = value
            ' Forwarded at once so objGrid already has the file when load_grid_settings runs;
            ' init_grid assigns it again during Load.
            objGrid.alternative_standard_settings_file = value
        End Set
    End Property

    Public Property function_specific_settings_file As String
        Get
            Return strFunction_specific_settings_file
        End Get
        Set(value As String)
            strFunction_specific_settings_file = value
            objGrid.functionspecific_settings_file = value
        End Set
    End Property

    Public Property component_object_id As Integer
        Get
            Return iObject_ID
        End Get
        Set(value As Integer)
            iObject_ID = value
        End Set
    End Property

    Public Property component_parent As Control
        Get
            Return ctrlParent
        End Get
        Set(value As Control)
            ctrlParent = value
        End Set
    End Property

    Public Property component_size As Point
        Get
            Return ptSize
        End Get
        Set(value As Point)
            ptSize = value
        End Set
    End Property

    Public Property component_location As Point
        Get
            Return ptLocation
        End Get
        Set(value As Point)
            ptLocation = value
        End Set
    End Property

    Public Property grid_data As DataTable
        Get
            Return tblGrid_data
        End Get
        Set(value As DataTable)
            tblGrid_data = value
            ' Assigning here also rebinds objGrid, so setting Nothing empties the displayed grid.
            objGrid.data_source = tblGrid_data
        End Set
    End Property

    Public Property header_height As Integer
        Get
            Return iHeader_height
        End Get
        Set(value As Integer)
            ' Read only when Load sizes the header row; later changes have no effect on layout.
            iHeader_height = value
        End Set
    End Property

    Public Property component_height As Integer
        Get
            Return iComponent_height
        End Get
        Set(value As Integer)
            iComponent_height = value
        End Set
    End Property

    Public Property sql_query As Integer
        Get
            Return intSql_query
        End Get
        Set(value As Integer)
            intSql_query = value
        End Set
    End Property

    Public Property grid_header_font As Font
        Get
            Return fntGrid_header_font
        End Get
        Set(value As Font)
            fntGrid_header_font = value
        End Set
    End Property

    Public Property grid_header_text As String
        Get
            Return strGrid_header_text
        End Get
        Set(value As String)
            strGrid_header_text = value
        End Set
    End Property

    Public Sub load_grid_settings()
        Try
            ' Errors while restoring saved layout are swallowed, leaving the grid as it was.
            objGrid.restore_xml_settings(True)
        Catch ex As Exception

        End Try
    End Sub

    Public Sub show_me()
        Try
            Me.Visible = True
            Me.Refresh()
            ' Processes pending window messages so the control paints now, even if the caller
            ' keeps the UI thread busy afterwards.
            Application.DoEvents()
        Catch ex As Exception
            logg("Errors occurred in ucAttention_grid, show_me, message : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' A failed query is logged and leaves the grid empty; any other exception stops loading
    ''' silently at that step, leaving the parts already built.
    ''' </summary>
    Private Sub ucAttention_grid_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' Row 0 holds the header label at a fixed header_height pixels, and row 1 sizes itself
            ' to the grid.
            tlpUcAttention_grid.RowStyles(0).SizeType = SizeType.Absolute
            tlpUcAttention_grid.RowStyles(0).Height = header_height
            tlpUcAttention_grid.RowStyles(1).SizeType = SizeType.AutoSize
            ' Sizing and styling come before the query, so the grid already has its colors and
            ' fonts when data is bound.
            init_size_and_location()
            init_grid()
            ' Sets the machine_id tag from component_machine_id before the query call below, which
            ' passes dsSQL_tags.
            add_or_update_sql_tag("machine_id", strComponent_machine_id)
            Try
                dsComponent_data = objws.fensavo_execute_sql_with_tags_15_2_145(StrCompany_id, StrCompany_key, intSql_query, dsSQL_tags)
            Catch ex As Exception
                logg("Errors occurred in ucAttention_grid, ucAttention_grid_Load, message : " & ex.Message)
            End Try
            ' Only the first table of the result is shown; when the result is rejected, the grid
            ' is cleared.
            If ds_is_valid(dsComponent_data) Then
                grid_data = dsComponent_data.Tables(0)
            Else
                grid_data = Nothing
            End If
            ' The grid goes into column 0, row 1, below the header label.
            tlpUcAttention_grid.Controls.Add(objGrid, 0, 1)

            objGrid.Parent = tlpUcAttention_grid

        Catch ex As Exception

        End Try
    End Sub

    Private Sub init_size_and_location()
        Try
            Me.Size = ptSize
            Me.Location = ptLocation
        Catch ex As Exception

        End Try
    End Sub

    Private Sub init_grid()
        Try

            ' Binds whatever grid_data held before Load, which is Nothing unless a caller set it
            ' earlier.
            objGrid.data_source = tblGrid_data
            objGrid.forced_admin_rights = True
            objGrid.supress_eTouch_warning_logs = True
            objGrid.alternative_standard_settings_file = alternative_standard_settings_file
            objGrid.functionspecific_settings_file = function_specific_settings_file
            ' Color1 paints odd rows and color2 paints even rows, set on the wrapper here and
            ' again directly on the underlying view below.
            objGrid.grrow_color_odd_row = colGrid_color1
            objGrid.grrow_color_even_row = colGrid_color2
            lblUcAttention_grid_header.ForeColor = colGrid_header_color
            Me.BackColor = colGrid_header_background_color
            lblUcAttention_grid_header.Font = fntGrid_header_font
            lblUcAttention_grid_header.Text = grid_header_text
            lblUcAttention_grid_header.Font = grid_header_font
            ' The grid body uses the header font as well.
            objGrid.gcGrid_control.Font = fntGrid_header_font
            objGrid.gvGrid_view.OptionsView.EnableAppearanceOddRow = True
            objGrid.gvGrid_view.Appearance.OddRow.BackColor = colGrid_color1
            objGrid.gvGrid_view.OptionsView.EnableAppearanceEvenRow = True
            objGrid.gvGrid_view.Appearance.EvenRow.BackColor = colGrid_color2
            objGrid.grtext_color = grid_text_color

        Catch ex As Exception

        End Try
    End Sub

End Class
