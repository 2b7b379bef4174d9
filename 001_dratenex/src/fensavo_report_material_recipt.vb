''' <summary>
''' Declares an empty public class that holds no state and defines no behavior.
''' </summary>
Public Class fensavo_report_material_recipt

End Class
