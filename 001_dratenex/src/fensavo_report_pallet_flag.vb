''' <summary>
''' Declares a public class with no members, state or behavior.
''' </summary>
Public Class fensavo_report_pallet_flag

End Class
