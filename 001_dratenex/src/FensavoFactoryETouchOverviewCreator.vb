' Stores a selection criterion and value, the calling machine and a flag that disables
' double-click, and forwards all four to a new ucEtouchOverview each time CreateUserControl runs.
' The only constructor requires all four, so the field initialisers for calling machine and flag
' are always overwritten.
Imports OpcLabs.EasyOpc.DataAccess.Generic

Public Class FensavoFactoryETouchOverviewCreator
    Implements IFensavoUserControlCreator

    Private strSelection_criteria As String
    Private strSelection_value As String

    Private strCalling_machine As String = ""
    Private bolDisable_doubleclick As Boolean = False

    Public Sub New(ByVal pstrSelection_criteria As String,
              ByVal pstrSelection_value As String, ByVal pCallingMachine As String, ByVal pDisable_doubleclick As Boolean)

        strSelection_criteria = pstrSelection_criteria
        strSelection_value = pstrSelection_value
        strCalling_machine = pCallingMachine
        bolDisable_doubleclick = pDisable_doubleclick
    End Sub

    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Dim ucEtouchOverview1 As New ucEtouchOverview(strSelection_criteria, strSelection_value, strCalling_machine, bolDisable_doubleclick)


        Return ucEtouchOverview1


    End Function
End Class
