''' <summary>
''' Declares a public class that holds no fields, properties or methods.
''' </summary>
Public Class fensavo_report_production_report_parts_per_day

End Class
