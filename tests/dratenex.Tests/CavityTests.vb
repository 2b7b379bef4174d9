' frmCavities_maintenance (cavity reduction), created and shown as frmClient's Cavity reduction item
' does (tsbtnCavity_reduction_Click), against the back-end stand-in stubs/SoapBackend started on a
' free port with an empty data folder (every call gets an empty answer; its journal shows the calls).
Imports System.IO
Imports System.Threading

<Collection("Working folder")>
Public Class CavityTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "cavity_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private server As Process

    <Fact>
    Public Sub Cavity_reduction_with_no_running_order_closes_its_form_without_a_UI_thread_exception()
        Dim work As String = Path.Combine(root, "work")
        Directory.CreateDirectory(Path.Combine(root, "backend"))
        ' The pictures it opens by "\images\..." paths: the shipped ones, by both names.
        CopyShippedPictures(work)
        Directory.SetCurrentDirectory(work)
        Dim port As Integer = FreePort()
        server = StandInBackend.Start(port, Path.Combine(root, "backend"))
        PointClientAtServer(port)

        ' No running order (the stand-in's empty answer): Load closes and disposes the form. The
        ' program sends UI thread exceptions to frmDashboard.UIThread_exception (modStart), which ends it.
        Dim errors As New List(Of Exception)
        Dim handler As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, handler
        Dim frmCavities As New Global.dratenex.frmCavities_maintenance
        Try
            frmCavities.prpMachine_id = "M1"
            frmCavities.prpCard_no = "C1"
            AddHandler frmCavities.Shown, Sub() frmCavities.Close()
            frmCavities.show_frmCavities_maintenance("demo", "dratenex", "M1", "C1")
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try

        Assert.Empty(errors)
        Assert.True(frmCavities.IsDisposed)
        Assert.Contains("Service1.fensavo_get_running_order_by_card_no(company_id=", Journal(Path.Combine(root, "backend")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndTest(server, oldFolder, root)
    End Sub

End Class
