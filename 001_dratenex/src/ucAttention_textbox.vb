' Paints a diagonal gradient inside a rounded rectangle behind a text control.
' set_background_color chooses the gradient's start color and a readable text color, and the
' gradient always ends in white. The constructor makes the control's back color transparent, so
' the parent shows through outside the rounded shape. Clicking the text hands the event to
' frmAttention.ShowDynamic_tooltip.
Imports System.Drawing.Drawing2D

Public Class ucAttention_textbox
    Private gradient_fill_color1 As Color
    Private gradient_fill_color2 As Color

    Public Sub set_background_color(color As Color)
        Try
            ' Matching uses Color equality, so only the named colors hit the dark cases; a color
            ' built from the same ARGB values falls to Case Else and gets black text.
            Select Case color
                Case Color.Black
                    Me.ForeColor = Color.White
                    gradient_fill_color1 = Color.Black
                Case Color.DarkBlue
                    Me.ForeColor = Color.White
                    gradient_fill_color1 = Color.DarkBlue
                Case Color.DarkGreen
                    Me.ForeColor = Color.White
                    gradient_fill_color1 = Color.DarkGreen
                Case Else
                    Me.ForeColor = Color.Black
                    gradient_fill_color1 = color
            End Select
            ' The gradient always fades to white, whatever start color was given.
            gradient_fill_color2 = Color.White
        Catch ex As Exception
            logg("Errors occurred in set_background_color, message : " & ex.Message)
        End Try

    End Sub
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        Try
            Using brushx As LinearGradientBrush = New LinearGradientBrush(Me.ClientRectangle, gradient_fill_color1, gradient_fill_color2, 45.0F)
            Using path As GraphicsPath = New GraphicsPath()
                ' Uses 45-pixel corner arcs, drawn over the base background painted just above.
                RoundRect(path, Me.ClientRectangle, 45)
                e.Graphics.FillPath(brushx, path)
            End Using
            End Using
        Catch ex As Exception
            logg("Errors occurred in OnPaintBackground, message : " & ex.Message)
        End Try

    End Sub

    Public Sub New()
        InitializeComponent()
        Try
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Me.BackColor = Color.Transparent

            txtText.TextAlign = System.Drawing.ContentAlignment.TopCenter
            txtText.Location = New Point(0, 0)
            set_background_color(Color.Transparent)
        Catch ex As Exception
            logg("Errors occurred in ucAttention, New(), message : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Traces four 90-degree arcs clockwise from the top-left, and CloseFigure joins them with
    ''' straight edges; the right and bottom arcs are pulled in by Margin, e.g. for a 200x100
    ''' rectangle with ArcSize 45 they start at x = 200 - 45 - 3 = 152 and y = 100 - 45 - 3 = 52.
    ''' </summary>
    Private Sub RoundRect(ByVal Path As GraphicsPath, ByVal Rect As Rectangle, ByVal ArcSize As Integer)
        Dim Margin As Double = 3
        With Path
            .StartFigure()
            .AddArc(New Rectangle(Rect.X, Rect.Y, ArcSize, ArcSize), 180, 90)
            .AddArc(New Rectangle(Rect.X + Rect.Width - ArcSize - Margin, Rect.Y, ArcSize, ArcSize), 270, 90)
            .AddArc(New Rectangle(Rect.X + Rect.Width - ArcSize - Margin, Rect.Y + Rect.Height - ArcSize - Margin, ArcSize, ArcSize), 0, 90)
            .AddArc(New Rectangle(Rect.X, Rect.Y + Rect.Height - ArcSize - Margin, ArcSize, ArcSize), 90, 90)
            .CloseFigure()
        End With
    End Sub
    Private Sub txtText_Click(sender As Object, e As EventArgs) Handles txtText.Click
        frmAttention.ShowDynamic_tooltip(sender, e)
    End Sub
End Class
