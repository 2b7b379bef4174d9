''' <summary>
''' Shows a label beside a text input, with the label text passed to the constructor but only copied
''' into lblText on Load. Until then InputTag returns whatever the designer set. ValueEntered
''' returns Nothing when the input is missing or empty.
''' </summary>
Public Class ucTag_tester
    Private strLabel As String

    Public ReadOnly Property InputTag As String
        Get
            Return Me.lblText.Text
        End Get

    End Property

    Public ReadOnly Property IsValueEntered As Boolean
        Get
            Return Me.txtInput IsNot Nothing AndAlso Not String.IsNullOrEmpty(Me.txtInput.Text)
        End Get
    End Property

    Public ReadOnly Property ValueEntered As String
        Get
            If (Not IsValueEntered) Then
                Return Nothing
            End If

            Return txtInput.Text
        End Get
    End Property

    Public Sub New(strLabel As String)
        InitializeComponent()
        Me.strLabel = strLabel
    End Sub

    Private Sub ucTag_tester_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.lblText.Text = strLabel
    End Sub
End Class
