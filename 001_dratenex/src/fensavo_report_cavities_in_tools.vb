''' <summary>
''' Declares an empty public class with no fields, methods or state.
''' </summary>
Public Class fensavo_report_cavities_in_tools

End Class
