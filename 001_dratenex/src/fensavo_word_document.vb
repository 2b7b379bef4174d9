''' <summary>
''' Prints a single A4 page region holding rich text whose RTF is loaded from the class resources.
''' InitializeComponent sets the page margins and both margin bands to zero, so XrData spans the
''' 827-wide page. CanShrink lets the control and its band shrink below 268 when the text is
''' shorter.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class fensavo_word_document
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Fills the full 827-wide page because the page margins are zero; its padding of 125 at 100
    ''' DPI gives the only margin, 1.25 inches per side.
    ''' </summary>
    Friend WithEvents XrData As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents FormattingRule1 As DevExpress.XtraReports.UI.FormattingRule

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not components exists, so base cleanup always happens.
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fensavo_word_document))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrData = New DevExpress.XtraReports.UI.XRRichText()
        Me.FormattingRule1 = New DevExpress.XtraReports.UI.FormattingRule()
        CType(Me.XrData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrData})
        Me.Detail.Dpi = 100.0!
        Me.Detail.HeightF = 268.3334!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 100.0!
        Me.TopMargin.HeightF = 0.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 100.0!
        Me.BottomMargin.HeightF = 0.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrData
        '
        Me.XrData.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrData.BorderWidth = 1.0!
        Me.XrData.CanShrink = True
        Me.XrData.Dpi = 100.0!
        Me.XrData.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrData.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrData.Name = "XrData"
        Me.XrData.Padding = New DevExpress.XtraPrinting.PaddingInfo(125, 125, 125, 125, 100.0!)
        Me.XrData.SerializableRtfString = resources.GetString("XrData.SerializableRtfString")
        Me.XrData.SizeF = New System.Drawing.SizeF(826.9999!, 268.3334!)
        Me.XrData.StylePriority.UseBorders = False
        Me.XrData.StylePriority.UseBorderWidth = False
        Me.XrData.StylePriority.UsePadding = False
        '
        'FormattingRule1
        '
        Me.FormattingRule1.Name = "FormattingRule1"
        '
        'fensavo_word_document
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.FormattingRuleSheet.AddRange(New DevExpress.XtraReports.UI.FormattingRule() {Me.FormattingRule1})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "16.1"
        CType(Me.XrData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
