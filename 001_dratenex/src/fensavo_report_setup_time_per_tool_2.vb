' Designer-maintained partial class of a DevExpress XtraReport that declares the report's controls
' as fields: labels, a line, a picture box, a calculated field, a group footer and a report footer
' band. It also holds a running Double total and releases the designer's component container on
' disposal. The constructor runs InitializeComponent, which sets up these fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fensavo_report_setup_time_per_tool_2
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Per-instance accumulator that starts at zero each time a report object is constructed, so
    ''' totals never carry over between report instances.
    ''' </summary>
    Dim totalUnits As Double = 0

    ''' <summary>
    ''' InitializeComponent is the only construction step; any setup added here should come after it
    ''' so the designer-declared controls are already in place.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Required by the Microsoft Designer.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose (disposing True) and only if
        ' the container exists; on the finalizer path they are skipped because they may already be
        ' finalized.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so the XtraReport can release its own resources after
        ' the container.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Controls are Friend WithEvents so other code in the class can reach them and attach Handles
    ''' clauses to their events.
    ''' </summary>
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel42 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel43 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel44 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents gfSum As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine7 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents CalculatedField1 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents lblTitle_extra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel45 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel46 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel47 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel48 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel49 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel50 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_note As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblTool As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblMachine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetuptype As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblStart_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblFirst_piece As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblEnd_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblNet_up As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblGross As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_up As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_down As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_total As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_planned As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_time_consumed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrlblSetup_note_header As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
End Class
