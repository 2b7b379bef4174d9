''' <summary>
''' Declares a public class with no members, holding no state or behavior.
''' </summary>
Public Class fensavo_report_production_report_machine_statistics

End Class
