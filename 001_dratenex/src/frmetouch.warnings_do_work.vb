' Recomputes the form's warning flags and counts on the bgwWarnings background worker, holding
' ReadRunningOrderSyncLock for the whole pass. Each check runs only when its special function
' status string equals exactly "active". Many checks call web service methods on objws. Results
' are stored in form fields rather than returned through the DoWork event arguments. strMessage
' records the section being worked on, so the error log can name it; an exception skips all checks
' after the failing one.
Imports System.ComponentModel
Imports System.Drawing
Imports Advantech.Adam

Imports Newtonsoft
Imports Newtonsoft.Json

Imports System.Data.SqlClient

Imports DevExpress.XtraEditors.Controls
Imports System.Net.Mail
Imports DevExpress.XtraCharts
Imports System.Deployment.Application
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.Drawing.Printing
Imports System.Web.Services.Protocols
Imports OpcLabs.EasyOpc.DataAccess
Imports DevExpress.XtraCharts.Native
Imports System.Web.Script.Serialization
Imports System.Runtime.InteropServices

Partial Public Class frmetouch
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' Becomes True only when special function 330 is active and intShift is negative.
  ''' </summary>
  Private bolSF330_warning As Boolean
  Private bolbgwLogging As Boolean

  ''' <summary>
  ''' The lock object for the DoWork pass. Other code that locks the same object waits until every
  ''' check below has finished.
  ''' </summary>
  Private ReadRunningOrderSyncLock As Object

  Public bolSF244_show_warning As Boolean

  Private intSF171_number_of_materials As Integer

  Private bolSF173 As Boolean

  ''' <summary>
  ''' Holds text from tlFensavo.Tl when the order's article has no EAN; otherwise it is empty.
  ''' </summary>
  Public strSF14_warning As String

  Private bolSF40_show_warning As Boolean

  Private colSF30_background_color As Color

  Public dsSF119_machine_stopped As DataSet

  Public iIA_to_perform As Integer

  Public iSF136_friend_in_setup As Integer

  Public bolWarn_consumption_tool_change As Boolean

  Public bolSF30_order_done_Status As Boolean

#Region "Variables bgwWarnings"
  Private strWarning As String
  Private intShift As Integer

  ''' <summary>
  ''' Each check compares these strings with "active", and the comparison is case-sensitive, so any
  ''' other value disables that check.
  ''' </summary>
  Private special_function14_status As String
  Private special_function18_status As String
  Private special_function30_status As String
  Private special_function32_status As String
  Private special_function40_status As String
  Private special_function119_status As String
  Private special_function136_status As String
  Private special_function166_status As String
  Private special_function171_status As String
  Private special_function173_status As String
  Private special_function244_status As String
  Private special_function330_status As String

  ''' <summary>
  ''' Only element 1 is read here. It goes through CBool, so it must hold a boolean-convertible
  ''' value such as "True" or "False".
  ''' </summary>
  Public r_traceability_done() As String 'to used with the consumption location and to scan the log-document

#End Region
#Region "bgwWarnings : background worker"


  Private Sub bgwWarnings_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwWarnings.DoWork
    SyncLock ReadRunningOrderSyncLock


      ' strMessage starts empty, so an error in the SF330, SF14, SF171 or SF173 checks is logged
      ' with an empty section label.
      strWarning = ""
      Dim strMessage As String = ""
      If bolbgwLogging = True Then logg("***bgwWarnings_DoWork, doWork, start")
      Try


#Region "special_function330 check"
        ' For example, intShift = -1 gives True, while 0 or 2 give False.
        If special_function330_status = "active" Then
          If intShift < 0 Then bolSF330_warning = True Else bolSF330_warning = False
        Else
          bolSF330_warning = False
        End If
#End Region

        If special_function14_status = "active" Then
          Dim dsEan_check As DataSet = New DataSet
          Dim strOrder As String
          If Not IsDBNull(r_porder(1)) Then strOrder = r_porder(1)
          dsEan_check = objws.Get_barcode_Info_Monitor(StrCompany_id, StrCompany_key, strOrder) 'get the article information
          ' If the dataset is not valid, strSF14_warning keeps the value from the previous run.
          If ds_is_valid(dsEan_check) Then
            ' A DBNull, empty or whitespace-only art_ean all count as a missing EAN.
            If Trim(IIf(IsDBNull(dsEan_check.Tables(0).Rows(0)("art_ean")), "", dsEan_check.Tables(0).Rows(0)("art_ean"))) = "" Then 'set the warning
              strSF14_warning = tlFensavo.Tl(4117) 'speciaal delivery, geen standaard order
            Else
              strSF14_warning = ""
            End If
          End If
        Else
          strSF14_warning = ""
        End If

        'Warning the operator if not all materials have been consumed for the work order
        If special_function171_status = "active" And special_function166_status = "active" Then
          intSF171_number_of_materials = get_SF171_material_bundle_count()
        Else
          intSF171_number_of_materials = 0
        End If

        bolSF173 = False
        If special_function173_status = "active" Then
          ' The flag is set only for a stopped machine (status "S") whose stop reason is still
          ' "-".
          If m_status = "S" And strCurrent_stop_reason = "-" Then bolSF173 = True
        Else
          bolSF173 = False
        End If

