''' <summary>
''' Wraps the outcome of a service call: a status code, message, message translation number and any
''' returned tables. Built from a DataSet, it reads the first row of the call_status table, deletes
''' that table from the caller's DataSet and copies the remaining tables in; without call_status,
''' any table with at least one column counts as success. Until something sets the status, call_code
''' stays UnInitializedError, and ValidReturnData is true only for NoError. Getters hand out copies,
''' so callers cannot change the stored tables.
''' </summary>
Public Class FensavoReturnData
    Enum Errors
        LocalError = -1
        NoError = 0
        AuthenticationError = 1
        InvalidFormatError = 2
        FunctionNotSupportedError = 3
        UnspecifiedError = 4
        UnInitializedError = 5
        GenericError = 6
        SqlError = 7
    End Enum
    Private call_table_name As String = "call_status"
    Private call_code_column_name As String = "call_code"
    Private call_message_column_name As String = "call_message"
    Private call_message_translation_column_name As String = "call_message_translation"

    Public call_code As Integer
    Public call_message As String
    Public call_message_translation As Integer

    ''' <summary>
    ''' dsData collects copies of every table from all AddData calls; dsLast_added_dataset keeps
    ''' only the first table of the latest call.
    ''' </summary>
    Private dsData As DataSet
    Private dsLast_added_dataset As DataSet


    Public Sub New()
        Me.New(Errors.UnInitializedError, "Return value is not initialized.")

    End Sub

    ''' <summary>
    ''' The call_status table is removed from the caller's DataSet itself, not from a copy.
    ''' </summary>
    Public Sub New(ByRef ds As DataSet)
        Me.New(Errors.UnInitializedError, "Return value is not initialized.")
        If ds IsNot Nothing AndAlso ds.Tables.Count > 0 Then
            If ds.Tables.Contains(call_table_name) Then
                If ds.Tables(call_table_name).Rows.Count > 0 Then
                    If ds.Tables(call_table_name).Columns.Contains(call_code_column_name) AndAlso ds.Tables(call_table_name).Columns.Contains(call_message_column_name) Then
                        ' A DBNull code becomes InvalidFormatError and a DBNull message becomes an
                        ' empty string; only row 0 is read.
                        call_code = IIf(IsDBNull(ds.Tables(call_table_name).Rows(0)(call_code_column_name)), Errors.InvalidFormatError, ds.Tables(call_table_name).Rows(0)(call_code_column_name))
                        call_message = IIf(IsDBNull(ds.Tables(call_table_name).Rows(0)(call_message_column_name)), "", ds.Tables(call_table_name).Rows(0)(call_message_column_name))
                    Else
                        call_code = Errors.InvalidFormatError
                        call_message = "Table " + call_table_name + " must contain columns " + call_code_column_name + " and " + call_message_column_name
                    End If

                    If ds.Tables(call_table_name).Columns.Contains(call_message_translation_column_name) Then
                        ' Without this column, or with DBNull in it, the translation number stays
                        ' 0.
                        call_message_translation = IIf(IsDBNull(ds.Tables(call_table_name).Rows(0)(call_message_translation_column_name)), 0, ds.Tables(call_table_name).Rows(0)(call_message_translation_column_name))

                    End If
                Else
                    call_code = Errors.InvalidFormatError
                    call_message = "Table " + call_table_name + " cannot be empty"
                End If

                'After the status is read, remove the call_status table to not add it as a regular data table (handled above)
                ds.Tables.Remove(call_table_name)
                Me.AddData(ds)
            Else  'Special fallback if call_status is not present
                ' Fallback example: one table with three columns and no rows gives code 0 and is
                ' stored; tables with no columns leave the UnInitializedError status and store
                ' nothing.
                Dim TotalColumnCount As Integer = 0
                For Each dt As DataTable In ds.Tables
                    TotalColumnCount += dt.Columns.Count
                Next
                If TotalColumnCount > 0 Then
                    call_code = 0
                    call_message = ""
                    Me.AddData(ds)
                End If
            End If
        End If
    End Sub

    Public Sub New(ByVal call_code As Integer, ByVal call_message As String)
        Me.call_code = call_code
        Me.call_message = call_message
        Me.call_message_translation = 0

        dsData = New DataSet
    End Sub

    Public Sub AddData(ByRef dsData As DataSet)
        If dsData Is Nothing OrElse dsData.Tables.Count = 0 Then
            Exit Sub
        End If


        Me.dsLast_added_dataset = New DataSet
        Me.dsLast_added_dataset.Tables.Add(dsData.Tables(0).Copy)
        For Each dt As DataTable In dsData.Tables
            ' Tables.Add throws DuplicateNameException when the name is already held, so two
            ' AddData calls carrying the same table name fail on the second.
            Me.dsData.Tables.Add(dt.Copy)
        Next
    End Sub

    Public Function GetLastAddedData() As DataSet
        If dsLast_added_dataset Is Nothing Then
            Return New DataSet
        End If

        ' Changes are accepted on the stored set before copying, so returned rows show as
        ' Unchanged.
        Me.dsLast_added_dataset.AcceptChanges()
        Return dsLast_added_dataset.Copy()

    End Function

    Public Function GetReturnValue() As DataSet
        Dim dsql As DataSet = dsData.Copy()
        ' call_status can still arrive through a direct AddData call, so it is stripped from the
        ' copy here.
        If dsql.Tables.Contains("call_status") Then
            dsql.Tables.Remove("call_status")
        End If

        dsql.AcceptChanges()
        Return dsql
    End Function

    Public Overrides Function ToString() As String
        Dim sb As New System.Text.StringBuilder
        sb.AppendLine("Call_code: " & call_code & ", call_message: " & call_message)
        If dsData Is Nothing Then
            sb.AppendLine("No additional data")
        Else
            For Each dt As DataTable In dsData.Tables
                sb.AppendLine("Table: " & dt.TableName & ", columns: " & dt.Columns.Count & ", row: " & dt.Rows.Count)
            Next

        End If

        Return sb.ToString()
    End Function

    Public Function ValidReturnData() As Boolean
        Return (call_code = Errors.NoError)
    End Function
End Class
