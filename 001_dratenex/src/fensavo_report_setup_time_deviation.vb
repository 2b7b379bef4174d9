''' <summary>
''' Declares a public class with no members, so instances carry no state or behavior.
''' </summary>
Public Class fensavo_report_setup_time_deviation

End Class
