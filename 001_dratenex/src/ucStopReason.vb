' Declares the designer-generated half of a DevExpress user control for coding machine stops: a
' tab control with pages for uncoded stops, stop reasons, stop groups, history and a loading
' message, five background workers, a close timer, and the state the control's code shares. The
' class implements IFont and raises StopsCoded to whatever hosts it. The two enums set who hosts
' the panel and what it is opened for.
Imports System.Collections.Generic
Imports DorvaRio.clsEnum
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True, so the finalizer path never
        ' touches managed components. components stays Nothing when the designer created none that
        ' need it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so that the control's own handle and resources are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents gcTitle As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Declaring the workers WithEvents lets handlers attach through Handles clauses. Their DoWork
    ''' runs off the UI thread, and their RunWorkerCompleted events fire back on it.
    ''' </summary>
    Friend WithEvents bgwDownloadStopReasons As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcStopReason As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStopReason As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents wubpStopReasonExitButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents gcStopGroup As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvStopGroup As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents wubpStopGroupCancelButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents bgwDownloadUncodedStops As System.ComponentModel.BackgroundWorker
    Friend WithEvents gcUncodedStops As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvUncodedStops As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents wubpUncodedStopsButtonPanelClose As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents tabStopReason As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabpUncodedStops As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpStopReason As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpStopGroup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents bgwDownloadShiftCode As System.ComponentModel.BackgroundWorker
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents tabpHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents gcHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents wubpHistoryCancelButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents bgwLoadHistoricalStops As System.ComponentModel.BackgroundWorker
    Friend WithEvents tabpLoading As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents wubpLoading_cancel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents lblLoading As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is the WinForms Timer, so its Tick event runs on the UI thread.
    ''' </summary>
    Friend WithEvents tmrCloseWindow As Timer
    Friend WithEvents bgwVerifyMachineStatus As System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' The name of the font that will be used thoughout the form
    ''' </summary>
    Dim strFontName As String

    Dim intFontSizeSmall As Integer
    Dim intFontSizeMedium As Integer
    Dim intFontSizeLarge As Integer

    '' The following variables store the information necessary to create the draggable form
    Dim mouse_x_pos As Integer
    Dim mouse_y_pos As Integer

    Private enmCaller As enmStopReasonApplication
    ''' <summary>
    ''' A class-level Dim declares a Private field, so these are exactly as hidden as enmCaller.
    ''' </summary>
    Dim strMachineID As String
    Dim strUser As String
    Dim strCardNo As String
    Dim intUncodedStopsShift As Integer
    Dim dsUncodedStops As DataSet
    Dim dsStopReasonAndGroups As DataSet
    Dim bolViewStopGroup As Boolean
    Dim dsStopReasonHistory As DataSet
    ''' <summary>
    ''' There are four Layout_Handler fields, one for each grid tab, named after the tab they serve.
    ''' </summary>
    Dim lhUncodedStopsLayoutHandler As Layout_Handler
    Dim lhStopReasonLayoutHandler As Layout_Handler
    Dim lhStopGroupLayoutHandler As Layout_Handler
    Dim lhHistoryLaoyutHandler As Layout_Handler

    Dim strSelectedStopGroup As String

    Dim srfStopReasonFunction As enmStopReasonFunction
    Dim dsImportedDataset As DataSet


    Dim dsStopNoDS As DataSet

    ''' <summary>
    ''' An unassigned Integer field starts at 0.
    ''' </summary>
    Dim intStopNumber As Integer

    ''' <summary>
    ''' The event is declared before its delegate type, which VB allows within a class. The delegate
    ''' takes no arguments, so subscribers learn only that coding happened, not which stops were
    ''' coded.
    ''' </summary>
    Public Event StopsCoded As StopsCodedEventHandler
    Public Delegate Sub StopsCodedEventHandler()

    ''' <summary>
    ''' The program that hosts the panel: it sets the look (touch mode) and where a coded stop is reported.
    ''' </summary>
    Public Enum enmStopReasonApplication
        ''' <summary>
        ''' No explicit values are given, so Client is 0, Station 1, Maintenance 2, Dashboard 3 and
        ''' eTouch 4. An unassigned enmCaller therefore reads as Client.
        ''' </summary>
        Client
        Station
        Maintenance
        Dashboard
        eTouch
    End Enum

    ''' <summary>
    ''' What the panel is opened for: code the uncoded stops, a given stop or the current stop, or edit a coded one.
    ''' </summary>
    Public Enum enmStopReasonFunction
        ''' <summary>
        ''' These members run from uncodedStops = 0 to uscAlternativeInterval = 7.
        ''' srfStopReasonFunction equals uncodedStops until it is assigned.
        ''' </summary>
        uncodedStops
        codeSpecificStop
        codeCurrentStop
        Code
        EditText
        EditStopReason
        uscStopReasons
        uscAlternativeInterval
    End Enum

End Class
