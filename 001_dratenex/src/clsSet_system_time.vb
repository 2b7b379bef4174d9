''' <summary>
''' Declares an empty class with no members or behaviour.
''' </summary>
Public Class clsSet_system_time
End Class
