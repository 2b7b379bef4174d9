''' <summary>
''' Describes a form size. The parameterless constructor marks it DefaultSize and leaves Size at
''' zero by zero. The width-height constructor stores that Size and marks it CustomSize. Resizeable
''' starts True in both cases.
''' </summary>
Public Class FensavoFormSize

    Public Enum SizeType

        DefaultSize
        CustomSize

    End Enum

    Public Resizeable As Boolean = True

    Public Size As Size

    Public Type As SizeType = SizeType.DefaultSize

    Public Sub New()

        Type = SizeType.DefaultSize

    End Sub

    Public Sub New(ByVal width As Integer, ByVal height As Integer)

        Size = New Size(width, height)

        Type = SizeType.CustomSize

    End Sub

End Class
