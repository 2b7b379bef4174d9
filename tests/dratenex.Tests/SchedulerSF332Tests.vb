' The scheduler's SF332 run (dratenex.SF332.Perform, which frmScheduler runs): it reads the device
' folders and their last scan times from <scheduler folder>/sf332folders.json, sends each file
' written since as a report_sf332 call and writes the list back. The back-end here is a port that
' nobody answers, so every send fails. The run waits 10 s before sending.
Imports System.IO
Imports Newtonsoft.Json

<Collection("Working folder")>
Public Class SchedulerSF332Tests
    Implements IDisposable

    Private Shared ReadOnly modShared As Type = GetType(Global.dratenex.Server_Item).Assembly.GetType("dratenex.modShared", True)
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "sf332_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly schedulerFolder As String = Path.Combine(root, "scheduler")
    Private ReadOnly deviceFolder As String = Path.Combine(root, "device")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly oldUrl As String = DirectCast(modShared.GetField("objws").GetValue(Nothing), Global.Service1).Url

    Public Sub New()
        Directory.CreateDirectory(schedulerFolder)
        Directory.CreateDirectory(deviceFolder)
        Directory.SetCurrentDirectory(root)
    End Sub

    <Fact>
    Public Sub A_post_that_could_not_be_sent_is_sent_again_on_the_next_run()
        PointClientAtServer(FreePort())
        Dim lastScan As New Date(2024, 3, 1, 8, 0, 0)
        Dim list As String = Path.Combine(schedulerFolder, "sf332folders.json")
        File.WriteAllText(list, JsonConvert.SerializeObject({New Global.dratenex.SF332Folder(deviceFolder, lastScan, Nothing)}))
        ' A pallet record (date, time, test field, machine, pallet, part), written after the last scan.
        Dim post As String = Path.Combine(deviceFolder, "pallet1.txt")
        File.WriteAllText(post, "20240301 090000".PadRight(25) & "00000001".PadRight(10) & "M1".PadRight(10) & "P100".PadRight(22) & "000000000001234")
        File.SetLastWriteTime(post, lastScan.AddHours(1))

        Call New Global.dratenex.SF332(schedulerFolder).Perform()

        Dim saved As List(Of Global.dratenex.SF332Folder) = JsonConvert.DeserializeObject(Of List(Of Global.dratenex.SF332Folder))(File.ReadAllText(list))
        Assert.Equal(lastScan, saved(0).LastScan)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DirectCast(modShared.GetField("objws").GetValue(Nothing), Global.Service1).Url = oldUrl
        EndTest(Nothing, oldFolder, root)
    End Sub

End Class
