' Holds the per-form state of a DevExpress XtraForm: four direction flags, four label-direction
' flags, a started flag, two visibility flags and two text fields, which all start as False or
' empty, plus construction and disposal.
Partial Public Class frmDashboard_object_settings2
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim bolUp As Boolean = False
    Dim bolDown As Boolean = False
    Dim bolLeft As Boolean = False
    Dim bolRight As Boolean = False

    Dim bolLabel_up As Boolean = False
    Dim bolLabel_down As Boolean = False
    Dim bolLabel_left As Boolean = False
    Dim bolLabel_right As Boolean = False

    Dim bolStarted As Boolean = False

    Dim save_visible As Boolean = False
    Dim design_guide_visible As Boolean = False

    Dim strType As String = ""
    Dim strAlignment As String = ""

    ''' <summary>
    ''' InitializeComponent runs first, so the designer controls exist before anything else touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose call, not during
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
