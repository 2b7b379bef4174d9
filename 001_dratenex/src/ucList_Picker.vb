''' <summary>
''' Picker dialog that lets the user choose one row of a DataSet from a combo box. The caller sets
''' header, fixed_text, startup_selection and user_list before showing it, then reads selected_user,
''' selected_text and record_no after it closes. Setting user_list fills the list at once, while the
''' header, startup selection and captions are applied on Load, so the data must be assigned before
''' the form is shown. OK copies values from the chosen row, and Cancel clears selected_user so the
''' caller can tell the two apart.
''' </summary>
Public Class ucList_Picker
    Private strSelected_user As String
    Private strSelected_text As String
    Private strHeader As String
    Private intRecord_no As Integer
    Private dsData As DataSet
    ''' <summary>
    ''' Shared by every instance with last_lang_loaded, so texts load once per language rather than
    ''' once per form.
    ''' </summary>
    Private Shared tlTranslate As New Translate
    Private bolFixed_text As Boolean = False
    Private Shared last_lang_loaded As String
    Private strStartup_selection As String = ""
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        translate_form()
    End Sub
    Public Property startup_selection As String
        Get
            Return strStartup_selection
        End Get
        Set(value As String)
            strStartup_selection = value
        End Set
    End Property
    Public Property fixed_text As Boolean
        Get
            Return bolFixed_text
        End Get
        Set(value As Boolean)
            bolFixed_text = value
        End Set
    End Property
    Public Property header As String
        Get
            Return strHeader
        End Get
        Set(value As String)
            strHeader = value
        End Set
    End Property
    Public ReadOnly Property selected_text As String
        Get
            Return strSelected_text
        End Get
    End Property
    Public ReadOnly Property selected_user As String
        Get
            Return strSelected_user
        End Get
    End Property

    Public ReadOnly Property record_no As Integer
        Get
            Return intRecord_no
        End Get
    End Property
    Public Property user_list As DataSet
        Get
            Return dsData
        End Get
        Set(value As DataSet)
            dsData = value
            populate_list()
        End Set
    End Property
    Private Sub translate_form()
        Try
            ' Reloads only when nothing is loaded yet or the language has changed, and reuses
            ' tlFensavo's texts when those are available.
            If tlTranslate.Tl(1) Is Nothing Or last_lang_loaded <> usFensavo.Lang_code Then
                If tlFensavo.Tl(1) IsNot Nothing Then
                    tlTranslate = tlFensavo
                Else
                    tlTranslate.Lang_code = usFensavo.Lang_code
                    tlTranslate.translate_texts(StrCompany_id, StrCompany_key, False)
                End If
                last_lang_loaded = usFensavo.Lang_code
            End If
            Me.Text = tlTranslate.Tl(7283)
            Me.lblList_label.Text = tlTranslate.Tl(1975)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub populate_list()
        Try
            Dim dtData As DataTable
            Dim drRow As DataRow
            cbList.Items.Clear()
            ' Only the first table is read; a missing DataSet throws, and the error is logged.
            dtData = dsData.Tables(0)
            For Each drRow In dtData.Rows
                ' With three columns an item shows the first two, e.g. row ("A7","North",42) gives
                ' "A7: North", and the third column becomes record_no on OK.
                If dtData.Columns.Count = 3 Then
                    cbList.Items.Add(drRow(0) + ": " + drRow(1))
                Else
                    cbList.Items.Add(drRow(0))
                End If

            Next
            ' Preselecting the first item gives OK a valid row index; an empty list leaves the
            ' index at -1.
            If cbList.Items.Count > 0 Then
                cbList.SelectedIndex = 0
            End If
        Catch ex As Exception
            logg("ucList_picker.populate_list: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            ' Items were added in row order, so SelectedIndex addresses the matching row.
            strSelected_user = dsData.Tables(0).Rows(cbList.SelectedIndex)(0)
            If dsData.Tables(0).Columns.Count = 3 Then
                intRecord_no = dsData.Tables(0).Rows(cbList.SelectedIndex)(2)
            End If

            ' Holds the displayed string, e.g. "A7: North", not only the first column.
            strSelected_text = cbList.SelectedItem.ToString
            Me.Close()
        Catch ex As Exception
            logg("Error in btnOk_Click ucList_Picker, ex.message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' selected_text and record_no keep their earlier values; only selected_user signals
        ' cancel.
        strSelected_user = Nothing
        Me.Close()
    End Sub

    Private Sub ucList_Picker_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The second call after New reuses the cached texts unless the language changed in
            ' between.
            translate_form()

            If fixed_text = True Then
                ' Blocks free typing so only listed entries can be chosen.
                cbList.DropDownStyle = ComboBoxStyle.DropDownList
            End If
            If strHeader <> "" Then
                Me.lblList_label.Text = IIf(strHeader = "", tlFensavo.Tl(1975), strHeader)
                Me.Text = strHeader
            End If
            If startup_selection <> "" Then
                ' Matches the full item text, so three-column lists need "A7: North"; a value not
                ' in the list leaves the current selection.
                cbList.SelectedItem = startup_selection
            End If
            btnCancel.Text = tlFensavo.Tl(484)
            btnOk.Text = tlFensavo.Tl(644)
        Catch ex As Exception
            logg("Errors occurred in ucList_Picker, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

    End Sub
End Class
