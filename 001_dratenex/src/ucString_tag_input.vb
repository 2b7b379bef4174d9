''' <summary>
''' Pairs a caption label with a free-text box; Text sets the caption and Value reads or writes the
''' typed text unchanged.
''' </summary>
Public Class ucString_tag_input
    Public Overrides Property Text As String
        Get
            Return lblLabel.Text
        End Get
        Set(value As String)
            lblLabel.Text = value
        End Set
    End Property


    Public Property Value As String
        Get
            Return tbxText.Text
        End Get
        Set(value As String)
            tbxText.Text = value
        End Set
    End Property
End Class
