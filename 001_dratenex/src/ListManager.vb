''' <summary>
''' Loads the selectable lists from the service, groups their values by list record number and hands
''' them out as raw lists, status lookups or cached DevExpress combo box editors. LoadLists must run
''' before GetRepository, GetList or GetStatus, which only read dictLists. Tags must be set before
''' LoadLists if query-backed lists need tag values. Each list row either supplies one fixed value
''' or names a stored SQL query whose result rows become the values. ListValue carries the value,
''' its display text, the multi-select flag and a status, and converts its Value on demand through
''' IConvertible.
''' </summary>
Public Class ListManager
    Private company_id As String
    Private company_key As String
    ''' <summary>
    ''' Keyed by list record_no, holding values in load order. LoadLists never clears it, so a
    ''' second call appends to the lists already present.
    ''' </summary>
    Private dictLists As New Dictionary(Of Integer, List(Of ListValue))
    ''' <summary>
    ''' Editors built lazily by GetRepository and reused afterwards, so an editor built before a
    ''' reload keeps its old items.
    ''' </summary>
    Private dictListsRepository As New Dictionary(Of Integer, DevExpress.XtraEditors.Repository.RepositoryItem)
    ''' <summary>
    ''' Copied into a DataSet that is passed along with each list query.
    ''' </summary>
    Public Tags As DataTable
    Public Sub New(company_id As String, company_key As String)
        Me.company_id = company_id
        Me.company_key = company_key
    End Sub
    Public Sub LoadLists()
        Dim bjs As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_all_lists)
        Dim LReturnData As FensavoReturnData = bjs.Execute()
        Dim ds As DataSet = Nothing
        ' On a failed call ds stays Nothing and no lists are loaded.
        If LReturnData.call_code = FensavoReturnData.Errors.NoError Then
            ds = LReturnData.GetReturnValue()
        End If
        Dim ds_tags As New DataSet
        If Not Tags Is Nothing Then
            ' Copy keeps Tags itself out of ds_tags, since a DataTable can belong to only one
            ' DataSet.
            ds_tags.Tables.Add(Tags.Copy())
        End If
        If Not ds Is Nothing AndAlso ds.Tables.Count > 0 Then
            For Each row As DataRow In ds.Tables(0).Rows
                Dim record_no As Integer = row("record_no")
                Dim text As String = IIf(IsDBNull(row("text")), "", row("text"))
                Dim value As String = IIf(IsDBNull(row("value")), "", row("value"))
                Dim status As Integer = IIf(IsDBNull(row("status")), 0, row("status"))
                ' A row with no value uses its text as the value.
                If String.IsNullOrEmpty(value) Then
                    value = text
                End If
                Dim multi_select As Boolean = IIf(IsDBNull(row("multi_select")), False, row("multi_select"))
                Dim sql_query_record_no As Integer = IIf(IsDBNull(row("sql_query_record_no")), -1, row("sql_query_record_no"))
                Dim use_sql_Query As Boolean = IIf(IsDBNull(row("use_sql_query")), -1, row("use_sql_query"))
                If use_sql_Query = True And sql_query_record_no <> -1 Then
                    'now the values in the select list come from a sql query
                    Dim sql_ds As DataSet = objws.fensavo_execute_sql_with_tags_16_1_54(StrCompany_id, StrCompany_key, sql_query_record_no, ds_tags)
                    If ds_is_valid(sql_ds) Then
                        For Each selRow As DataRow In sql_ds.Tables(0).Rows
                            ' The first column gives the text and the second, if present, the
                            ' value. A result row ("Red", "R") stores text Red with value R, while
                            ' a one-column row ("Red") stores Red for both.
                            text = IIf(IsDBNull(selRow(0)), "", selRow(0))
                            If sql_ds.Tables(0).Columns.Count >= 2 Then
                                value = IIf(IsDBNull(selRow(1)), "", selRow(1))
                            Else
                                value = IIf(IsDBNull(selRow(0)), "", selRow(0))
                            End If
                            Add(record_no, text, value, multi_select, status)
                        Next
                    End If
                Else
                    Add(record_no, text, value, multi_select, status)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Creates a list only when its first value arrives, so every stored list holds at least one
    ''' entry.
    ''' </summary>
    Private Sub Add(record_no As Integer, text As String, value As String, multi_select As Boolean, status As Integer)
        If Not dictLists.ContainsKey(record_no) Then
            dictLists.Add(record_no, New List(Of ListValue))
        End If
        dictLists(record_no).Add(New ListValue(value, text, multi_select, status))
    End Sub
    Public Function GetRepository(record_no As Integer) As DevExpress.XtraEditors.Repository.RepositoryItem
        If Not dictListsRepository.ContainsKey(record_no) Then
            If dictLists.ContainsKey(record_no) Then
                Dim list As DevExpress.XtraEditors.Repository.RepositoryItem
                ' The first entry's MultiSelect decides the editor type for the whole list. That
                ' entry always exists because Add never stores an empty list.
                If dictLists.Item(record_no)(0).MultiSelect Then
                    Dim rep As New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
                    ' HideTextEditor lets the user pick only from the items, not type free text.
                    rep.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                    For Each lstvalue As ListValue In dictLists.Item(record_no)
                        ' The items are ListValue objects, shown through ToString, which returns
                        ' Text.
                        rep.Items.Add(lstvalue)
                    Next
                    list = rep
                Else
                    Dim rep As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
                    rep.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
                    For Each lstvalue As ListValue In dictLists.Item(record_no)
                        rep.Items.Add(lstvalue)
                    Next
                    list = rep
                End If
                dictListsRepository.Add(record_no, list)
            Else
                Return Nothing
            End If
        End If
        Return dictListsRepository.Item(record_no)
    End Function
    Public Function GetList(record_no As Integer) As List(Of ListValue)
        If dictLists.ContainsKey(record_no) Then
            Return dictLists.Item(record_no)
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns -1 for an unknown list and -2 when no entry's Value equals the entered text exactly.
    ''' When values repeat, the first match in load order gives the status.
    ''' </summary>
    Public Function GetStatus(record_no As Integer, entered_value As String) As Integer
        If Not dictLists.ContainsKey(record_no) Then
            Return -1
        End If
        For Each l As ListValue In dictLists.Item(record_no)
            If l.Value = entered_value Then
                Return l.Status
            End If
        Next
        Return -2
    End Function
