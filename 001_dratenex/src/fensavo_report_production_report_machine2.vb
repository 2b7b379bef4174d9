' Builds its layout through InitializeComponent when constructed, frees its component container on
' disposal, and exposes seven public Boolean fields, five starting True and two starting False.
Partial Public Class fensavo_report_production_report_machine2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on the disposing path, and only when it is not Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed on both paths.
        MyBase.Dispose(disposing)
    End Sub

#Region "Parameters"

    ''' <summary>
    ''' These plain fields take their defaults at construction and can be set by callers afterwards.
    ''' </summary>
    Public bolShow_efficiency_production As Boolean = True
    Public bolShow_n_top_deviations As Boolean = True
    Public bolShow_parts_production As Boolean = True
    Public bolShow_statistics_production As Boolean = True
    Public bolShow_n_scrap_reasons As Boolean = True
    Public bolShow_parts_alternative As Boolean = False
    Public bolShow_shift_alternative As Boolean = False

#End Region

End Class
