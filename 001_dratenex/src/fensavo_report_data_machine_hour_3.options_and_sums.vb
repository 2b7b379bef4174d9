' Holds a DevExpress report's settings and running totals: public fields that callers can set
' after construction, plus private pairs of a total and a count for T0, M, P, Q and OEE values,
' all starting at zero. The constructor runs InitializeComponent, and Dispose releases the
' components container before the base report disposes its own resources.
Partial Public Class fensavo_report_data_machine_hour_3
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Created with the instance, so it is never Nothing, even before anything is added to it.
    ''' </summary>
    Dim dictGroups_and_machines As Dictionary(Of String, List(Of String)) = New Dictionary(Of String, List(Of String))
    Public bolOee_24_7 As Boolean = False
    Dim bolShowT0 As Boolean = True
    Public deviation_type As String = ""
    Public min_deviation As Double = -1000
    Public max_deviation As Double = -1000
    Public group_by As String = ""
    Public ta_over_to As Boolean = False
    Public all_report_seconds As Double = 0
    Public machine_count As Integer = 0
    Public bolA_max_100 As Boolean = False

    Public bolUse_part_summation As Boolean = False

    ''' <summary>
    ''' Each metric has a running sum next to a quantity.
    ''' </summary>
    Private T0_sum As Double = 0
    Private T0_qty As Double = 0
    Private m_sum As Double = 0
    Private m_qty As Double = 0
    Private p_sum As Double = 0
    Private p_qty As Double = 0
    Private q_sum As Double = 0
    Private q_qty As Double = 0
    Private oee_sum As Double = 0
    Private oee_qty As Double = 0
    Private run_time As Double = 0
    Private calculated_run_time As Double = 0
    Private total_calculated_run_time As Double = 0
    Private stop_time As Double = 0
    Private planned_production As Double = 0
    Private earned_hours As Double = 0
    Private scrap_hours As Double = 0
    Private run_time_plus_performance_loss As Double = 0

    Public strSortOrder As String = ""
    Private T0_summation_total As Double = 0
    Private T0_summation_qty As Integer = 0

    Private M_summation_total As Double = 0
    Private M_summation_qty As Integer = 0

    Private P_summation_total As Double = 0
    Private P_summation_qty As Integer = 0

    Private Q_summation_total As Double = 0
    Private Q_summation_qty As Integer = 0

    Private Oee_summation_total As Double = 0
    Private Oee_summation_qty As Integer = 0

    ''' <summary>
    ''' Separate counters per metric for rows whose value is zero, kept apart from the summation
    ''' totals above.
    ''' </summary>
    Private t0_zero_value_rows_summation As Integer = 0
    Private m_zero_value_rows_summation As Integer = 0
    Private p_zero_value_rows_summation As Integer = 0
    Private q_zero_value_rows_summation As Integer = 0
    Private oee_zero_value_rows_summation As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call passes True, and components may never have been created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases, so the base report always gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
