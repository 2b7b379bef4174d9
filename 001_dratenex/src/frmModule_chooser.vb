''' <summary>
''' Lets the user pick one ProcessValueModule from the list handed in by the caller, who reads
''' SelectedModule after the dialog closes. The combo box is filled when the form is shown, and Ok
''' maps the selected entry back to its module; Cancel sets SelectedModule to Nothing.
''' </summary>
Public Class frmModule_chooser
  Sub New(ByRef lstModule As List(Of ProcessValueModule))
    InitializeComponent()
    Me.lstModule = lstModule
  End Sub

  ''' <summary>
  ''' Wraps a module so the combo box shows its Name through ToString while keeping the module
  ''' reference for Ok to return.
  ''' </summary>
  Private Class ModuleListEntry
    Public Text As String
    Public PVM As ProcessValueModule
    Public Sub New(Text As String, ByRef PVM As ProcessValueModule)
      Me.Text = Text
      Me.PVM = PVM
    End Sub
    Public Overrides Function ToString() As String
      Return Text
    End Function
  End Class

  Public SelectedModule As ProcessValueModule
  Private lstModule As List(Of ProcessValueModule)

  Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
    SelectedModule = Nothing
    Me.Close()
  End Sub

  Private Sub frmModule_chooser_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    Try
      ' With an empty list both controls are disabled, so Ok cannot assign SelectedModule.
      If lstModule.Count = 0 Then
        cbxModules.Enabled = False
        btnOk.Enabled = False
      Else
        For Each pvm In lstModule
          cbxModules.Items.Add(New ModuleListEntry(pvm.Name, pvm))
        Next
        ' Preselecting the first entry keeps SelectedItem from being Nothing when Ok is clicked.
        cbxModules.SelectedIndex = 0
      End If
    Catch ex As Exception

    End Try
  End Sub

  Private Sub frmModule_chooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    modShared.CenterForm(Me, Me.Owner)
  End Sub

  Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
    Try
      If cbxModules.Items.Count > 0 Then
        SelectedModule = DirectCast(cbxModules.SelectedItem, ModuleListEntry).PVM
        Me.Close()
      End If
    Catch ex As Exception

    End Try

  End Sub
End Class
