''' <summary>
''' Lets the user choose a font family, size and bold, italic or underline style, and reports the
''' result through ActiveFontChanged, while Close only signals that the user dismissed the control.
''' On load, the family list is filled from the installed fonts and the controls are seeded from
''' ActiveFont, which falls back to the system default font. The touch flag, fixed at construction,
''' decides which size input is read: the text box, or the label that the increase and decrease
''' buttons step by one. SetFont rebuilds ActiveFont from the controls and leaves it unchanged when
''' validation fails, yet the event is still raised afterwards, carrying the previous font.
''' </summary>
Public Class ucFont_controller

    ''' <summary>
    ''' Read on load to seed the controls, so a value assigned before the control loads is what the
    ''' user starts from; replaced by a new Font on each successful SetFont.
    ''' </summary>
    Public ActiveFont As Font
    Public Event ActiveFontChanged(sender As Object, f As Font)
    Public Event Close(sender As Object)
    Dim bolTouch As Boolean
    Dim sngFontSize As Single
    Dim gvGridview As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' The setter keeps both size displays in step so whichever mode is showing has the value; it
    ''' does not rebuild ActiveFont.
    ''' </summary>
    Property FontSize() As Single
        Get
            Return sngFontSize
        End Get
        Set(ByVal value As Single)
            sngFontSize = value
            tbxSize.Text = value.ToString()
            lblSize_touch.Text = value.ToString
        End Set
    End Property

    ''' <summary>
    ''' Only the constructor sets the touch flag, so the input mode cannot change afterwards.
    ''' </summary>
    Sub New(Optional ByVal touch As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bolTouch = touch
        translate_form()
    End Sub

    Private Sub translate_form()
        lblFont.Text = tlFensavo.Tl(2243) & ":" ' 2243: Font
        lblSize.Text = tlFensavo.Tl(2897) & ":" ' 2897: Size    
        cxBold.Text = tlFensavo.Tl(4837) ' 4837: Bold    
        cxItalic.Text = tlFensavo.Tl(4838) '  4838: Italic    
        cxUnderline.Text = tlFensavo.Tl(2898) ' Underlined 
        btnCancel.Text = tlFensavo.Tl(792) ' 792: Close
        btnSave.Text = tlFensavo.Tl(169) ' 169: Update
    End Sub

    Private Sub LoadFont()
        ' Owner drawing lets cbxFont_DrawItem render each name in its own face; the fixed item
        ' height of 20 fits the 8.25-point previews.
        cbxFont.DrawMode = DrawMode.OwnerDrawFixed
        cbxFont.Font = New Font("Microsoft Sans Serif, 8.25pt", 8.25)
        cbxFont.ItemHeight = 20

        ' The list is not cleared first, so it relies on Load running once.
        Dim objFonts As New System.Drawing.Text.InstalledFontCollection, ffFontfam As System.Drawing.FontFamily
        For Each ffFontfam In objFonts.Families
            cbxFont.Items.Add(ffFontfam.Name)
        Next
    End Sub

    Private Sub SetFont()
        Try
            Dim sngSize As Single
            ' Touch mode reads the label because the step buttons write there. A non-numeric value
            ' stops with a message and leaves ActiveFont as it was.
            If bolTouch Then
                If Not Single.TryParse(lblSize_touch.Text, sngSize) Then
                    MsgBox("Please select a font size.", MsgBoxStyle.Information, "Font")
                    Exit Sub
                End If
            Else
                If Not Single.TryParse(tbxSize.Text, sngSize) Then
                    MsgBox("Please select a font size.", MsgBoxStyle.Information, "Font")
                    Exit Sub
                End If
            End If

            ' Both bounds are exclusive, so exactly 5 or 50 shows the range message.
            If sngSize > 5 AndAlso sngSize < 50 Then
                If Not String.IsNullOrEmpty(cbxFont.SelectedItem) Then
                    Dim fsStyle As FontStyle
                    ' An unchecked box contributes Regular, which is zero, so Or-ing the three
                    ' leaves only the checked flags; bold plus underline yields Bold Or Underline.
                    fsStyle = IIf(cxBold.Checked, FontStyle.Bold, FontStyle.Regular) Or IIf(cxItalic.Checked, FontStyle.Italic, FontStyle.Regular) Or IIf(cxUnderline.Checked, FontStyle.Underline, FontStyle.Regular)
                    ActiveFont = New Font(cbxFont.SelectedItem.ToString(), sngSize, fsStyle)
                Else
                    MsgBox("Please select a font family.", MsgBoxStyle.Information, "Font")
                End If
            Else
                MsgBox("Please select a font size between 5 and 50.", MsgBoxStyle.Information, "Font")
            End If
        Catch ex As Exception
            ' The Font constructor throws when the family lacks the requested style, which lands
            ' here with ActiveFont kept at its previous value.
            logg("Exception in ucFont_controller - SetFont, message: " & ex.Message)
            MsgBox("The selected font does not support this style.", MsgBoxStyle.Information, "Font")
        End Try
    End Sub

    ''' <summary>
    ''' CBX-be foglalt fontok preview-ja
    ''' </summary>
    Private Sub cbxFont_DrawItem(sender As Object, e As DrawItemEventArgs) Handles cbxFont.DrawItem
        e.DrawBackground()

        If ((e.State And DrawItemState.Focus) <> DrawItemState.None) Then
            e.DrawFocusRectangle()
        End If

        Dim br As Brush = Nothing
        Dim ff As FontFamily = Nothing
        Dim elFont As Font = Nothing

        Try
            br = New SolidBrush(e.ForeColor)

            Dim fontName As String = CStr(cbxFont.Items(e.Index))
            ff = New FontFamily(fontName)

            ' Some families lack a Regular face, and creating a Font in a missing style throws, so
            ' the first available of Regular, Bold and Italic is used, or else the list's own font.
            If ff.IsStyleAvailable(FontStyle.Regular) Then
                elFont = New Font(ff, 8.25F, FontStyle.Regular)
            ElseIf ff.IsStyleAvailable(FontStyle.Bold) Then
                elFont = New Font(ff, 8.25F, FontStyle.Bold)
            ElseIf ff.IsStyleAvailable(FontStyle.Italic) Then
                elFont = New Font(ff, 8.25F, FontStyle.Italic)
            Else
                elFont = New Font(e.Font, e.Font.Style)
            End If

            e.Graphics.DrawString(fontName, elFont, br, e.Bounds)
        Finally
            ' Each drawn item creates its own brush, family and font, and DrawItem runs for every
            ' visible row on each repaint, so all three are disposed here.
            If elFont IsNot Nothing Then
                elFont.Dispose()
            End If
            If ff IsNot Nothing Then
                ff.Dispose()
            End If
            If br IsNot Nothing Then
                br.Dispose()
            End If

            br = Nothing
        End Try
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadFont()
        If bolTouch Then
            ' The splitter is pushed fully to one side or the other, so which of its two panels is
            ' visible depends on the touch flag.
            scSplitter.SplitterDistance = 0
        Else
            scSplitter.SplitterDistance = scSplitter.Width
        End If

        If ActiveFont Is Nothing Then
            ActiveFont = SystemFonts.DefaultFont
        End If
        FontSize = ActiveFont.Size
        ' Selecting by name only works when the family is in the installed list; otherwise
        ' SelectedItem stays Nothing and the next line falls back to the first family.
        cbxFont.SelectedItem = ActiveFont.FontFamily.Name
        If cbxFont.SelectedItem = Nothing Then cbxFont.SelectedIndex = 0
        cxBold.Checked = ActiveFont.Bold
        cxItalic.Checked = ActiveFont.Italic
        cxUnderline.Checked = ActiveFont.Underline

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            SetFont()
            ' Raised even when SetFont rejected the input, in which case it carries the unchanged
            ' font.
            RaiseEvent ActiveFontChanged(Me, ActiveFont)
        Catch ex As Exception
            logg("Exception in ucFont_controller - btnSave_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        RaiseEvent Close(Me)
    End Sub

    Private Sub btnIncreas_font_Click(sender As Object, e As EventArgs) Handles btnIncreas_font.Click
        Try
            logg("Parseing font size: " & lblSize_touch.Text.ToString)
            Dim sngSize As Single
            If Single.TryParse(lblSize_touch.Text.ToString, sngSize) Then
                logg("Parse succeded")
                ' The size only steps while it stays below 50, which SetFont still accepts.
                If sngSize + 1 < 50 Then sngSize = sngSize + 1
                ' From 48 a tap gives 49, and from 49 the value stays 49.
                lblSize_touch.Text = sngSize.ToString
                ' Rebuilding and raising on each tap applies the new size at once, without
                ' pressing Update.
                SetFont()
                RaiseEvent ActiveFontChanged(Me, ActiveFont)
            End If
        Catch ex As Exception
            logg("Exception in ucFont_controller - btnIncrease_font_Click, message: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDecrease_font_Click(sender As Object, e As EventArgs) Handles btnDecrease_font.Click
        Try
            logg("Parseing font size: " & lblSize_touch.Text.ToString)
            Dim sngSize As Single
            If Single.TryParse(lblSize_touch.Text.ToString, sngSize) Then
                logg("Parse succeded")
                ' The size only steps while it stays above 5, which SetFont still accepts.
                If sngSize - 1 > 5 Then sngSize = sngSize - 1
                ' From 7 a tap gives 6, and from 6 the value stays 6.
                lblSize_touch.Text = sngSize.ToString
                SetFont()
                RaiseEvent ActiveFontChanged(Me, ActiveFont)
            End If
        Catch ex As Exception
            logg("Exception in ucFont_controller - btnDecrease_font_Click, message: " & ex.Message)
        End Try
    End Sub
End Class
