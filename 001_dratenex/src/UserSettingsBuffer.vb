''' <summary>
''' Caches user setting DataSets in one shared dictionary keyed by owner, function name and function
''' variable, so repeat reads skip the remote settings service for up to LayoutAge seconds.
''' GetUserSettings serves a copy of a fresh entry; otherwise it fetches, replaces the entry and
''' caches a copy of a non-empty result. SaveUserSettings writes through a JSON call or a web
''' service depending on the company id, and always ends by clearing the whole buffer. Every method
''' runs under one shared lock, so remote calls made inside it hold up all other callers.
''' </summary>
Public Class UserSettingsBuffer
    Private Shared objSyncLock As New Object
    Private Class BufferedObject
        Public CreatedTime As DateTime
        Public Data As DataSet

        Public Sub New(ByVal Data As DataSet)
            Me.Data = Data
            CreatedTime = Now()
        End Sub
    End Class

    Private Shared dictBuffer As New Dictionary(Of String, BufferedObject)
    ''' <summary>
    ''' Entry lifetime in seconds: an entry created at 10:00:00 is served until just before
    ''' 11:00:00; at exactly 11:00:00 the strict comparison below treats it as stale.
    ''' </summary>
    Private Shared LayoutAge As Integer = 3600

    Public Shared Sub Clear()
        SyncLock objSyncLock
            dictBuffer.Clear()
        End SyncLock
    End Sub

    Public Shared Function GetUserSettings(ByVal Owner As String, ByVal FunctionName As String, ByVal FunctionVariable As String) As DataSet
        SyncLock objSyncLock
            Try
                ' Key parts are joined with ";;", so owner u1, function F and variable V give
                ' "u1;;F;;V".
                If dictBuffer.ContainsKey(Owner + ";;" + FunctionName + ";;" + FunctionVariable) Then
                    If CDate(dictBuffer(Owner + ";;" + FunctionName + ";;" + FunctionVariable).CreatedTime).AddSeconds(LayoutAge) > Now() Then
                        Return dictBuffer(Owner + ";;" + FunctionName + ";;" + FunctionVariable).Data.Copy
                    End If
                End If
            Catch ex As Exception
                logg("Exception in UserSettingsBuffer when accessing local buffered layout, message: " & ex.Message)
                ' A failure reading the buffer falls through to a fresh fetch below.
                GetUserSettings = Nothing
            End Try

            Try
                GetUserSettings = fensavo_get_user_settings(StrCompany_id, StrCompany_key, Owner, FunctionName, FunctionVariable)
                If dictBuffer.ContainsKey(Owner + ";;" + FunctionName + ";;" + FunctionVariable) Then
                    ' The old entry is dropped even when the fetch comes back empty, so empty
                    ' results are never cached.
                    dictBuffer.Remove(Owner + ";;" + FunctionName + ";;" + FunctionVariable)
                End If
                If GetUserSettings Is Nothing OrElse GetUserSettings.Tables.Count = 0 Then
                Else
                    ' A copy is stored so that changes the caller makes to the returned set do not
                    ' reach the cache.
                    dictBuffer.Add(Owner + ";;" + FunctionName + ";;" + FunctionVariable, New BufferedObject(GetUserSettings.Copy))
                End If
            Catch ex As Exception
                Return Nothing
            End Try
        End SyncLock

        Return GetUserSettings
    End Function

    Public Shared Function SaveUserSettings(ByVal Owner As String, ByVal FunctionName As String, ByVal FunctionVariable As String, ByVal ds As DataSet, ByVal SplitterPosition As Integer, Optional record_hash As String = "", Optional action As String = "") As Boolean
        Dim bl_retval As String = ""
        Dim strUser_setting As String

        SyncLock objSyncLock
            Try

                If StrCompany_id = "1001" Then

                    ' The first column of every row in the first table is concatenated into one
                    ' setting string.
                    For Each dr As DataRow In ds.Tables(0).Rows
                        strUser_setting += dr(0).ToString
                    Next
                    Dim c As New FensavoJsonSendData(FensavoJsonFunctions.Functions.save_user_setting)
                    c.AddValue("user_name", Owner)
                    c.AddValue("system_function", FunctionName)
                    c.AddValue("function_variable", FunctionVariable)
                    c.AddValue("splitter_position", SplitterPosition)
                    c.AddValue("user_setting", strUser_setting)
                    c.AddValue("record_hash", get_safe_string(record_hash))
                    c.AddValue("action", get_safe_string(action))

                    Dim bret = New FensavoReturnData
                    bret = c.Execute()

                    If bret.call_code <> 0 Then
                        If IsNumeric(bret.call_message_translation) Then
                            logg("UserSettingsBuffer " + bret.call_message.ToString + vbCrLf + "Hash [" + record_hash + "], Owner [" + Owner + "]" + vbCrLf + tlFensavo.Tl(bret.call_message_translation))
                        End If
                        bl_retval = "Failed"
                    Else
                        bl_retval = "OK"
                    End If
                Else
                    ' The web service answers with a text status; only "OK" in any letter case
                    ' counts as success.
                    bl_retval = objws.fensavo_save_user_settings_16_1_98(StrCompany_id, StrCompany_key, Owner, FunctionName, FunctionVariable, ds, SplitterPosition)
                End If


            Catch ex As Exception
                logg("Exception in UserSettingsBuffer - SaveUserSettings, when saving settings in database. Message: " & ex.Message)
                bl_retval = "error"
            End Try

            Try
                If UCase(bl_retval) = "OK" Then
                    If dictBuffer.ContainsKey(Owner + ";;" + FunctionName + ";;" + FunctionVariable) Then
                        dictBuffer.Remove(Owner + ";;" + FunctionName + ";;" + FunctionVariable)
                    End If
                    If ds_is_valid(ds) Then
                        dictBuffer.Add(Owner + ";;" + FunctionName + ";;" + FunctionVariable, New BufferedObject(ds))
                    End If
                End If
            Catch ex As Exception
                logg("Exception in UserSettingsBuffer - SaveUserSettings, when saving settings in buffer. Message: " & ex.Message)
            Finally
                ' Clearing runs after every save, so the entry just added is discarded along with
                ' every other owner's entries, and the next read of any key refetches.
                UserSettingsBuffer.Clear()
            End Try
        End SyncLock

        Return (UCase(bl_retval) = "OK")
    End Function
End Class
