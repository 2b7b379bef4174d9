''' <summary>
''' A label job whose print step does nothing and reports success; its constructor forwards folders
''' to the base in the order folder, backup, layout.
''' </summary>
Public Class Print_job_sf_279
    Inherits Print_job_nice_label


    Public Sub New(ByVal row As DataRow, ByVal strLabel_folder As String, ByVal strLabel_layout_folder As String, Optional ByVal strLabel_backup_folder As String = "")
        MyBase.New(row, strLabel_folder, strLabel_backup_folder, strLabel_layout_folder)
    End Sub

    Public Overrides Function print() As Boolean
        'This is just a dummy print object
        Return True
    End Function


End Class
