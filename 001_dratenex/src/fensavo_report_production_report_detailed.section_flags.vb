' Holds public Boolean switches and two Integer counts, each with a default, that callers can set
' on this report instance, plus private counters, the constructor and disposal. Field initializers
' run first, then the constructor calls InitializeComponent, and Dispose releases the component
' container.
Imports DevExpress.XtraReports.UI

Partial Public Class fensavo_report_production_report_detailed
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer

    Public bolShowOverview As Boolean = True
    Public bolShowQuantity As Boolean = True
    Public bolShowQuantityAlternativeUnit As Boolean = False
    Public bolShowOEE As Boolean = True
    Public bolShowStopReason As Boolean = True
    Public bolShowPartInformation As Boolean = True
    Public bolShowOrderInfo As Boolean = False
    Public bolShowOrderInfoAlternativeUnit As Boolean = False
    Public bolShowShiftInformation As Boolean = False
    Public bolShowBaseRolls As Boolean = False
    Public bolShowBaseRollsShift As Boolean = False
    Public bolShowPartInfoSimple As Boolean = False
    Public bolShowProductionInfoAlternative As Boolean = False
    Public bolShowStopNote As Boolean = False
    Public bolShowProductionGraph As Boolean = False
    Public bolShowTopXStopReasons As Boolean = False
    ''' <summary>
    ''' Starts at 0 whatever the Boolean above it holds.
    ''' </summary>
    Public intShowTopXStopReasons As Integer = 0
    Public bolShowTopXScrapReasons As Boolean = False
    Public intShowTopXScrapReasons As Integer = 0
    Public bolShowTarget As Boolean = False
    Public bolShowStopsPerShift As Boolean = False
    Public bolShowOeeBreakdownGraph As Boolean = False
    Public bolShowStopQuantity As Boolean = False
    Public bolShowPartInfoMan As Boolean = False
    Public bolShowProductionDataMan As Boolean = False
    Public bolShowStopList As Boolean = False


    ''' <summary>
    ''' Built from Me during field initialization, before the constructor body runs.
    ''' </summary>
    Private translationTagAdder As New clsReport_translation_tag_adder(Me)

    Private StopCounter As Integer = 0
    Private ScrapCounter As Integer = 0

    Private intNumberOfTimesRowChange As Integer = 0

    Dim counter As Integer = 0

    ''' <summary>
    ''' Every field initializer above has run when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skips the container when called with disposing False or when components is Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
