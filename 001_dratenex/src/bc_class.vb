' Declares two plain data holders with public fields and no behaviour: a request to print a shop
' package for an operation, and a description of a server printer.
Imports OpcLabs.EasyOpc.DataAccess
Imports OpcLabs.EasyOpc
Imports DevExpress.XtraEditors
Imports System.Net.Mail
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports dratenex.fensavo_orders
Imports dratenex.fensavo_cards
Imports System.Web.Script.Serialization
Imports DevExpress.XtraGrid
Imports DevExpress.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports OpcLabs.EasyOpcClient.OpcUa
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpcUA
Imports OpcLabs.EasyOpcClassicCore
Imports OpcLabs.BaseLib.SdkTypes



Public Class G5PrintDefaultShopPackage
    Public OperationId As Long
    ''' <summary>
    ''' By default no transport label is printed, and the printout counts as manually forced unless
    ''' set to False.
    ''' </summary>
    Public PrintTransportLabel As Boolean = False
    ''' <summary>
    ''' Nullable, so an unset employee is distinct from an id of 0; the same holds for
    ''' ReportingWorkcenterId.
    ''' </summary>
    Public EmployeeId As Long?
    Public ReportingWorkcenterId As Long?
    Public ManualForcedPrintout As Boolean = True
    Public ServerPrinterId As Long
End Class
''' <summary>
''' The Serializable attribute lets formatters that require it serialize these printer records.
''' </summary>
<Serializable()>
Public Class G5ServerPrinters
    Public Id As Long
    Public Number As String
    Public Description As String
    Public Name As String
    Public Orientation As Integer
    Public DuplexMode As Integer
    Public PaperSize As Integer
    Public Width As Integer
    Public Height As Integer
    Public ColorMode As Integer
End Class
