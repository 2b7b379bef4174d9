' Runs background and event work for the attention form. One background worker forces a garbage
' collection and logs how much private memory it freed. Another signs the application in through
' the web service. A timer-driven worker asks the service whether a newer version exists and
' starts the loader if one does. A click handler shared by every setup-report panel and label
' works out the row from the control's name and shows that row's order details in a message box.
' These members share form-level state: the service object, the company id and key, and the
' machine id.
Imports System.IO

Imports dratenex.dorvario
Imports dratenex.machine_functions

Imports OpcLabs.EasyOpc.DataAccess

Imports System.ComponentModel
Imports System.Threading

Imports DevExpress.XtraEditors

Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Card
Imports System.Net.Mail
Imports DevExpress.Utils


Partial Public Class frmAttention
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Measures the process's private memory before and after GC.Collect and logs the difference.
    ''' For example, 50,000,000 bytes before and 48,000,000 after gives a gain of 2,000,000 bytes,
    ''' logged as 1953.125 kb and about 1.907 MB. The gain is negative if memory grew in between.
    ''' </summary>
    Private Sub bgwGarbage_collector_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwGarbage_collector.DoWork
        Dim lngMemory_stop As Long = 0
        Dim lngMemory_gain As Long = 0

        Try
            Dim dteStart As DateTime = Now()
            Dim lngMemory_start As Long = CLng(Process.GetCurrentProcess.PrivateMemorySize64)
            GC.Collect()
            lngMemory_stop = CLng(Process.GetCurrentProcess.PrivateMemorySize64)
            lngMemory_gain = lngMemory_start - lngMemory_stop
            Dim dteEnd As DateTime = Now()

            ' The machine id is prefixed in brackets only when it is non-empty. The "/" divisions
            ' produce Doubles, so the kb and MB figures carry fractions.
            Mem_logg(IIf(strMachine_id <> "", "[" & strMachine_id & "]", "") & "Memory garbage-collection started : " & dteStart.ToString & " and ended : " & dteEnd.ToString & " Memoryallocation gained : " & lngMemory_gain.ToString & " bytes. (" & lngMemory_gain / 1024 & " kb, " & lngMemory_gain / (1024 * 1024) & " MB, taking " & Math.Abs(DateDiff(DateInterval.Second, dteStart, dteEnd)) & " seconds.")
        Catch ex As Exception
            ' Only a fixed text is logged here; the exception's message is not included.
            Mem_logg("Failed getting memory usage in bgwGarbage_collector_DoWork")
        End Try

    End Sub

    ''' <summary>
    ''' One handler serves all 14 setup-report rows, and the row number comes from the trailing
    ''' digits of the clicked control's name.
    ''' </summary>
    Private Sub test(sender As Object, e As System.IO.FileSystemEventArgs) Handles pnlSetup_report_v2_10.Click, lbl_setup_report_v2_qty_10.Click, pnlSetup_report_v2_9.Click, pnlSetup_report_v2_8.Click, pnlSetup_report_v2_7.Click, pnlSetup_report_v2_6.Click, pnlSetup_report_v2_5.Click, pnlSetup_report_v2_4.Click, pnlSetup_report_v2_3.Click, pnlSetup_report_v2_2.Click, pnlSetup_report_v2_14.Click, pnlSetup_report_v2_13.Click, pnlSetup_report_v2_12.Click, pnlSetup_report_v2_11.Click, pnlSetup_report_v2_1.Click, lbl_setup_report_v2_rem_hours_10.Click, lbl_setup_report_v2_rem_hours_9.Click, lbl_setup_report_v2_rem_hours_8.Click, lbl_setup_report_v2_rem_hours_7.Click, lbl_setup_report_v2_rem_hours_6.Click, lbl_setup_report_v2_rem_hours_5.Click, lbl_setup_report_v2_rem_hours_4.Click, lbl_setup_report_v2_rem_hours_3.Click, lbl_setup_report_v2_rem_hours_2.Click, lbl_setup_report_v2_rem_hours_14.Click, lbl_setup_report_v2_rem_hours_13.Click, lbl_setup_report_v2_rem_hours_12.Click, lbl_setup_report_v2_rem_hours_11.Click, lbl_setup_report_v2_rem_hours_1.Click, lbl_setup_report_v2_qty_9.Click, lbl_setup_report_v2_qty_8.Click, lbl_setup_report_v2_qty_7.Click, lbl_setup_report_v2_qty_6.Click, lbl_setup_report_v2_qty_5.Click, lbl_setup_report_v2_qty_4.Click, lbl_setup_report_v2_qty_3.Click, lbl_setup_report_v2_qty_2.Click, lbl_setup_report_v2_qty_14.Click, lbl_setup_report_v2_qty_13.Click, lbl_setup_report_v2_qty_12.Click, lbl_setup_report_v2_qty_11.Click, lbl_setup_report_v2_qty_1.Click, lbl_setup_report_v2_part_9.Click, lbl_setup_report_v2_part_8.Click, lbl_setup_report_v2_part_7.Click, lbl_setup_report_v2_part_6.Click, lbl_setup_report_v2_part_5.Click, lbl_setup_report_v2_part_4.Click, lbl_setup_report_v2_part_3.Click, lbl_setup_report_v2_part_2.Click, lbl_setup_report_v2_part_14.Click, lbl_setup_report_v2_part_13.Click, lbl_setup_report_v2_part_12.Click, lbl_setup_report_v2_part_11.Click, lbl_setup_report_v2_part_10.Click, lbl_setup_report_v2_part_1.Click, lbl_setup_report_v2_next_part_9.Click, lbl_setup_report_v2_next_part_8.Click, lbl_setup_report_v2_next_part_7.Click, lbl_setup_report_v2_next_part_6.Click, lbl_setup_report_v2_next_part_5.Click, lbl_setup_report_v2_next_part_4.Click, lbl_setup_report_v2_next_part_3.Click, lbl_setup_report_v2_next_part_2.Click, lbl_setup_report_v2_next_part_14.Click, lbl_setup_report_v2_next_part_13.Click, lbl_setup_report_v2_next_part_12.Click, lbl_setup_report_v2_next_part_11.Click, lbl_setup_report_v2_next_part_10.Click, lbl_setup_report_v2_next_part_1.Click, lbl_setup_report_v2_margin_9.Click, lbl_setup_report_v2_margin_8.Click, lbl_setup_report_v2_margin_7.Click, lbl_setup_report_v2_margin_6.Click, lbl_setup_report_v2_margin_5.Click, lbl_setup_report_v2_margin_4.Click, lbl_setup_report_v2_margin_3.Click, lbl_setup_report_v2_margin_2.Click, lbl_setup_report_v2_margin_14.Click, lbl_setup_report_v2_margin_13.Click, lbl_setup_report_v2_margin_12.Click, lbl_setup_report_v2_margin_11.Click, lbl_setup_report_v2_margin_10.Click, lbl_setup_report_v2_margin_1.Click, lbl_setup_report_v2_machine_9.Click, lbl_setup_report_v2_machine_8.Click, lbl_setup_report_v2_machine_7.Click, lbl_setup_report_v2_machine_6.Click, lbl_setup_report_v2_machine_5.Click, lbl_setup_report_v2_machine_4.Click, lbl_setup_report_v2_machine_3.Click, lbl_setup_report_v2_machine_2.Click, lbl_setup_report_v2_machine_14.Click, lbl_setup_report_v2_machine_13.Click, lbl_setup_report_v2_machine_12.Click, lbl_setup_report_v2_machine_11.Click, lbl_setup_report_v2_machine_10.Click, lbl_setup_report_v2_machine_1.Click, lbl_setup_report_v2_calc_ready_9.Click, lbl_setup_report_v2_calc_ready_8.Click, lbl_setup_report_v2_calc_ready_7.Click, lbl_setup_report_v2_calc_ready_6.Click, lbl_setup_report_v2_calc_ready_5.Click, lbl_setup_report_v2_calc_ready_4.Click, lbl_setup_report_v2_calc_ready_3.Click, lbl_setup_report_v2_calc_ready_2.Click, lbl_setup_report_v2_calc_ready_14.Click, lbl_setup_report_v2_calc_ready_13.Click, lbl_setup_report_v2_calc_ready_12.Click, lbl_setup_report_v2_calc_ready_11.Click, lbl_setup_report_v2_calc_ready_10.Click, lbl_setup_report_v2_calc_ready_1.Click
        Dim dtsTransfer As New DataSet

        Dim strTemp As String = ""
        Dim strTooltip As String = ""

        Try
            ' The last two characters are tried first. For "lbl_setup_report_v2_qty_12" they are
            ' "12", which is numeric, giving row 12. For "pnlSetup_report_v2_3" they are "_3",
            ' which is not numeric, so only "3" is used.
            strTemp = sender.name.ToString.Substring(Len(sender.name) - 2, 2)
            If Not IsNumeric(strTemp) Then
                strTemp = sender.name.ToString.Substring(Len(sender.name) - 1, 1)
            End If

            ' Rows are numbered from 1 but alSetup_report is indexed from 0, hence the
            ' subtraction. Row 12 reads element 11.
            strTooltip = objws.fensavo_attention_get_current_and_next_order_tool_tip(StrCompany_id, StrCompany_key, alSetup_report(CType(strTemp, Integer) - 1).machine)

            ' A reply whose trimmed length is 3 or less is treated as no information, and a fixed
            ' fallback message is shown instead.
            If Len(Trim(strTooltip)) > 3 Then
                MsgBox(strTooltip, MsgBoxStyle.Information, "Fensavo eTouch")
            Else
                MsgBox("Ingen information tillgänglig.", , "Fensavo eTouch")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' SetStyle is a protected Control method, so it is found and invoked through reflection. A
    ''' non-Control argument makes TryCast return Nothing, and the resulting exception is caught and
    ''' ignored.
    ''' </summary>
    Private Sub force_double_buffering(o As Object)
        Try
            Dim con As Control = TryCast(o, Control)
            Dim fl As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
            con.[GetType]().GetMethod("SetStyle", fl).Invoke(con, {ControlStyles.OptimizedDoubleBuffer, True})
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Decodes an encoded image from the bytes. It returns Nothing if the bytes cannot be read as
    ''' an image or the stream cannot be created.
    ''' </summary>
    Public Function byteArrayToImage(byteArrayIn As Byte()) As Image
        Try
            Using ms As New MemoryStream(byteArrayIn)
                Dim returnImage As Image = Image.FromStream(ms)

                Return returnImage
            End Using
        Catch ex As Exception
        End Try

        Return Nothing
    End Function

    Private Sub tabAttention_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabAttention.SelectedIndexChanged

    End Sub

    Private Sub tabAttention_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles tabAttention.Selecting

    End Sub

    Private Sub tabAttention_TabIndexChanged(sender As Object, e As EventArgs) Handles tabAttention.TabIndexChanged

    End Sub

    ''' <summary>
    ''' Exposes the form's debug flag through its backing field.
    ''' </summary>
    Public Property debug_mode() As Boolean
        Get
            Return bolDebug_mode
        End Get
        Set(ByVal Value As Boolean)
            bolDebug_mode = Value
        End Set
    End Property

    ''' <summary>
    ''' A False reply from the service is logged together with the sign-in string. Note that
    ''' get_sign_in_string is called again to build that log text. Exceptions are logged with their
    ''' message.
    ''' </summary>
    Private Sub bgwSign_in_DoWork(sender As Object, e As DoWorkEventArgs) Handles bgwSign_in.DoWork
        Try
            If Not objws.fensavo_application_sign_in(StrCompany_id, StrCompany_key, get_sign_in_string()) Then
                logg("bgwSign_in_DoWork : Failed signing in with sign_in_string [" & get_sign_in_string() & "]", Nothing, "yyyy-MM-dd HH:mm:ss", "")
            End If
        Catch ex As Exception
            logg("Errors occurred in bgwSign_in_DoWork, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub bgwCheck_software_update_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles bgwCheck_software_update.DoWork
        Try
            ' The check is keyed on the company, this machine's MAC address and the application
            ' name; only a True reply starts the loader.
            If objws.fensavo_check_version_upgrade(StrCompany_id, StrCompany_key, get_mac_address(), StrApp) Then
                Loader.get_new_version_loader()
            End If
        Catch ex As Exception
            logg("Errors occurred in frmAttention, bgwCheck_software_update, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub tmrCheck_software_update_Tick(sender As Object, e As EventArgs) Handles tmrCheck_software_update.Tick
        Try
            ' The timer is disabled for the duration of the tick so a slow tick cannot overlap the
            ' next one.
            tmrCheck_software_update.Enabled = False
            ' IsBusy is checked first because RunWorkerAsync throws when the worker is already
            ' running.
            If Not bgwCheck_software_update.IsBusy Then bgwCheck_software_update.RunWorkerAsync()
        Catch ex As Exception
            logg("Errors occurred in frmAttention, tmrCheck_software_update_Tick, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try

        ' Re-enabled outside the Try so the timer keeps ticking even after an exception.
        tmrCheck_software_update.Enabled = True
    End Sub
End Class
