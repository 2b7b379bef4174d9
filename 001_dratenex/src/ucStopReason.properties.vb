' Holds the control's public font settings and its private caller and machine settings. Each
' setter stores the new value and then applies it at once. The font setters pass changes on to the
' size update routines. The caller setting switches the three stop grids between touch and mouse
' layouts, and the machine setting reloads the stop reasons. Because setters act immediately,
' assigning a property repeats its work even when the value is unchanged.
Imports DevExpress.XtraGrid.Views.Base
Imports Okuma.ToolDataSystem.DataSystem
Imports DevExpress.Utils
Imports Okuma.ToolDataSystem.ToolBase
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Drawing
Imports DevExpress.XtraGrid.Columns
Imports Okuma.ToolDataSystem.ToolInventorySystem
Imports System.ComponentModel


Partial Public Class ucStopReason
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IFont

#Region "Controls"
    Public WithEvents wubpStopReasonButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents wubpStopGroupButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents wubpUncodedStopsButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents wubpHistoryButtonPanel As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents WindowsUIButtonPanel2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
#End Region

#Region "Properties / Variables"
#End Region

#Region "Properties"
    ''' <summary>
    ''' A new font name is applied by re-running all three size updates, so every text size picks up
    ''' the name while keeping its own size.
    ''' </summary>
    Public Property FontName() As String Implements IFont.FontName
        Get
            Return strFontName
        End Get
        Set(value As String)
            strFontName = value

            updateFontSizeSmall()
            updateFontSizeMedium()
            updateFontSizeLarge()


        End Set
    End Property

    ''' <summary>
    ''' Unlike FontName, each size setter refreshes only its own size.
    ''' </summary>
    Public Property FontSizeSmall() As Integer Implements IFont.FontSizeSmall
        Get
            Return intFontSizeSmall
        End Get
        Set(value As Integer)
            intFontSizeSmall = value
            updateFontSizeSmall()


        End Set
    End Property

    Public Property FontSizeMedium() As Integer Implements IFont.FontSizeMedium
        Get
            Return intFontSizeMedium
        End Get
        Set(value As Integer)
            intFontSizeMedium = value
            updateFontSizeMedium()


        End Set
    End Property

    Public Property FontSizeLarge() As Integer Implements IFont.FontSizeLarge
        Get
            Return intFontSizeLarge
        End Get
        Set(value As Integer)
            intFontSizeLarge = value
            updateFontSizeLarge()


        End Set
    End Property

    ''' <summary>
    ''' Setting the caller reshapes the grids for touch or mouse use; values outside the listed
    ''' cases are only stored.
    ''' </summary>
    Private Property Caller As enmStopReasonApplication
        Get
            Return enmCaller
        End Get
        Set(ByVal value As enmStopReasonApplication)
            enmCaller = value

            Select Case enmCaller
                Case enmStopReasonApplication.Station, enmStopReasonApplication.Maintenance
                    Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.True

                    ' Rows and header text in gvUncodedStops, gvStopReason and gvStopGroup grow by
                    ' 2 points over their base font, and each grid row becomes 35 pixels tall.
                    Dim intStopFontDelta As Integer = 2

                    Dim intRowHeight As Integer = 35

                    Me.gvUncodedStops.RowHeight = intRowHeight
                    Me.gvUncodedStops.Appearance.Row.FontSizeDelta = intStopFontDelta
                    Me.gvUncodedStops.Appearance.HeaderPanel.FontSizeDelta = intStopFontDelta


                    Me.gvStopReason.RowHeight = intRowHeight
                    Me.gvStopReason.Appearance.Row.FontSizeDelta = intStopFontDelta
                    Me.gvStopReason.Appearance.HeaderPanel.FontSizeDelta = intStopFontDelta


                    Me.gvStopGroup.RowHeight = intRowHeight
                    Me.gvStopGroup.Appearance.Row.FontSizeDelta = intStopFontDelta
                    Me.gvStopGroup.Appearance.HeaderPanel.FontSizeDelta = intStopFontDelta
                ' Client only turns touch mode off; row heights and font deltas set by an earlier
                ' Station or Maintenance assignment stay in place.
                Case enmStopReasonApplication.Client
                    Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.False
            End Select
        End Set
    End Property

    Private Property MachineID As String
        Get
            Return strMachineID
        End Get
        Set(value As String)
            strMachineID = value

            ' The ID is stored before the download, so the download sees the new machine; every
            ' assignment, even of the same ID, downloads again.
            downloadStopReasons()
        End Set
    End Property

#End Region

#Region "Data"
#End Region


End Class
