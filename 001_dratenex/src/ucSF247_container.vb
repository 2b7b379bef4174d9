''' <summary>
''' SF247: the titled frame that eTouch shows the pallet flag control (ucSF247) in. eTouch sets the
''' title in gcTitle and adds the ucSF247 to tlpMain. The frame's buttons raise the events that
''' ucSF247 handles with the same actions as its own buttons: in PRINT mode print, reprint and
''' UP flag, in TRACE mode save the trace information.
''' </summary>
Public Class ucSF247_container
    Public Enum SF247_run_mode
        PRINT
        TRACE
    End Enum

    Public Event evtucSF247_PALLET_FLAG()
    Public Event evtucSF247_REPRINT()
    Public Event evtucSF247_SAVE()
    Public Event evtucSF247_UP_PALLET_FLAG()

    Public ReadOnly Property run_mode As SF247_run_mode
    Public ReadOnly Property single_flag As Boolean
    Public ReadOnly Property show_buttons As Boolean

    Public Sub New()
        Me.New(SF247_run_mode.PRINT, False, False)
    End Sub

    Public Sub New(ByVal mode As SF247_run_mode, ByVal bolSingle_flag As Boolean, ByVal bolShow_buttons As Boolean)
        InitializeComponent()
        run_mode = mode
        single_flag = bolSingle_flag
        show_buttons = bolShow_buttons
        flpButtons.Visible = bolShow_buttons
        btnReg_trace_info.Text = tlFensavo.Tl(5456)
        btnPallet_flag.Enabled = (mode = SF247_run_mode.PRINT)
        btnRe_print_pallet_flag.Enabled = (mode = SF247_run_mode.PRINT)
        btnUP_flag.Enabled = (mode = SF247_run_mode.PRINT)
        btnReg_trace_info.Enabled = (mode = SF247_run_mode.TRACE)
    End Sub

    Private Sub btnPallet_flag_Click(sender As Object, e As EventArgs) Handles btnPallet_flag.Click
        RaiseEvent evtucSF247_PALLET_FLAG()
    End Sub

    Private Sub btnRe_print_pallet_flag_Click(sender As Object, e As EventArgs) Handles btnRe_print_pallet_flag.Click
        RaiseEvent evtucSF247_REPRINT()
    End Sub

    Private Sub btnUP_flag_Click(sender As Object, e As EventArgs) Handles btnUP_flag.Click
        RaiseEvent evtucSF247_UP_PALLET_FLAG()
    End Sub

    Private Sub btnReg_trace_info_Click(sender As Object, e As EventArgs) Handles btnReg_trace_info.Click
        RaiseEvent evtucSF247_SAVE()
    End Sub
End Class
