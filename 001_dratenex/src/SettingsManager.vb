Imports System.IO

Public Class SettingsManager
    ''' <summary>
    ''' Both are relative: the file lives under the process's current directory, not necessarily
    ''' beside the executable.
    ''' </summary>
    Private filePath As String = "assembly_files"
    Private fileName As String = "assembly.ini"
    ''' <summary>
    ''' Constuctor of SettingsManager class
    ''' </summary>
    ''' <param name="filePath">Optional, Location of file, if not given, the standard one is used</param>
    ''' <param name="fileName">Optional, Name of the file List of setiings</param>
    Public Sub New(Optional filePath As String = Nothing, Optional fileName As String = Nothing)
        ' Empty or missing arguments keep the defaults above.
        If Not String.IsNullOrEmpty(filePath) Then
            Me.filePath = filePath
        End If
        If Not String.IsNullOrEmpty(fileName) Then
            Me.fileName = fileName
        End If
    End Sub
    ''' <summary>
    ''' Store the list of settings with the given file
    ''' </summary>
    ''' <param name="settings">List of settings</param>
    ''' <returns>True, or false if failed</returns>
    Public Function storeSettings(ByVal settings As Dictionary(Of String, String)) As Boolean
        Dim strFile As String = ""
        Dim strContent As String = ""
        Try
            Dim strPath As String = System.IO.Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + filePath
            System.IO.Directory.CreateDirectory(strPath)
            strFile = strPath + Path.DirectorySeparatorChar + fileName
            For Each setting As KeyValuePair(Of String, String) In settings
                strContent += setting.Key + "=" + setting.Value + vbNewLine
            Next
            ' Replaces the whole file with one key=value line per entry.
            My.Computer.FileSystem.WriteAllText(strFile, strContent, False)

        Catch ex As Security.SecurityException
            MsgBox("Exception in storeSettings when writing to " + strFile + ". Probably problems with your access." + vbNewLine + "Contact your Administor" + vbNewLine + ex.Message, MsgBoxStyle.Exclamation, "Acces")
            Return False
        Catch ex As Exception
            logg("Exception in SettingsManager - storeSettings when writing " + strFile + ", message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Get the list of settings
    ''' </summary>
    ''' <returns>Listof settings or empty list</returns>
    Public Function getSettings() As Dictionary(Of String, String)
        Dim strFile As String = ""
        Dim strContent As String = ""
        Dim result As New Dictionary(Of String, String)

        Try
            Dim strPath As String = System.IO.Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + filePath
            ' Reading also creates the folder, so this needs write access even when the file is
            ' absent.
            System.IO.Directory.CreateDirectory(strPath)
            strFile = strPath + Path.DirectorySeparatorChar + fileName
            If System.IO.File.Exists(strFile) Then
                strContent = My.Computer.FileSystem.ReadAllText(strFile)
                Dim strKey As String
                Dim strValue As String
                If Not String.IsNullOrEmpty(strContent) Then
                    ' Split on carriage return only; the line feed that follows stays on each line
                    ' and is removed by Trim.
                    For Each line As String In strContent.Split(Chr(13))
                        If Not String.IsNullOrEmpty(line.Trim) Then
                            ' Lines starting with # after trimming are comments.
                            If (InStr(1, line.Trim, "#", CompareMethod.Binary)) <> 1 Then
                                Dim strTemp() As String = line.Trim.Split(New Char() {"="c}, 2)
                                ' Lines without an = are skipped; the value keeps any further =
                                ' after the first one.
                                If Not strTemp Is Nothing AndAlso strTemp.Length = 2 Then
                                    strKey = strTemp(0).Trim
                                    strValue = strTemp(1).Trim
                                    If Not String.IsNullOrEmpty(strKey) And strValue IsNot Nothing Then
                                        ' Keys become case-insensitive by being stored lowercased;
                                        ' when a key repeats, the last line wins.
                                        If Not result.ContainsKey(strKey.ToLower) Then
                                            result.Add(strKey.ToLower, strValue)
                                        Else
                                            result(strKey.ToLower) = strValue
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        Catch ex As Security.SecurityException
            MsgBox("Exception in storeSettings when writing to " + strFile + ". Probably problems with your access." + vbNewLine + "Contact your Administor" + vbNewLine + ex.Message, MsgBoxStyle.Exclamation, "Acces")
        Catch ex As Exception
            logg("Exception in SettingsManager - getSettings when reading " + strFile + ", message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Get a specific value out of the list of settings
    ''' </summary>
    ''' <param name="key">wanted key</param>
    ''' <param name="standardReturn">What to return when the key isn't there</param>
    ''' <returns>Value of key, or default value if not found</returns>
    Public Function getSetting(ByVal key As String, Optional ByVal standardReturn As String = "") As String
        Dim dict As Dictionary(Of String, String) = getSettings()
        ' The key is lowercased to match how getSettings stores keys.
        If dict.ContainsKey(key.ToLower) Then
            Return dict(key.ToLower)
        Else
            Return standardReturn
        End If
    End Function
    ''' <summary>
    ''' Add a setting into the list of settings
    ''' </summary>
    ''' <param name="key">key</param>
    ''' <param name="value">Value of the key</param>
    ''' <param name="overrideIfExists">Optional, can an existing key be overwritten</param>
    Public Sub addSetting(ByVal key As String, ByVal value As String, Optional ByVal overrideIfExists As Boolean = False)
        ' Read-modify-write of the whole file: comment lines and skipped lines are not written
        ' back, and every key is saved lowercased.
        Dim dict As Dictionary(Of String, String) = getSettings()
        If Not dict.ContainsKey(key.ToLower) Then
            dict.Add(key.ToLower, value)
        Else
            If overrideIfExists Then                    ''may i change the value, otherwise just save it
                dict(key.ToLower) = value
            End If
        End If

        ' The file is rewritten even when nothing changed.
        storeSettings(dict)
    End Sub
    ''' <summary>
    ''' delete the whole list of settings
    ''' </summary>
    Public Sub deleteAllSettings()
        Dim strFile As String = ""
        Dim strContent As String = ""

        Try
            strFile = System.IO.Directory.GetCurrentDirectory()
            strFile = strFile + Path.DirectorySeparatorChar + filePath
            ' Only the file is removed; the folder stays.
            If System.IO.File.Exists(strFile + Path.DirectorySeparatorChar + fileName) Then
                System.IO.File.Delete(strFile + Path.DirectorySeparatorChar + fileName)
            End If
        Catch ex As Security.SecurityException
            MsgBox("Exception in deleteAllSettings when writing to " + strFile + Path.DirectorySeparatorChar + fileName + ". Probably problems with your access." + vbNewLine + "Contact your Administor" + vbNewLine + ex.Message, MsgBoxStyle.Exclamation, "Acces")
        Catch ex As Exception
            logg("Exception in SettingsManager - deleteAllSettings when deleting " + strFile + Path.DirectorySeparatorChar + fileName + ", message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
