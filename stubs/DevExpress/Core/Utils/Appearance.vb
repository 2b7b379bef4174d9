' Stand-in for DevExpress DevExpress.Utils appearance types (not served by any registry):
' AppearanceObject and its options and text options are plain holders that keep what the code sets;
' DrawString draws the text with the kept font, colour and alignment.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum

    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
        Near = 1
        Far = 3
    End Enum

    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum

    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum

    Public Enum HKeyPrefix
        [Default] = 0
        None = 1
        Show = 2
        Hide = 3
    End Enum

    Public Class TextOptions
        Private _hAlignment As HorzAlignment = HorzAlignment.Default
        Private _vAlignment As VertAlignment = VertAlignment.Default

        ' Raised when the alignment changes, so that a control that shows it can follow.
        Public Event Changed As EventHandler

        Public Property HAlignment As HorzAlignment
            Get
                Return _hAlignment
            End Get
            Set(value As HorzAlignment)
                _hAlignment = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _vAlignment
            End Get
            Set(value As VertAlignment)
                _vAlignment = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        ' The alignment as a ContentAlignment (Default counts as given).
        Public Function GetContentAlignment(defaultAlignment As ContentAlignment) As ContentAlignment
            Dim col As Integer, row As Integer
            Select Case defaultAlignment
                Case ContentAlignment.TopLeft : col = 0 : row = 0
                Case ContentAlignment.TopCenter : col = 1 : row = 0
                Case ContentAlignment.TopRight : col = 2 : row = 0
                Case ContentAlignment.MiddleLeft : col = 0 : row = 1
                Case ContentAlignment.MiddleCenter : col = 1 : row = 1
                Case ContentAlignment.MiddleRight : col = 2 : row = 1
                Case ContentAlignment.BottomLeft : col = 0 : row = 2
                Case ContentAlignment.BottomCenter : col = 1 : row = 2
                Case Else : col = 2 : row = 2
            End Select
            Select Case _hAlignment
                Case HorzAlignment.Near : col = 0
                Case HorzAlignment.Center : col = 1
                Case HorzAlignment.Far : col = 2
            End Select
            Select Case _vAlignment
                Case VertAlignment.Top : row = 0
                Case VertAlignment.Center : row = 1
                Case VertAlignment.Bottom : row = 2
            End Select
            Dim table = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                         ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                         ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Return table(row * 3 + col)
        End Function

        Public Function GetHorizontalAlignment(defaultAlignment As HorizontalAlignment) As HorizontalAlignment
            Select Case _hAlignment
                Case HorzAlignment.Near : Return HorizontalAlignment.Left
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
            End Select
            Return defaultAlignment
        End Function
        Public Property WordWrap As WordWrap = WordWrap.Default
        Public Property Trimming As Trimming = Trimming.Default
        Public Property HotkeyPrefix As HKeyPrefix = HKeyPrefix.Default
        Public Property RightToLeft As Boolean

        Public Sub Assign(source As TextOptions)
            If source Is Nothing Then Return
            _hAlignment = source.HAlignment : _vAlignment = source.VAlignment
            WordWrap = source.WordWrap : Trimming = source.Trimming : HotkeyPrefix = source.HotkeyPrefix
        End Sub

        Public Function GetStringFormat() As StringFormat
            Dim sf As New StringFormat()
            Select Case HAlignment
                Case HorzAlignment.Center : sf.Alignment = StringAlignment.Center
                Case HorzAlignment.Far : sf.Alignment = StringAlignment.Far
                Case Else : sf.Alignment = StringAlignment.Near
            End Select
            Select Case VAlignment
                Case VertAlignment.Center : sf.LineAlignment = StringAlignment.Center
                Case VertAlignment.Bottom : sf.LineAlignment = StringAlignment.Far
                Case Else : sf.LineAlignment = StringAlignment.Near
            End Select
            If WordWrap = WordWrap.NoWrap Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.NoWrap
            If Trimming = Trimming.EllipsisCharacter Then sf.Trimming = StringTrimming.EllipsisCharacter
            If Trimming = Trimming.EllipsisWord Then sf.Trimming = StringTrimming.EllipsisWord
            Return sf
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property HighPriority As Boolean

        Public Sub Assign(source As AppearanceOptions)
            If source Is Nothing Then Return
            UseFont = source.UseFont : UseForeColor = source.UseForeColor : UseBackColor = source.UseBackColor
            UseBorderColor = source.UseBorderColor : UseTextOptions = source.UseTextOptions : UseImage = source.UseImage
        End Sub
    End Class

    Public Class AppearanceObject
        Implements IDisposable

        Private _font As Font
        Private ReadOnly _options As New AppearanceOptions()
        Private ReadOnly _textOptions As New TextOptions()

        Public Sub New()
            AddHandler _textOptions.Changed, Sub(s, e) OnChanged()
        End Sub

        Public Sub New(name As String)
            Me.New()
            Me.Name = name
        End Sub

        ' Raised when font, colours or alignment change, so that a control that shows them can follow.
        Public Event Changed As EventHandler

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property Name As String

        Public Property Font As Font
            Get
                If _font Is Nothing Then Return Control.DefaultFont
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If value IsNot Nothing Then _options.UseFont = True
                OnChanged()
            End Set
        End Property

        Private _backColor As Color = Color.Empty
        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                If Not value.IsEmpty Then _options.UseBackColor = True
                OnChanged()
            End Set
        End Property

        Private _foreColor As Color = Color.Empty
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                If Not value.IsEmpty Then _options.UseForeColor = True
                OnChanged()
            End Set
        End Property

        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property Image As Image
        Public Property FontSizeDelta As Integer
        Public Property FontStyleDelta As FontStyle = FontStyle.Regular

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        ' The font if one was set, else Nothing.
        Public ReadOnly Property FontIfSet As Font
            Get
                Return _font
            End Get
        End Property

        Public Function GetForeColor() As Color
            If _foreColor.IsEmpty Then Return SystemColors.ControlText
            Return _foreColor
        End Function

        Public Function GetStringFormat() As StringFormat
            Return _textOptions.GetStringFormat()
        End Function

        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font : _backColor = source._backColor : _foreColor = source._foreColor
            BackColor2 = source.BackColor2 : BorderColor = source.BorderColor : Image = source.Image
            FontSizeDelta = source.FontSizeDelta : FontStyleDelta = source.FontStyleDelta
            _options.Assign(source.Options) : _textOptions.Assign(source.TextOptions)
            OnChanged()
        End Sub

        Public Sub Reset()
            Assign(New AppearanceObject())
            _options.Assign(New AppearanceOptions())
        End Sub

        Public Sub DrawString(cache As DevExpress.Utils.Drawing.GraphicsCache, text As String, bounds As Rectangle)
            If cache Is Nothing OrElse cache.Graphics Is Nothing OrElse text Is Nothing Then Return
            Using br As New SolidBrush(GetForeColor()), sf As StringFormat = GetStringFormat()
                cache.Graphics.DrawString(text, Font, br, bounds, sf)
            End Using
        End Sub

        Public Sub DrawString(cache As DevExpress.Utils.Drawing.GraphicsCache, text As String, bounds As Rectangle, brush As Brush)
            If cache Is Nothing OrElse cache.Graphics Is Nothing OrElse text Is Nothing Then Return
            Using sf As StringFormat = GetStringFormat()
                cache.Graphics.DrawString(text, Font, brush, bounds, sf)
            End Using
        End Sub

        Public Sub FillRectangle(cache As DevExpress.Utils.Drawing.GraphicsCache, bounds As Rectangle)
            If cache Is Nothing OrElse cache.Graphics Is Nothing OrElse _backColor.IsEmpty Then Return
            Using br As New SolidBrush(_backColor)
                cache.Graphics.FillRectangle(br, bounds)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ' Appearances per state of an element (normal, hovered, pressed, disabled).
    Public Class StateAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
        Public ReadOnly Property Disabled As New AppearanceObject()
        Public ReadOnly Property Focused As New AppearanceObject()
        Public ReadOnly Property [ReadOnly] As New AppearanceObject()
    End Class

    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        Public Function GetDisplayText(val As Object) As String
            If val Is Nothing OrElse val Is DBNull.Value Then Return ""
            If FormatString <> "" AndAlso TypeOf val Is IFormattable Then
                Try
                    Return DirectCast(val, IFormattable).ToString(FormatString, Format)
                Catch ex As FormatException
                End Try
            End If
            Return val.ToString()
        End Function
    End Class

    Public Enum Locations
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
    End Enum

    Public Class PointFloat
        Public Sub New()
        End Sub
        Public Sub New(x As Single, y As Single)
            Me.X = x : Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Class

