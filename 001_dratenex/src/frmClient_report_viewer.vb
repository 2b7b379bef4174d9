' Builds a form that hosts one ucClient_report_viewer control filling its whole client area. The
' caller first sets the area properties (strType and the code and description pairs), bolGroup,
' the day-break time and the week start day, then calls initzialize_form with a toolbar button
' name. That name picks the time interval, strType picks the area kind, and both go with the
' stored properties into the control's constructor. The window title comes from tlFensavo.Tl,
' keyed by bolGroup.
Imports DevExpress.XtraEditors

Public Class frmClient_report_viewer

#Region "Declaration"
    Public Property strMachine As String = ""
    Public Property strMachine_description As String
    Public Property strDepartment As String = ""
    Public Property strDepartment_description As String = ""
    Public Property strZone As String = ""
    Public Property strZone_description As String = ""
    Public Property strCategory As String = ""
    Public Property strCategory_description As String = ""
    Public Property bolMachine As Boolean = True
    Public Property bolGroup As Boolean = False
    Public Property strType As String
    ''' <summary>
    ''' Starts as Today and keeps that value when initzialize_form gets a choice that matches none
    ''' of its cases.
    ''' </summary>
    Dim interval As ucClient_report_viewer.TimeInterval = ucClient_report_viewer.TimeInterval.Today
    ''' <summary>
    ''' Defaults to midnight on 1 Jan 1990; initzialize_form passes it unchanged to the control.
    ''' </summary>
    Public Property dtDay_break_time As Date = New Date(1990, 1, 1, 0, 0, 0)
    ''' <summary>
    ''' Defaults to 1; passed unchanged to the control.
    ''' </summary>
    Public Property intWeek_start_day As Integer = 1

#End Region

    ''' <summary>
    ''' On load, places the form relative to Me.Owner through CenterForm.
    ''' </summary>
    Public Sub load_form() Handles MyBase.Load
        CenterForm(Me, Me.Owner)
    End Sub

    ''' <summary>
    ''' Reads the properties only once, when it builds the control, so later property changes never
    ''' reach it; each call adds another control to Controls.
    ''' </summary>
    Public Sub initzialize_form(ByVal choice As String)
        Dim areaType As ucClient_report_viewer.AreaType
        ' Each case lists four button names that differ only in the Department and group parts, so
        ' only the suffix decides the interval. For example,
        ' "tsbtnDepartment_stop_reason_group_stat_7d" gives Last_7d.
        Select Case choice
            Case "tsbtnStop_reason_group_stat_24h", "tsbtnDepartment_stop_reason_group_stat_24h", "tsbtnStop_reason_stat_24h", "tsbtnDepartment_stop_reason_stat_24h"
                interval = ucClient_report_viewer.TimeInterval.Last_24h
            Case "tsbtnStop_reason_group_stat_7d", "tsbtnDepartment_stop_reason_group_stat_7d", "tsbtnStop_reason_stat_7d", "tsbtnDepartment_stop_reason_stat_7d"
                interval = ucClient_report_viewer.TimeInterval.Last_7d
            Case "tsbtnStop_reason_group_stat_30d", "tsbtnDepartment_stop_reason_group_stat_30d", "tsbtnStop_reason_stat_30d", "tsbtnDepartment_stop_reason_stat_30d"
                interval = ucClient_report_viewer.TimeInterval.Last_30d
            Case "tsbtnStop_reason_group_stat_60d", "tsbtnDepartment_stop_reason_group_stat_60d", "tsbtnStop_reason_stat_60d", "tsbtnDepartment_stop_reason_stat_60d"
                interval = ucClient_report_viewer.TimeInterval.Last_60d
            Case "tsbtnStop_reason_group_stat_90d", "tsbtnDepartment_stop_reason_group_stat_90d", "tsbtnStop_reason_stat_90d", "tsbtnDepartment_stop_reason_stat_90d"
                interval = ucClient_report_viewer.TimeInterval.Last_90d
            Case "tsbtnStop_reason_group_stat_365d", "tsbtnDepartment_stop_reason_group_stat_365d", "tsbtnStop_reason_stat_365d", "tsbtnDepartment_stop_reason_stat_365d"
                interval = ucClient_report_viewer.TimeInterval.Last_365d
            Case "tsbtnStop_reason_group_stat_today", "tsbtnDepartment_stop_reason_group_stat_today", "tsbtnStop_reason_stat_today", "tsbtnDepartment_stop_reason_stat_today"
                interval = ucClient_report_viewer.TimeInterval.Today
            Case "tsbtnStop_reason_group_stat_this_week", "tsbtnDepartment_stop_reason_group_stat_this_week", "tsbtnStop_reason_stat_this_week", "tsbtnDepartment_stop_reason_stat_this_week"
                interval = ucClient_report_viewer.TimeInterval.This_week
            Case "tsbtnStop_reason_group_stat_prev_week", "tsbtnDepartment_stop_reason_group_stat_prev_week", "tsbtnStop_reason_stat_prev_week", "tsbtnDepartment_stop_reason_stat_prev_week"
                interval = ucClient_report_viewer.TimeInterval.Previous_week
            Case "tsbtnStop_reason_group_stat_this_month", "tsbtnDepartment_stop_reason_group_stat_this_month", "tsbtnStop_reason_stat_this_month", "tsbtnDepartment_stop_reason_stat_this_month"
                interval = ucClient_report_viewer.TimeInterval.This_month
            Case "tsbtnStop_reason_group_stat_prev_month", "tsbtnDepartment_stop_reason_group_stat_prev_month", "tsbtnStop_reason_stat_prev_month", "tsbtnDepartment_stop_reason_stat_prev_month"
                interval = ucClient_report_viewer.TimeInterval.Previous_month
        End Select
        ' The match is exact and case-sensitive. An unmatched or Nothing strType leaves areaType
        ' at the enum's default value.
        Select Case strType
            Case "machine"
                areaType = ucClient_report_viewer.AreaType.Machine
            Case "department"
                areaType = ucClient_report_viewer.AreaType.Department
            Case "category"
                areaType = ucClient_report_viewer.AreaType.Category
            Case "zone"
                areaType = ucClient_report_viewer.AreaType.Zone
        End Select
        Dim u_c As ucClient_report_viewer
        u_c = New ucClient_report_viewer(areaType, strMachine, strMachine_description, strDepartment, strDepartment_description, strZone, strZone_description, strCategory, strCategory_description, interval, dtDay_break_time, intWeek_start_day, bolGroup, Nothing)
        Me.Controls.Add(u_c)
        ' The title key follows the same bolGroup flag that was passed to the control.
        If bolGroup = True Then
            Me.Text = tlFensavo.Tl(4738)
        Else
            Me.Text = tlFensavo.Tl(614)
        End If

        ' Fill docking makes the control resize with the form.
        u_c.Dock = DockStyle.Fill

    End Sub

End Class
