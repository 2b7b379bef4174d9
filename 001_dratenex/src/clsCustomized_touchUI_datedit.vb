''' <summary>
''' Declares an empty class that adds no members of its own.
''' </summary>
Public Class clsCustomized_touchUI_datedit


End Class
