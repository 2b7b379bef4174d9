''' <summary>
''' Declares an empty public class with no fields, methods or behavior.
''' </summary>
Public Class fensavo_report_setup_time_average_2

End Class
