' frmLabel, the label print the machine terminal opens, against the back-end stand-in
' (stubs/SoapBackend, on a free port with a copy of its shipped data folder plus the rows a test
' writes): its label types come from fensavo_get_label_types, and Print writes the chosen type's
' file. Its controls are Friend, so they are reached by reflection; each event is raised on the
' control itself, so the Handles clauses carry it to the form.
Imports System.IO

<Collection("Working folder")>
Public Class LabelTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "labels_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly dataFolder As String = Path.Combine(root, "backend")
    Private ReadOnly workFolder As String = Path.Combine(root, "work")
    Private ReadOnly oldFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly port As Integer = FreePort()
    Private server As Process

    Public Sub New()
        CopyShippedData(dataFolder)
        Directory.CreateDirectory(workFolder)
        Directory.SetCurrentDirectory(workFolder)
    End Sub

    <Fact>
    Public Sub Print_writes_the_chosen_types_file_when_a_type_without_code_is_left_out_of_the_list()
        Dim strUncoded As String = Path.Combine(workFolder, "uncoded.txt")
        Dim strChosen As String = Path.Combine(workFolder, "pallet.txt")
        WriteTable(dataFolder, "fensavo_get_label_types", "object_label_type", {"code", "description", "path"},
                   New Object() {DBNull.Value, "No code", strUncoded},
                   New Object() {"L2", "Pallet", strChosen})
        server = StandInBackend.Start(port, dataFolder)
        LoginAsDemo(port)

        Using frm As New Global.dratenex.frmLabel()
            frm.Show()
            Dim lstLabel_types As ListBox = DirectCast(Member(frm, "lstLabel_types"), ListBox)
            Assert.Equal(1, lstLabel_types.Items.Count)
            lstLabel_types.SelectedIndex = 0
            Raise(DirectCast(Member(frm, "btnLabel_types_next"), Control), "Click")
            Raise(DirectCast(Member(frm, "btnLabel_no_print"), Control), "Click")
        End Using

        Assert.False(File.Exists(strUncoded))
        Assert.Contains("Label:L2", File.ReadAllText(strChosen))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        EndTest(server, oldFolder, root)
    End Sub

End Class
