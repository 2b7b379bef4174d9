' Stand-in for DevExpress DevExpress.Utils helpers and DevExpress.Images (not served by any registry):
' ImageCollection keeps images by index and key; WaitDialogForm is a small modeless window showing its
' caption; DXMouseEventArgs carries Handled with the mouse arguments; transition and behaviour managers,
' workspace managers and layout options keep their settings only. The vendor's image library is not
' here: ImageResourceCache finds no image and returns Nothing.
Imports System.Drawing

Namespace DevExpress.Utils

    ' Which parts of a layout are saved and restored; FullLayout means all.
    Public Class OptionsLayoutBase
        Private Shared ReadOnly _full As New OptionsLayoutBase()

        Public Shared ReadOnly Property FullLayout As OptionsLayoutBase
            Get
                Return _full
            End Get
        End Property

    End Class

    Public Enum EditorShowMode
        [Default] = 0
        MouseDown = 1
        MouseUp = 2
        Click = 3
        MouseDownFocused = 4
        DoubleClick = 5
    End Enum

    ' Mouse arguments with Handled; GetMouseArgs hands back the same object for the same event.
    Public Class DXMouseEventArgs
        Inherits MouseEventArgs

        Public Sub New(button As MouseButtons, clicks As Integer, x As Integer, y As Integer, delta As Integer)
            MyBase.New(button, clicks, x, y, delta)
        End Sub

        Public Property Handled As Boolean

        Public Shared Function GetMouseArgs(e As MouseEventArgs) As DXMouseEventArgs
            Dim dx = TryCast(e, DXMouseEventArgs)
            If dx IsNot Nothing Then Return dx
            Return New DXMouseEventArgs(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        End Function

        Public Shared Function GetMouseArgs(control As Control, e As EventArgs) As DXMouseEventArgs
            Dim mouseArgs = TryCast(e, MouseEventArgs)
            If mouseArgs IsNot Nothing Then Return GetMouseArgs(mouseArgs)
            Dim p = control.PointToClient(Control.MousePosition)
            Return New DXMouseEventArgs(Control.MouseButtons, 1, p.X, p.Y, 0)
        End Function
    End Class

    ' The image stream a designer stores for an ImageCollection.
    <Serializable>
    Public Class ImageCollectionStreamer
        Public Sub New()
        End Sub
        Public ReadOnly Property Images As New List(Of Image)
    End Class

    ' Images by index, with keys set by SetKeyName; a slot the stream did not fill holds Nothing.
    Public Class ImageCollectionImages
        Inherits System.Collections.ObjectModel.Collection(Of Image)

        Private ReadOnly _keys As New List(Of String)

        Public Sub SetKeyName(index As Integer, name As String)
            While Count <= index
                Add(Nothing)
            End While
            While _keys.Count <= index
                _keys.Add(Nothing)
            End While
            _keys(index) = name
        End Sub

        Public ReadOnly Property Keys As IList(Of String)
            Get
                Return _keys
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(key As String) As Image
            Get
                Dim i = _keys.IndexOf(key)
                If i < 0 OrElse i >= Count Then Return Nothing
                Return MyBase.Item(i)
            End Get
        End Property

        Public Overloads Sub Add(image As Image, key As String)
            Add(image)
            SetKeyName(Count - 1, key)
        End Sub

        Public Overloads Sub AddRange(images As Image())
            For Each i In images
                Add(i)
            Next
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _stream As ImageCollectionStreamer

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Images As New ImageCollectionImages()
        Public Property ImageSize As Size = New Size(16, 16)

        ' Loading a stream puts its images in the collection.
        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return _stream
            End Get
            Set(value As ImageCollectionStreamer)
                _stream = value
                If value Is Nothing Then Return
                For i = 0 To value.Images.Count - 1
                    If i < Images.Count Then Images(i) = value.Images(i) Else Images.Add(value.Images(i))
                Next
            End Set
        End Property

        Public Sub AddImage(image As Image)
            Images.Add(image)
        End Sub

        Public Sub AddImage(image As Image, key As String)
            Images.Add(image, key)
        End Sub
    End Class

    ' A small modeless window that shows a caption while work goes on.
    Public Class WaitDialogForm
        Inherits Form

        Private ReadOnly _label As New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New(caption As String)
            Me.New(caption, "", New Size(260, 60), Nothing)
        End Sub

        Public Sub New(caption As String, title As String)
            Me.New(caption, title, New Size(260, 60), Nothing)
        End Sub

        Public Sub New(caption As String, title As String, size As Size, parent As Form)
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ShowInTaskbar = False
            TopMost = True
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = size
            Text = title
            Controls.Add(_label)
            Me.Caption = caption
            Show()
            Refresh()
        End Sub

        Public Property Caption As String
            Get
                Return _label.Text
            End Get
            Set(value As String)
                _label.Text = value
                _label.Refresh()
            End Set
        End Property

        Public Sub SetCaption(caption As String)
            Me.Caption = caption
        End Sub
    End Class

    ' Shows and restores workspaces of a form; kept only.
    Public Class WorkspaceManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property TargetControl As Control
        Public Property TransitionType As DevExpress.Utils.Animation.BaseTransition
    End Class

End Namespace

Namespace DevExpress.Utils.Animation

    Public Class BaseTransition
        Public Property Parameters As New Object()
    End Class

    Public Class PushTransition
        Inherits BaseTransition
    End Class

    ' Animates changes of controls; the stand-in changes them at once, so Start and EndTransition do nothing.
    Public Class TransitionManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property FrameCount As Integer

        Public Sub EndTransition()
        End Sub
    End Class

End Namespace

Namespace DevExpress.Utils.Behaviors

    ' Attaches behaviours (drag and drop, persistence ...) to controls; kept only.
    Public Class BehaviorManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub Attach(Of T)(target As Object, Optional settings As Action(Of Object) = Nothing)
        End Sub
        Public Sub Detach(target As Object)
        End Sub
    End Class

End Namespace

Namespace DevExpress.Images

    ' The vendor's image library; no images are part of this stand-in, so GetImage finds none.
    Public Class ImageResourceCache
        Private Shared ReadOnly _default As New ImageResourceCache()

        Public Shared ReadOnly Property [Default] As ImageResourceCache
            Get
                Return _default
            End Get
        End Property

        Public Function GetImage(path As String) As Image
            Return Nothing
        End Function

    End Class

End Namespace
