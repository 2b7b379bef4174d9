''' <summary>
''' Declares a public class with no fields, methods or other members.
''' </summary>
Public Class fensavo_pallet_flag_warehouse_hi_new
End Class
