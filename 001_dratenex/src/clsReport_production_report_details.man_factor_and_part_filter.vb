' Adds a whole-number man factor to each machine row of the report dataset and drops rows that
' match none of the selected parts or part types. DownloadAndInsertStandardManFactor adds a
' default_man_factor column to "machines" and "oee_data_man", fetches one value per machine
' through objws, and copies it to that machine's child rows through the "machine -> oee_data_man"
' relation. RemoveUnwantedPartsAndPartTypes turns the multiselect strings into two lists and
' removes non-matching rows from ten tables. Both methods change the shared dsDataset in place and
' catch their own exceptions, so a failure leaves the dataset partly processed instead of stopping
' the report.
Imports devXReports = DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports System.Deployment.Application
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports Bugsnag

Partial Public Class clsReport_production_report_details
    Inherits clsReports

    ''' <summary>
    ''' Must run before anything reads default_man_factor, and only once per dataset. A second call
    ''' fails at Columns.Add because the column name already exists, and the catch then skips every
    ''' later step.
    ''' </summary>
    Private Sub DownloadAndInsertStandardManFactor()
        Try
            ' Create a new column "default_man_factor" for "machines" and insert standard value
            Dim default_man_factor_column_machines As New DataColumn("default_man_factor", GetType(System.Int32))
            ' A DuplicateNameException here jumps to the catch, so no machine gets a value and
            ' oee_data_man gets no column.
            dsDataset.Tables("machines").Columns.Add(default_man_factor_column_machines)

            ' Create a new column "default_man_factor" for "oee_data_man"
            Dim default_man_factor_column_oee_data_man As New DataColumn("default_man_factor", GetType(System.Int32))
            dsDataset.Tables("oee_data_man").Columns.Add(default_man_factor_column_oee_data_man)

            'get value for default_man_factor for the machines in subreport that is located in "machines"
            For Each row_machine As DataRow In dsDataset.Tables("machines").Rows
                ' The machine's object_no is the key for the per-machine lookup below.
                Dim machine_no As String = row_machine.Item("object_no")
                Dim default_man_factor As String = ""
                Dim man_factor_value As Integer
                ' The lookup receives the company id and key, the setting name and the machine
                ' number, and its result is treated as text.
                default_man_factor = objws.fensavo_get_multitable_value(StrCompany_id, StrCompany_key, "default_man_factor", machine_no)
                If String.IsNullOrEmpty(default_man_factor) Then
                    ' Assigning the Integer 1 to this String stores "1", so an empty or Nothing
                    ' result still goes through the same parse below and yields 1.
                    default_man_factor = 1
                End If
                ' Use the default_man_factor
                If Integer.TryParse(default_man_factor, man_factor_value) Then
                    row_machine.Item("default_man_factor") = man_factor_value
                Else
                    row_machine.Item("default_man_factor") = 1
                End If

                ' The relation must exist in dsDataset, or GetChildRows throws and the catch ends
                ' the loop, leaving later machines unset. oee_data_man rows with no parent machine
                ' keep DBNull in the new column.
                For Each child As DataRow In row_machine.GetChildRows("machine -> oee_data_man")
                    child.Item("default_man_factor") = row_machine.Item("default_man_factor")
                Next
            Next

        Catch ex As Exception
            ' Failures are only logged here, and this handler does not send a breadcrumb or notify
            ' Bugsnag.
            logg("Exception occured in clsReport_production_report_details - DownloadAndInsertStandardManFactor, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' A row survives when its part number is among the selected parts or its part type is among
    ''' the selected types. When both lists end up empty, no table is touched.
    ''' </summary>
    Private Sub RemoveUnwantedPartsAndPartTypes()
        Try
            'parse strMultiSelectPart and strMultiSelectPartType that contains the parts/part types selected in report and store them in listparts and listparttypes
            Dim listparts As New List(Of String)
            Dim listparttypes As New List(Of String)

            If Not String.IsNullOrEmpty(strMultiSelectPartType) Then
                ' strMultiSelectSplitString separates the selected entries, and empty pieces
                ' between separators are ignored below.
                Dim arrtype() As String = Split(strMultiSelectPartType, strMultiSelectSplitString)
                If arrtype.Length > 0 Then
                    For Each Selected_type As String In arrtype
                        If Selected_type <> "" Then
                            ' "<all>" empties the type list and stops parsing, so types already
                            ' read are dropped. With types "<all>" and part "P1", only rows whose
                            ' part_no is "P1" survive, because type matching then keeps nothing.
                            If Selected_type = "<all>" Then
                                listparttypes.Clear()
                                Exit For
                            End If
                            ' "-" becomes "", which matches rows whose part_type_id is DBNull or
                            ' empty, because those are read as "" below.
                            If Selected_type = "-" Then Selected_type = ""
                            If listparttypes.Contains(Selected_type) = False Then listparttypes.Add(Selected_type)
                        End If
                    Next
                End If
            End If

            If Not String.IsNullOrEmpty(strMultiSelectPart) Then
                Dim arr() As String = Split(strMultiSelectPart, strMultiSelectSplitString)
                If arr.Length > 0 Then
                    For Each Selected_part As String In arr
                        ' Unlike types, "-" is skipped for parts, so rows without a part number
                        ' can only be kept through their part type. Duplicates are added once.
                        If Selected_part <> "" AndAlso Selected_part <> "-" AndAlso Not listparts.Contains(Selected_part) Then
                            listparts.Add(Selected_part)
                        End If
                    Next
                End If
            End If

            ' With nothing selected, every table keeps all its rows.
            If listparts.Count > 0 OrElse listparttypes.Count > 0 Then
                ' Remove unwanted rows
                Dim removeList As New List(Of DataRow)

                'stop time
                For Each row As DataRow In dsDataset.Tables("stop_time").Rows
                    ' DBNull is turned into "" so the value can be compared with the selection
                    ' lists and with the "-" entry.
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    ' For example, with parts {"P1"} and types {"T2"}, a row P1/T9 stays, P7/T2
                    ' stays and P7/T9 is removed.
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                ' Rows are collected first and removed afterwards because changing Rows while For
                ' Each enumerates it throws InvalidOperationException.
                For Each row As DataRow In removeList
                    dsDataset.Tables("stop_time").Rows.Remove(row)
                Next
                ' The list is cleared so the next table starts with an empty list.
                removeList.Clear()

                'run time
                For Each row As DataRow In dsDataset.Tables("run_time").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    ' Every table below uses this same keep-or-remove rule, with the same two
                    ' columns, except oee_data.
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then 'If the part/part type is not listed in listparts/listparttypes we will remove it from the dataset
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("run_time").Rows.Remove(row)
                Next
                removeList.Clear()

                'stop time and run time
                For Each row As DataRow In dsDataset.Tables("stop_time_and_run_time").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("stop_time_and_run_time").Rows.Remove(row)
                Next
                removeList.Clear()

                'oee_data
                For Each row As DataRow In dsDataset.Tables("oee_data").Rows
                    ' In oee_data, group_id is compared with the selected part numbers in place of
                    ' a part_no column.
                    Dim group_id As String = IIf(IsDBNull(row.Item("group_id")), "", row.Item("group_id"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(group_id) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("oee_data").Rows.Remove(row)
                Next
                removeList.Clear()

                'orders
                For Each row As DataRow In dsDataset.Tables("orders").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("orders").Rows.Remove(row)
                Next
                removeList.Clear()

                'oee_data_machine
                For Each row As DataRow In dsDataset.Tables("oee_data_machine").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("oee_data_machine").Rows.Remove(row)
                Next
                removeList.Clear()

                'stop time and prod time
                For Each row As DataRow In dsDataset.Tables("stop_time_production_time").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("stop_time_production_time").Rows.Remove(row)
                Next
                removeList.Clear()

                'stop time and run time and prod time
                For Each row As DataRow In dsDataset.Tables("stop_time_and_run_time_production_time").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("stop_time_and_run_time_production_time").Rows.Remove(row)
                Next
                removeList.Clear()

                'oee_data_machine_work_order
                For Each row As DataRow In dsDataset.Tables("oee_data_machine_work_order").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("oee_data_machine_work_order").Rows.Remove(row)
                Next
                removeList.Clear()

                'oee_data_machine_scrap
                For Each row As DataRow In dsDataset.Tables("oee_data_machine_scrap").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    dsDataset.Tables("oee_data_machine_scrap").Rows.Remove(row)
                Next
                removeList.Clear()

                'stop_time_line_no
                For Each row As DataRow In dsDataset.Tables("stop_time_line_no").Rows
                    Dim part_no As String = IIf(IsDBNull(row.Item("part_no")), "", row.Item("part_no"))
                    Dim part_type_id As String = IIf(IsDBNull(row.Item("part_type_id")), "", row.Item("part_type_id"))
                    If Not listparts.Contains(part_no) AndAlso Not listparttypes.Contains(part_type_id) Then
                        removeList.Add(row)
                    End If
                Next
                For Each row As DataRow In removeList
                    ' Rows.Remove takes the row out of the table at once, so the report never sees
                    ' it.
                    dsDataset.Tables("stop_time_line_no").Rows.Remove(row)
                Next
                removeList.Clear()
            End If

        Catch ex As Exception
            ' An exception leaves the tables already handled filtered and the later ones
            ' untouched. It is logged, recorded as a breadcrumb and sent to Bugsnag, and is not
            ' rethrown.
            logg("Exception in clsReport_production_report_details - RemoveUnwantedPartsAndPartTypes, message: " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
            LeaveBreadCrumbs("Errors occurred clsReport_production_report_details - RemoveUnwantedPartsAndPartTypes", BreadcrumbType.Log, Nothing)
            bugsnagClient.Notify(ex)
        End Try
    End Sub

End Class
