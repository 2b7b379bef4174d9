Imports System.Windows.Forms

Public Class FensavoFactoryStepperCreator
    Implements IFensavoUserControlCreator

    Private fensavoStepper As FensavoStepper
    Private strCompany_id As String

    Private strCompany_key As String
    Private dictStepperSettings As Dictionary(Of String, Object)
    Public Sub New(strCompany_id As String, strCompany_key As String, ByVal fensavoStepper As FensavoStepper)
        Me.strCompany_id = strCompany_id
        Me.strCompany_key = strCompany_key
        Me.fensavoStepper = fensavoStepper
        Me.dictStepperSettings = dictStepperSettings
    End Sub

    ''' <summary>
    ''' Every call builds and initialises a fresh ucFensavoStepper from the company id, key and
    ''' stepper captured when this creator was made.
    ''' </summary>
    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Dim ucStepper As New ucFensavoStepper
        ucStepper.Initialize(strCompany_id, strCompany_key, fensavoStepper)
        Return ucStepper
    End Function
End Class
