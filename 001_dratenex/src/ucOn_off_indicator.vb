''' <summary>
''' Shows an on/off state as an image: the IsOn setter stores the flag and puts the green image in
''' pbxOn_off for True, or the red one for False.
''' </summary>
Public Class ucOn_off_indicator
    Private bolIsOn As Boolean = False

    Dim greyImage As System.Drawing.Image = My.Resources.shape_circle_256_256
    Dim greenImage As System.Drawing.Image = My.Resources.shape_green_256_256
    Dim redImage As System.Drawing.Image = My.Resources.shape_red_256_256

    Public Property IsOn() As Boolean
        Get
            Return Me.bolIsOn
        End Get
        Set(value As Boolean)
            bolIsOn = value
            If bolIsOn Then
                pbxOn_off.Image = greenImage
            Else
                pbxOn_off.Image = redImage
            End If
        End Set
    End Property
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub ucOn_off_indicator_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Re-runs the setter so the default False shows red on load.
        IsOn = bolIsOn

    End Sub
End Class
