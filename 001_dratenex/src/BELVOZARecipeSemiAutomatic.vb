''' <summary>
''' Semi-automatic recipe module. Recipe writes aimed at ".Recipe_Taltavio." items are redirected to
''' the matching ".60_SemiAuto_Recipe." items.
''' </summary>
Public Class BELVOZARecipeSemiAutomatic
    Inherits BELVOZARecipeOPCModule

    ''' <summary>
    ''' The base constructor receives the same arguments; the module name, log file and flags below
    ''' then replace what it set.
    ''' </summary>
    Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String, plc_event As Integer)
        MyBase.New(dictProcess_parameters, connection_string, plc_event)
        moduleName = "BELVOZARecipeSemiAutomaticModule"

        loggFile = moduleName

        Try
            ' When plc_event is not a key, the exception is ignored and the log file name is the
            ' module name alone.
            loggFile = loggFile & "_" & dictProcess_parameters(plc_event).Machine_id
        Catch ex As Exception

        End Try

        Inclusive = False
        bolWriteSqlFlags = False
        VerifyOpcWrite = False

    End Sub

    ''' <summary>
    ''' Writes part_no to the record named by bo. Subscription type 4 gets ASCII hex padded to
    ''' part_no_field_length. An unset link (-1) counts as success, but a link that is not a key
    ''' returns False.
    ''' </summary>
    Protected Overrides Function WriteConstants() As Boolean
        If (bo <> -1) Then
            OnLoggValue("Write part_no " & part_no)
            If (dictProcess_parameters.ContainsKey(bo)) Then
                OnLoggValue("Part_no to " & dictProcess_parameters(bo).Opc_item)
                If (dictProcess_parameters(bo).Subscription_type = 4) Then
                    OnLoggValue("Write as StringToAscii")
                    Return WriteOpcValue(dictProcess_parameters(bo), StringToASCIIHex(part_no, part_no_field_length))
                Else
                    OnLoggValue("Writing")
                    Return WriteOpcValue(dictProcess_parameters(bo), part_no)
                End If
            Else
                OnLoggValue("Unable to write part no, process parameter does not exist.")
                Return False
            End If
        Else
            OnLoggValue("Unable to write part no, link is not initialized.")
            Return True
        End If
    End Function

    ''' <summary>
    ''' Retargets each recipe write to its matching record, or drops it when there is no match.
    ''' Walking from the end keeps RemoveAt from shifting entries not yet visited. Example: with
    ''' three writes and no match at index 1, that entry is removed and indices 0 and 2 are still
    ''' processed.
    ''' </summary>
    Protected Overrides Sub AfterRecipeLoaded(ByRef lstWriteRecipes As List(Of BELVOZARecipeModule.RecipeWrite))
        MyBase.AfterRecipeLoaded(lstWriteRecipes)

        If lstWriteRecipes IsNot Nothing Then
            If lstWriteRecipes.Count > 0 Then
                For i = lstWriteRecipes.Count - 1 To 0 Step -1
                    Dim new_link As Integer = GetNewLink(lstWriteRecipes(i).ProcessValueRecordLink)

                    If new_link = -1 Then
                        lstWriteRecipes.RemoveAt(i)
                    Else
                        lstWriteRecipes(i).ProcessValueRecordLink = new_link
                    End If
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the key whose Opc_item equals this link's item with the segment swapped, for example
    ''' "A.Recipe_Taltavio.B" to "A.60_SemiAuto_Recipe.B". The first match in dictionary order wins.
    ''' If the segment is absent, the search finds the unchanged item. Returns -1 for an unknown
    ''' link or no match.
    ''' </summary>
    Private Function GetNewLink(link As Integer) As Integer
        If dictProcess_parameters.ContainsKey(link) Then
            OnLoggValue("Searching for new value for link: " & link)
            Dim old_link As String = dictProcess_parameters(link).Opc_item
            Dim new_link As String = old_link.Replace(".Recipe_Taltavio.", ".60_SemiAuto_Recipe.")
            OnLoggValue("OPC_Item: " & old_link & " should be changed to: " & new_link)
            ' A linear scan over every parameter, so each call costs one pass over the dictionary.
            For Each keyValuePair As KeyValuePair(Of Integer, ProcessParameter) In dictProcess_parameters
                If keyValuePair.Value.Opc_item = new_link Then
                    OnLoggValue("New link found, " & keyValuePair.Key)
                    Return keyValuePair.Key
                End If
            Next
            Return -1
        Else
            Return -1
        End If
    End Function

End Class
