''' <summary>
''' Declares a public class that has no members, state or behavior.
''' </summary>
Public Class fensavo_report_production_dep_2

End Class
