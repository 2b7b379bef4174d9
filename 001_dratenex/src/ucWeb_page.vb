''' <summary>
''' User control that shows a heading label above an embedded WebBrowser, in a table whose first row
''' height comes from the header height. The parameterised constructor stores the address, height,
''' text and font through the properties, applies them to the label and layout, makes the browser
''' suppress script errors and hide its scroll bars, and then calls load_webpage to navigate to the
''' stored address. The parameterless constructor sets none of this, so a control built that way
''' shows nothing until web_adress is set and load_webpage is called.
''' </summary>
Public Class ucWeb_page
    Private strWeb_adress As String
    Private iSleep_count As Integer = 0
    Private iHeader_size As Integer = 0
    Private iHeight As Integer = 0
    Private strHeader_text As String = ""
    Private fntHeader_font As Font


    Public Property header_font() As Font
        Get
            Return fntHeader_font
        End Get
        Set(ByVal value As Font)
            fntHeader_font = value
        End Set
    End Property


    Public Property header_size() As Integer
        Get
            Return iHeader_size
        End Get
        Set(ByVal Value As Integer)
            iHeader_size = Value
        End Set
    End Property


    Public Property web_adress() As String
        Get
            Return strWeb_adress
        End Get
        Set(ByVal Value As String)
            strWeb_adress = Value
        End Set
    End Property

    Public Property header_text() As String
        Get
            Return strHeader_text
        End Get
        Set(ByVal Value As String)
            strHeader_text = Value
        End Set
    End Property


    Public Property header_height() As Integer
        Get
            Return iHeight
        End Get
        Set(ByVal Value As Integer)
            iHeight = Value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        init_control()
    End Sub

    Private Sub init_control()

    End Sub

    Public Sub New(adress As String, iHeader_height As Integer, strHeader_text As String, fntFont As Font)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        header_height = iHeader_height
        header_text = strHeader_text
        header_font = fntFont
        web_adress = adress


        lblBrowser_heading.Text = strHeader_text
        lblBrowser_heading.Font = header_font


        ' Reads the field just set through header_height, so this line must stay after that
        ' assignment; for example, a header height of 40 gives the first row a height of 40.
        tlpWeb_browser.RowStyles.Item(0).Height = iHeight
        tlpWeb_browser.Dock = DockStyle.Fill
        tlpWeb_browser.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

        wbrBrowser.ScriptErrorsSuppressed = True
        wbrBrowser.ScrollBarsEnabled = False

        ' Runs after web_adress is assigned and script errors are suppressed, so the first page
        ' loads with those settings.
        load_webpage()

        init_control()
    End Sub

    Public Function load_webpage() As Boolean
        Dim bResult As Boolean = True

        Try

            ' In VB, Nothing compares equal to an empty string, so an unset address also takes the
            ' Else branch, which stores a default address without navigating; the method returns
            ' True on every path, including after an exception.
            If web_adress <> "" Then
                wbrBrowser.Navigate(web_adress)
            Else
                web_adress = "www.fensavo.se"
            End If


        Catch ex As Exception
            logg("Errors occurred in ucWeb_page.vb, load_webpage, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        Return bResult
    End Function


End Class
