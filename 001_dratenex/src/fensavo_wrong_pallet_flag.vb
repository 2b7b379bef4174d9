''' <summary>
''' Declares an empty class with no fields, methods or other members.
''' </summary>
Public Class fensavo_wrong_pallet_flag

End Class
