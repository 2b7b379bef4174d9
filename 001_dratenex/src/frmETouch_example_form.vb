' Provides a sample form that passes font settings down to its child controls and centers itself
' when shown. Each font property setter stores its value, calls the matching update hook, then
' copies the value onto every direct child control that implements IFont. Those children can pass
' it on further, so a single assignment can reach a whole tree of font-aware controls. The form is
' centered on its owner's client area, or on the current screen's working area when it has no
' owner. A button-panel handler closes the form or logs what went wrong.
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.ButtonPanel

Public Class frmETouch_example_form
    Implements IFont

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Shared font name that the three size hooks and the child controls pick up. Changing it
    ''' re-runs all three size updates, because every size depends on the name.
    ''' </summary>
    Private strFontName As String = "Arial"
    Public Property FontName() As String Implements IFont.FontName
        Get
            Return strFontName
        End Get
        Set(ByVal value As String)
            strFontName = value
            updateFontSizeSmall()
            updateFontSizeMedium()
            updateFontSizeLarge()
            ' Only direct children are visited. A nested control gets the value only if its parent
            ' control implements IFont and passes it on.
            For Each control In Me.Controls
                ' Each child gets its own Try, so one failing control does not stop the rest from
                ' being updated.
                Try
                    Dim fontControl As IFont = TryCast(control, IFont)
                    If fontControl IsNot Nothing Then
                        fontControl.FontName = Me.FontName
                    End If
                Catch ex As Exception
                End Try
            Next control
        End Set
    End Property

    Private intFontSizeSmall As Integer = 8
    Public Property FontSizeSmall() As Integer Implements IFont.FontSizeSmall
        Get
            Return intFontSizeSmall
        End Get
        Set(ByVal value As Integer)
            intFontSizeSmall = value
            updateFontSizeSmall()
            For Each control In Me.Controls
                Try
                    Dim fontControl As IFont = TryCast(control, IFont)
                    If fontControl IsNot Nothing Then
                        fontControl.FontSizeSmall = Me.FontSizeSmall
                    End If
                Catch ex As Exception
                End Try
            Next
        End Set
    End Property

    Private intFontSizeMedium As Integer = 12
    Public Property FontSizeMedium() As Integer Implements IFont.FontSizeMedium
        Get
            Return intFontSizeMedium
        End Get
        Set(ByVal value As Integer)
            intFontSizeMedium = value
            updateFontSizeMedium()
            For Each control In Me.Controls
                Try
                    Dim fontControl As IFont = TryCast(control, IFont)
                    If fontControl IsNot Nothing Then
                        fontControl.FontSizeMedium = Me.FontSizeMedium
                    End If
                Catch ex As Exception
                End Try
            Next
        End Set
    End Property

    Private intFontSizeLarge As Integer = 16
    Public Property FontSizeLarge() As Integer Implements IFont.FontSizeLarge
        Get
            Return intFontSizeLarge
        End Get
        Set(ByVal value As Integer)
            intFontSizeLarge = value
            updateFontSizeLarge()
            For Each control In Me.Controls
                Try
                    Dim fontControl As IFont = TryCast(control, IFont)
                    If fontControl IsNot Nothing Then
                        fontControl.FontSizeLarge = Me.FontSizeLarge
                    End If
                Catch ex As Exception
                End Try
            Next
        End Set
    End Property

    ''' <summary>
    ''' The update hooks are empty here. A form built on this one puts code in them to apply the
    ''' stored sizes to its own labels and buttons.
    ''' </summary>
    Public Sub updateFontSizeSmall() Implements IFont.updateFontSizeSmall
    End Sub

    Public Sub updateFontSizeMedium() Implements IFont.updateFontSizeMedium
    End Sub

    Public Sub updateFontSizeLarge() Implements IFont.updateFontSizeLarge
    End Sub

    ''' <summary>
    ''' Shown fires once the form is visible and its final size is known, so the centering uses the
    ''' real Width and Height.
    ''' </summary>
    Private Sub frmEmpty_user_control_form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        CenterForm(Me, Me.Owner)
    End Sub

    ''' <summary>
    ''' With an owner, the form is centered over the owner's client area in screen coordinates.
    ''' Otherwise it is centered on the working area of the screen that holds its current top-left
    ''' corner.
    ''' </summary>
    Private Sub CenterForm(ByVal frm As Form, Optional ByVal parent As Form = Nothing)
        Dim rect As Rectangle
        If parent IsNot Nothing Then
            rect = parent.RectangleToScreen(parent.ClientRectangle)
        Else
            rect = Screen.FromPoint(frm.Location).WorkingArea
        End If
        ' Integer division keeps the point whole. For a 800x600 area at (100,50) and a 400x300
        ' form, x = 100 + 400\2 = 300 and y = 50 + 300\2 = 200. A form larger than the area gets a
        ' negative offset and starts above or left of it.
        Dim x = rect.Left + (rect.Width - frm.Width) \ 2
        Dim y = rect.Top + (rect.Height - frm.Height) \ 2
        frm.Location = New Point(x, y)
    End Sub

    Private Sub wubpButtonPanel_ButtonClick(sender As Object, e As ButtonEventArgs)
        Try
            ' A tag that is not a String becomes Nothing, which does not equal "close". Only the
            ' "close" tag has any effect.
            Dim tag As String = TryCast(e.Button.Properties.Tag, String)

            If tag = "close" Then
                Me.Close()
            End If

        Catch ex As Exception
            ' Failures are written through logg with a timestamp format instead of being shown to
            ' the user.
            logg("exception in ucVersions - wubpButtonPanel_ButtonClick, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub


End Class