End Namespace

Namespace DevExpress.Utils.Drawing

    ' Holds the Graphics that custom-draw handlers paint on.
    Public Class GraphicsCache
        Implements IDisposable

        Public Sub New(g As Graphics)
            Graphics = g
        End Sub

        Public Sub New(e As PaintEventArgs)
            Graphics = e.Graphics
        End Sub

        Public Property Graphics As Graphics

        Public Sub FillRectangle(brush As Brush, r As Rectangle)
            Graphics.FillRectangle(brush, r)
        End Sub

        Public Sub FillRectangle(color As Color, r As Rectangle)
            Using br As New SolidBrush(color)
                Graphics.FillRectangle(br, r)
            End Using
        End Sub

        Public Sub DrawRectangle(pen As Pen, r As Rectangle)
            Graphics.DrawRectangle(pen, r)
        End Sub

        Public Sub DrawString(text As String, font As Font, brush As Brush, r As Rectangle, sf As StringFormat)
            Graphics.DrawString(text, font, brush, r, sf)
        End Sub

        Public Sub DrawImage(img As Image, r As Rectangle)
            Graphics.DrawImage(img, r)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils

    ' Image settings of buttons, bar items and editors: kept; the owner may show Image.
    Public Class ImageOptions
        Private _image As Image

        Public Event Changed As EventHandler

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property LargeImage As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
        Public Property ImageIndex As Integer = -1
        Public Property Images As Object
        Public Property Location As DevExpress.XtraEditors.ImageLocation
        Public Property ImageToTextAlignment As DevExpress.XtraEditors.ImageAlignToText
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
        Public Property EnableTransparency As Boolean
    End Class

End Namespace

Namespace DevExpress.Utils.Svg

    ' A vector image; the stand-in keeps the bytes it was made from.
    Public Class SvgImage
        Public Sub New()
        End Sub
        Public Sub New(stream As IO.Stream)
            Using ms As New IO.MemoryStream()
                stream.CopyTo(ms)
                Data = ms.ToArray()
            End Using
        End Sub
        Public Property Data As Byte()
        Public Shared Function FromFile(path As String) As SvgImage
            Return New SvgImage() With {.Data = IO.File.ReadAllBytes(path)}
        End Function
        Public Shared Function FromStream(stream As IO.Stream) As SvgImage
            Return New SvgImage(stream)
        End Function
        Public Shared Widening Operator CType(bytes As Byte()) As SvgImage
            Return New SvgImage() With {.Data = bytes}
        End Operator
    End Class

End Namespace

Namespace DevExpress.Utils

    Public Enum GroupStyle
        [Default] = 0
        Title = 1
        Card = 2
        Light = 3
        UltraFlat = 4
        Inherited = 5
    End Enum

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

End Namespace
