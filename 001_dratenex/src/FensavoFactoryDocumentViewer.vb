''' <summary>
''' Keeps a data row and machine id from its only constructor and passes both to a new
''' ucEtouch_documentviewer on each CreateUserControl call, so every viewer from one creator works
''' on the same DataRow object.
''' </summary>
Public Class FensavoFactoryDocumentViewer
    Implements IFensavoUserControlCreator

    Private Property drData_row As DataRow

    Private Property machine_id As String

    Public Sub New(pData_row As DataRow, pMachine_id As String)

        Me.drData_row = pData_row
        machine_id = pMachine_id

    End Sub


    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Dim ucDocumentViewer As ucEtouch_documentviewer
        ucDocumentViewer = New ucEtouch_documentviewer(drData_row, machine_id)
        Return ucDocumentViewer


    End Function
End Class
