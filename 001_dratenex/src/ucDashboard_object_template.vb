' A dashboard tile control that mostly relays events. Mouse down, move and up on the control are
' re-raised to the host. Each header change coming from the settings form (frmSettings) updates
' one field and then raises header_setting_changed with the full current header state.
' updateChildFromMenu replays a menu-supplied configuration through those same handlers.
' update_parent_position_and_size pushes geometry into the settings form, but only while
' bolSettings_window_active is set. The data, layout and persistence members have empty bodies or
' return fixed values.
Imports DevExpress.XtraEditors
Imports dorvario
Imports System.Runtime.Remoting

Public Class ucDashboard_object_template
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IDashboardObject
    Implements IDashboardObjectTextScaling

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Event open_settings()
    Public Event update_position_and_size(posx As Integer, posy As Integer, width As Integer, height As Integer)

    Public Event save_settings()
    Public Event splitter_setting_updated(position As Integer)

    Public Event button_remove_object_pressed()

    Public Event header_setting_changed(show_header As Boolean, header_text As String, header_font As Font, header_color As Color, borderless As Boolean, splitter_position As Integer)

    Public Event ObjectClicked As IDashboardObject.ObjectClickedEventHandler Implements IDashboardObject.ObjectClicked
    ''' <summary>
    ''' These six fields are the header state. Every header_setting_changed event sends all of them
    ''' together, so each handler below changes only its own field and resends the others as they
    ''' stand.
    ''' </summary>
    Dim bolShow_header As Boolean = False
    Dim strHeader_text As String = ""
    Dim fntHeader_font As New Font("arial", 10)
    Dim colHeader_color As Color = Color.Black

    Dim intSplitter_position As Integer = 0
    Dim bolBorderless As Boolean = False

    Public Event object_mouse_down(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_move(sender As Object, e As MouseEventArgs)
    Public Event object_mouse_up(sender As Object, e As MouseEventArgs)
    Dim lngTimestamp As Long

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below bind to this form's events. Assigning a new
    ''' form instance moves those handlers to it automatically.
    ''' </summary>
    Friend WithEvents frmSettings As frmDashboard_object_settings2
    ''' <summary>
    ''' Declared without a type. It gates update_parent_position_and_size, which writes into
    ''' frmSettings controls only while this is True.
    ''' </summary>
    Dim bolSettings_window_active = False

    Dim bolObjectVisibleInCurrentLayer As Boolean = True

    ''' <summary>
    ''' The setter shows or hides the whole parent form, not just this control. It therefore needs
    ''' the control to sit on a form, since ParentForm is Nothing otherwise.
    ''' </summary>
    Public Property ObjectVisibleInCurrentLayer As Boolean Implements IDashboardObject.ObjectVisibleInCurrentLayer
        Get
            Return bolObjectVisibleInCurrentLayer
        End Get
        Set(value As Boolean)
            bolObjectVisibleInCurrentLayer = value
            ParentForm.Visible = ObjectVisibleInCurrentLayer
        End Set
    End Property


    Dim bolUseDashboardDataSource As Boolean = False
    Public Property UseDashboardExternalDataSource As Boolean Implements IDashboardObject.UseDashboardExternalDataSource
        Get
            Return bolUseDashboardDataSource
        End Get
        Set(value As Boolean)
            bolUseDashboardDataSource = value
        End Set
    End Property

    Public bolUseDashboardStatusViewClient As Boolean = False
    Public Property UseDashboardStatusViewClient As Boolean Implements IDashboardObject.UseDashboardStatusViewClient
        Get
            Return bolUseDashboardStatusViewClient
        End Get
        Set(value As Boolean)
            bolUseDashboardStatusViewClient = value
        End Set
    End Property


    Public Sub initialize(data_type As String, machine_id As String, admin As Boolean, text_left As String, font As String, font_size As Double, text_color As String, background_color As String, Optional split_position As Integer = -1)


    End Sub

    Public Sub before_initial_scaling()

    End Sub

    Public Sub apply_layout()

    End Sub

    Public Sub apply_forced_layout()

    End Sub

    Public Function save_user_specific_settings() As String
        Return ""

    End Function

    ''' <summary>
    ''' Returns the fixed count 7 whatever settings contains. settings must not be Nothing, because
    ''' its Length is read.
    ''' </summary>
    Public Function load_settings(settings As String()) As Integer
        Dim setting_count As Integer = 7
        Dim provided_settings As Integer = settings.Length


        Return setting_count
    End Function

    Public Function get_xmlLayout1() As Object
        Return ""
    End Function

    Public Function get_xmlLayout2() As Object
        Return ""
    End Function

    ''' <summary>
    ''' LoadData and UpdateData both go through load_data. LoadData passes Nothing and UpdateData
    ''' passes the DataSet, so one method serves both interface entry points.
    ''' </summary>
    Public Sub LoadData() Implements IDashboardObject.LoadData
        load_data()
    End Sub

    Public Sub UpdateData(data As DataSet) Implements IDashboardObject.UpdateData
        load_data(data)
    End Sub

    Public Sub load_data(Optional obj As Object = Nothing)

    End Sub

    Public Sub UpdateObject() Implements IDashboardObject.UpdateObject

    End Sub

    Public Sub open_settings_window()

    End Sub


    Public Sub UpdateTextScaleFactor(scale As Double) Implements IDashboardObjectTextScaling.UpdateTextScaleFactor


    End Sub

    ''' <summary>
    ''' Handlers of a RaiseEvent run synchronously inside it, so an exception thrown by a subscriber
    ''' lands in this Catch and is logged instead of escaping the control's mouse event.
    ''' </summary>
    Private Sub move_control_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        Try
            RaiseEvent object_mouse_down(sender, e)
        Catch ex As Exception
            logg("exception in ucDashboard_object_template - move_control_MouseDown, message: " + ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same relay as MouseDown. It fires on every pointer move over the control, so subscribers see
    ''' each movement.
    ''' </summary>
    Private Sub move_control_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try

            RaiseEvent object_mouse_move(sender, e)
        Catch ex As Exception
            logg("exception in ucDashboard_object_template - move_control_MouseMove, message: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Completes the down/move/up sequence that subscribers receive, with the original sender and
    ''' MouseEventArgs passed through unchanged.
    ''' </summary>
    Private Sub move_control_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        Try

            RaiseEvent object_mouse_up(sender, e)
        Catch ex As Exception
            logg("exception in ucDashboard_object_template - move_control_MouseUp, message: " + ex.Message)
        End Try
    End Sub
    Public Sub SaveSettings() Implements IDashboardObject.SaveSettings

    End Sub

    ''' <summary>
    ''' Relays the settings form's save_layout as this control's save_settings event, so whoever
    ''' hosts the control does the actual saving.
    ''' </summary>
    Public Sub save_layout() Handles frmSettings.save_layout
        Try
            RaiseEvent save_settings()

        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - save_layout, Exception: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the new flag before raising, so the event already carries the updated value together
    ''' with the unchanged text, font, color, borderless flag and splitter position.
    ''' </summary>
    Public Sub show_header_changed(show_header As Boolean) Handles frmSettings.show_header_changed
        Try
            bolShow_header = show_header
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - show_header_changed, Exception: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern: update the one field, then resend the whole header state.
    ''' </summary>
    Public Sub borderless_changed(borderless As Boolean) Handles frmSettings.borderless_changed
        Try
            bolBorderless = borderless
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - borderless_changed, Exception: " + ex.Message)
        End Try
    End Sub

    Public Sub header_text_changed(text As String) Handles frmSettings.header_text_changed
        Try
            strHeader_text = text
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the Font instance it receives rather than building a new one.
    ''' </summary>
    Public Sub header_font_changed(font As Font) Handles frmSettings.header_font_changed
        Try
            fntHeader_font = font
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " + ex.Message)
        End Try
    End Sub

    Public Sub header_text_color_changed(col As Color) Handles frmSettings.header_text_color_changed
        Try

            colHeader_color = col
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The splitter position travels in the same header_setting_changed event as the header values;
    ''' there is no separate splitter event raised here.
    ''' </summary>
    Public Sub splitter_position_changed(sp As Integer) Handles frmSettings.splitter_value_changed
        Try
            intSplitter_position = sp
            RaiseEvent header_setting_changed(bolShow_header, strHeader_text, fntHeader_font, colHeader_color, bolBorderless, intSplitter_position)
        Catch ex As Exception
            logg("Exception in ucDashboard_multi_control_viewer - header_text_changed, Exception: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The values go straight into the settings form's spin editors, so each must fall within that
    ''' editor's range.
    ''' </summary>
    Public Sub update_parent_position_and_size(xpos As Integer, ypos As Integer, width As Integer, height As Integer, splitter_position As Integer)
        If bolSettings_window_active Then
            Me.frmSettings.sePosx.Value = xpos
            Me.frmSettings.sePosy.Value = ypos

            Me.frmSettings.seWidth.Value = width
            Me.frmSettings.seHeight.Value = height

            Me.frmSettings.seSplitter_position.Value = splitter_position

        End If

    End Sub

    ''' <summary>
    ''' Applies a menu configuration by calling the six change handlers in order. This raises
    ''' header_setting_changed six times, and the earlier events carry partly old values. name,
    ''' location, size and the other leading arguments are not used here.
    ''' </summary>
    Public Sub updateChildFromMenu(name As String, description As String, type As String, location As Point, size As Point, update_frequency As Integer, machine_id As String, header_text_active As Boolean, header_text As String, header_text_font As String, header_text_size As Double, header_text_color As String, background_color As String, borderless As Boolean, splitter_position As Integer) Implements IDashboardObject.updateChildFromMenu
        Try


            ' Each handler catches its own exceptions. Only failures while building an argument,
            ' such as New Font or CSng, reach the outer Catch, and those skip the remaining steps
            ' while earlier ones stay applied.
            borderless_changed(borderless)
            show_header_changed(header_text_active)
            header_text_changed(header_text)
            ' Builds the font from name and size, for example "Arial" and 12.0 give New
            ' Font("Arial", 12.0F).
            header_font_changed(New Font(header_text_font, CSng(header_text_size)))
            ' Color.FromName accepts known color names such as "Red". An unknown name yields a
            ' color whose ARGB value is 0 instead of throwing.
            header_text_color_changed(Color.FromName(header_text_color))
            splitter_position_changed(splitter_position)

        Catch ex As Exception
            logg("ucDashboard_object_template - updateObject, message: " + ex.Message)
        End Try
    End Sub

    Public Sub updateChildLayersFromMenu(layer1 As Boolean, layer2 As Boolean, layer3 As Boolean, layer4 As Boolean, layer5 As Boolean) Implements IDashboardObject.updateChildLayersFromMenu

    End Sub

End Class
