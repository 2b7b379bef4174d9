''' <summary>
''' Holds the settings of one slide and the colours and sizes used to show it, as read-write
''' properties over private fields. Every getter returns its field unchanged, and every setter
''' stores the value with no checks, conversion or side effects, so callers must validate values
''' themselves. Until set, string members are Nothing, numeric members are 0 and Slide_use is False.
''' </summary>
Public Class Attention_slide_show


    ''' <summary>
    ''' Colours are kept as plain strings: nothing here parses or checks them, so any text,
    ''' including Nothing, is accepted and handed back as it was given.
    ''' </summary>
    Private strGrid_background_color As String
    Private strGrid_header_background_color As String
    Private strText_color_grid_header As String
    Private strGrid_color1 As String
    Private strGrid_color2 As String
    ''' <summary>
    ''' No range is enforced, so a value below 0 or above 100 is stored and returned as given.
    ''' </summary>
    Private intHeader_percent As Integer


    Private strText_color_heading As String
    Private strText_color_grid As String
    Private intSlide_id As Integer
    Private intSlide_duration As Integer
    Private intSlide_type_id As Integer
    Private strSlide_content As String
    Private strHeading As String
    Private strWebaddress As String
    Private bolSlide_use As Boolean
    Private strBackdrop_path As String
    ''' <summary>
    ''' The recalculation factors and the backdrop sizes are only stored side by side, and this
    ''' class never derives one from another, so changing the backdrop size does not update either
    ''' factor.
    ''' </summary>
    Private dblRecalc_factor_height As Double
    Private dblRecalc_factor_width As Double
    Private intBackdropsize_height As Integer
    Private intBackdropsize_width As Integer

    Public Property grid_background_color As String
        Get
            Return strGrid_background_color
        End Get
        Set(value As String)
            strGrid_background_color = value
        End Set
    End Property


    Public Property grid_header_background_color As String
        Get
            Return strGrid_header_background_color
        End Get
        Set(value As String)
            strGrid_header_background_color = value
        End Set
    End Property


    ''' <summary>
    ''' The property name differs from its field: grid_header_color reads and writes
    ''' strText_color_grid_header, the header text colour, not the header background held by
    ''' grid_header_background_color.
    ''' </summary>
    Public Property grid_header_color As String
        Get
            Return strText_color_grid_header
        End Get
        Set(value As String)
            strText_color_grid_header = value
        End Set
    End Property


    Public Property grid_color1 As String
        Get
            Return strGrid_color1
        End Get
        Set(value As String)
            strGrid_color1 = value
        End Set
    End Property


    Public Property grid_color2 As String
        Get
            Return strGrid_color2
        End Get
        Set(value As String)
            strGrid_color2 = value
        End Set
    End Property


    Public Property header_percent As Integer
        Get
            Return intHeader_percent
        End Get
        Set(value As Integer)
            intHeader_percent = value
        End Set
    End Property

    Public Property text_color_heading As String
        Get
            Return strText_color_heading
        End Get
        Set(value As String)
            strText_color_heading = value
        End Set
    End Property

    ''' <summary>
    ''' text_color_grid and text_color_heading are separate fields, so setting one leaves the other
    ''' at its previous value or Nothing.
    ''' </summary>
    Public Property text_color_grid As String
        Get
            Return strText_color_grid
        End Get
        Set(value As String)
            strText_color_grid = value
        End Set
    End Property


    Public Property Recalc_factor_height() As Double
        Get
            Return dblRecalc_factor_height
        End Get
        Set(ByVal value As Double)
            dblRecalc_factor_height = value
        End Set
    End Property

    Public Property Recalc_factor_width() As Double
        Get
            Return dblRecalc_factor_width
        End Get
        Set(ByVal value As Double)
            dblRecalc_factor_width = value
        End Set
    End Property

    Public Property Backdrop_height() As Integer
        Get
            Return intBackdropsize_height
        End Get
        Set(ByVal value As Integer)
            intBackdropsize_height = value
        End Set
    End Property

    Public Property Backdrop_width() As Integer
        Get
            Return intBackdropsize_width
        End Get
        Set(ByVal value As Integer)
            intBackdropsize_width = value
        End Set
    End Property

    ''' <summary>
    ''' No uniqueness or sign is checked, and 0 is both the default and an accepted value, so an
    ''' unset id cannot be told apart from an id of 0.
    ''' </summary>
    Public Property Slide_id() As Integer
        Get
            Return intSlide_id
        End Get
        Set(ByVal value As Integer)
            intSlide_id = value
        End Set
    End Property

    ''' <summary>
    ''' Zero or negative durations are not rejected here; any check on the value must happen where
    ''' it is used.
    ''' </summary>
    Public Property Slide_duration() As Integer
        Get
            Return intSlide_duration
        End Get
        Set(ByVal value As Integer)
            intSlide_duration = value
        End Set
    End Property

    Public Property Slide_type_id() As Integer
        Get
            Return intSlide_type_id
        End Get
        Set(ByVal value As Integer)
            intSlide_type_id = value
        End Set
    End Property

    ''' <summary>
    ''' Content, heading and web address are independent strings that are each stored as given,
    ''' whatever Slide_type_id is set to.
    ''' </summary>
    Public Property Slide_content() As String
        Get
            Return strSlide_content
        End Get
        Set(ByVal value As String)
            strSlide_content = value
        End Set
    End Property

    Public Property Heading() As String
        Get
            Return strHeading
        End Get
        Set(ByVal value As String)
            strHeading = value
        End Set
    End Property

    Public Property Webaddress() As String
        Get
            Return strWebaddress
        End Get
        Set(ByVal value As String)
            strWebaddress = value
        End Set
    End Property

    Public Property Slide_use() As Boolean
        Get
            Return bolSlide_use
        End Get
        Set(ByVal value As Boolean)
            bolSlide_use = value
        End Set
    End Property

    ''' <summary>
    ''' Only the path text is stored; the file is neither opened nor checked for existence here.
    ''' </summary>
    Public Property Backdrop_path() As String
        Get
            Return strBackdrop_path
        End Get
        Set(ByVal value As String)
            strBackdrop_path = value
        End Set
    End Property

End Class
