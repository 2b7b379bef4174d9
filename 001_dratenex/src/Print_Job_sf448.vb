' Produces a pallet flag print as a text file written into a directory rather than sent to a
' printer. Prepare fetches the sf448_domino configuration table as fieldname/value rows and loads
' them into a nested DominoFileBuilder. It resolves placeholder values against the pallet flag row
' and a work order row, then keeps the builder in dfbFileBuilde. print names the file from ErpId
' or the record number plus a timestamp, and has the builder write its ToString text. Prepare must
' succeed before print, because print refuses to write when no builder was stored.
Imports Newtonsoft.Json
Imports System.Text
Imports System.IO

Public Class Print_Job_sf448
    Inherits Pallet_Flag_Print_Job

    ''' <summary>
    ''' Set only at the end of a successful Prepare; print treats Nothing here as "not prepared",
    ''' logs it and returns False.
    ''' </summary>
    Private dfbFileBuilde As DominoFileBuilder = Nothing

    Public Sub New(row As DataRow)
        MyBase.New(row)
    End Sub

    ''' <summary>
    ''' Nothing is held that needs releasing, so cleanup reports success.
    ''' </summary>
    Public Overrides Function CleanUp() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' No text is derived here; the output is assembled in Prepare from the configuration table, so
    ''' this only reports success.
    ''' </summary>
    Public Overrides Function ParsePrintText() As Boolean
        Try
            'just to set the text, no real parsing needed
            Return True
        Catch ex As Exception
            logg("Exception in Print_Job_sf448 - parsePrintText, message: " & ex.Message)
        End Try
        Return False
    End Function

    Public Overrides Function Prepare() As Boolean
        Try
            Dim data As New FensavoJsonSendData(FensavoJsonFunctions.Functions.get_multitable_value)
            data.company_id = strCompany_id
            data.company_key = strCompany_key
            data.AddValue("company_id", strCompany_id)
            data.AddValue("company_key", strCompany_key)
            ' Requests the whole sf448_domino table; each row is a fieldname/value pair that the
            ' loop below sorts into prefix, separator, suffix and numbered file_info_ fields.
            data.AddValue("table_name", "sf448_domino")
            data.AddValue("full_table", True)

            Dim returndata As FensavoReturnData = data.Execute()
            If returndata.ValidReturnData() Then
                Dim ds As DataSet = returndata.GetReturnValue
                If ds IsNot Nothing AndAlso ds.Tables.Count > 0 AndAlso ds.Tables(0).Rows.Count > 0 Then
                    ' A call_status table may come back with the data; removing it keeps the
                    ' status table from being the Tables(0) read in the loop.
                    If ds.Tables.Contains("call_status") Then
                        ds.Tables.Remove("call_status")
                    End If

                    Dim builder As New DominoFileBuilder()
                    builder.companyId = strCompany_id
                    ' The printer name is used as a target directory path, which CreateFile later
                    ' checks for existence.
                    builder.strFileLocation = strPrinter_name
                    builder.intCopies = intNumber_of_copies

                    For Each row As DataRow In ds.Tables(0).Rows
                        If row.Item("fieldname") = "file_prefix" Then
                            builder.strPrefix = row.Item("value")
                        End If
                        If row.Item("fieldname") = "file_separator" Then
                            builder.strSeparator = row.Item("value")
                        End If
                        ' A fieldname starting with file_info_ becomes a numbered field, e.g.
                        ' file_info_3 gets Id 3.
                        If row.Item("fieldname").ToString.StartsWith("file_info_") Then
                            Dim value As String = row.Item("value")


                            builder.AddValue(row.Item("fieldname"), value)
                        End If
                        If row.Item("fieldname") = "file_suffix" Then
                            builder.strSuffix = row.Item("value")
                        End If
                    Next
                    builder.SortList()
                    builder.palletFlagRow = PalletFlagRow
                    builder.workOrderRow = loadWorkOrderRow()

                    ' Placeholders resolve against the two rows assigned just above, so this call
                    ' has to follow those assignments.
                    builder.ReplaceTextWithValues()

                    ' For company id 7060 a code is put in front of the configured prefix. The
                    ' code is the pallet_other_info_3 column, or strPallet_other_info_3 when that
                    ' column is DBNull. If that is blank, the code is computed from the quantities
                    ' below.
                    If strCompany_id = "7060" Then
                        Dim strSpecialPrefixDescr As String = IIf(IsDBNull(PalletFlagRow("pallet_other_info_3")), strPallet_other_info_3, PalletFlagRow("pallet_other_info_3"))
                        logg("SpecialPrefix: " & strSpecialPrefixDescr)
                        If String.IsNullOrWhiteSpace(strSpecialPrefixDescr) Then
                            Dim dblQuantity As Double = 0
                            Dim dblPlannedQuantity As Double = 0

                            ' Each quantity read is wrapped on its own, so a missing column or
                            ' unconvertible value counts as 0 instead of aborting Prepare.
                            Try
                                dblQuantity = IIf(IsDBNull(PalletFlagRow("good_qty")), 0, PalletFlagRow("good_qty"))
                            Catch ex As Exception
                                dblQuantity = 0
                            End Try
                            Try
                                dblPlannedQuantity = IIf(IsDBNull(PalletFlagRow("StructurePlannedQuantity")), 0, PalletFlagRow("StructurePlannedQuantity"))
                            Catch ex As Exception
                                dblPlannedQuantity = 0
                            End Try
                            ' Short pallets get 2, others 1; e.g. good_qty 80 against planned 100
                            ' gives 2, while with both unavailable 0 < 0 is false, so the code is
                            ' 1.
                            If dblQuantity < dblPlannedQuantity Then
                                strSpecialPrefixDescr = "2"
                            Else
                                strSpecialPrefixDescr = "1"
                            End If
                        End If

                        builder.strPrefix = strSpecialPrefixDescr + builder.strPrefix
                    End If

                    ' PrintList and ToString both call Max on the field list, so a table without
                    ' any file_info_ rows throws here and Prepare returns False through the catch.
                    logg("sortedListWithValues: " & builder.PrintList())
                    logg("finishedString: " & builder.ToString)

                    ' Stored only after the text could be built, so print sees a builder only when
                    ' Prepare got this far.
                    dfbFileBuilde = builder
                    Return True
                End If
            End If
        Catch ex As Exception
            logg("Exception in Print_Job_sf448 - Prepare, message: " & ex.Message)
        End Try

        Return False
    End Function

    Private Function loadWorkOrderRow() As DataRow
        ' Fetches pallet flag information for this job's card, work order and operation; only the
        ' first row of the first table is used.
        Dim ds_work_order As DataSet = objws.fensavo_get_object_work_order_pallet_flag_info(strCompany_id, strCompany_key, strCard_no, strWork_order_no, strOp_number, False)
        If ds_is_valid(ds_work_order) Then
            Return ds_work_order.Tables(0).Rows(0)
        End If
        ' Nothing is tolerated by the builder: work_order. placeholders then resolve to empty
        ' strings with a log entry.
        Return Nothing
    End Function

    Public Overrides Function print() As Boolean
        Try
            If dfbFileBuilde IsNot Nothing Then
                Dim fileName As String
                ' The file name has no extension: ErpId when present, otherwise the record number,
                ' then an underscore and a 14-digit yyyyMMddHHmmss timestamp. A second print with
                ' the same name in the same second overwrites the earlier file.
                Dim erpId As String = IIf(IsDBNull(PalletFlagRow("ErpId")), "", PalletFlagRow("ErpId"))
                If Not String.IsNullOrWhiteSpace(erpId) Then
                    fileName = erpId & "_" & Now.ToString("yyyyMMddHHmmss")
                Else
                    fileName = intRecord_no & "_" & Now.ToString("yyyyMMddHHmmss")
                End If

                Return dfbFileBuilde.CreateFile(fileName)
            Else
                logg("Print_Job_sf448 - print, dfbFileBuilde is nothing, can not print. ")

            End If
        Catch ex As Exception
            logg("Exception in Print_Job_sf448 - print, message: " & ex.Message)
            ' InnerException can be Nothing, which would throw here; the inner Try swallows that
            ' so the method still reaches Return False.
            Try
                logg("Exception in Print_Job_sf448 - print, inner exception message: " & ex.InnerException.Message)
            Catch inner As Exception
            End Try
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Collects prefix, separator, suffix and numbered fields, resolves placeholder values, and
    ''' renders everything into one text written to a file.
    ''' </summary>
    Private Class DominoFileBuilder
        Public strPrefix As String
        Public strSuffix As String
        Public strSeparator As String
        Public strFileLocation As String
        Public companyId As String
        Public intCopies As Integer
        ''' <summary>
        ''' Holds at most one field per Id, because AddValue checks Contains, which uses the
        ''' Id-based Equals of DominoField.
        ''' </summary>
        Private lstInfo As New List(Of DominoField)
        Public palletFlagRow As DataRow
        Public workOrderRow As DataRow

        Public Sub SortList()
            lstInfo = lstInfo.OrderBy(Function(t) t.Id).ToList()
        End Sub

        Public Sub AddValue(name As String, value As String)
            ' Relies on implicit String-to-Integer conversion: file_info_12 becomes 12, while a
            ' non-numeric remainder throws, which Prepare catches and turns into False.
            Dim index As Integer = name.Replace("file_info_", "")
            Dim field As New DominoField()
            field.Id = index
            field.Value = value

            ' Contains compares by Id only, so the first value seen for an Id wins and later rows
            ' with that Id are dropped.
            If Not lstInfo.Contains(field) Then lstInfo.Add(field)
        End Sub

        Public Function PrintList() As String
            Dim sb As New StringBuilder
            ' Max throws on an empty list, so this needs at least one field.
            Dim intMaxIndex As Integer = lstInfo.Max(Function(t) t.Id)
            sb.AppendLine("lstInfo.count: " & lstInfo.Count & ", maxIndex: " & intMaxIndex)
            For Each row As DominoField In lstInfo
                sb.AppendLine("id: " & row.Id & ", value: " & row.Value)
            Next

            Return sb.ToString
        End Function

        Public Sub ReplaceTextWithValues()
            ' Each value is checked in order. The word empty, in any case, becomes an empty
            ' string. A work_order. prefix is looked up in the work order row, and a pallet_flag.
            ' prefix in the pallet flag row. An exception ends the loop, leaving later fields with
            ' their raw text.
            Try
                'define which fields need to be replaced with different values
                For Each field As DominoField In lstInfo
                    'replace empty text with empty string
                    If field.Value.ToLower = "empty" Then field.Value = ""
                    'replace work_order field with value
                    If field.Value.ToLower.StartsWith("work_order.") Then
                        field.Value = GetWorkOrderValue(field.Value.Replace("work_order.", ""))
                    End If
                    'replace pallet_flag field with value
                    If field.Value.ToLower.StartsWith("pallet_flag.") Then
                        Dim strAlternativeFieldValue As String = ""
                        ' Only pallet_other_info_4 has a fallback: a blank resolved value becomes
                        ' 0, e.g. when the column is DBNull; other blank values stay empty.
                        If field.Value.Replace("pallet_flag.", "").ToLower = "pallet_other_info_4" Then strAlternativeFieldValue = "0"
                        field.Value = GetPalletFlagValue(field.Value.Replace("pallet_flag.", ""))
                        If String.IsNullOrWhiteSpace(field.Value) Then
                            field.Value = strAlternativeFieldValue
                        End If
                    End If
                Next
            Catch ex As Exception
                logg("Exception occured in Print_Job_sf448 - ReplaceTextWithValues, message: " & ex.Message)
            End Try
        End Sub

        ''' <summary>
        ''' Returns the column value as text, or an empty string when the row is Nothing, the column
        ''' is missing, the value is DBNull or the read fails. Every case except DBNull is logged.
        ''' </summary>
        Private Function GetWorkOrderValue(fieldName As String) As String
            Try
                If workOrderRow IsNot Nothing Then
                    If workOrderRow.Table.Columns.Contains(fieldName) Then
                        Return IIf(IsDBNull(workOrderRow(fieldName)), "", workOrderRow(fieldName))
                    Else
                        logg("Print_Job_sf448 - GetWorkOrderValue, Field name does not exist, fieldName: " & fieldName)
                    End If
                Else
                    logg("Print_Job_sf448 - GetWorkOrderValue, work order row exist, can not continue, fieldName: " & fieldName)
                End If
            Catch ex As Exception
                logg("Exception occured in Print_Job_sf448 - GetWorkOrderValue, message: " & ex.Message)
            End Try
            Return ""
        End Function

        ''' <summary>
        ''' Works like GetWorkOrderValue, but against the pallet flag row.
        ''' </summary>
        Private Function GetPalletFlagValue(fieldName As String) As String
            Try
                If palletFlagRow IsNot Nothing Then
                    If palletFlagRow.Table.Columns.Contains(fieldName) Then
                        Return IIf(IsDBNull(palletFlagRow(fieldName)), "", palletFlagRow(fieldName))
                    Else
                        logg("Print_Job_sf448 - GetPalletFlagValue, Field name does not exist, fieldName: " & fieldName)
                    End If
                Else
                    logg("Print_Job_sf448 - GetPalletFlagValue, no pallet flag row exist, can not continue, fieldName: " & fieldName)
                End If
            Catch ex As Exception
                logg("Exception occured in Print_Job_sf448 - GetPalletFlagValue, message: " & ex.Message)
            End Try
            Return ""
        End Function

        ''' <summary>
        ''' Layout is prefix, then Q with the copy count (at least 1) and $, then the fixed 17D,
        ''' then fields 1 up to the highest Id joined by the separator, then the suffix. An Id with
        ''' no field leaves an empty slot so positions stay fixed. E.g. prefix P, 0 copies,
        ''' separator ;, fields 1=A and 3=C, suffix S give PQ1$17DA;;CS.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim sb As New StringBuilder
            sb.Append(strPrefix)
            sb.Append("Q" & IIf(intCopies < 1, 1, intCopies) & "$")
            sb.Append("17D")
            'loop over all numbers
            Dim maxIndex As Integer = lstInfo.Max(Function(t) t.Id)
            ' Starts at 1, so fields with Id 0 or below are never written; the separator goes only
            ' between slots, not after the last.
            For i As Integer = 1 To maxIndex
                Dim currentField = lstInfo.Where(Function(t) t.Id = i).FirstOrDefault


                If currentField IsNot Nothing Then
                    sb.Append(currentField.Value)
                Else
                    'This Should be empty
                End If
                If i < maxIndex Then
                    sb.Append("" & strSeparator)
                End If


            Next
            sb.Append(strSuffix)
            Return sb.ToString
        End Function

        Public Function CreateFile(FileName As String) As Boolean
            ' Writes nothing and returns False unless the location is an existing directory; a
            ' trailing separator is added so the file name can be appended directly.
            If Not String.IsNullOrEmpty(strFileLocation) AndAlso Directory.Exists(strFileLocation) Then
                If Not strFileLocation.EndsWith(Path.DirectorySeparatorChar) Then
                    strFileLocation &= Path.DirectorySeparatorChar
                End If
                logg("SF448 CreateFile: " & strFileLocation & FileName)

                ' Uses code page 1252; WriteAllText replaces any existing file of the same name.
                File.WriteAllText(strFileLocation & FileName, ToString, Encoding.GetEncoding(1252))
                Return True
            End If
            Return False
        End Function

        Private Class DominoField
            Public Id As Integer
            Public Value As String

            ''' <summary>
            ''' Equality by Id alone lets lstInfo.Contains reject a second field with the same
            ''' number whatever its value.
            ''' </summary>
            Public Overrides Function Equals(ByVal target As Object) As Boolean
                If TypeOf (target) Is DominoField Then
                    Return CType(target, DominoField).Id = Id
                Else
                    Return MyBase.Equals(target)
                End If
            End Function
        End Class
    End Class

End Class
