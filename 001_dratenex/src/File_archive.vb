' Holds one file's raw bytes with its path, name, extension, hash and numeric ID.
Imports DevExpress.XtraReports.UI

Public Structure File_archive
    Public objFile As Byte()
    Public strPath As String
    Public strName As String
    Public strFile_ext As String
    Public strHash As String
    Public intFile_ID As Integer
End Structure
