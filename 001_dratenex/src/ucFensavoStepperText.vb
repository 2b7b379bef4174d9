' Provides a generic text-entry step whose input is either a numeric keypad or a full keyboard,
' chosen once in the constructor. Whichever is chosen raises the same IInput events, so one set of
' handlers edits the single text box. SetValue, GetValue and ValueToString read and write that
' box. The download hooks do nothing, validation always passes and the step is always skippable.
Imports DevExpress.XtraEditors

Public Class ucFensavoStepperText
    Implements IFensavoStepperItem

#Region "Properties"
    Public Event ReloadData As IFensavoStepperItem.ReloadDataEventHandler Implements IFensavoStepperItem.ReloadData
    Friend WithEvents IInput As IFensavoStepperInput

    Private strMachineID As String = ""

#End Region

#Region "Inherit"
    Public Property allowSkipStep As Boolean Implements IFensavoStepperItem.allowSkipStep
        Get
            Return True
        End Get
        Set(value As Boolean)

        End Set
    End Property

#End Region

#Region "New"
    ''' <summary>
    ''' When bolOnlyNumbers is True, the keypad is used; when False, the keyboard. Both fill
    ''' tlbQuantity and are assigned to IInput, so the handlers below work the same for either.
    ''' </summary>
    Public Sub New(bolOnlyNumbers As Boolean)
        ' This call is required by the designer.
        InitializeComponent()

        If bolOnlyNumbers Then
            Dim keyPad As New ucFensavoStepperKeypad
            keyPad.Dock = DockStyle.Fill

            Me.IInput = keyPad
            Me.tlbQuantity.Controls.Add(Me.IInput)

        Else
            Dim keyboard As New ucFensavoStepperKeyboard
            keyboard.Dock = DockStyle.Fill

            Me.IInput = keyboard
            Me.tlbQuantity.Controls.Add(Me.IInput)
        End If

    End Sub

#End Region

#Region "Value set/get"
    Sub SetValue(value As Object) Implements IFensavoStepperItem.SetValue
        Try
            Dim strText As String

            ' A value that is not a string, including Nothing, leaves the current text untouched.
            strText = TryCast(value, String)
            If strText IsNot Nothing Then
                txtEmployee.Text = strText
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - SetValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the raw text; no conversion to a number happens here even in keypad mode.
    ''' </summary>
    Function GetValue() As Object Implements IFensavoStepperItem.GetValue
        Return txtEmployee.Text
    End Function

    Function ValueToString() As String Implements IFensavoStepperItem.ValueToString
        Return txtEmployee.Text
    End Function
#End Region

#Region "Data download"
    ''' <summary>
    ''' Left empty because this step has nothing to fetch; DataDownloaded below is empty as well.
    ''' </summary>
    Sub DownloadData() Implements IFensavoStepperItem.DownloadData
    End Sub

    Sub DataDownloaded() Implements IFensavoStepperItem.DataDownloaded
    End Sub
#End Region

#Region "Validate"
    ''' <summary>
    ''' Always True, so empty or any other text is accepted.
    ''' </summary>
    Public Function ValidateValue() As Boolean Implements IFensavoStepperItem.ValidateValue
        Return True
    End Function

#End Region

#Region "dictValue Changed"
    Public Sub StepperItemValuesChanged(dictValues As Dictionary(Of String, Object)) Implements IFensavoStepperItem.StepperItemValuesChanged
        Try
            ' Only the "Machine" key is read; other keys in the dictionary have no effect on this
            ' step.
            If dictValues.ContainsKey("Machine") Then
                strMachineID = CStr(dictValues.Item("Machine"))
            End If
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - StepperValuesChanged, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
#End Region


    Private Sub ClearAll() Handles IInput.ClearAll
        txtEmployee.Text = ""
    End Sub

    Private Sub EraseValue() Handles IInput.EraseValue
        Try
            ' Checking for empty text first avoids Remove(-1); for example "123" becomes "12".
            If Not txtEmployee.Text.ToString.Length = 0 Then
                txtEmployee.Text = txtEmployee.Text.ToString.Remove(txtEmployee.Text.ToString.Length - 1)
            End If

        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - EraseValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub

    Private Sub AddValue(ByVal strValue As String) Handles IInput.EnterValue
        Try
            ' The entered string is appended as given, so "12" plus "3" gives "123"; no digit
            ' check is done here.
            txtEmployee.Text = txtEmployee.Text.ToString + strValue
        Catch ex As Exception
            logg("Exception occured in ucFensavoStepperEmployee - AddValue, message: " + ex.Message, Nothing, "yyyy-MM-dd HH:mm:ss", "")
        End Try
    End Sub
End Class
