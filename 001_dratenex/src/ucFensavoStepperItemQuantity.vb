''' <summary>
''' A stepper step that holds a numeric quantity in seQuantity and lets the user edit it through a
''' keypad placed in tlbQuantity. The constructor creates the keypad and stores it in IInput, whose
''' ClearAll, EraseValue and EnterValue events are handled here to rebuild the quantity digit by
''' digit. The stepper writes and reads the value through SetValue, GetValue and ValueToString.
''' ValidateValue always returns True, skipping is always allowed, and the download and value-change
''' hooks do nothing.
''' </summary>
Public Class ucFensavoStepperItemQuantity
    Implements IFensavoStepperItem

    Public Event ReloadData() Implements IFensavoStepperItem.ReloadData

    Public Property allowSkipStep As Boolean Implements IFensavoStepperItem.allowSkipStep
        Get
            ' The setter discards its value, so this property always reads True.
            Return True
        End Get
        Set(value As Boolean)
        End Set
    End Property

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dim newKeypad As New ucFensavoStepperKeypad
        newKeypad.Dock = DockStyle.Fill
        ' The keypad's events reach the handlers below only because it is assigned to the
        ' WithEvents field IInput.
        IInput = newKeypad
        Me.tlbQuantity.Controls.Add(IInput)
    End Sub

#Region "Access to ucFensavoStepperKeypad stepper input"
    Friend WithEvents IInput As IFensavoStepperInput
    Private Sub ClearAll() Handles IInput.ClearAll
        seQuantity.Value = 0
    End Sub

    Private Sub EraseValue() Handles IInput.EraseValue
        Try
            ' A single digit by absolute value resets to zero, e.g. -7 becomes 0; otherwise the
            ' last character is dropped, so 125 becomes 12 and -12 becomes -1.
            If Math.Abs(seQuantity.Value).ToString.Length = 1 Then
                seQuantity.Value = 0
            Else
                seQuantity.Value = seQuantity.Value.ToString.Remove(seQuantity.Value.ToString.Length - 1)
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - EraseValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub AddValue(ByVal strValue As String) Handles IInput.EnterValue
        Try
            Select Case strValue
                ' A comma is ignored.
                Case ","
                Case "-"
                    seQuantity.Value = seQuantity.Value * (-1)
                Case Else
                    ' Appends the digit to the text form and converts back, e.g. 12 and "3" give
                    ' 123, and 0 and "5" give "05", which is 5.
                    seQuantity.Value = seQuantity.Value.ToString + strValue
            End Select
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - AddValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region

#Region "Stepper item methods"

    Public Sub SetValue(ByVal value As Object) Implements IFensavoStepperItem.SetValue
        Try
            ' Non-numeric input throws here and is logged, leaving the quantity unchanged.
            Dim doubleVal As Double = CDbl(value)
            seQuantity.Value = CDec(doubleVal)
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - SetValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Public Function GetValue() As Object Implements IFensavoStepperItem.GetValue
        Return seQuantity.Value
    End Function

    Public Function ValidateValue() As Boolean Implements IFensavoStepperItem.ValidateValue
        Return True
    End Function

    Public Function ValueToString() As String Implements IFensavoStepperItem.ValueToString
        Return DoubleToString(Convert.ToDouble(seQuantity.Value))
    End Function

    Public Sub DownloadData() Implements IFensavoStepperItem.DownloadData
    End Sub

    Public Sub DataDownloaded() Implements IFensavoStepperItem.DataDownloaded
    End Sub
#End Region

    Public Sub StepperItemValuesChanged(dictValues As Dictionary(Of String, Object)) Implements IFensavoStepperItem.StepperItemValuesChanged
    End Sub
End Class
