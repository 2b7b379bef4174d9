''' <summary>
''' Shows a header label above a picture box that displays one of three images, chosen by
''' current_value. The properties only store the header text, style, size and font and the images,
''' and nothing is redrawn when they change. show_three_step_control must be called afterwards to
''' apply them. It gives the header row a fixed height and the picture row the rest of the space.
''' Exceptions are written through logg instead of being thrown.
''' </summary>
Public Class ucThree_step_indicator



#Region "Variables"

    ''' <summary>
    ''' The array bounds are 0 to 3, so it has four slots. Slot 0 is never used, which lets image_1
    ''' to image_3 line up directly with current_value 1 to 3.
    ''' </summary>
    Private imgImage_for_value(3) As Image

    Private intCurrent_value As Integer
    Private bolHeaderstyle_bold As Boolean = False
    Private bolHeaderstyle_italics As Boolean = False
    Private bolHeaderstule_underline As Boolean = False
    Private intHeader_size As Integer = 50
    Private strHeader_text As String = ""

    Private strFont_name As String = ""
    Private intFont_size As Integer = 20
#End Region

#Region "Properties"
    Property font_size As Integer
        Get
            Return Me.intFont_size
        End Get
        Set(value As Integer)
            Me.intFont_size = value
        End Set
    End Property
    Property font_name As String
        Get
            Return Me.strFont_name
        End Get
        Set(value As String)
            Me.strFont_name = value
        End Set
    End Property

    Property header_style_underline As Boolean
        Get
            Return Me.bolHeaderstule_underline
        End Get
        Set(value As Boolean)
            Me.bolHeaderstule_underline = value
        End Set
    End Property

    Property header_style_italics As Boolean
        Get
            Return Me.bolHeaderstyle_italics
        End Get
        Set(value As Boolean)
            Me.bolHeaderstyle_italics = value
        End Set
    End Property

    Property header_style_bold As Boolean
        Get
            Return Me.bolHeaderstyle_bold
        End Get
        Set(value As Boolean)
            Me.bolHeaderstyle_bold = value
        End Set
    End Property

    Property header_size As Integer
        Get
            Return Me.intHeader_size
        End Get
        Set(value As Integer)
            Me.intHeader_size = value
        End Set
    End Property

    Property header_text As String
        Get
            Return Me.strHeader_text
        End Get
        Set(value As String)
            Me.strHeader_text = value
        End Set
    End Property

    ''' <summary>
    ''' Setting this does not repaint anything. Only 1, 2 and 3 select an image; any other value
    ''' shows an empty picture once the picture is refreshed.
    ''' </summary>
    Property current_value As Integer
        Get
            Return Me.intCurrent_value
        End Get
        Set(value As Integer)
            Me.intCurrent_value = value
        End Set
    End Property

    Property image_1() As Image
        Get
            Return imgImage_for_value(1)
        End Get
        Set(value As Image)
            Me.imgImage_for_value(1) = value
        End Set
    End Property

    Property image_2() As Image
        Get
            Return imgImage_for_value(2)
        End Get
        Set(value As Image)
            Me.imgImage_for_value(2) = value
        End Set
    End Property

    Property image_3() As Image
        Get
            Return imgImage_for_value(3)
        End Get
        Set(value As Image)
            Me.imgImage_for_value(3) = value
        End Set
    End Property
#End Region

#Region "Methods"

    ''' <summary>
    ''' Swaps in the image for current_value and forces an immediate repaint. DoEvents pumps pending
    ''' messages so the repaint shows even while the caller keeps the UI thread busy.
    ''' </summary>
    Private Sub update_image()
        Try
            Me.pbShown_picture.Image = get_current_image()

        Catch ex As Exception
            logg("Errors occurred in ucThree_step_indicator, update_image", Nothing, "yyyy-MM-dd HH:mm:ss", "")

        End Try
        Me.pbShown_picture.Refresh()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Maps the value straight to a slot. For example, current_value 2 returns image_2, while 0 or
    ''' 4 return Nothing. A caught exception also returns Nothing.
    ''' </summary>
    Private Function get_current_image() As Image
        Try
            Select Case current_value
                Case 1
                    Return Me.imgImage_for_value(1)
                Case 2
                    Return Me.imgImage_for_value(2)
                Case 3
                    Return Me.imgImage_for_value(3)
                Case Else
                    Return Nothing
            End Select

        Catch ex As Exception
            logg("Errors occurred in get_current_image, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Suspending layout means the label, font and row changes are laid out once. ResumeLayout sits
    ''' outside the Try, so layout resumes even if a step throws.
    ''' </summary>
    Sub show_three_step_control()
        Me.SuspendLayout()
        Try
            ' Clearing the text first makes the label register a change even when the header text
            ' is unchanged.
            lblHeader.Text = ""
            lblHeader.Text = strHeader_text
            lblHeader.Font = test_font(bolHeaderstule_underline, bolHeaderstyle_bold, bolHeaderstyle_italics, font_name, font_size)

            ' Row 0 gets a fixed pixel height, 50 by default. Row 1 at 100 percent takes
            ' everything left over. tlpMain_control needs at least two row styles, otherwise Item
            ' throws and only the log records it.
            Me.tlpMain_control.RowStyles.Item(0).SizeType = SizeType.Absolute
            Me.tlpMain_control.RowStyles.Item(0).Height = Me.intHeader_size

            Me.tlpMain_control.RowStyles.Item(1).SizeType = SizeType.Percent
            Me.tlpMain_control.RowStyles.Item(1).Height = 100

            ' Uses the same image selection as update_image, but without the forced Refresh and
            ' DoEvents.
            Me.pbShown_picture.Image = get_current_image()

        Catch ex As Exception
            logg("Errors occurred in show_three_step_control, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Me.ResumeLayout()
    End Sub

    Sub New()
        InitializeComponent()

    End Sub

#End Region

End Class
