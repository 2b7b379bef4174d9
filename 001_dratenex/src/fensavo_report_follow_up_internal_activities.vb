''' <summary>
''' Declares an empty public class with no members, state or behavior.
''' </summary>
Public Class fensavo_report_follow_up_internal_activities

End Class
