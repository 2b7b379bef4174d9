''' <summary>
''' Holds a control name paired with its tooltip text as two get/set properties; ControlName has no
''' declared type, so it stores and returns Object.
''' </summary>
Public Class Attention_tooltip

    Private strControl_name As String
    Private strTooltip As String

    Public Property ControlName()
        Get
            Return strControl_name
        End Get

        Set(value)
            strControl_name = value
        End Set
    End Property

    Public Property Tooltip() As String
        Get
            Return strTooltip
        End Get
        Set(ByVal value As String)
            strTooltip = value
        End Set
    End Property
End Class
