''' <summary>
''' Public class whose declaration here defines no fields, methods or other members.
''' </summary>
Public Class fensavo_operation_sub_report

End Class
