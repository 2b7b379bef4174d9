' Designer-generated partial user control holding a layout handler and an embedded
' multiple-checklist control.
Imports eltevik.FENSAVO_ADMIN
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraScheduler.Tools
Imports System.ComponentModel
Imports eltevik
Imports System.Net.NetworkInformation

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucInternal_activity_admin
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned elsewhere in the class.
    ''' </summary>
    Dim lhLayout_handler As Layout_Handler
    ''' <summary>
    ''' Created during field initialization, one per instance of this control.
    ''' </summary>
    Private activityMultipleChecklist As New ucInternalActivityMultipleChecklists
End Class
