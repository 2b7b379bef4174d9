' Partial form class that holds an on-screen keyboard's settings, its result and its key-button
' handlers. The properties only store and return values in private fields that other parts of the
' form read. Letter, digit and sign keys insert their caption at the caret of txtInput_text, and
' the delete key removes the character before the caret. Shift flips a flag and re-runs the button
' translation for the current language. Cancel puts the preset text into Result, and save puts the
' typed text into Result and clears Cancelled, so the caller reads both properties after the form
' closes.
Imports System.ComponentModel
Imports Okuma.ToolDataSystem.ToolInventorySystem

Partial Public Class frmKeyboard
    Inherits System.Windows.Forms.Form


    Private MARK_COLOR As System.Drawing.Color = Drawing.Color.Firebrick

    Private dsSaved_settings As New DataSet
    ''' <summary>
    ''' Backing value for Result, which stays empty until a cancel or save handler assigns it.
    ''' </summary>
    Private strResult As String = ""


    Private alLocal_description As New ArrayList
    Private alLocal_Values As New ArrayList

    Private dsSearch As New DataSet
    Private strSearch_field As String = ""
    Private strPreset_text As String = ""
    Private bolManual_search As Boolean = False
    Private strTab_header As String = ""
    Private user_name As String = ""
    Private saved_choices_routine As String = ""
    Private strRow_separator As String = ""
    Private arlRes_list As New ArrayList
    Private bolShow_multiple_choice As Boolean = False
    Private bolTabpInput_search_preload_data As Boolean = False
    ''' <summary>
    ''' Starts True, and among these handlers only the save handler sets it to False. A close that
    ''' does not go through save therefore reports cancellation unless other code changes it.
    ''' </summary>
    Public Cancelled As Boolean = True
    Private lang As String = ""
    Private bolOk_on_enter_press As Boolean = False
    ''' <summary>
    ''' Starts True, and each shift click flips it before the key translation is re-run.
    ''' </summary>
    Private bolShift_is_pressed As Boolean = True
    ''' <summary>
    ''' Default threshold of 3, exposed through search_at_number_of_characters.
    ''' </summary>
    Private iSearch_at_number_of_characters As Integer = 3

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Declared without a type, so the property is Object. Its value is passed as-is to
    ''' get_translation_buttons when shift is pressed.
    ''' </summary>
    Public Property keyboard_language
        Get
            Return lang
        End Get
        Set(value)
            lang = value
        End Set
    End Property

    Public Property search_at_number_of_characters() As Integer
        Get

            Return iSearch_at_number_of_characters
        End Get
        Set(ByVal value As Integer)

            iSearch_at_number_of_characters = value
        End Set
    End Property

    Public Property preload_data() As Boolean
        Get

            Return bolTabpInput_search_preload_data
        End Get
        Set(ByVal value As Boolean)

            bolTabpInput_search_preload_data = value
        End Set
    End Property

    Public Property show_multiple_choice() As Boolean
        Get

            Return bolShow_multiple_choice
        End Get
        Set(ByVal value As Boolean)

            bolShow_multiple_choice = value
        End Set
    End Property


    ''' <summary>
    ''' Read-only, but it hands out the field's ArrayList instance itself, so callers can add to or
    ''' clear the list the form holds.
    ''' </summary>
    Public ReadOnly Property res_list() As ArrayList
        Get

            Return arlRes_list
        End Get
    End Property

    Public Property show_column_names() As Boolean
        Get

            Return bolShow_column_names
        End Get
        Set(ByVal value As Boolean)

            bolShow_column_names = value
        End Set
    End Property

    Public Property routine_name() As String
        Get

            Return saved_choices_routine
        End Get
        Set(ByVal value As String)

            saved_choices_routine = value
        End Set
    End Property

    Public Property username() As String
        Get

            Return user_name
        End Get
        Set(ByVal value As String)

            user_name = value
        End Set
    End Property

    Public Property tab_header() As String
        Get

            Return strTab_header
        End Get
        Set(ByVal value As String)

            strTab_header = value
        End Set
    End Property

    Public Property preset_text() As String
        Get

            Return strPreset_text
        End Get
        Set(ByVal value As String)

            strPreset_text = value
        End Set
    End Property

    Public Property fields_to_show As ArrayList
        Get
            Return arlFields_to_show
        End Get
        Set(ByVal value As ArrayList)
            arlFields_to_show = value
        End Set
    End Property
    Public Property translation_text As Translate
        Get
            Return translation
        End Get
        Set(ByVal value As Translate)
            translation = value
        End Set
    End Property


    ''' <summary>
    ''' gets or sets the fields typename to be return and ordered in the resulting output
    ''' </summary>
    Public Property fields_to_return() As ArrayList
        Get

            Return arlFields_to_return
        End Get
        Set(ByVal value As ArrayList)

            arlFields_to_return = value
        End Set
    End Property


    Public Property search_field() As String
        Get
            Return strSearch_field
        End Get
        Set(ByVal value As String)
            strSearch_field = value
        End Set
    End Property


    ''' <summary>
    ''' passes a dataset containing everything necessary for searching
    ''' put here the sql command settings and the connection string
    ''' </summary>
    Public Property search_ds() As DataSet
        Get

            Return dsSearch
        End Get
        Set(ByVal value As DataSet)

            dsSearch = value
        End Set
    End Property


    Public Property MinValue() As Double
        Get
            Return dblMinValue
        End Get
        Set(ByVal value As Double)
            dblMinValue = value
        End Set
    End Property

    Public Property MaxValue() As Double
        Get
            Return dblMaxValue
        End Get
        Set(ByVal value As Double)
            dblMaxValue = value
        End Set
    End Property


    ''' <summary>
    ''' After the form closes this holds the typed text if save was pressed, or preset_text if
    ''' cancel was pressed.
    ''' </summary>
    Public Property Result() As String
        Get

            Return strResult
        End Get
        Set(ByVal value As String)

            strResult = value
        End Set
    End Property

    Private Property max_lenght() As Integer
        Get

            Return iMax_lenght_of_text
        End Get
        Set(ByVal value As Integer)

            iMax_lenght_of_text = value
        End Set
    End Property

    Private Property manual_search() As Boolean
        Get

            Return bolManual_search
        End Get
        Set(ByVal value As Boolean)

            bolManual_search = value
        End Set
    End Property

    ''' <summary>
    ''' Inserts the clicked button's caption at the caret, replacing any selection. For example,
    ''' with text "abc", caret 1 and selection length 1 ("b"), pressing "x" first gives "ac" and
    ''' then "axc", with the caret at 2.
    ''' </summary>
    Private Sub Input_button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStop_text_minus.Click, button_key_0.Click, button_key_1.Click, _
             button_key_2.Click, button_key_3.Click, button_key_4.Click, button_key_5.Click, button_key_6.Click, _
             button_key_7.Click, button_key_8.Click, button_key_9.Click, button_key_a.Click, button_key_aa.Click, _
             button_key_ae.Click, button_key_b.Click, button_key_c.Click, button_key_comma.Click, button_key_d.Click, _
             button_key_dot.Click, button_key_e.Click, button_key_f.Click, button_key_g.Click, button_key_h.Click, _
             button_key_i.Click, button_key_j.Click, button_key_k.Click, button_key_l.Click, button_key_m.Click, _
             button_key_n.Click, button_key_o.Click, button_key_oo.Click, button_key_p.Click, button_key_plus.Click, _
             button_key_q.Click, button_key_r.Click, button_key_s.Click, button_key_t.Click, button_key_u.Click, _
             button_key_v.Click, button_key_w.Click, button_key_x.Click, button_key_y.Click, button_key_z.Click

        Dim i As Integer = 0

        Try

            ' Captured before the selection is removed. Removal starts at SelectionStart, so i is
            ' still the right insertion point afterwards.
            i = txtInput_text.SelectionStart

            If txtInput_text.SelectionLength > 0 Then
                txtInput_text.Text = txtInput_text.Text.Remove(txtInput_text.SelectionStart, txtInput_text.SelectionLength)
            End If

            ' sender.text is a late-bound call on Object and uses whatever caption the button
            ' currently shows, including text set by the shift translation.
            txtInput_text.Text = txtInput_text.Text.Insert(i, sender.text)
            ' Gives the textbox focus before placing the caret, so the caret lands right after the
            ' inserted character and nothing stays selected.
            txtInput_text.Focus()
            txtInput_text.SelectionStart = i + 1
            txtInput_text.SelectionLength = 0

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Removes only the single character before the caret and ignores any selection length. For
    ''' example, with "abcd" and the caret at 2, the text becomes "a" &amp; "cd" = "acd" and the
    ''' caret moves to 1.
    ''' </summary>
    Private Sub btnStop_text_delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeyboard_text_delete.Click

        Dim i As Integer = 0

        Try

            ' An empty textbox leaves the handler doing nothing.
            If Len(txtInput_text.Text) > 0 Then

                i = txtInput_text.SelectionStart

                ' With the caret at 0, Substring is given a length of -1 and throws. The empty
                ' Catch then leaves the text unchanged.
                txtInput_text.Text = txtInput_text.Text.Substring(0, txtInput_text.SelectionStart - 1) & _
                                        txtInput_text.Text.Substring(txtInput_text.SelectionStart, Len(txtInput_text.Text) - txtInput_text.SelectionStart)

                txtInput_text.Focus()
                ' Places the caret where the removed character was, so repeated presses keep
                ' deleting leftwards.
                txtInput_text.SelectionStart = i - 1
                txtInput_text.SelectionLength = 0

            End If

        Catch ex As Exception

        End Try

    End Sub


    Private Sub button_key_shift_Click(sender As Object, e As EventArgs) Handles button_key_shift.Click

        Try

            ' The flag changes before the translation call, so that call runs with the new shift
            ' state already stored.
            bolShift_is_pressed = Not bolShift_is_pressed

            ' Passes the button set for the current keyboard_language into
            ' translate_button_characters.
            translate_button_characters(get_translation_buttons(keyboard_language))

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeyboard_cancel.Click

        ' Restores the text the form was opened with. Cancelled is left unchanged, so it stays
        ' True unless something else cleared it.
        Me.Result = Me.strPreset_text

        Me.Close()

    End Sub


    Private Sub btnStop_text_save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnKeyboard_text_save.Click

        ' Clearing Cancelled before Close lets the caller tell a save apart from any other way of
        ' closing the form.
        Me.Cancelled = False
        Me.Result = Me.txtInput_text.Text

        Me.Close()

    End Sub

End Class
