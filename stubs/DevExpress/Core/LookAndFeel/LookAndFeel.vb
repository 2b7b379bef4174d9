' Stand-in for DevExpress DevExpress.LookAndFeel, DevExpress.Skins and DevExpress.UserSkins (not served by any registry):
' look-and-feel and skin settings are plain properties that keep their value and change nothing on screen.

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum

    Public Enum TouchUIMode
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel(Nothing)

        Public Sub New(owner As Object)
            Me.Owner = owner
        End Sub

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property Owner As Object
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property SkinName As String = ""
        Public Property TouchUIMode As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default

        Public ReadOnly Property ActiveSkinName As String
            Get
                If UseDefaultLookAndFeel AndAlso Me IsNot _default Then Return _default.ActiveSkinName
                Return SkinName
            End Get
        End Property

        Public ReadOnly Property ActiveStyle As LookAndFeelStyle
            Get
                If UseDefaultLookAndFeel AndAlso Me IsNot _default Then Return _default.ActiveStyle
                Return Style
            End Get
        End Property

        Public Event StyleChanged As EventHandler

        Public Sub SetSkinStyle(skinName As String)
            Me.SkinName = skinName
            Style = LookAndFeelStyle.Skin
            UseDefaultLookAndFeel = False
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub SetSkinStyle(skinName As String, paletteName As String)
            SetSkinStyle(skinName)
        End Sub

        Public Sub Assign(source As UserLookAndFeel)
            If source Is Nothing Then Return
            UseDefaultLookAndFeel = source.UseDefaultLookAndFeel : Style = source.Style
            SkinName = source.SkinName : TouchUIMode = source.TouchUIMode
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins

    Public Class SkinPaddingEdges
        Public Sub New()
        End Sub
        Public Sub New(all As Integer)
            Left = all : Top = all : Right = all : Bottom = all
        End Sub
        Public Sub New(left As Integer, top As Integer, right As Integer, bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

    Public Class SkinContainer
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub
        Public ReadOnly Property SkinName As String
    End Class

    Public Class SkinContainerCollection
        Inherits System.Collections.ObjectModel.Collection(Of SkinContainer)

    End Class

    ' Holds the skins that were registered; none are built in.
    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager()

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property Skins As New SkinContainerCollection()

        Public Shared Sub EnableFormSkins()
        End Sub

        Public Shared Sub EnableMdiFormSkins()
        End Sub

    End Class

End Namespace

Namespace DevExpress.UserSkins

    ' Registers the extra skins; the stand-in draws no skins, so there are none to add.
    Public Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