End Class

''' <summary>
''' One selectable entry: Value is what is stored or compared, and Text is what is shown.
''' </summary>
Public Class ListValue
    Implements IConvertible
    Public Value As String
    Public Text As String
    Public MultiSelect As Boolean
    Public Status As Integer = 0
    Public Sub New(Value As String, Text As String, MultiSelect As Boolean, Status As Integer)
        Me.Value = Value
        Me.Text = Text
        Me.MultiSelect = MultiSelect
        Me.Status = Status
    End Sub
    Public Overrides Function ToString() As String
        Return Text
    End Function
    ''' <summary>
    ''' Two ListValues are equal only when both Value and Text match. A String is equal when it
    ''' matches Value alone, and any other type is never equal.
    ''' </summary>
    Public Overrides Function Equals(obj As Object) As Boolean
        If obj Is Nothing Then
            Return False
        Else
            If TypeOf obj Is ListValue Then
                Return Me.Value = CType(obj, ListValue).Value And Me.Text = CType(obj, ListValue).Text
            ElseIf TypeOf obj Is String Then
                Return Me.Value = obj
            Else
                Return False
            End If
        End If
    End Function

    Public Function GetTypeCode() As TypeCode Implements IConvertible.GetTypeCode
        Return TypeCode.Object
    End Function

    Public Function ToBoolean(provider As IFormatProvider) As Boolean Implements IConvertible.ToBoolean
        ' Boolean.Parse accepts "True" or "False" in any case and throws on anything else.
        Return Boolean.Parse(Value)
    End Function

    Public Function ToByte(provider As IFormatProvider) As Byte Implements IConvertible.ToByte
        Throw New NotImplementedException()
    End Function

    Public Function ToChar(provider As IFormatProvider) As Char Implements IConvertible.ToChar
        Throw New NotImplementedException()
    End Function

    Public Function ToDateTime(provider As IFormatProvider) As Date Implements IConvertible.ToDateTime
        Throw New NotImplementedException()
    End Function

    Public Function ToDecimal(provider As IFormatProvider) As Decimal Implements IConvertible.ToDecimal
        ' The numeric conversions go through StringToDouble and are then narrowed implicitly.
        ' Narrowing rounds half to even and throws OverflowException when the number is out of
        ' range, so a result of 2.5 becomes 2 in ToInt32.
        Return StringToDouble(Value)
    End Function

    Public Function ToDouble(provider As IFormatProvider) As Double Implements IConvertible.ToDouble
        Return StringToDouble(Value)
    End Function

    Public Function ToInt16(provider As IFormatProvider) As Short Implements IConvertible.ToInt16
        Return StringToDouble(Value)
    End Function

    Public Function ToInt32(provider As IFormatProvider) As Integer Implements IConvertible.ToInt32
        Return StringToDouble(Value)
    End Function

    Public Function ToInt64(provider As IFormatProvider) As Long Implements IConvertible.ToInt64
        Return CLng(StringToDouble(Value))
    End Function

    Public Function ToSByte(provider As IFormatProvider) As SByte Implements IConvertible.ToSByte
        Throw New NotImplementedException()
    End Function

    Public Function ToSingle(provider As IFormatProvider) As Single Implements IConvertible.ToSingle
        Return StringToDouble(Value)
    End Function

    ''' <summary>
    ''' The provider is ignored, so this returns Text exactly as ToString() does.
    ''' </summary>
    Public Overloads Function ToString(provider As IFormatProvider) As String Implements IConvertible.ToString
        Return ToString()
    End Function

    Public Function ToType(conversionType As Type, provider As IFormatProvider) As Object Implements IConvertible.ToType
        ' Unlike the numeric members, this passes the Value string straight to Convert.ChangeType,
        ' so the provider given is used for the conversion.
        Return Convert.ChangeType(Value, conversionType, provider)
    End Function

    Public Function ToUInt16(provider As IFormatProvider) As UShort Implements IConvertible.ToUInt16
        Return StringToDouble(Value)
    End Function

    Public Function ToUInt32(provider As IFormatProvider) As UInteger Implements IConvertible.ToUInt32
        Return StringToDouble(Value)
    End Function

    Public Function ToUInt64(provider As IFormatProvider) As ULong Implements IConvertible.ToUInt64
        Return CULng(StringToDouble(Value))
    End Function
End Class
