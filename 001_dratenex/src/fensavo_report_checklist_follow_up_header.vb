''' <summary>
''' Declares a public class that has no fields, properties or methods.
''' </summary>
Public Class fensavo_report_checklist_follow_up_header

End Class
