''' <summary>
''' Base class for the tag inputs. It keeps the tag and label given at construction, plus the
''' control a subclass builds in initUserControl and hands over through setUserControl. Callers then
''' use getUserControl, getText, Validate and highlight without knowing the concrete type.
''' </summary>
Public MustInherit Class Tag_Input_SuperClass
    Private tag As String
    Private label As String
    Private userControl As UserControl

    Public MustOverride Sub initUserControl()
    Public MustOverride Function getText() As String
    Public MustOverride Function Validate() As Boolean
    Public MustOverride Sub highlight()

    Public Sub New(tag As String, label As String)
        Me.tag = tag
        Me.label = label
    End Sub

    Public Function getTag() As String
        Return tag
    End Function
    Public Function getLabel() As String
        Return label
    End Function
    ''' <summary>
    ''' Until a subclass calls this, getUserControl returns Nothing.
    ''' </summary>
    Public Sub setUserControl(ByRef userControl As UserControl)
        Me.userControl = userControl
    End Sub
    Public Function getUserControl() As UserControl
        Return userControl
    End Function
End Class
