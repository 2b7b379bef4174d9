' Fetches planned orders for this machine from a collector over TCP and machine status from a web
' service, keeping the results in fields of the touch form. read_planned_orders_TCP splits a
' semicolon-separated reply into parallel 1-based p_ arrays, with eighteen reply fields per order.
' get_machine_status_WS asks the web service for status grouped by category, zone or department.
' When the first row's p_order differs from last_known_porder, it re-reads the running orders and
' stores the new order number. Both methods log errors instead of rethrowing them.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports eltevik
Imports System.IO.Ports
Imports DevExpress.Spreadsheet
Imports Microsoft.VisualBasic.PowerPacks
Imports DevExpress.XtraPivotGrid
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Order number seen on the last status call; it starts at 0 and is set to -1 when the service
    ''' returns a null p_order, and any different p_order triggers a re-read of running orders.
    ''' </summary>
    Private last_known_porder As Integer
    Private Const WM_SETREDRAW As Integer = &HB&
    ''' <summary>
    ''' Department, zone and category values; get_machine_status_WS sends one of them as the group
    ''' value, chosen by strDefaultGroupBy.
    ''' </summary>
    Public strDepartment As String
    Private strZone As String
    Private strCategory As String
    ''' <summary>
    ''' When this is "active", every status call forces a buffer reset on the web service.
    ''' </summary>
    Private special_function283_status As String
    'r_*, running order.
    'p_*, planned orders
    Private p_cardno As String(), p_part_no As String(), p_part_description As String()
    Private p_planned_ctime As Double(), p_porder As String(), p_part As String()
    Private p_planqty As Double(), p_runqty As Double(), p_scrapqty As Double(), p_remainingqty As Double()
    Private p_shortmaterial As Integer(), p_start_date As String(), p_end_date As String()
    Private p_insatser As Double(), p_planned_setup_time As Double(), p_capacity_factor As Double()
    Private p_op_number As Integer()
    Private p_max_op_qty As Double()
    ''' <summary>
    ''' Sends "planned orders;&lt;machine id&gt;;" to the collector and rebuilds every p_ array from
    ''' the reply; a reply of "error", or one that splits to no more than one element, leaves the
    ''' arrays untouched.
    ''' </summary>
    Private Sub read_planned_orders_TCP()

        Dim strline As String
        Dim intNo_of_records As Integer
        Dim intLoop_i1 As Integer
        Dim intTemp1 As Integer
        intNo_of_records = 0
        intTemp1 = 0
        Try
            strline = "planned orders;" + modShared.strMachine_id + ";"
            Dim strHostname As String
            strHostname = System.Net.Dns.GetHostName()
            Dim strIP_Addres As String
            strIP_Addres = System.Net.Dns.GetHostEntry(strHostname).AddressList.GetValue(0).ToString

            Dim str_result As String
            str_result = TCPServer.TCPStatus(modShared.strIP_fensavo_collector, strline)

            If str_result <> "error" Then
                Dim array_reply() As String
                array_reply = divide(str_result, ";")
                ' UBound gives the last index of the split reply, not the element count.
                intNo_of_records = UBound(array_reply)
                If intNo_of_records > 0 Then
                    empty_planned_orders_array()
                    ' Each array gets UBound + 1 slots, far more than the number of orders, so
                    ' every 1-based order index fits.
                    ReDim p_cardno(intNo_of_records)
                    ReDim p_part_no(intNo_of_records)
                    ReDim p_part_description(intNo_of_records)
                    ReDim p_planned_ctime(intNo_of_records)
                    ReDim p_porder(intNo_of_records)
                    ReDim p_part(intNo_of_records)
                    ReDim p_planqty(intNo_of_records)
                    ReDim p_runqty(intNo_of_records)
                    ReDim p_scrapqty(intNo_of_records)
                    ReDim p_remainingqty(intNo_of_records)
                    ReDim p_shortmaterial(intNo_of_records)
                    ReDim p_start_date(intNo_of_records)
                    ReDim p_end_date(intNo_of_records)
                    ReDim p_insatser(intNo_of_records)
                    ReDim p_planned_setup_time(intNo_of_records)
                    ReDim p_capacity_factor(intNo_of_records)
                    ReDim p_op_number(intNo_of_records)
                    ReDim p_max_op_qty(intNo_of_records)
                    'dimensionate the arrays.
                    intNo_of_records = CInt((intNo_of_records / (15 + 3)) - 1)
                    For intLoop_i1 = 0 To intNo_of_records
                        ' The arrays are 1-based, so slot 0 is never filled. Every field of order
                        ' k is read at 18 * k plus its own offset.
                        p_porder(intLoop_i1 + 1) = array_reply(0 + intTemp1) 'p_porder
                        p_cardno(intLoop_i1 + 1) = array_reply(1 + intTemp1) 'user-card-no
                        p_part_no(intLoop_i1 + 1) = array_reply(2 + intTemp1)
                        p_part_description(intLoop_i1 + 1) = array_reply(3 + intTemp1)
                        ' A non-numeric value in a numeric field falls back to 0, so one bad value
                        ' does not abort the whole read.
                        If IsNumeric(array_reply(4 + intTemp1)) Then
                            p_planned_ctime(intLoop_i1 + 1) = CDbl(array_reply(4 + intTemp1))
                        Else
                            p_planned_ctime(intLoop_i1 + 1) = 0
                        End If
                        p_part(intLoop_i1 + 1) = array_reply(5 + intTemp1)
                        If IsNumeric(array_reply(6 + intTemp1)) Then
                            p_planqty(intLoop_i1 + 1) = CDbl(array_reply(6 + intTemp1))
                        Else
                            p_planqty(intLoop_i1 + 1) = 0
                        End If

                        If IsNumeric(array_reply(7 + intTemp1)) Then
                            p_runqty(intLoop_i1 + 1) = CDbl(array_reply(7 + intTemp1))
                        Else
                            p_runqty(intLoop_i1 + 1) = 0
                        End If

                        If IsNumeric(array_reply(8 + intTemp1)) Then
                            p_scrapqty(intLoop_i1 + 1) = CDbl(array_reply(8 + intTemp1))
                        Else
                            p_scrapqty(intLoop_i1 + 1) = 0
                        End If

                        If IsNumeric(array_reply(9 + intTemp1)) Then
                            p_remainingqty(intLoop_i1 + 1) = CDbl(array_reply(9 + intTemp1))
                        Else
                            p_remainingqty(intLoop_i1 + 1) = 0
                        End If

                        p_start_date(intLoop_i1 + 1) = array_reply(10 + intTemp1)

                        If IsNumeric(array_reply(11 + intTemp1)) Then
                            p_shortmaterial(intLoop_i1 + 1) = CInt(array_reply(11 + intTemp1))
                        Else
                            p_shortmaterial(intLoop_i1 + 1) = 0
                        End If
                        p_end_date(intLoop_i1 + 1) = array_reply(12 + intTemp1)

                        If IsNumeric(array_reply(13 + intTemp1)) Then
                            p_insatser(intLoop_i1 + 1) = CDbl(array_reply(13 + intTemp1))
                        Else
                            ' Unlike the other numeric fields, a non-numeric insatser value
                            ' defaults to 1 rather than 0.
                            p_insatser(intLoop_i1 + 1) = 1
                        End If

                        If IsNumeric(array_reply(14 + intTemp1)) Then
                            p_planned_setup_time(intLoop_i1 + 1) = CDbl(array_reply(14 + intTemp1))
                        Else
                            p_planned_setup_time(intLoop_i1 + 1) = 0
                        End If

                        If IsNumeric(array_reply(15 + intTemp1)) Then
                            p_capacity_factor(intLoop_i1 + 1) = CDbl(array_reply(15 + intTemp1))
                        Else
                            p_capacity_factor(intLoop_i1 + 1) = 0
                        End If

                        If IsNumeric(array_reply(16 + intTemp1)) Then
                            p_op_number(intLoop_i1 + 1) = CInt(array_reply(16 + intTemp1))
                        Else
                            p_op_number(intLoop_i1 + 1) = 0
                        End If

                        If IsNumeric(array_reply(17 + intTemp1)) Then
                            p_max_op_qty(intLoop_i1 + 1) = CDbl(array_reply(17 + intTemp1))
                        Else
                            p_max_op_qty(intLoop_i1 + 1) = 0
                        End If

                        ' Moves to the first field of the next order.
                        intTemp1 = intTemp1 + 18
                    Next intLoop_i1

                End If
            End If

        Catch ex As Exception
            ' Any exception, such as an index past the end of the reply, is logged here, and the
            ' arrays keep whatever was written before it.
            modShared.logg("Error read_planned_orders_TCP(), " + ex.ToString, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Gets the machine status DataSet from the web service and refreshes the running orders when
    ''' the running order has changed; bolForce_buffer_reset asks the service to reset its buffer
    ''' and is forced on by special_function283_status.
    ''' </summary>
    Private Function get_machine_status_WS(Optional bolForce_buffer_reset As Boolean = False) As DataSet
        Dim ds As New DataSet
        ' This local string shadows the class's p_cardno array and holds the group value, not a
        ' card number; the local r_cardno likewise shadows the field, which is why the field is
        ' read through Me.
        Dim p_cardno As String
        Dim r_cardno As String = ""
        Dim str_progress As String = "0"
        Dim dateNow As Date = Now
        Try
            ' Takes the running order's card number from slot 1 of the field array; if the array
            ' has no slot 1, the index throws and the catch leaves an empty card number.
            If Not IsNothing(Me.r_cardno) Then r_cardno = IIf(Not IsNothing(Me.r_cardno), Me.r_cardno(1), "")
        Catch ex As Exception
            r_cardno = ""
            modShared.logg("Errors occurred in get_machine_status_WS, message : " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Try

            ' str_progress records the last stage reached and is appended to the error log.
            str_progress = "1"
            ' With a proxy configured, objws is replaced before each call.
            If modShared.BolProxy = True Then objws = webservicelocal_proxy()

            ' Upper-casing makes the match case-insensitive: "Kategori" sends strCategory, "zon"
            ' sends strZone, and any other setting sends strDepartment.
            p_cardno = IIf(UCase(modShared.strDefaultGroupBy) = "KATEGORI", strCategory,
                                    IIf(UCase(modShared.strDefaultGroupBy) = "ZON", strZone, strDepartment))
            If special_function283_status = "active" Then bolForce_buffer_reset = True

            ds = objws.fensavo_get_machine_status_20_0_12(StrCompany_id, StrCompany_key,
                                                           strMachine_id, modShared.strDefaultGroupBy, p_cardno,
                                                           r_cardno, bolForce_buffer_reset)

            str_progress = "2"
            convertFromLocalToDBTime(ds)

            str_progress = "3"
            If ds_is_valid(ds) Then

                str_progress = "4"
                ' The first row's p_order is compared as text with the last known order number,
                ' and the running orders are re-read only when they differ, for example 1205 after
                ' 1204.
                If ds.Tables(0).Rows(0).Item("p_order").ToString <> last_known_porder.ToString Then
                    str_progress = "5"
                    Dim dummy1 As Integer = 0
                    ' dummy1 only fills the first parameter of read_running_orders; it is not read
                    ' afterwards.
                    Call read_running_orders(dummy1, False)
                    ' A null p_order is stored as -1.
                    last_known_porder = IIf(IsDBNull(ds.Tables(0).Rows(0).Item("p_order")), -1, ds.Tables(0).Rows(0).Item("p_order"))
                End If
            End If

        Catch ex As Exception
            logg("Error get_machine_status(), " + ex.ToString + vbCrLf + "Progress:" + str_progress, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        Dim datenow2 As Date = Now
        ' Returned even after an error: the fresh empty DataSet if the service call itself threw,
        ' otherwise whatever the service returned.
        Return ds
    End Function


End Class
