' Captures a machine id, the planned and running order DataSets and three feature flags. On every
' CreateUserControl call it hands them, in the same order, to a new ucStartBundle. Only the
' DataSet references are passed on, so every control made by one creator receives the same DataSet
' objects.
Imports DevExpress.Data.Filtering.Helpers

Public Class FensavoFactoryBundleCreator
    Implements IFensavoUserControlCreator

    Private machine_id As String

    Private dsPlannedOrders As DataSet
    Private dsRunningOrders As DataSet
    Private bolSF307 As Boolean = False
    Private bolSF309 As Boolean = False
    Private bolSF354 As Boolean = False

    Public Sub New(machine_id As String, dsPlannedOrders As DataSet, bolSF307 As Boolean, bolSF309 As Boolean, dsRunningOrders As DataSet, bolSF354 As Boolean)
        Me.machine_id = machine_id
        Me.dsPlannedOrders = dsPlannedOrders


        Me.bolSF307 = bolSF307
        Me.bolSF309 = bolSF309
        Me.bolSF354 = bolSF354
        Me.dsRunningOrders = dsRunningOrders
    End Sub

    ''' <summary>
    ''' Leaves both DataSets Nothing and all three flags False, and a control made from this creator
    ''' receives exactly those values.
    ''' </summary>
    Public Sub New()
        machine_id = ""
    End Sub

    Public Function CreateUserControl() As IFensavoUserControl Implements IFensavoUserControlCreator.CreateUserControl

        Dim ucStartBundle1 As New ucStartBundle(machine_id, dsPlannedOrders, bolSF307, bolSF309, dsRunningOrders, bolSF354)
        Return ucStartBundle1

    End Function
End Class
