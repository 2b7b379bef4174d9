''' <summary>
''' Public class whose declaration here defines no members, state or behaviour.
''' </summary>
Public Class fensavo_next_operation_sub_report

End Class
