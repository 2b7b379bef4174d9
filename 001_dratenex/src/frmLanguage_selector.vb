''' <summary>
''' Shows a modal-style language picker with one radio button per language (Swedish, German,
''' Estonian, English) and reports the choice through Language and Ok. The constructor records the
''' incoming code and pre-selects its button, falling back to ENG for anything it does not
''' recognise. On load, flag images from disk are attached to the buttons, and the form is centred
''' over its owner. Each CheckedChanged handler keeps strLang_code in step with whichever button is
''' checked and highlights it green. The caller reads Language after the form closes and should act
''' on it only when Ok is True.
''' </summary>
Public Class frmLanguage_selector
    ReadOnly Property Language As String
        Get
            Return strLang_code
        End Get
    End Property
    ''' <summary>
    ''' True only after the OK button is clicked; Cancel, the close box or any other way of closing
    ''' leaves it False.
    ''' </summary>
    ReadOnly Property Ok As Boolean
        Get
            Return bolOk
        End Get
    End Property
    ''' <summary>
    ''' Always holds one of SWE, GER, EST or ENG: the constructor normalises the initial value and
    ''' each handler writes only these codes.
    ''' </summary>
    Private strLang_code As String
    Private bolOk As Boolean = False
    Sub New(selectedLang_code As String)
        InitializeComponent()
        ' Assigned directly so Language returns a valid code even if selecting a button raises no
        ' CheckedChanged event.
        strLang_code = selectedLang_code
        Select Case selectedLang_code
            Case "SWE"
                rbSwedish.Select()

            Case "GER"
                rbGerman.Select()
            Case "EST"
                rbEstonian.Select()
            ' Any unrecognised code, e.g. "FRA" or Nothing, falls through here and becomes ENG.
            Case Else
                strLang_code = "ENG"
                rbEnglish.Select()
        End Select
    End Sub

    ''' <summary>
    ''' Centring runs last so it uses the form's final size; with no Owner, CenterForm centres on
    ''' the screen instead.
    ''' </summary>
    Private Sub frmLanguage_selector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_flags()
        translate_form()
        CenterForm(Me, Me.Owner)
    End Sub
    Private Sub load_flags()
        Try
            ' load flags
            Dim strFlagpath As String = System.IO.Directory.GetCurrentDirectory & System.IO.Path.DirectorySeparatorChar & "images" & System.IO.Path.DirectorySeparatorChar & "flags" & System.IO.Path.DirectorySeparatorChar
            ' A missing file yields Nothing and the button shows caption text only; the caption is
            ' set the same way in both branches.
            Dim imgSwedish As Image = If(System.IO.File.Exists(strFlagpath & "sweden.gif"), Image.FromFile(strFlagpath & "sweden.gif"), Nothing)
            If imgSwedish Is Nothing Then
                Me.rbSwedish.Text = tlFensavo.Tl(278)
            Else
                Me.rbSwedish.Text = tlFensavo.Tl(278)
                Me.rbSwedish.Image = imgSwedish
            End If

            Dim imgGerman As Image = If(System.IO.File.Exists(strFlagpath & "germany.gif"), Image.FromFile(strFlagpath & "germany.gif"), Nothing)
            If imgGerman Is Nothing Then
                Me.rbGerman.Text = tlFensavo.Tl(2409)
            Else
                Me.rbGerman.Text = tlFensavo.Tl(2409)
                Me.rbGerman.Image = imgGerman
            End If

            Dim imgEstonian As Image = If(System.IO.File.Exists(strFlagpath & "estonia.gif"), Image.FromFile(strFlagpath & "estonia.gif"), Nothing)
            If imgEstonian Is Nothing Then
                Me.rbEstonian.Text = tlFensavo.Tl(2410)
            Else
                Me.rbEstonian.Text = tlFensavo.Tl(2410)
                Me.rbEstonian.Image = imgEstonian
            End If

            Dim imgUK As Image = If(System.IO.File.Exists(strFlagpath & "great-britain.gif"), Image.FromFile(strFlagpath & "great-britain.gif"), Nothing)
            If imgUK Is Nothing Then
                Me.rbEnglish.Text = tlFensavo.Tl(277)
            Else
                Me.rbEnglish.Text = tlFensavo.Tl(277)
                Me.rbEnglish.Image = imgUK
            End If
        Catch ex As Exception
            logg("Exception in frmLanguage_selector - load_flags, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
    Private Sub translate_form()

    End Sub
    ''' <summary>
    ''' Example: parent client area at screen (100,50) sized 800x600 and form 400x300 gives x = 100
    ''' + 400 \ 2 = 300 and y = 50 + 300 \ 2 = 200. A form larger than the area gets a negative
    ''' offset and overhangs it on both sides.
    ''' </summary>
    Public Shared Sub CenterForm(frm As Form, Optional parent As Form = Nothing)
        Dim area As Rectangle = If(parent IsNot Nothing, parent.RectangleToScreen(parent.ClientRectangle), Screen.FromPoint(frm.Location).WorkingArea)
        Dim x = area.Left + (area.Width - frm.Width) \ 2
        Dim y = area.Top + (area.Height - frm.Height) \ 2
        frm.Location = New Point(x, y)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        bolOk = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' When the user switches buttons, this handler fires for both the newly checked and the
    ''' unchecked button: the checked one records its code and turns green, while the other returns
    ''' to the default control colour.
    ''' </summary>
    Private Sub rbSwedish_CheckedChanged(sender As Object, e As EventArgs) Handles rbSwedish.CheckedChanged
        Try
            If rbSwedish.Checked Then
                strLang_code = "SWE"
                Me.rbSwedish.BackColor = Color.Green
            Else
                Me.rbSwedish.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            logg("Exception in frmLanguage_selector - rbSwedish_checkedchanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub rbEnglish_CheckedChanged(sender As Object, e As EventArgs) Handles rbEnglish.CheckedChanged
        Try
            If rbEnglish.Checked Then
                strLang_code = "ENG"
                Me.rbEnglish.BackColor = Color.Green
            Else
                Me.rbEnglish.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            logg("Exception in frmLanguage_selector - rbEnglish_checkedchanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub rbGerman_CheckedChanged(sender As Object, e As EventArgs) Handles rbGerman.CheckedChanged
        Try
            If rbGerman.Checked Then
                strLang_code = "GER"
                Me.rbGerman.BackColor = Color.Green
            Else
                Me.rbGerman.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            logg("Exception in frmLanguage_selector - rbGerman_checkedchanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub rbEstonian_CheckedChanged(sender As Object, e As EventArgs) Handles rbEstonian.CheckedChanged
        Try
            If rbEstonian.Checked Then
                strLang_code = "EST"
                Me.rbEstonian.BackColor = Color.Green
            Else
                Me.rbEstonian.BackColor = SystemColors.Control
            End If
        Catch ex As Exception
            logg("Exception in frmLanguage_selector - rbEstonian_checkedchanged, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Closing here leaves strLang_code as the last checked language, ready for the caller to read.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        bolOk = True
        Me.Close()
    End Sub
End Class
