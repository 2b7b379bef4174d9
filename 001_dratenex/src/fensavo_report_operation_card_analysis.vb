' Lays out a DevExpress XtraReport subclass in designer style by declaring its page bands, two SQL
' data sources, a calculated field, a picture box, a page-info element, lines and many labels as
' Friend WithEvents fields, plus six private Double fields. The constructor calls
' InitializeComponent before the instance is returned, so anything reading the control fields
' expects that call to have run. Dispose releases the designer's component container first and
' then hands off to the XtraReport base class. Because the class is Partial, other partial
' declarations of fensavo_report_operation_card_analysis merge with this one into a single type
' sharing all these fields.
Imports DevExpress.XtraReports.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fensavo_report_operation_card_analysis
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Creating the report runs InitializeComponent at once, so every WithEvents field below is
    ''' whatever that call assigned it, and stays Nothing if it assigned nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so a Nothing container is skipped instead of throwing. When
        ' disposing is False, as on a finalizer path, the container is left alone, following the
        ' standard Dispose pattern of touching managed objects only on an explicit Dispose.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container disposes each component that was added to it, so anything
            ' registered there needs no separate cleanup.
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True and comes last, so the XtraReport's
        ' own cleanup happens after the container is released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field is wrapped by VB in a property, so assigning a new object to it
    ''' moves any Handles-clause handlers from the old object to the new one. Friend access lets any
    ''' code in the same assembly read or change these controls.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' The report has two SqlDataSource fields, numbered 1 and 3, and both are declared with the
    ''' same type, so which one feeds a given label depends only on the bindings set on that label.
    ''' </summary>
    Friend WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents SqlDataSource3 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel56 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel57 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel58 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel59 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel60 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel61 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel62 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel63 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel64 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel75 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel30 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel31 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlannedEndTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlannedStartTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOp_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMachine_id As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' XrLine fields draw ruled lines on the page and hold no data, so moving or removing one
    ''' changes only the layout.
    ''' </summary>
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlanned_qty As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWork_order As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlanned_start_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlanned_end_time As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    ''' <summary>
    ''' An XRPageInfo fills in page-related text, such as the page number, when the report is
    ''' rendered rather than taking it from a data source.
    ''' </summary>
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCreated_date As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' A report footer band prints once after all detail rows, while the page header at 113 repeats
    ''' on every page and the report header at 112 prints once at the start.
    ''' </summary>
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    ''' <summary>
    ''' A group header band prints at the start of each group of detail rows, so labels placed in it
    ''' repeat once per group instead of once per row.
    ''' </summary>
    Friend WithEvents GroupHeaderBand1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTolerance As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTarget_value As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecification As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlanned_qty_order As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel36 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_name As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblPart_info8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel55 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNr_of_pallets As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPlanned_qty_pallets As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' A CalculatedField computes its value from an expression over the bound data each time a row
    ''' is processed, and labels can bind to it just like a column.
    ''' </summary>
    Friend WithEvents CalculatedField1 As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents lblPlanned_qty_rolls As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNr_of_rolls As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPart_info7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOtherInfo11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblPart_info23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel35 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCustomer_order_no As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The picture box shows an image on the report and is disposed with the rest of the report's
    ''' components.
    ''' </summary>
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox

    ''' <summary>
    ''' A field declared with Dim at class level is Private and belongs to each report instance, so
    ''' two reports created at once keep separate values. Each of the six Doubles starts at 0.0, so
    ''' dividing by any of them before it is set yields Infinity or NaN instead of throwing, as 5 /
    ''' 0.0 gives Infinity.
    ''' </summary>
    Dim qty As Double
    ''' <summary>
    ''' Double keeps fractions, so a value of 2.5 is stored as 2.5 instead of being rounded the way
    ''' an Integer would be.
    ''' </summary>
    Dim rollweight As Double
    Dim rollsperpallet As Double
    Dim pallets_per_emb As Double
    ''' <summary>
    ''' Double is used here even though the value is a count, so arithmetic with the other Double
    ''' fields needs no conversion.
    ''' </summary>
    Dim nrOfLanes As Double
    ''' <summary>
    ''' As with the five fields above, this field is not Shared and is never reset in the code
    ''' shown, so it keeps its last value for the life of the report instance.
    ''' </summary>
    Dim weightLPMRolls As Double

End Class
