' Mirrors the RFID tags of a machine's tool positions into the database. ReloadSettings sizes the
' position list and maps each position to a process-parameter key. Each DoWork call then reads
' every tag over OPC, logs positions whose tag differs from the previous call, and runs one
' stored-procedure update per position. Finally it stores a separate copy of the list for the next
' comparison. Tick resets the timer interval after each base tick.
Imports System.ComponentModel

Public Class ToolListModule
    Inherits CommunicationModule

    ''' <summary>
    ''' One tool position: the dictionary key of its RFID parameter, the last tag read and the
    ''' machine it belongs to.
    ''' </summary>
    Private Class ToolListItem
        Public record_link As Integer
        Public tool_rfid As String
        Public machine_id As String

        Public Sub New(record_link As Integer)
            Me.record_link = record_link
            ' Starts empty, the same value DoWork stores when a position can't be read.
            Me.tool_rfid = ""
        End Sub

        Public Function GetUpdateQuery(sconnection As String, tool_pos As Integer) As SQL_Write
            Dim strSqlString = Me.GetUpdateQueryText(tool_pos)
            Return New SQL_Write(strSqlString, sconnection, 3, SQL_Write.Priority.Low)
        End Function

        Public Function GetUpdateQueryText(tool_pos As Integer) As String
            ' tool_pos is 1-based. Quotes are doubled, e.g. position 5, tag AB'1, machine M1
            ' gives: exec sp_update_tordador_tool_list 5, 'AB''1', 'M1'.
            Return "exec sp_update_tordador_tool_list " & tool_pos & ", '" & Replace(Me.tool_rfid, "'", "''") & "', '" & Replace(Me.machine_id, "'", "''") & "'"
        End Function

        ''' <summary>
        ''' Two items are equal when their tags match; record_link and machine_id are ignored, so
        ''' change detection is by tag only.
        ''' </summary>
        Public Overrides Function Equals(obj As Object) As Boolean
            If obj Is Nothing Then
                Return False
            End If
            If Not TypeOf (obj) Is ToolListModule.ToolListItem Then
                Return False
            End If
            Return CType(obj, ToolListModule.ToolListItem).tool_rfid = Me.tool_rfid
        End Function
    End Class


    Private dictProcess_parameters As Dictionary(Of Integer, ProcessParameter)
    Private connection_string As String
    ''' <summary>
    ''' Applied to the timer in Tick after each base tick.
    ''' </summary>
    Private synchronize_interval As Integer = 10000
    ''' <summary>
    ''' Both arrays start with 84 Nothing slots. ReloadSettings replaces lstTool_list, and DoWork
    ''' replaces lstPrevious_tool_list with a copy after each pass.
    ''' </summary>
    Private lstTool_list() As ToolListItem = New ToolListModule.ToolListItem(83) {}
    Private lstPrevious_tool_list() As ToolListItem = New ToolListModule.ToolListItem(83) {}
    ''' <summary>
    ''' Prefix for per-position setting keys, joined with the 1-based position and lowercased, e.g.
    ''' "insert_id_rfid1".
    ''' </summary>
    Private Insert_ID_RFID As String = "Insert_ID_RFID"
    Private Tool_list_length As String = "Tool_List_Length"
    Private machine_id As String

    Public Sub New(ByRef dictProcess_parameters As Dictionary(Of Integer, ProcessParameter), connection_string As String, machine_id As String)
        MyBase.New(10000)
        Me.dictProcess_parameters = dictProcess_parameters
        Me.connection_string = connection_string
        Me.machine_id = machine_id
        Me.moduleName = "ToolListModule"
        Me.loggFile = Me.moduleName & "_" & machine_id
    End Sub

    ''' <summary>
    ''' A missing, zero or negative length falls back to 84. ReDim without Preserve discards the old
    ''' items. Example: a length of 10 gives positions 0 to 9, looked up as insert_id_rfid1 to
    ''' insert_id_rfid10. A missing position key gets link -1, which DoWork handles like any absent
    ''' key by storing a blank tag.
    ''' </summary>
    Protected Overrides Sub ReloadSettings()
        MyBase.ReloadSettings()
        Dim list_length As Integer = 0
        Dim link As Integer
        Try
            list_length = Me.ModuleSettings(Me.Tool_list_length.ToLower())
        Catch ex As Exception
            OnLoggValue("Setting " & Me.Tool_list_length & " are missing. Use 84 as default.")
            list_length = 0
        End Try
        If list_length <= 0 Then
            list_length = 84
        End If
        ReDim lstTool_list(list_length - 1)
        For tool_pos As Integer = 0 To lstTool_list.Length - 1
            Try
                link = Me.ModuleSettings((Me.Insert_ID_RFID & (tool_pos + 1)).ToLower())
                OnLoggValue("Position: " & (tool_pos + 1).ToString & " and link: " & link)
            Catch ex As Exception
                link = -1
                OnLoggValue("Position: " & (tool_pos + 1).ToString & " are missing link")
            End Try
            Me.lstTool_list(tool_pos) = New ToolListItem(link)
        Next
    End Sub

    Protected Overrides Sub DoWork(sender As Object, e As DoWorkEventArgs)
        Try
            If Me.lstTool_list Is Nothing OrElse Me.dictProcess_parameters Is Nothing Then
                Return
            End If
            For tool_pos As Integer = 0 To Me.lstTool_list.Length - 1
                If Me.lstTool_list(tool_pos) Is Nothing Then
                    Continue For
                End If
                If Me.dictProcess_parameters.ContainsKey(Me.lstTool_list(tool_pos).record_link) Then
                    Try
                        ' A failed read blanks the tag instead of keeping the last value.
                        Me.lstTool_list(tool_pos).tool_rfid = ReadOpcValue(Me.dictProcess_parameters(Me.lstTool_list(tool_pos).record_link))
                        OnLoggValue("RFID " & tool_pos & " : " & Me.lstTool_list(tool_pos).tool_rfid)
                    Catch ex As Exception
                        Me.lstTool_list(tool_pos).tool_rfid = ""
                    End Try
                    Me.lstTool_list(tool_pos).machine_id = Me.machine_id
                Else
                    Me.lstTool_list(tool_pos).tool_rfid = ""
                    Me.lstTool_list(tool_pos).machine_id = Me.machine_id
                End If
            Next

            For tool_pos As Integer = 0 To Me.lstTool_list.Length - 1
                Try
                    ' On the first pass after start no snapshot exists yet, so each position only
                    ' logs that its previous value is Nothing.
                    If Me.lstPrevious_tool_list(tool_pos) Is Nothing Then
                        OnLoggValue("Previous value for " & tool_pos & " is nothing.")
                    Else
                        If Not lstTool_list(tool_pos).Equals(Me.lstPrevious_tool_list(tool_pos)) Then
                            OnLoggValue("Tool on position " & tool_pos & " changed from " & Me.lstPrevious_tool_list(tool_pos).tool_rfid & " to " & lstTool_list(tool_pos).tool_rfid)
                        End If
                    End If
                Catch ex As Exception
                    OnLoggValue("Exception in ToolListModule while comparing tool on position " & tool_pos & " message: " & ex.Message)
                End Try
            Next

            For tool_pos As Integer = 0 To Me.lstTool_list.Length - 1
                If Me.lstTool_list(tool_pos) Is Nothing = False Then
                    ' Every position is written on every pass, changed or not and blank tags
                    ' included; the procedure gets the 1-based position.
                    ExecuteSqlQuery(Me.lstTool_list(tool_pos).GetUpdateQueryText(tool_pos + 1), Me.connection_string, "", "NewDataTable", 15)
                End If
            Next
            ' The snapshot holds new objects because the items in lstTool_list are overwritten in
            ' place on the next pass; storing the same references would make every later
            ' comparison equal.
            Dim previous_tool_list(Me.lstTool_list.Length - 1) As ToolListItem
            For tool_pos As Integer = 0 To Me.lstTool_list.Length - 1
                If Me.lstTool_list(tool_pos) IsNot Nothing Then
                    previous_tool_list(tool_pos) = New ToolListItem(Me.lstTool_list(tool_pos).record_link)
                    previous_tool_list(tool_pos).tool_rfid = Me.lstTool_list(tool_pos).tool_rfid
                    previous_tool_list(tool_pos).machine_id = Me.lstTool_list(tool_pos).machine_id
                End If
            Next
            Me.lstPrevious_tool_list = previous_tool_list
        Catch ex As Exception
            OnLoggValue("Exception in ToolListModule - bgwWorker_DoWork, message: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the base tick first, then sets the interval to synchronize_interval, so any interval
    ''' set during the base tick is overridden.
    ''' </summary>
    Protected Overrides Sub Tick(myObject As Object, myEventArgs As EventArgs)
        Try
            MyBase.Tick(myObject, myEventArgs)
            tmrTimer.Interval = Me.synchronize_interval
        Catch ex As Exception
            OnLoggValue("Exception in ToolListModule - Tick, message: " & ex.Message)
        End Try
    End Sub
End Class