#Region "special_function119  machine stopped during an order"
        strMessage = "Prio 10"
        ' While the machine is running, the dataset is not refreshed and keeps its last value.
        If bolMachine_running = False And special_function119_status = "active" Then
          dsSF119_machine_stopped = Nothing
          dsSF119_machine_stopped = objws.fensavo_SF119_machine_stopped_warning(StrCompany_id, StrCompany_key, strMachine_id)
        End If
#End Region

#Region "special_function136 special actions"
        'The 2nd machine operator dont get a 2nd click up button  message
        strMessage = "Prio 20"
        If special_function136_status = "active" Then
          ' -2 is assigned before the call, so if the service call throws, the field stays -2.
          iSF136_friend_in_setup = -2
          iSF136_friend_in_setup = objws.fensavo_check_friend_in_setup(StrCompany_id, StrCompany_key, strMachine_id)
        End If

        ' Both counters are zeroed on every pass, even when special function 32 is inactive.
        iIA_to_perform = 0 'default value, to see that maybe something went wrong
        iIa_warning_count = 0

#End Region

#Region "special_function32  : Informer Actie Stappen"
        strMessage = "Prio 30"
        If special_function32_status = "active" Then  'Heeft deze machine heeft informeer actie stappen
          ' The username is set to the machine id before the count is fetched.
          usFensavo.Username = strMachine_id
          iIA_to_perform = get_own_ia_count()
        End If
#End Region

#Region "Start control consumption_tool "
        strMessage = "Prio 40"
        'check if tool need a replacement when the order is done
        If bolConsumption_tool = True And m_status = "R" Then
          ' Cleared first, so a failing service call leaves no warning set.
          bolWarn_consumption_tool_change = False 'value to zero, no warning
          bolWarn_consumption_tool_change = objws.fensavo_get_consumption_tool_change_status(StrCompany_id, StrCompany_key, strMachine_id)
        End If
#End Region

#Region "special_function30  check if last part is done from latest order"
        strMessage = "Prio 50"
        If special_function30_status = "active" Then
          If IsNothing(r_planqty) = False Then 'no data to check yet , 
            Dim ds_order_done As DataSet = New DataSet
            ' Reset before the call, so an invalid dataset or an exception leaves the status
            ' False.
            bolSF30_order_done_Status = False 'default value
            ds_order_done = objws.fensavo_get_order_done_status_16_1_12(StrCompany_id, StrCompany_key, strMachine_id)
            If ds_is_valid(ds_order_done) = True Then
              If ds_order_done.Tables(0).Rows(0).Item("update_status_block") = "1" Then bolSF30_order_done_Status = True
              ' IIf evaluates both branches, so choose_chart_color runs twice. When it returns
              ' Color.Empty, Firebrick is used instead.
              colSF30_background_color = IIf(choose_chart_color(ds_order_done.Tables(0).Rows(0).Item("color")) <> Color.Empty, choose_chart_color(ds_order_done.Tables(0).Rows(0).Item("color")), Color.Firebrick)
            End If
          End If
        End If
#End Region


#Region "Special function 18 and shift control"
        strMessage = "Prio 60"
        bolSF40_show_warning = False
        ' Any non-zero shift triggers the warning, for example -1 as well as 1.
        If special_function18_status = "active" And special_function40_status = "active" And intShift <> 0 Then
          bolSF40_show_warning = True
        End If
#End Region
#Region "Special function 244 traceability document to do"
        strMessage = "Prio 70"
        bolSF244_show_warning = False

        If special_function244_status = "active" Then
          If IsNothing(r_porder) = False Then  'no data to check yet , 
            ' For example, "False" in element 1 raises the warning, while "True" leaves it off.
            If CBool(r_traceability_done(1)) = False Then
              bolSF244_show_warning = True 'the document is not scanned
            End If
            'If alle documenst scanned,  maar nog vorige waarschuwing
            If bolSF244_show_warning = False And strWarning = "SF244" Then strWarning = ""
          End If
        End If
#End Region
      Catch ex As Exception
        ' The section label shows the last Prio marker reached before the exception.
        logg("Errors occurred in bgwWarnings, routine DoWork, section [" & strMessage & "], message : " & ex.Message)
      End Try

    End SyncLock

    ' This log line is written after the lock is released.
    If bolbgwLogging = True Then logg("***bgwWarnings_DoWork, doWork, stop")

  End Sub

#End Region
End Class
