''' <summary>
''' Description: Form to show an a yes confirmation dialog with message
''' </summary>
Public Class frmOk_confirmation
    ''' <summary>
    ''' Set True only by the OK button; closing the window any other way leaves it False.
    ''' </summary>
    Public Ok As Boolean = False
    ''' <summary>
    ''' True from Load until FormClosing, letting callers tell whether the dialog is still on
    ''' screen.
    ''' </summary>
    Public IsOpen As Boolean = False
    ''' <summary>
    ''' The message is shown as the OK button's caption, so there is no separate label text.
    ''' </summary>
    Public Property Message As String
        Get
            Return Me.btnOk.Text
        End Get
        Set(value As String)
            Me.btnOk.Text = value
        End Set
    End Property
    Public Property Title As String
        Get
            Return Me.Text
        End Get
        Set(value As String)
            Me.Text = value
        End Set
    End Property
    Sub New(strMessage As String, strTitle As String)
        InitializeComponent()
        Me.Text = strTitle
        btnOk.Text = strMessage

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Ok = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same centring arithmetic as frmLanguage_selector.CenterForm: half the leftover width and
    ''' height, using integer division.
    ''' </summary>
    Public Shared Sub CenterForm(frm As Form, Optional parent As Form = Nothing)
        Dim area As Rectangle = If(parent IsNot Nothing, parent.RectangleToScreen(parent.ClientRectangle), Screen.FromPoint(frm.Location).WorkingArea)
        Dim x = area.Left + (area.Width - frm.Width) \ 2
        Dim y = area.Top + (area.Height - frm.Height) \ 2
        frm.Location = New Point(x, y)
    End Sub

    Private Sub frmOk_confirmation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CenterForm(Me, Me.Owner)
        IsOpen = True
    End Sub

    Private Sub frmOk_confirmation_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        IsOpen = False
    End Sub
End Class
