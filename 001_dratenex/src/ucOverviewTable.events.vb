' Declares the public events of the ucOverviewTable user control, each typed by its own delegate,
' so a containing form can attach handlers with Handles or AddHandler. Because the class is
' Partial, these declarations merge with its other partial definitions into one class, and code
' there raises them with RaiseEvent.
Imports dratenex.DemoClass
Imports System.IO, System.IO.Ports
Imports DevExpress.Utils.Animation
Imports DevExpress.Utils.Paint
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports Newtonsoft.Json
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports System.Data.OleDb
Imports System.Math
Partial Public Class ucOverviewTable
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so code that raises any of these events
    ''' needs no Nothing check.
    ''' </summary>
    Public Event FocusedColumnChanged As FocusedColumnChangedEventHandler
    Public Event RowSelected As RowSelectedEventHandler
    Public Event StatusClicked As StatusClickedEventHandler
    Public Event RemoveRowClicked As RemoveRowClickedEventHandler
    Public Event SettingsUpdated As SettingsUpdatedEventHandler
    Public Event PriorityClicked As PriorityClickedEventHandler
    Public Event SF132QuantityClicked As SF132QuantityClickedEventHandler
    Public Event SF149QuantityClicked As SF149QuantityClickedEventHandler
    Public Event SF166QuantityClicked As SF166QuantityClickedEventHandler
    Public Event SF132TextClicked As SF132TextClickedEventHandler
    Public Event StartEditSettings As StartEditSettingsEventHandler
    Public Event EndEditSettings As EndEditSettingsEventHandler
    Public Event RowClicked As RowClickedEventHandler
    Public Event BandedRowClicked As BandedRowClickedEventHandler
    ''' <summary>
    ''' avrs1Clicked through avrs4Clicked are four separate events, and a handler attached to one is
    ''' not called when another is raised.
    ''' </summary>
    Public Event avrs1Clicked As avrs1ClickedEventHandler
    Public Event avrs2Clicked As avrs2ClickedEventHandler
    Public Event avrs3Clicked As avrs3ClickedEventHandler
    Public Event avrs4Clicked As avrs4ClickedEventHandler

    Public Event fsClicked As fsClickedEventHandler
    Public Event dsClicked As dsClickedEventHandler
    Public Event top_row_changed As top_row_changedEventHandler

    Public Event ActivityList_InternalActivitySelected As ActivityList_InternalActivitySelectedEventHandler
End Class
