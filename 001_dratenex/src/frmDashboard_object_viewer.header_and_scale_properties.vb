' Provides the dashboard object window's settings as properties that store a value in a backing
' field and pass it on to whatever shows it: the grid view, the hosted user control in ucObject,
' the header font or the refresh timer. The header font is rebuilt from three properties (font
' name, base size, scale factor) whenever any of them changes. The font name falls back through
' installed-font checks before it is used. The data-source and status-view flags decide whether
' timUpdate_frequency keeps running. Most setters ignore exceptions so that a property assignment
' does not throw.
Imports System.Drawing.Text

Partial Public Class frmDashboard_object_viewer
    Inherits DevExpress.XtraEditors.XtraForm
    Implements IDashboardObject
    Implements IDashboardObjectTextScaling
    Implements IDashboardStatusViewClient



    'basic properties


    'additional properties



    'image handling


    Public Property showGridColumnHeaders As Boolean
        Get
            Return bolShowGridColumnHeaders
        End Get
        Set(value As Boolean)
            bolShowGridColumnHeaders = value
            Try
                ' Grid types set the header option directly on gvGrid, and "overview" passes it to
                ' its own control; for any other type only the field is kept.
                If strType = "grid" Or strType = "grid_multiline" Then
                    gvGrid.OptionsView.ShowColumnHeaders = bolShowGridColumnHeaders
                ElseIf strType = "overview" Then
                    CType(ucObject, ucDashboard_overview).showGridColumnHeaders = bolShowGridColumnHeaders
                End If
            Catch ex As Exception
            End Try
        End Set
    End Property

    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ' With a hosted control, visibility is passed to that control (which must implement
            ' IDashboardObject), and the form itself is neither shown nor hidden; only a form
            ' without a control toggles itself.
            If ucObject IsNot Nothing Then
                CType(ucObject, IDashboardObject).ObjectVisibleInCurrentLayer = bolObjectVisibleInCurrentLayer
            ElseIf bolObjectVisibleInCurrentLayer Then
                MyBase.Show()
            Else
                MyBase.Hide()
            End If
        End Set
    End Property

    Public Property header_text_active As Boolean
        Get
            Return bolHeader_text_active
        End Get
        Set(value As Boolean)
            show_header_changed(value)
        End Set
    End Property

    Public Property header_text_font As String
        Get
            Return strHeader_text_font
        End Get
        Set(value As String)
            ' The name is chosen in this order: the new value if it is installed, otherwise the
            ' current name if it is installed, otherwise the system default font, which is logged.
            If verify_font(value) Then
                strHeader_text_font = value
            ElseIf verify_font(strHeader_text_font) Then
                strHeader_text_font = strHeader_text_font
            Else
                strHeader_text_font = SystemFonts.DefaultFont.FontFamily.Name
                logg("Could not verify font, using standard font (" & strHeader_text_font & ")", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
            ' The point size is base size times scale; for example, 12 × 1.5 gives an 18-point
            ' font.
            update_header_font(New Font(strHeader_text_font, CSng(header_text_size * header_text_scale_factor)))
            logg("Header text font updated, new font: " & strHeader_text_font, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Set
    End Property

    ''' <summary>
    ''' Returns True only when the name exactly matches an installed family name, compared
    ''' case-sensitively; the loop stops at the first match. If enumerating the fonts throws, the
    ''' error is logged and False is returned.
    ''' </summary>
    Private Function verify_font(font As String) As Boolean
        Dim font_exists As Boolean = False
        Try
            logg("Checking if current font exists, font: " & font, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Using installed_font_collection As New InstalledFontCollection
                For Each font_family As FontFamily In installed_font_collection.Families
                    If font = font_family.Name Then
                        logg("Checking if current font exists, current font exists in the installed_font_collection: " & font, Nothing, "yyyy-MM-dd HH:mm:ss", "")
                        font_exists = True
                        Exit For
                    End If
                Next
            End Using
            If Not font_exists Then
                logg("Checking if current font exists, font was not found, font: " & font, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Exception occured when checking font, selected font: " & font & ", message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return font_exists
    End Function

    Public Property header_text_size As Double
        Get
            Return dblHeader_text_size
        End Get
        Set(value As Double)
            Try
                ' The field is assigned before the font is built, so a size the Font constructor
                ' rejects (zero or less) is still stored, and the exception is ignored.
                dblHeader_text_size = value
                update_header_font(New Font(header_text_font, CSng(dblHeader_text_size * header_text_scale_factor)))
            Catch ex As Exception
            End Try
        End Set
    End Property

    Public Property header_text_scale_factor As Double
        Get
            Return dblHeaderTextScaleFactor
        End Get
        Set(value As Double)
            dblHeaderTextScaleFactor = value
            ' This setter has no Try, so a size times factor of zero or less makes the Font
            ' constructor throw, and that exception reaches the caller.
            update_header_font(New Font(header_text_font, CSng(header_text_size * dblHeaderTextScaleFactor)))
        End Set
    End Property

    Public Property header_text As String
        Get
            Return strHeader_text
        End Get
        Set(value As String)
            header_text_changed(value)
        End Set
    End Property

    Public Property background_color As String
        Get
            Return strBackground_color
        End Get
        Set(value As String)
            strBackground_color = value
            ' Color.FromName does not fail on an unknown name; it returns a color whose ARGB
            ' values are all zero.
            background_color_changed(Color.FromName(value))
        End Set
    End Property

    Public Property header_text_color As String
        Get
            Return strHeader_text_color
        End Get
        Set(value As String)
            header_color_changed(Color.FromName(value))
        End Set
    End Property

    Public Property splitter_position As Integer
        Get
            Return intSplitter_position
        End Get
        Set(value As Integer)
            ' Stored, passed on to the splitter, and then object_updated is raised so listeners
            ' see the new position.
            intSplitter_position = value
            splitter_value_changed(value)
            RaiseEvent object_updated()
        End Set
    End Property

    Public Property borderless As Boolean
        Get
            Return bolBorderless
        End Get
        Set(value As Boolean)
            borderless_changed(value)
        End Set
    End Property

    Public Property description As String
        Get
            Return strDescription
        End Get
        Set(value As String)
            strDescription = value
        End Set
    End Property

    Public WriteOnly Property ImageRecordNoToFileName As Dictionary(Of Integer, String)
        Set(value As Dictionary(Of Integer, String))
            ' The dictionary is always stored, but it is passed on only when the hosted control is
            ' one of the two image control types; other controls never receive it.
            dictImageRecordNoToFileName = value
            Try
                If ucObject IsNot Nothing Then
                    If TypeOf ucObject Is ucDashboard_image_from_sql OrElse TypeOf ucObject Is ucDashboard_machine_status_image Then
                        ucObject.ImageRecordNoToFileName = dictImageRecordNoToFileName
                    End If
                End If
            Catch ex As Exception
            End Try
        End Set
    End Property

    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            Try
                ' The flag can become True only when an external source field name is set; with an
                ' empty name it is forced to False, whatever the requested value.
                If Not String.IsNullOrEmpty(strExternalSourceFieldName) Then
                    bolUseDashboardDataSource = value
                Else
                    bolUseDashboardDataSource = False
                End If
                ' Using the external source stops the polling timer; otherwise the timer is
                ' started, but only if it is not already running, so a repeated False has no
                ' effect.
                If bolUseDashboardDataSource Then
                    timUpdate_frequency.Stop()
                ElseIf Not timUpdate_frequency.Enabled Then
                    timUpdate_frequency.Start()
                End If
            Catch ex As Exception
                logg("Error occured in frmDashboard_object_viewer - UseDashboardDataSource, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End Set
    End Property

    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            Try
                bolUseDashboardStatusViewClient = value
                ' Only True acts, by raising the event and stopping the timer; setting False
                ' stores the flag but does not restart the timer.
                If bolUseDashboardStatusViewClient Then
                    RaiseEvent evtUseStatusViewClient(True)
                    timUpdate_frequency.Stop()
                End If
            Catch ex As Exception
                logg("Error occured in frmDashboard_object_viewer - UseDashboardDataSource, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End Try
        End Set
    End Property

    Public Property scaleFactorX As Double
        Get
            Return dblScale_factor_x
        End Get
        Set(value As Double)
            dblScale_factor_x = value
            scaleFactorUpdated()
        End Set
    End Property

    Public Property scaleFactorY As Double
        Get
            Return dblScale_factor_y
        End Get
        Set(value As Double)
            dblScale_factor_y = value
            scaleFactorUpdated()
        End Set
    End Property

    ''' <summary>
    ''' Each scale setter calls this with both current factors, so changing X alone still sends the
    ''' existing Y. Only the "split_text" control receives them, and errors are ignored.
    ''' </summary>
    Private Sub scaleFactorUpdated()
        Try
            If ucObject IsNot Nothing AndAlso strType = "split_text" Then
                CType(ucObject, ucDashboard_Split_text).updateMachinePrioritySize(dblScale_factor_x, dblScale_factor_y)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Property update_paused As Boolean
        Get
            Return bolUpdate_paused
        End Get
        Set(value As Boolean)
            bolUpdate_paused = value
        End Set
    End Property

    ''' <summary>
    ''' Read-only view of bolCreator; nothing in these properties sets it.
    ''' </summary>
    Public ReadOnly Property object_owner As Boolean
        Get
            Return bolCreator
        End Get
    End Property

End Class
