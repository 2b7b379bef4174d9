''' <summary>
''' Stop-time and run-time buttons are laid out by InitializeComponent.
''' </summary>
Public Class ucSF217_manual_machine
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
