' Holds the form's working state (selection, sorting, language, tab and orientation settings),
' creates its controls on construction and, on disposal, releases the designer component container
' before the base form is disposed.
Partial Public Class frmQuick_touch
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim bolEnd_application As Boolean = False
    Dim strSorting As String = ""
    Dim strLast_selected_machine As String = ""
    Dim strLast_selected_stop_reason As String = ""
    Dim alMachines As New ArrayList
    Dim dsMachine_stop_reasons As New DataSet
    Dim cylaLiaPages_used As Integer = 0
    Dim intStopreason_tabs_used As Integer = 0
    Dim strLanguage As String = ""
    Dim strStop_text_configuration As String = ""
    Dim bolStop_loading_machines As Boolean = False
    ''' <summary>
    ''' Starts on the first machine tab, so a tab is already selected before the user picks one.
    ''' </summary>
    Dim strCurrently_selected_machine_tab As String = "tabpMachines_1"
    Dim strCurrently_selected_stop_reason_tab As String = ""
    Dim bolScreen_is_landscape As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal, not on the finalizer
            ' path, and only if the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so base disposal still runs if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
