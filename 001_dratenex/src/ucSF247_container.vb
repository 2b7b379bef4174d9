''' <summary>
''' SF247: the titled frame that eTouch shows the pallet flag control (ucSF247) in. eTouch sets the
''' title in gcTitle and adds the ucSF247 to tlpMain; the container keeps the run mode and the
''' options it was made with.
''' </summary>
Public Class ucSF247_container
    Public Enum SF247_run_mode
        PRINT
        TRACE
    End Enum

    Public ReadOnly Property run_mode As SF247_run_mode
    Public ReadOnly Property single_flag As Boolean
    Public ReadOnly Property dock_in_form As Boolean

    Public Sub New()
        Me.New(SF247_run_mode.PRINT, False, False)
    End Sub

    Public Sub New(ByVal mode As SF247_run_mode, ByVal bolSingle_flag As Boolean, ByVal bolDock_in_form As Boolean)
        InitializeComponent()
        run_mode = mode
        single_flag = bolSingle_flag
        dock_in_form = bolDock_in_form
        If bolDock_in_form Then Me.Dock = DockStyle.Fill
    End Sub
End Class
