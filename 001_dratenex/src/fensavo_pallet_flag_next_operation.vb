''' <summary>
''' Declares a public class with no members, so instances carry no state or behavior.
''' </summary>
Public Class fensavo_pallet_flag_next_operation

End Class
