' Holds the designer-side part of the assembly instructor form: its disposal, the controls and
' components it declares, and the state it keeps for orders, cycles, actions, settings, PDFs, a
' web-service queue and a socket link. Field initializers run when an instance is built, before
' the constructor body calls InitializeComponent. So the file manager, the settings manager, the
' user controls and the queue already exist before the designer wires up the controls.
Imports System.ComponentModel
Imports System.IO
Imports Newtonsoft.Json
Imports OpcLabs.EasyOpc
Imports OpcLabs.EasyOpc.DataAccess

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAssembly_instructor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Owned components are released only when disposing is True. They are skipped when the
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnPause_order As Button
    Friend WithEvents pnlUser_view As Panel
    Friend WithEvents pnlUser_input As Panel
    Friend WithEvents scSplit_container As SplitContainer
    Friend WithEvents tblpInformation_panel As TableLayoutPanel
    Friend WithEvents pnlOn_off As Panel
    Friend WithEvents tmrFocus_input As Timer
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents btnScrap_cycle As Button
    Friend WithEvents btnLanguage As Button
    Friend WithEvents tmrReset_admin_credentials As Timer
    Friend WithEvents tlpRight_section As TableLayoutPanel
    Friend WithEvents bgwWebservice_queue_handler As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrStart_bgwWebservice_queue_handler As Timer
    Friend WithEvents lblOrder_no As Label
    Friend WithEvents tmrRemove_old_logs As Timer
    Friend WithEvents bgwRemove_old_logs As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnPdf_settings As Button
    Friend WithEvents tmrTest_write As Timer

    ''' <summary>
    ''' Calls the user32 GetForegroundWindow API, which returns the handle of the window that
    ''' currently has the foreground. The form can compare that handle with its own.
    ''' </summary>
    Private Declare Function GetForegroundWindow Lib "user32.dll" () As IntPtr

    Private lstAction_list As List(Of ucAssembly_action) = New List(Of ucAssembly_action)
    Private currentOrder As Started_Order
    Private bolSleep As Boolean = False
    Private strMachine_id As String

    ''' <summary>
    ''' The folder is built from the current working directory, not the executable's location, and
    ''' ends with a separator so that file names can be appended directly.
    ''' </summary>
    Private fileManager As File_Manager = New File_Manager(Directory.GetCurrentDirectory + Path.DirectorySeparatorChar + "assembly_files" + Path.DirectorySeparatorChar)
    Private intLoop_start As Integer = 1
    ''' <summary>
    ''' The loop end starts at -1, below the loop start of 1.
    ''' </summary>
    Private intLoop_end As Integer = -1
    Private intCycles As Integer
    Private intCurrent_cycle As Integer
    ''' <summary>
    ''' These two fields have no As clause, so they are typed Object, and any arithmetic on them is
    ''' late-bound.
    ''' </summary>
    Private intNumber_of_actions,
            intCurrent_action

    '   Form neccesity
    Private dictValidate_values As New Dictionary(Of String, String) 'used to save values during the validation process for an unique control.
    Private ctrList() As Control
    ''' <summary>
    ''' Like the file manager's folder, this path depends on the working directory at the moment the
    ''' form is created.
    ''' </summary>
    Private strStart_pdf_path As String = Directory.GetCurrentDirectory() + Path.DirectorySeparatorChar + "welcome_to_assembly.pdf"

    '   Trace objects
    Private settingsManager As SettingsManager = New SettingsManager(Nothing, Nothing)
    Private settings As Dictionary(Of String, String) = New Dictionary(Of String, String)
    Private bolSettings_read As Boolean = False 'used to check if the settings have been red

    '   Controls
    Private userViewer As ucUser_viewer = New ucUser_viewer()
    ''' <summary>
    ''' Declared WithEvents so that methods of the form can handle the input reader's events through
    ''' Handles clauses.
    ''' </summary>
    Private WithEvents userInput As ucUser_input_reader = New ucUser_input_reader()
    Private userConfirmation As ucUser_confirmation = New ucUser_confirmation()
    Private ucOn_off As ucOn_off_indicator = New ucOn_off_indicator()

    '   Action control
    Private aaCurrent_pdf_action As Assembly_action
    Private dblPdf_percentage_width As Double = 0
    Private bolScrap_cycle As Boolean = False
    Private strLanguage As String
    Private usAdmin As User
    Private bolPause_pending As Boolean = False
    Private bolStop_pending As Boolean = False
    Private bolGo_to_end_loop As Boolean = False
    Private bolInclude_pause_in_end_loop As Boolean = False

    'Webservice functionallity
    Private sqWebservice_queue As SingleQueue(Of Webservice_Write) = New SingleQueue(Of Webservice_Write)
    ''' <summary>
    ''' Maps a string key to raw PDF bytes for the current order.
    ''' </summary>
    Private dictCurrent_order_pdf As Dictionary(Of String, Byte()) = New Dictionary(Of String, Byte())
    Private WithEvents pdfController As frmPdf_controller

    '   Ok button customisation
    Private okConfirmation As frmOk_confirmation

    '   Socket settings
    Private strDivision_address As String = "127.0.0.1"
    Private intDivision_port As Integer = 2006
    Private intDivision_timeout As Integer = 60000
    Private bolLog_to_file As Boolean
    Private bolLog_to_database As Boolean
    Private bolUse_linked_machine As Boolean
    Private strLinked_machine As String
    Private intTmr_test_counter As Integer = 0

    ''' <summary>
    ''' Field initializers run before this call, so only the designer-declared controls are created
    ''' here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
