' Declares the designer half of a DevExpress form, holding its components container, controls,
' adjustment-apply components, data fields and a settings object. The controls are for a week
' planner: a start date and time, a checked machine list, load and update buttons and a
' smart-selection toggle. A progress bar, background worker and timer share an apply-adjustments
' name. Dispose releases the components container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCalendar_adjustment2
    Inherits DevExpress.XtraEditors.XtraForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit dispose, and the null check covers a form
        ' whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls.
    ''' </summary>
    Friend WithEvents lblWeekPlannerCalendar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents deWeekPlannerStartTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents teWeekPlannerStartTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents ccbeWeekPlannerMachines As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents btnWeekPlannerLoadData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnWeekPlannerUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceUseSmartSelection As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblUseSmartSelection As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbApply_adjustment As ProgressBar
    Friend WithEvents bgwApply_adjustments As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrApply_adjustments As Timer

    ''' <summary>
    ''' Unlike the DataSets that follow, the adjustments and week planner DataSets have no DateTime
    ''' partner.
    ''' </summary>
    Private dsCalendar_adjustments As DataSet
    Private dsDepartments As DataSet
    ''' <summary>
    ''' Each of department, zone, category, machine, shift, calendar and line has a DataSet field
    ''' paired with its own DateTime field.
    ''' </summary>
    Private tmsDepartment As DateTime
    Private dsZones As DataSet
    Private tmsZones As DateTime
    Private dsCategories As DataSet
    Private tmsCategories As DateTime
    Private dsMachines As DataSet
    Private dtWeekPlannerMachines As DataTable
    Private tmsMachines As DateTime
    Private dsShifts As DataSet
    Private tmsShifts As DateTime
    Private dsCalendar As DataSet
    Private tmsCalendar As DateTime
    Private dsLine As DataSet
    Private tmsLine As DateTime
    Private selected_row As Integer
    Private dvStandard As DataView
    Private dvAdmin As DataView
    Private ttTranslate As Translate_Tables

    Private dsWeekPlanner As DataSet

    Private wpsSettings As WeekPlannerSettings

End Class
