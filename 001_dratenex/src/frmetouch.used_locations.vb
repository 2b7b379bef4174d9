' Counts the False entries in a Boolean array and returns that count, logging any exception
' through logg instead of passing it on.
Imports System.Collections.Concurrent
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Net.Http
Imports System.Web
Imports System.Windows.Controls
Imports Advantech.Adam
Imports DevExpress.SpreadsheetSource.NumberFormatParser
Imports DevExpress.Utils
Imports DevExpress.Utils.Walkers
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Demos
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraEditors.Translation
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Commands
Imports DevExpress.XtraSpreadsheet.Model
Imports Okuma.ToolDataSystem
Imports OpcLabs.EasyOpc.UA
Imports OpcLabs.EasyOpc.UA.AddressSpace
Imports OpcLabs.EasyOpc.UA.Categorization
Imports OpcLabs.EasyOpc.UA.Core
Imports OpcLabs.EasyOpc.UA.Engine
Imports OpcLabs.EasyOpc.UA.Extensions
Imports OpcLabs.EasyOpc.UA.History
Imports OpcLabs.EasyOpc.UA.Operations
Imports System.Web.Services.Configuration
Imports dratenex.clsPdfPrint
Imports System.Runtime.CompilerServices.RuntimeHelpers

Partial Public Class frmetouch
    Inherits XtraForm


    ''' <summary>
    ''' Given a boolean array returning an interger which is the amount of free spaces on the mag 
    ''' strArray value is 0 if free, -1 used
    ''' </summary>
    Function get_used_locations(strArray() As Boolean) As Integer
        Dim i, tlocs As Integer
        i = 0
        tlocs = 0
        Try
            ' UBound of an empty array is -1, so the loop body never runs and 0 is returned.
            For i = 0 To UBound(strArray)
                ' VB converts the Boolean for this comparison, False to 0 and True to -1, so only
                ' False entries are counted; {False, True, False} gives 2.
                If strArray(i) = 0 Then
                    tlocs = tlocs + 1
                End If
            Next

        Catch ex As Exception
            ' A Nothing array makes UBound throw, so the error is logged here with this timestamp
            ' format.
            logg("Errors occurred in get_used_locations, message : " & ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
        ' Also reached after a caught exception, so the caller gets the count reached so far,
        ' which is 0 for a Nothing array, rather than an error.
        Return tlocs
    End Function
End Class
