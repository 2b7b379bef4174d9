Option Explicit On
Imports OpcLabs.EasyOpc.DataAccess
Imports dotnetCHARTING
Imports dratenex.clsGlobal
Imports dratenex.modShared
Imports System.Data.SqlClient
Imports System.Threading
Imports Advantech.Adam
Imports System.IO.Ports
Imports DevExpress.XtraGrid.Columns
Imports dotnetCHARTING.XYChart
Imports DevExpress.XtraPivotGrid.PivotGridSummaryDataSource
Imports System.Web
Imports Newtonsoft
Imports DorvaRio.FensavoService
Imports DorvaRio
Imports DevExpress.XtraReports.UI
Imports System.Threading.Thread
Imports System.Web.Services
Imports System.IO
Imports System.Runtime.Remoting
Partial Public Class frmCounters
  Inherits System.Windows.Forms.Form

  '-- Variables to store opc-information read from table tool_attribute, beit from other form ....

  Private Sub frmCounters_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    '-- Load form to define counter-values inputted, displayed and transmitted for multy coil machines.
    '-- - shelve/misplacement counterobjects per coil
    '-- - order qty per coil.

    frmetouch.bolSF67_form_is_showing = True

    Dim stpCoils_int As Integer = 0
    Try

      ' Companies 1001 and 1002 take counts from the test file instead of the OPC server, and the
      ' debug box is shown for them.
      If StrCompany_id = "1001" Or StrCompany_id = "1002" Then ' Belleren
        read_belleren_test_data()
        gpbDebug.Visible = True
      Else
        gpbDebug.Visible = False
      End If
      '-- Clear dataentry area
      empty_screen()

      '-- Get presetting like 'ochs_tool_no_of_coils' AND physical counter opc-items via table 'opc_line_ini' AND storage_id
      read_coil_ini()

      '-- translate form
      translate_form()

      '-- Initialize the arraylist which will contain values for each coil
      Do While stpCoils_int < 6
        ' Six coils are created (0 to 5), but only coils 1 to 5 are read, counted and stored.
        Dim C As New clsCoil With {.CoilNumber = stpCoils_int}
        arlCoils.Add(C)
        stpCoils_int += 1
      Loop

      '-- Initialize coil-work_order array
      init_coil_arraylist(arlCoils)


      '-- Read the actual active workorder_no per coil
      read_startup_values()

      '-- Read the actual qty per workorder_no per coil
      read_startup_wo_qty_values()

      '-- administrative tables
      table_maintenance()

      '-- 2) create records for the form in table object_coil if not present yet.
      If Not create_standard_records() Then
        ' Aborts the remaining steps, so no physical counters are read during this load.
        Throw New System.Exception("Could not create standard records, form-initialization aborted.")
      End If

      '-- Read physical counters
      read_physical_counter_values()

      '-- Update physical counters to SQL database
      update_counter_values()

    Catch ex As System.Exception
      logg("Errors occurred in frmCounters_load, message : " & ex.Message)
    End Try

    '-- Start timers.
    tmrSave_values.Enabled = True
    ' These are outside the Try, so the timers start even when loading failed partway.
    tmrUpdate_counters.Enabled = True
    tmrRed_green_coil_state.Enabled = True

  End Sub

  ''' <summary>
  ''' Fills slots 1 to 5 of iTEST_Current_count, so that array needs at least six elements.
  ''' </summary>
  Private Sub read_belleren_test_data()
    '-- Read values with 1 extra zeroe which can be 1 appart at skip to next wo
    Dim fs As FileStream = Nothing
    Try
      Dim f As String = Directory.GetCurrentDirectory & "\belleren_test.txt"
      File.Exists(f)
      fs = New FileStream(f, FileMode.Open, FileAccess.Read)
      Dim sr As StreamReader = New StreamReader(fs)
      Dim l As Long
      l = sr.ReadLine
      ' Each line gets 1000 added, and a sum below 0 becomes 0. Example: "250" gives 1250, "-1500"
      ' gives 0. A missing file or non-numeric line aborts silently and leaves the remaining
      ' counts unchanged.
      iTEST_Current_count(1) = IIf(l + 1000 < 0, 0, l + 1000)
      l = sr.ReadLine
      iTEST_Current_count(2) = IIf(l + 1000 < 0, 0, l + 1000)
      l = sr.ReadLine
      iTEST_Current_count(3) = IIf(l + 1000 < 0, 0, l + 1000)
      l = sr.ReadLine
      iTEST_Current_count(4) = IIf(l + 1000 < 0, 0, l + 1000)
      l = sr.ReadLine
      iTEST_Current_count(5) = IIf(l + 1000 < 0, 0, l + 1000)
      fs.Close()
      fs.Dispose()
    Catch ex As System.Exception
    Finally
      If fs IsNot Nothing Then fs.Close()
    End Try
  End Sub

  Private Sub init_coil_arraylist(ByRef coils As ArrayList)

    Dim ds As New DataSet
    Dim sqlstring As String
    Try
      '-- Load values
      sqlstring = "select isnull(coil_wo_1, 0) coil_work_order_no_1, " _
        & "isnull(coil_wo_2, 0) coil_work_order_no_2, "
      sqlstring &= " isnull(coil_wo_3, 0) coil_work_order_no_3, " _
        & "isnull(coil_wo_4, 0) coil_work_order_no_4, "
      sqlstring = sqlstring & " isnull(coil_wo_5, 0) coil_work_order_no_5 " _
        & " from object_coils where company_id = '" & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id"

      ' Only the first row is used. If this machine has no object_coils row yet, Rows(0) throws,
      ' the error is logged, and the coils keep their default work orders.
      ds = fensavo_execsql_ds(sqlstring, connection_string, "init_coil_arraylist", "NewDataTable", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))})
      '-- Reset members a-tll 
      coils(1).CoilWorkOrder = ds.Tables(0).Rows(0).Item("coil_work_order_no_1")
      coils(2).CoilWorkOrder = ds.Tables(0).Rows(0).Item("coil_work_order_no_2")
      coils(3).CoilWorkOrder = ds.Tables(0).Rows(0).Item("coil_work_order_no_3")
      coils(4).CoilWorkOrder = ds.Tables(0).Rows(0).Item("coil_work_order_no_4")
      coils(5).CoilWorkOrder = ds.Tables(0).Rows(0).Item("coil_work_order_no_5")
    Catch ex As System.Exception
      logg("Errors occurred in init_coil_arraylist, message : " & ex.Message)
    End Try

  End Sub

  Private Function update_counter_values() As Boolean
    '-- A function that splits new productioncount into desired order quantity's

    Dim records_updated As Integer
    Dim thisCoil As New clsCoil
    Try

      records_updated = 0

      '-- just in case, validate coilWorkorder < 0 (i.e. -1 for no attached workorder) => no work-order
      For Each thisCoil In arlCoils
        If thisCoil.CoilWorkOrder >= 0 _
            And thisCoil.LastKnownCoilCounter >= 0.0 Then

          '-- at least needs workorder and counter to proceed.
          '-- get NEW amount for wo_qty = OldValue + NewCount, also record_no_to_update
          '-- and newcount is (Current counter value - last knownCoilCounter).
          thisCoil.CoilWorkOrderCounter = thisCoil.CoilCounter - thisCoil.LastKnownCoilCounter
          ' Clamped to 0 so a counter that restarts or drops back never subtracts from a work
          ' order.
          If thisCoil.CoilWorkOrderCounter < 0.0 Then thisCoil.CoilWorkOrderCounter = 0.0

          '-- Now split up this counter over the total amount of objects being processed (i.e. produced).
          '-- iWorkorder_counter_values = new amount_to_be_produced   times recalc-factor
          If thisCoil.CoilWorkOrderCounter < 100000000 Then '-- filter unreasonable produced counts
            ' CoilWorkOrder is used directly as the index into both arrays, so every attached work
            ' order number must fall within their bounds. Work order 0 passes the check above and
            ' is counted into slot 0.
            iWorkorder_counter_values(thisCoil.CoilWorkOrder) = iWorkorder_counter_values(thisCoil.CoilWorkOrder) + _
                   thisCoil.CoilWorkOrderCounter * dblRecalc_factor(thisCoil.CoilWorkOrder)
          Else
            logg("Unreasonable high count since single update : " & thisCoil.CoilWorkOrderCounter & ", skipping this update awaiting next ...")
          End If

        End If
        ' Counted for every coil, including coils skipped above.
        records_updated += 1

      Next

      '-- Save new amounts if required
      If bolSave_needed Then
        save_counter_values()
      End If
    Catch ex As System.Exception
      logg("Errors occurred in update_physical_counter_values, message : " & ex.Message)
    End Try
    ' Returns True even when an exception was caught and logged.
    Return True

  End Function

  Private Function create_standard_records() As Boolean
    '-- Create a record in table object_coils for each coil if not exists yet.
    Dim sqlstring As String = ""
    Try
      ' At most one row per machine of the company, not one per coil. The "if not exists" guard
      ' makes repeated loads harmless.
      sqlstring = "if not exists(select 1 from object_coils where company_id = '" _
            & Replace(StrCompany_id, "'", "''") & "' and machine_id = @machine_id) begin insert into object_coils(company_id, machine_id) select '" _
            & Replace(StrCompany_id, "'", "''") & "', '" & Replace(machine_id, "'", "''") & "' end"
      Fensavo_ExecSql_NoReturn(sqlstring, connection_string, "create_standard_records", 15, {New SqlClient.SqlParameter("@machine_id", If(strMachine_id, ""))})
      Return True
    Catch ex As System.Exception
      logg("Errors occurred in create_standard_records, message : " & ex.Message)
      Return False
    End Try

  End Function

  Private Sub read_physical_counter_values()
    '-- Reset arlCoils item's last_known_coilcounter value.
    '-- Read the actual values of the physical counters.
    '-- Finally refresh the coil-objects

    Dim counter_values_ds As New DataSet
    Dim coil_counter_values() As String
    ReDim coil_counter_values(5)

    Dim dav As New OpcLabs.EasyOpc.DataAccess.DAVtq
    Dim x As System.Exception
    Dim strError_str As String

    Try
      '-- reset values
      If arlCoils.Item(1).coilcounter <> 0 Then
        arlCoils.Item(1).LastKnownCoilCounter = arlCoils.Item(1).coilcounter
        arlCoils.Item(2).LastKnownCoilCounter = arlCoils.Item(2).coilcounter
        arlCoils.Item(3).LastKnownCoilCounter = arlCoils.Item(3).coilcounter
        arlCoils.Item(4).LastKnownCoilCounter = arlCoils.Item(4).coilcounter
        arlCoils.Item(5).LastKnownCoilCounter = arlCoils.Item(5).coilcounter '
      End If

      '-- Read physical values onto this object
      If StrCompany_id <> "1001" And StrCompany_id <> "1002" Then ' Belleren

        coil_counter_values(1) = ReadOpcValue("", strOpc_server_name, stropc_item1).ToString()
        coil_counter_values(1) = IIf(verify_read_value(coil_counter_values(1)), _
                                 coil_counter_values(1), arlCoils.Item(1).coilcounter)
        coil_counter_values(2) = ReadOpcValue("", strOpc_server_name, stropc_item2).ToString()
        coil_counter_values(2) = IIf(verify_read_value(coil_counter_values(2)), _
                                 coil_counter_values(2), arlCoils.Item(2).coilcounter)
        coil_counter_values(3) = ReadOpcValue("", strOpc_server_name, stropc_item3).ToString()
        coil_counter_values(3) = IIf(verify_read_value(coil_counter_values(3)), _
                                 coil_counter_values(3), arlCoils.Item(3).coilcounter)
        coil_counter_values(4) = ReadOpcValue("", strOpc_server_name, stropc_item4).ToString()
        coil_counter_values(4) = IIf(verify_read_value(coil_counter_values(4)), _
                                 coil_counter_values(4), arlCoils.Item(4).coilcounter)
        coil_counter_values(5) = ReadOpcValue("", strOpc_server_name, stropc_item5).ToString()
        coil_counter_values(5) = IIf(verify_read_value(coil_counter_values(5)), _
                                 coil_counter_values(5), arlCoils.Item(5).coilcounter)
      Else
        coil_counter_values(1) = CStr(get_new_value(1))
        coil_counter_values(2) = CStr(get_new_value(2))
        coil_counter_values(3) = CStr(get_new_value(3))
        coil_counter_values(4) = CStr(get_new_value(4))
        coil_counter_values(5) = CStr(get_new_value(5))
      End If

      '-- Alter coilcounters
      arlCoils.Item(1).coilcounter = IIf(verify_read_value(coil_counter_values(1)), _
                               coil_counter_values(1), arlCoils.Item(1).coilcounter)
      arlCoils.Item(2).coilcounter = IIf(verify_read_value(coil_counter_values(2)), _
                               coil_counter_values(2), arlCoils.Item(2).coilcounter)
      arlCoils.Item(3).coilcounter = IIf(verify_read_value(coil_counter_values(3)), _
                               coil_counter_values(3), arlCoils.Item(3).coilcounter)
      arlCoils.Item(4).coilcounter = IIf(verify_read_value(coil_counter_values(4)), _
                               coil_counter_values(4), arlCoils.Item(4).coilcounter)
      arlCoils.Item(5).coilcounter = IIf(verify_read_value(coil_counter_values(5)), _
                               coil_counter_values(5), arlCoils.Item(5).coilcounter)

    Catch ex1 As System.Exception
      x = ex1
      Dim thislevel As Integer = 0
      ' Logs at most five levels of inner exceptions.
      While Not x Is Nothing And thislevel < 5
        strError_str = strError_str & x.ToString() & vbCrLf & "-*-*-" & vbCrLf
        x = x.InnerException
        thislevel = thislevel + 1
      End While
      logg("Errors occurred in get_physical_counter_values, " & vbCrLf & _
                 "Exception info : " & vbCrLf & strError_str)
    End Try

  End Sub

  Protected Function ReadOpcValue(ByVal machineName As String, ByVal serverClass As String, ByVal itemId As String) As Object
    Return Nothing
  End Function

  Private Function get_new_value(ByVal iCoil_no As Integer) As Long
    '-- Used at multicoil belleren machine

    Dim l As Long
    Try
      ' An index outside iTEST_Current_count returns 0. Assigning the Double to a Long rounds it
      ' to the nearest whole number.
      l = iTEST_Current_count(iCoil_no)
    Catch ex As System.Exception
    End Try
    Return l

  End Function
  Private Function verify_read_value(ByRef strValue_to_verify As String) As Boolean
    '-- Used at multicoil machines when reading opc values
    '-- Function must return false if testvalue is :
    '-- nope : not numeric
    '-- negative : < 0

    Dim bolReturn_value As Boolean = False
    Dim strMessage As String = ""
    Try
      strMessage = "verify_read_value found invalid string : [" & strValue_to_verify & "], no number."
      If Not IsNumeric(strValue_to_verify) Then
        logg("frmCounters, verify_read_value : " & strMessage)
        Return bolReturn_value
      End If
      '-- Unreasonable high number
      strMessage = "verify_read_value found invalid string : [" & strValue_to_verify & "], unreasonable high number."
      ' Reads above 10000000000 are rejected and the caller keeps the previous coil counter.
      If CDbl(strValue_to_verify) > 10000000000 Then
        logg("frmCounters, verify_read_value : " & strMessage)
        Return bolReturn_value
      End If

      '-- Negative number
      strMessage = "verify_read_value found invalid string : [" & strValue_to_verify & "], negative number."
      ' A negative read is not rejected: the ByRef argument is overwritten with 0 and True is
      ' returned, so the caller stores 0 as the counter.
      If CDbl(strValue_to_verify) < 0.0 Then
        strValue_to_verify = 0
        logg("frmCounters, verify_read_value : " & strMessage)
        Return True
      End If

      bolReturn_value = True

    Catch ex As System.Exception
      '-- verification went wrong somewhere so return value is exception-result i.e. not ok.
      logg("Errors occurred in verify_read_value, error " & vbCrLf & strMessage & vbCrLf & " message : " & ex.Message)
      bolReturn_value = False
    End Try

    Return bolReturn_value

  End Function

End Class
