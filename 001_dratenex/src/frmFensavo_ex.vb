' Designer-generated partial form class that only declares fields: a timer and list view wired for
' events, plus form state for palettes, scanning, translation, keyboard buttons and a connection
' string.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmFensavo_ex
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class attach to this timer's
    ''' events.
    ''' </summary>
    Friend WithEvents tmrDemand As Timer
    Friend WithEvents lvDemand As ListView

    Private strFunction As String
    Private bolNew_eject_palette As Boolean
    ''' <summary>
    ''' Created with the form instance, so both palettes exist before any form code runs.
    ''' </summary>
    Private plRegister As New Palette
    Private plEject As New Palette
    Private strFokus As String
    Private kutsCurrent As Kuts
    Private strScannedText As String
    Dim exTexts As Translate
    Private tabpPrevious_tab As TabPage
    Private strIP_new_palette As String
    Private strIP_out_palette As String
    Private fntKeyboard As Font
    Private colButton_keyboard As New Collection
    Public glstrTest As String
    Private strConnection As String
    Private imgBackspace As Image

End Class
