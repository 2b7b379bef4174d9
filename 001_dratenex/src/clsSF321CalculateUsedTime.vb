''' <summary>
''' Computes one value per machine from production figures fetched from the server, then sends each
''' result back through the same server function. Call DownloadData first: it requests the figures
''' with feature "get" and stores the returned DataSet. CalculateValues then walks the first table
''' of that DataSet and posts one "update" call per row. Only a successful download replaces the
''' stored data, so after a failed download the next calculation reuses the earlier data.
''' </summary>
Public Class clsSF321CalculateUsedTime
    Private company_id, company_key As String
    Private dsData As System.Data.DataSet

    Public Sub New(ByVal company_id As String, ByVal company_key As String)
        Me.company_id = company_id
        Me.company_key = company_key
    End Sub

    Public Sub DownloadData()
        Try
            Dim objJSD As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.calculate_used_time_calvavo) With {
                .company_id = company_id,
                .company_key = company_key
            }
            objJSD.AddValue("feature", "get")
            ' The fetch gets a much longer timeout than each per-row update below (600000 against
            ' 15000).
            objJSD.Timeout = 600000
            Dim returnData As FensavoReturnData = objJSD.Execute()
            ' A non-zero call_code is only logged, and dsData keeps whatever an earlier successful
            ' call stored, possibly Nothing.
            If returnData.call_code = 0 Then
                dsData = returnData.GetReturnValue()
                logg("clsSF321CalculateUsedTime - DownloadData, target calculated for company: " & Me.company_id & ", message: " & returnData.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            Else
                logg("clsSF321CalculateUsedTime - DownloadData, failed to calulated for company: " & Me.company_id & ", call code: " & returnData.call_code & "message: " & returnData.call_message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("exception occured in clsSF321CalculateUsedTime - DownloadData, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Sub CalculateValues()
        Try
            If dsData IsNot Nothing AndAlso dsData.Tables.Count > 0 AndAlso dsData.Tables(0).Rows.Count > 0 Then
                For Each row As System.Data.DataRow In dsData.Tables(0).Rows
                    ' A DBNull field becomes an empty machine id or zero, so a row with missing
                    ' fields is still sent.
                    Dim machine_id As String = IIf(IsDBNull(row("machine_id")), "", row("machine_id"))
                    Dim total_time As Double = IIf(IsDBNull(row("total_time")), 0, row("total_time"))
                    ' oee_green_limit arrives as a percentage, so 75 becomes 0.75.
                    Dim oee_green_limit As Double = IIf(IsDBNull(row("oee_green_limit")), 0, row("oee_green_limit")) / 100
                    Dim planned_unit_time As Double = IIf(IsDBNull(row("planned_unit_time")), 0, row("planned_unit_time"))
                    Dim good_prod_qty As Double = IIf(IsDBNull(row("good_prod_qty")), 0, row("good_prod_qty"))
                    Dim pr_target As Double = planned_unit_time * good_prod_qty / 3600
                    Dim target_uesd_time As Double = total_time * oee_green_limit / 3600
                    ' Example: planned_unit_time 30 with good_prod_qty 240 gives 30 * 240 / 3600 =
                    ' 2. total_time 28800 with limit 75 gives 28800 * 0.75 / 3600 = 6. The value
                    ' sent is 2 - 6 = -4.
                    Dim calculated_value As Double = pr_target - target_uesd_time
                    Dim objJSD As FensavoJsonSendData = New FensavoJsonSendData(FensavoJsonFunctions.Functions.calculate_used_time_calvavo) With {
                        .company_id = company_id,
                        .company_key = company_key
                    }
                    objJSD.AddValue("feature", "update")
                    objJSD.AddValue("machine_id", machine_id)
                    objJSD.AddValue("value", calculated_value)
                    objJSD.Timeout = 15000
                    ' The update result is ignored. An exception in any row is caught outside the
                    ' loop, so the remaining rows are not sent.
                    objJSD.Execute()
                Next
            End If
        Catch ex As Exception
            logg("exception occured in clsSF321CalculateUsedTime - CalculateValues, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
