' Holds the log book form's constructor, its disposal and the selection and filter fields that
' start out empty, unset or -1.
Imports System.ComponentModel
Partial Public Class frmLog_book
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private bolNew As Boolean = False
    ''' <summary>
    ''' Starts at -1, which no zero-based list index can be, so it marks that nothing has been
    ''' chosen yet.
    ''' </summary>
    Dim intChoosen_log_book As Integer = -1

    Dim intChoosen_log_book_list As Integer = -1

    Dim intChoosen_log_book_time As Integer = -1
    Dim intChoosen_log_book_material As Integer = -1


    Dim bolTime As Boolean = False
    Dim strFilter1 As String = ""
    Dim strFilter2 As String = ""
    Dim strFilter3 As String = ""
    Dim strFilter4 As String = ""
    Dim strFilter5 As String = ""

    Dim bolFilter As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose call, not from the
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
