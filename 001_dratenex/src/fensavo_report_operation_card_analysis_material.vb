''' <summary>
''' Declares a public class that has no fields, methods or behavior.
''' </summary>
Public Class fensavo_report_operation_card_analysis_material

End Class
