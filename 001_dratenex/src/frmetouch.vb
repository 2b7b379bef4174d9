' Declares part of a DevExpress form that holds embedded overview tables, an activity list form,
' reload events, and controls for entering scrap and stop reasons. The WithEvents fields let
' handlers in the class bind to each control's or form's events by name. The three properties pass
' values straight to their backing fields without checks. A negative quantity or a Nothing machine
' id is therefore stored exactly as given.
Imports DevExpress.XtraPrinting

Partial Public Class frmetouch
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Properties"

    Public WithEvents objSF197 As frmSF197
    Private WithEvents ucMaterials As ucOverviewTable
    Public WithEvents ucHistorical_orders As ucOverviewTable
    Private WithEvents ucSF129_materials_etouch As ucOverviewTable
    Private WithEvents ucRunning_orders As ucOverviewTable
    Public WithEvents frmActivity_list As frmActivity_list_dx
    ''' <summary>
    ''' Declared Private, so only code inside this class can raise or subscribe to it.
    ''' </summary>
    Private Event eTouch_size_changed As eTouch_size_changedEventHandler
    ''' <summary>
    ''' Public, so outside code can subscribe and react when this form signals that the activity
    ''' list needs reloading.
    ''' </summary>
    Public Event Activitylist_reload_needed As Activitylist_reload_neededEventHandler
    Public Event Historical_orders_reload_needed As Historical_orders_reload_neededEventHandler
    Public WithEvents ucPlanned_orders As ucOverviewTable
    Private bolSF78_form_is_showing As Boolean
    ''' <summary>
    ''' Starts at 0 until assigned through SF37Scrap_to_previous_difference.
    ''' </summary>
    Private dblSF37_remaining_scrap_qty As Double

    ''' <summary>
    ''' Exposes dblSF37_remaining_scrap_qty under a different name; reading and writing go through
    ''' unchanged.
    ''' </summary>
    Public Property SF37Scrap_to_previous_difference() As Double
        Get
            Return dblSF37_remaining_scrap_qty
        End Get
        Set(value As Double)
            dblSF37_remaining_scrap_qty = value
        End Set
    End Property

    ''' <summary>
    ''' The flag is False until a caller sets it; nothing here changes it automatically.
    ''' </summary>
    Public Property sf78_form_is_showing() As Boolean
        Get
            Return bolSF78_form_is_showing
        End Get
        Set(value As Boolean)
            bolSF78_form_is_showing = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes strMachine_id directly, so the field and this property always hold the same
    ''' value.
    ''' </summary>
    Public Property machine_id() As String
        Get
            Return strMachine_id
        End Get
        Set(ByVal value As String)
            strMachine_id = value
        End Set
    End Property
#End Region

#Region "Print routines"

#Region "Print routines SF78: follow up report"

#End Region

#End Region

    Friend WithEvents lstDocument As ListBox
    ''' <summary>
    ''' Each chart has its own PrintDocument, so WithEvents handlers can be attached to each chart
    ''' separately.
    ''' </summary>
    Private WithEvents pdChart_follow_up As System.Drawing.Printing.PrintDocument
    Private WithEvents pdChart_stop_reason As System.Drawing.Printing.PrintDocument
    Private WithEvents pdChart_TAK As System.Drawing.Printing.PrintDocument
    Friend WithEvents tmrVerify_orders As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents p_order_menu As ToolStripButton
    Friend WithEvents stop_reason_menu As ToolStripButton
    Friend WithEvents machine_list_sep As ToolStripSeparator
    Friend WithEvents tabpReport_scrap As TabPage
    Friend WithEvents tabpReport_stop_reason As TabPage
    Friend WithEvents tabpCheck_for_new_file As TabPage
    Friend WithEvents lstSelect_stop_reason As ListBox
    Friend WithEvents btnStop_reason_up As Button
    Friend WithEvents btnStop_reason_down As Button
    Friend WithEvents btnStopreason_save As Button
    Friend WithEvents btnStopreason_abort As Button
    Friend WithEvents tmrControl As System.Windows.Forms.Timer
    Friend WithEvents lstScrap_reason As ListBox
    Friend WithEvents lblScrap_list As Label
    ''' <summary>
    ''' A TextBox holds text, so its content must be parsed before it can be used as a quantity.
    ''' </summary>
    Friend WithEvents scrap_qty As TextBox
    Friend WithEvents lblScrap_qty As Label
    Friend WithEvents Bdot As Button
    Friend WithEvents btnScrap_abort As Button
    Friend WithEvents btnScrap_save As Button
    Friend WithEvents BC As Button
    Friend WithEvents B0 As Button
    Friend WithEvents B3 As Button
    Friend WithEvents B2 As Button
    Friend WithEvents B1 As Button
    Friend WithEvents B6 As Button
    Friend WithEvents B5 As Button

End Class
